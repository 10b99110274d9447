Imports Wisej.Web

''' <summary>
''' Login page that centres Panel1 when loaded; pressing Enter in either text box or clicking
''' cmdLogin calls Login, which marks the session as logged on and replaces the desktop with a new
''' Desktop1.
''' </summary>
Public Class PageLogin

    Private Sub Login_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        lblStato.Text = ""
        ' Dividing with / gives a Double that is rounded into Left; a width of 1000 with a
        ' 301-wide panel gives 349.5, stored as 350.
        Panel1.Left = (ClientSize.Width - Panel1.Width) / 2
        Panel1.Top = (ClientSize.Height - Panel1.Height) / 2
        txtUtente.Focus()

    End Sub

    Sub Login()

        Wisej.Web.Application.Session.IsLoggedOn = True
        Wisej.Web.Application.Desktop = New Desktop1

    End Sub

    Private Sub txtUtente_KeyDown(sender As Object, e As KeyEventArgs) Handles txtUtente.KeyDown

        If e.KeyCode = Keys.Enter Then Login()

    End Sub

    Private Sub txtPass_KeyDown(sender As Object, e As KeyEventArgs) Handles txtPass.KeyDown

        If e.KeyCode = Keys.Enter Then Login()

    End Sub

    Private Sub cmdLogin_Click(sender As Object, e As EventArgs) Handles cmdLogin.Click

        Login()

    End Sub

End Class
