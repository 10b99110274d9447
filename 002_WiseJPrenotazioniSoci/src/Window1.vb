''' <summary>
''' Window1 class for this project, declaring no members or behaviour.
''' </summary>
Public Class Window1

End Class
