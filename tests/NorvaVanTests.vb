<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Control.Focused, Application.OpenForms and Session are Shared in the stub, which is why the
''' assembly runs these tests one at a time.
''' </summary>
Public Class NorvaVanTests

    <Fact>
    Sub StartShowsLoginPageCentredWithFocusOnUser()
        Dim page = Start(Of NorvaVan.PageLogin)()
        Assert.Equal("", page.lblStato.Text)
        ' Centred by integer division: (1285 − 293) \ 2 = 496 and (547 − 366) \ 2 = 90.
        Assert.Equal(New Drawing.Point((1285 - 293) \ 2, (547 - 366) \ 2), page.Panel1.Location)
        Assert.Same(page.txtUtente, Control.Focused)
    End Sub

    <Theory>
    <InlineData("txtUtente")>
    <InlineData("txtPass")>
    <InlineData("cmdLogin")>
    Sub EnterOrClickLogsOnAndShowsDesktop(how As String)
        Dim page = Start(Of NorvaVan.PageLogin)()
        Dim before = Application.Desktop
        ' Session is one object kept across tests, so the flag is cleared first and the assertion
        ' can only pass if this logon sets it.
        Application.Session.IsLoggedOn = False
        Press(page, how)
        Assert.True(Application.Session.IsLoggedOn)
        Dim desktop = Assert.IsType(Of NorvaVan.Desktop1)(Application.Desktop)
        ' Each logon must build a new Desktop1 rather than keep the one from an earlier test.
        Assert.NotSame(before, desktop)
        Assert.Equal("", desktop.StyleSheet1.Styles)
        Assert.Equal("Images/sfondo3.jpg", desktop.Wallpaper)
        Assert.Equal(2, desktop.Items.Count)
    End Sub

    <Fact>
    Sub Window1Opens()
        Dim window As New NorvaVan.Window1
        window.Show()
        Assert.Same(window, Application.OpenForms("Window1"))
        Assert.Equal("Window1", window.Text)
        ' Disposing takes the form out of the shared OpenForms, so later lookups by name don't
        ' find it.
        window.Dispose()
    End Sub

End Class
