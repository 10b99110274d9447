''' <summary>
''' Empty class declaration that adds no members or behaviour of its own.
''' </summary>
Public Class StartPopup

End Class
