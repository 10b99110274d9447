Imports WiseJPrenotazioniSoci

''' <summary>
''' Checks the login page and its settings: the centred layout, reading keys from the [Setup]
''' section of an INI file, and the login outcomes against real UTENTI rows. Each login test inserts
''' its own user, drives the page, and deletes the row in Finally even when an assertion fails.
''' </summary>
Public Class PrenotazioniSociLoginTests

    <Fact>
    Sub StartShowsLoginPageCentred()
        Dim page = Start(Of PageLogin)()
        Assert.Equal("", page.lblStato.Text)
        ' Integer-divided centring: (1285 - 319) \ 2 = 483 and (630 - 205) \ 2 = 212.
        Assert.Equal(New Drawing.Point((1285 - 319) \ 2, (630 - 205) \ 2), page.Panel1.Location)
    End Sub

    <Fact>
    Sub SettingsComeFromSetupIni()
        Dim file = IO.Path.GetTempFileName()
        ' The test expects lookup to read only [Setup], ignoring case and the spaces around "=",
        ' so db=no under [altro] is skipped.
        IO.File.WriteAllText(file, "[altro]" & vbLf & "db=no" & vbLf & "[Setup]" & vbLf & "DB = Località" & vbLf)
        Try
            Assert.Equal("Località", LeggiINI("db", file))
            Assert.Equal("", LeggiINI("ip", file))
            ' A missing key and a missing file both yield "".
            Assert.Equal("", LeggiINI("db", file & ".manca"))
        Finally
            IO.File.Delete(file)
        End Try
        Assert.Equal("127.0.0.1", Module1.dbIp)
        Assert.Equal(LeggiINI("db"), Module1.dbNomeDb)
        Assert.NotEqual("", Module1.dbUtente & Module1.dbPass)
    End Sub

    ' Logs in through the page as a user would; returns the new user's id, stored with the password's hash.
    Private Shared Function LogIn(password As String, typed As String, Optional how As String = "cmdLogin", Optional user As String = "prova") As Integer
        ' Stores the hash salted with "sale-di-prova"; LAST_INSERT_ID returns the new row's id.
        Dim id As Integer = Execute("INSERT INTO UTENTI (UTENTE, PASS, descrizione, codcliente) VALUES (@p0, @p1, 'Prova', 77); SELECT LAST_INSERT_ID()", user, password.ToPasswordHash("sale-di-prova"))
        Dim page = Start(Of PageLogin)()
        page.txtUtente.Text = user
        page.txtPass.Text = typed
        Press(page, how)
        Return id
    End Function

    <Fact>
    Sub GoodLoginSavesAccessAndKeepsTheUserInTheSession()
        Dim before = Application.Desktop
        Dim id = LogIn("segreta", "segreta")
        Try
            Dim accesso As Date = Execute("SELECT accesso FROM UTENTI WHERE id = @p0", id)
            ' Allows one minute either side for clock and query delay.
            Assert.InRange(accesso, Now.AddMinutes(-1), Now.AddMinutes(1))
            Assert.Equal(id, LoginInfo.Codutente)
            Assert.Equal("Prova", LoginInfo.Descrizione)
            Assert.Equal(77, LoginInfo.CodCliente)
            Assert.True(LoginInfo.IsLoggedOn)
            Assert.NotSame(before, Assert.IsType(Of Desktop1)(Application.Desktop))
        Finally
            Execute("DELETE FROM UTENTI WHERE id = @p0", id)
        End Try
    End Sub

    <Fact>
    Sub WrongPasswordIsRefused()
        ' Triggers login from the password field; a refused login must leave accesso as NULL.
        Dim id = LogIn("segreta", "sbagliata", "txtPass")
        Try
            Assert.Equal("Utente o password non riconosciuti", DirectCast(Application.MainPage, PageLogin).lblStato.Text)
            Assert.False(LoginInfo.IsLoggedOn)
            Assert.Equal(DBNull.Value, Execute("SELECT accesso FROM UTENTI WHERE id = @p0", id))
        Finally
            Execute("DELETE FROM UTENTI WHERE id = @p0", id)
        End Try
    End Sub

    <Fact>
    Sub DemoPasswordIsStoredHashed()
        Dim demo As String = Execute("SELECT PASS FROM UTENTI WHERE UTENTE = 'demo'")
        Assert.NotEqual("demo", demo)
        ' Hashing "demo" with the stored value as salt must reproduce that value.
        Assert.Equal("demo".ToPasswordHash(demo), demo)
    End Sub

    <Fact>
    Sub QuoteAndBackslashInUserAreEscaped()
        ' The quote and backslash must reach the query unchanged, or no user would match.
        Dim id = LogIn("segreta", "segreta", "txtUtente", "l'a\b")
        Try
            Assert.True(LoginInfo.IsLoggedOn)
            Assert.Equal(id, LoginInfo.Codutente)
        Finally
            Execute("DELETE FROM UTENTI WHERE id = @p0", id)
        End Try
    End Sub

End Class
