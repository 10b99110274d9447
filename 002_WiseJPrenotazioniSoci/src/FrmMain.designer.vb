Imports Wisej.Web
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
    Inherits Wisej.Web.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MainMenu1 = New Wisej.Web.MainMenu(Me.components)
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.Name = "MainMenu1"
        '
        'FrmMain
        '
        Me.BackgroundImageSource = "Images/sfondo3.jpg"
        Me.ClientSize = New System.Drawing.Size(947, 542)
        Me.IsMdiContainer = True
        Me.MdiTabProperties.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MdiTabProperties.BorderStyle = Wisej.Web.BorderStyle.None
        Me.MdiTabProperties.ShowThumbnails = False
        Me.Menu = Me.MainMenu1
        Me.Name = "FrmMain"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainMenu1 As MainMenu
End Class
