''' <summary>
''' Form that the desktop menu shows under the name AnagraficaTrasporti.
''' </summary>
Public Class FrmAnagraficaTrasporti

End Class
