''' <summary>
''' Empty form class that declares no members or handlers itself.
''' </summary>
Public Class FrmMain

End Class
