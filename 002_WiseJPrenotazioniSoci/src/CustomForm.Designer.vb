Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomForm
    Inherits Wisej.Web.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(CustomForm))
        Me.picClose = New Wisej.Web.PictureBox()
        Me.lblTitolo = New Wisej.Web.Label()
        Me.StyleSheet2 = New Wisej.Web.StyleSheet(Me.components)
        CType(Me.picClose, ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picClose
        '
        Me.picClose.Anchor = CType((Wisej.Web.AnchorStyles.Top Or Wisej.Web.AnchorStyles.Right), Wisej.Web.AnchorStyles)
        Me.picClose.BackColor = System.Drawing.Color.Transparent
        Me.picClose.BackgroundImageLayout = Wisej.Web.ImageLayout.Center
        Me.picClose.BackgroundImageSource = "window-close"
        Me.picClose.ForeColor = System.Drawing.Color.Black
        Me.picClose.Location = New System.Drawing.Point(465, 3)
        Me.picClose.Name = "picClose"
        Me.picClose.Size = New System.Drawing.Size(32, 32)
        Me.picClose.TabIndex = 35
        '
        'lblTitolo
        '
        Me.lblTitolo.BackColor = System.Drawing.Color.FromName("@activeCaption")
        Me.lblTitolo.Dock = Wisej.Web.DockStyle.Top
        Me.lblTitolo.Font = New System.Drawing.Font("default, Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblTitolo.ForeColor = System.Drawing.Color.FromName("@activeCaptionText")
        Me.lblTitolo.Location = New System.Drawing.Point(0, 0)
        Me.lblTitolo.Name = "lblTitolo"
        Me.lblTitolo.Padding = New Wisej.Web.Padding(15, 0, 0, 0)
        Me.lblTitolo.Size = New System.Drawing.Size(500, 40)
        Me.lblTitolo.TabIndex = 34
        Me.lblTitolo.Text = "Titolo"
        Me.lblTitolo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StyleSheet2
        '
        Me.StyleSheet2.Styles = resources.GetString("StyleSheet2.Styles")
        '
        'CustomForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = Wisej.Web.AutoScaleMode.Font
        Me.Controls.Add(Me.picClose)
        Me.Controls.Add(Me.lblTitolo)
        Me.Movable = True
        Me.Name = "CustomForm"
        Me.Size = New System.Drawing.Size(500, 500)
        CType(Me.picClose, ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picClose As Wisej.Web.PictureBox
    Friend WithEvents lblTitolo As Wisej.Web.Label
    Friend WithEvents StyleSheet2 As Wisej.Web.StyleSheet
End Class
