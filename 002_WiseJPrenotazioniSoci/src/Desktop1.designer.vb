Imports Wisej.Web

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Desktop1
    Inherits Wisej.Web.Desktop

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
        Me.MenuBar1 = New Wisej.Web.MenuBar()
        Me.mnAnagrafica = New Wisej.Web.MenuItem()
        Me.mnAnagraficaSoci = New Wisej.Web.MenuItem()
        Me.mnAnagraficaTrasporti = New Wisej.Web.MenuItem()
        Me.mnAnagraficaRistoranti = New Wisej.Web.MenuItem()
        Me.BingWallpaper1 = New Wisej.Web.Ext.BingWallpaper.BingWallpaper(Me.components)
        Me.DesktopTaskBarItemDateTime1 = New Wisej.Web.DesktopTaskBarItemDateTime()
        Me.DesktopTaskBarItemControl1 = New Wisej.Web.DesktopTaskBarItemControl()
        Me.cmdStart = New Wisej.Web.Button()
        Me.StyleSheet1 = New Wisej.Web.StyleSheet(Me.components)
        Me.SuspendLayout()
        '
        'MenuBar1
        '
        Me.MenuBar1.BackColor = System.Drawing.Color.Black
        Me.MenuBar1.Dock = Wisej.Web.DockStyle.Top
        Me.MenuBar1.Font = New System.Drawing.Font("menu", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.MenuBar1.Location = New System.Drawing.Point(0, 0)
        Me.MenuBar1.MenuItems.AddRange(New Wisej.Web.MenuItem() {Me.mnAnagrafica})
        Me.MenuBar1.Name = "MenuBar1"
        Me.MenuBar1.Size = New System.Drawing.Size(1285, 40)
        Me.MenuBar1.TabIndex = 0
        Me.MenuBar1.TabStop = False
        '
        'mnAnagrafica
        '
        Me.mnAnagrafica.ForeColor = System.Drawing.Color.White
        Me.mnAnagrafica.Index = 0
        Me.mnAnagrafica.MenuItems.AddRange(New Wisej.Web.MenuItem() {Me.mnAnagraficaSoci, Me.mnAnagraficaTrasporti, Me.mnAnagraficaRistoranti})
        Me.mnAnagrafica.Name = "mnAnagrafica"
        Me.mnAnagrafica.Text = "Anagrafica"
        '
        'mnAnagraficaSoci
        '
        Me.mnAnagraficaSoci.Index = 0
        Me.mnAnagraficaSoci.Name = "mnAnagraficaSoci"
        Me.mnAnagraficaSoci.Text = "Soci"
        '
        'mnAnagraficaTrasporti
        '
        Me.mnAnagraficaTrasporti.Index = 1
        Me.mnAnagraficaTrasporti.Name = "mnAnagraficaTrasporti"
        Me.mnAnagraficaTrasporti.Text = "Trasporti"
        '
        'mnAnagraficaRistoranti
        '
        Me.mnAnagraficaRistoranti.Index = 2
        Me.mnAnagraficaRistoranti.Name = "mnAnagraficaRistoranti"
        Me.mnAnagraficaRistoranti.Text = "Ristoranti"
        '
        'DesktopTaskBarItemDateTime1
        '
        Me.DesktopTaskBarItemDateTime1.Name = "DesktopTaskBarItemDateTime1"
        '
        'DesktopTaskBarItemControl1
        '
        Me.DesktopTaskBarItemControl1.Control = Me.cmdStart
        Me.DesktopTaskBarItemControl1.Name = "DesktopTaskBarItemControl1"
        '
        'cmdStart
        '
        Me.cmdStart.BackColor = System.Drawing.Color.Transparent
        Me.cmdStart.ForeColor = System.Drawing.Color.White
        Me.cmdStart.ImageSource = "Images/windows-8.svg"
        Me.cmdStart.Location = New System.Drawing.Point(0, 0)
        Me.cmdStart.Name = "cmdStart"
        Me.cmdStart.Padding = New Wisej.Web.Padding(5)
        Me.cmdStart.Size = New System.Drawing.Size(52, 46)
        Me.cmdStart.TabIndex = 1
        Me.cmdStart.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdStart.TextImageRelation = Wisej.Web.TextImageRelation.Overlay
        '
        'StyleSheet1
        '
        Me.StyleSheet1.Styles = ".opaco {" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    opacity: 0.5;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "}"
        '
        'Desktop1
        '
        Me.Controls.Add(Me.MenuBar1)
        Me.Items.AddRange(New Wisej.Web.DesktopTaskBarItem() {Me.DesktopTaskBarItemDateTime1, Me.DesktopTaskBarItemControl1})
        Me.Name = "Desktop1"
        Me.Size = New System.Drawing.Size(1285, 580)
        Me.Wallpaper = "Images/sfondo3.jpg"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuBar1 As MenuBar
    Friend WithEvents mnAnagrafica As MenuItem

    Friend WithEvents mnAnagraficaSoci As MenuItem
    Friend WithEvents mnAnagraficaTrasporti As MenuItem
    Friend WithEvents mnAnagraficaRistoranti As MenuItem
    Friend WithEvents BingWallpaper1 As Wisej.Web.Ext.BingWallpaper.BingWallpaper
    Friend WithEvents DesktopTaskBarItemDateTime1 As DesktopTaskBarItemDateTime
    Friend WithEvents DesktopTaskBarItemControl1 As DesktopTaskBarItemControl
    Friend WithEvents cmdStart As Button
    Friend WithEvents StyleSheet1 As StyleSheet
End Class
