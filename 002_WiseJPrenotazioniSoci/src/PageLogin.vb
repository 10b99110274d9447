Imports Wisej.Web

Public Class PageLogin

    Private Sub Login_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When a debugger is attached, the demo credentials are filled in and login runs at once,
        ' before the status label is cleared and the panel is centred.
        If Debugger.IsAttached Then
            txtUtente.Text = "demo"
            txtPass.Text = "demo"
            Login()
        End If
        lblStato.Text = ""

        ' Centres Panel1 in the page's client area using half the leftover width and height.
        Panel1.Left = (ClientSize.Width - Panel1.Width) / 2
        Panel1.Top = (ClientSize.Height - Panel1.Height) / 2

    End Sub


    Private Sub cmdLogin_Click(sender As Object, e As EventArgs) Handles cmdLogin.Click
        Login()
    End Sub

    Sub Login()
        Dim mydb As New clsConnessione
        Dim tabella As New NetDb.Recordset
        ' Loads the row for the typed user name, which passes through toStringQuery before being
        ' joined into the query text.
        tabella.Open("SELECT * FROM UTENTI WHERE UTENTE='" & txtUtente.Text.toStringQuery & "'", mydb.proprieta.Connection)
        ' Succeeds only when exactly one row matches and hashing the typed password with the
        ' stored PASS value gives back that same stored value.
        If tabella.RecordCount = 1 AndAlso txtPass.Text.ToPasswordHash(tabella.Fields("PASS").Value) = tabella.Fields("PASS").Value Then
            ' The login time is written to accesso and saved before the session fields are filled.
            tabella.Fields("accesso").Value = Now
            tabella.Update()
            LoginInfo.Codutente = tabella.Fields("id").Value
            LoginInfo.Descrizione = tabella.Fields("descrizione").Value
            LoginInfo.CodCliente = tabella.Fields("codcliente").Value
            Wisej.Base.ApplicationBase.Session.IsLoggedOn = True

            Application.Desktop = New Desktop1

        Else
            lblStato.Text = "Utente o password non riconosciuti"
            ' Any failure, including zero or several matching rows, leaves the session marked as
            ' not logged on.
            Wisej.Base.ApplicationBase.Session.IsLoggedOn = False
        End If

    End Sub

    Private Sub txtUtente_KeyDown(sender As Object, e As KeyEventArgs) Handles txtUtente.KeyDown
        ' Pressing Enter in either field runs the same login as the button.
        If e.KeyCode = Keys.Enter Then
            Login()
        End If
    End Sub

    Private Sub txtPass_KeyDown(sender As Object, e As KeyEventArgs) Handles txtPass.KeyDown
        If e.KeyCode = Keys.Enter Then
            Login()
        End If
    End Sub
End Class
