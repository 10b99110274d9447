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

    'Required by the Web Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Web Form Designer
    'It can be modified using the Web Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Desktop1))
        Me.BingWallpaper1 = New Wisej.Web.Ext.BingWallpaper.BingWallpaper(Me.components)
        Me.DesktopTaskBarItemDateTime1 = New Wisej.Web.DesktopTaskBarItemDateTime()
        Me.TaskBar = New Wisej.Web.DesktopTaskBarItemControl()
        Me.StyleSheet1 = New Wisej.Web.StyleSheet(Me.components)
        Me.SuspendLayout()
        '
        'DesktopTaskBarItemDateTime1
        '
        Me.DesktopTaskBarItemDateTime1.Name = "DesktopTaskBarItemDateTime1"
        '
        'TaskBar
        '
        Me.TaskBar.Name = "TaskBar"
        '
        'StyleSheet1
        '
        Me.StyleSheet1.Styles = resources.GetString("StyleSheet1.Styles")
        '
        'Desktop1
        '
        Me.Items.AddRange(New Wisej.Web.DesktopTaskBarItem() {Me.DesktopTaskBarItemDateTime1, Me.TaskBar})
        Me.Name = "Desktop1"
        Me.Size = New System.Drawing.Size(1285, 580)
        Me.Wallpaper = "Images/sfondo3.jpg"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BingWallpaper1 As Wisej.Web.Ext.BingWallpaper.BingWallpaper
    Friend WithEvents DesktopTaskBarItemDateTime1 As Wisej.Web.DesktopTaskBarItemDateTime
    Friend WithEvents TaskBar As Wisej.Web.DesktopTaskBarItemControl
    Friend WithEvents StyleSheet1 As Wisej.Web.StyleSheet
End Class
