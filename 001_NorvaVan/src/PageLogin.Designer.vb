<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PageLogin
    Inherits Wisej.Web.Page

    'Page overrides dispose to clean up the component list.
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
        Me.Panel1 = New Wisej.Web.Panel()
        Me.cmdLogin = New Wisej.Web.Button()
        Me.Panel2 = New Wisej.Web.Panel()
        Me.lblStato = New Wisej.Web.Label()
        Me.txtPass = New Wisej.Web.TextBox()
        Me.txtUtente = New Wisej.Web.TextBox()
        Me.StyleSheetLogin = New Wisej.Web.StyleSheet(Me.components)
        Me.PictureBox1 = New Wisej.Web.PictureBox()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = Wisej.Web.AnchorStyles.Top
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.cmdLogin)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.lblStato)
        Me.Panel1.Controls.Add(Me.txtPass)
        Me.Panel1.Controls.Add(Me.txtUtente)
        Me.Panel1.Location = New System.Drawing.Point(357, 61)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.ShowCloseButton = False
        Me.Panel1.Size = New System.Drawing.Size(293, 366)
        Me.Panel1.TabIndex = 5
        '
        'cmdLogin
        '
        Me.cmdLogin.Font = New System.Drawing.Font("default", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdLogin.Location = New System.Drawing.Point(257, 245)
        Me.cmdLogin.Name = "cmdLogin"
        Me.cmdLogin.Size = New System.Drawing.Size(30, 30)
        Me.cmdLogin.TabIndex = 3
        Me.cmdLogin.Text = ">"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromName("@buttonShadow")
        Me.Panel2.BackgroundImageSource = "resource.wx/Wisej.Ext.FontAwesome/contacts.svg"
        Me.StyleSheetLogin.SetCssClass(Me.Panel2, "imgtonda")
        Me.Panel2.ForeColor = System.Drawing.Color.White
        Me.Panel2.Location = New System.Drawing.Point(52, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(180, 180)
        Me.Panel2.TabIndex = 6
        '
        'lblStato
        '
        Me.lblStato.Font = New System.Drawing.Font("Helvetica", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblStato.Location = New System.Drawing.Point(12, 290)
        Me.lblStato.Name = "lblStato"
        Me.lblStato.Size = New System.Drawing.Size(259, 48)
        Me.lblStato.TabIndex = 3
        Me.lblStato.Text = "Utente o password non corretti. Riprovare"
        '
        'txtPass
        '
        Me.txtPass.AutoSize = False
        Me.txtPass.InputType.Type = Wisej.Web.TextBoxType.Password
        Me.txtPass.Location = New System.Drawing.Point(21, 245)
        Me.txtPass.Name = "txtPass"
        Me.txtPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPass.Size = New System.Drawing.Size(230, 30)
        Me.txtPass.TabIndex = 2
        Me.txtPass.Watermark = "Password"
        '
        'txtUtente
        '
        Me.txtUtente.AutoSize = False
        Me.txtUtente.Location = New System.Drawing.Point(21, 202)
        Me.txtUtente.Name = "txtUtente"
        Me.txtUtente.Size = New System.Drawing.Size(230, 30)
        Me.txtUtente.TabIndex = 1
        Me.txtUtente.Watermark = "Nome utente"
        '
        'StyleSheetLogin
        '
        Me.StyleSheetLogin.Styles = ".imgtonda" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    border-radius: 50%;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "}"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.ImageSource = "Images/logo-zalverix.png"
        Me.PictureBox1.Location = New System.Drawing.Point(5, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(311, 119)
        Me.PictureBox1.SizeMode = Wisej.Web.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 7
        '
        'PageLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = Wisej.Web.AutoScaleMode.Font
        Me.BackgroundImageLayout = Wisej.Web.ImageLayout.Zoom
        Me.BackgroundImageSource = "Images/sfondo3.jpg"
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "PageLogin"
        Me.Size = New System.Drawing.Size(1285, 547)
        Me.Text = "NorvaVan"
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Wisej.Web.Panel
    Friend WithEvents txtPass As Wisej.Web.TextBox
    Friend WithEvents txtUtente As Wisej.Web.TextBox
    Friend WithEvents lblStato As Wisej.Web.Label
    Friend WithEvents StyleSheetLogin As Wisej.Web.StyleSheet
    Friend WithEvents Panel2 As Wisej.Web.Panel
    Friend WithEvents PictureBox1 As Wisej.Web.PictureBox
    Friend WithEvents cmdLogin As Wisej.Web.Button
End Class
