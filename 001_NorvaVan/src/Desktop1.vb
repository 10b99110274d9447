''' <summary>
''' Empty class whose instance becomes the session desktop once PageLogin.Login runs.
''' </summary>
Public Class Desktop1

End Class
