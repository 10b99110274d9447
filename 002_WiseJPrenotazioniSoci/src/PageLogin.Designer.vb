<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PageLogin
    Inherits Wisej.Web.Page

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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
    'E' possibile modificarla in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New Wisej.Web.Panel()
        Me.lblStato = New Wisej.Web.Label()
        Me.cmdLogin = New Wisej.Web.Button()
        Me.txtPass = New Wisej.Web.TextBox()
        Me.txtUtente = New Wisej.Web.TextBox()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = Wisej.Web.AnchorStyles.Top
        Me.Panel1.BackColor = System.Drawing.Color.GhostWhite
        Me.Panel1.BorderStyle = Wisej.Web.BorderStyle.Solid
        Me.Panel1.Controls.Add(Me.lblStato)
        Me.Panel1.Controls.Add(Me.cmdLogin)
        Me.Panel1.Controls.Add(Me.txtPass)
        Me.Panel1.Controls.Add(Me.txtUtente)
        Me.Panel1.Location = New System.Drawing.Point(39, 35)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.ShowCloseButton = False
        Me.Panel1.ShowHeader = True
        Me.Panel1.Size = New System.Drawing.Size(319, 205)
        Me.Panel1.TabIndex = 0
        Me.Panel1.Text = "Autenticazione"
        '
        'lblStato
        '
        Me.lblStato.AutoSize = True
        Me.lblStato.ForeColor = System.Drawing.Color.FromName("@invalid")
        Me.lblStato.Location = New System.Drawing.Point(18, 118)
        Me.lblStato.Name = "lblStato"
        Me.lblStato.Size = New System.Drawing.Size(69, 16)
        Me.lblStato.TabIndex = 3
        Me.lblStato.Text = "stato login"
        '
        'cmdLogin
        '
        Me.cmdLogin.Location = New System.Drawing.Point(214, 145)
        Me.cmdLogin.Name = "cmdLogin"
        Me.cmdLogin.Size = New System.Drawing.Size(100, 27)
        Me.cmdLogin.TabIndex = 2
        Me.cmdLogin.Text = "Login"
        '
        'txtPass
        '
        Me.txtPass.AutoSize = False
        Me.txtPass.InputType.Type = Wisej.Web.TextBoxType.Password
        Me.txtPass.Location = New System.Drawing.Point(18, 89)
        Me.txtPass.Name = "txtPass"
        Me.txtPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPass.Size = New System.Drawing.Size(230, 22)
        Me.txtPass.TabIndex = 1
        Me.txtPass.Watermark = "Password"
        '
        'txtUtente
        '
        Me.txtUtente.AutoSize = False
        Me.txtUtente.Location = New System.Drawing.Point(18, 42)
        Me.txtUtente.Name = "txtUtente"
        Me.txtUtente.Size = New System.Drawing.Size(230, 22)
        Me.txtUtente.TabIndex = 0
        Me.txtUtente.Watermark = "Nome utente"
        '
        'PageLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = Wisej.Web.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Name = "PageLogin"
        Me.Size = New System.Drawing.Size(1285, 630)
        Me.Text = "Page1"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Wisej.Web.Panel
    Friend WithEvents txtPass As Wisej.Web.TextBox
    Friend WithEvents txtUtente As Wisej.Web.TextBox
    Friend WithEvents lblStato As Wisej.Web.Label
    Friend WithEvents cmdLogin As Wisej.Web.Button
End Class
