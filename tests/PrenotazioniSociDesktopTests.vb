Imports WiseJPrenotazioniSoci

' Each test opens a desktop for client 901, whose members and charges it inserts and removes.
Public Class PrenotazioniSociDesktopTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test, so the constructor and Dispose wrap every test
    ''' with its own rows and its own Desktop1.
    ''' </summary>
    Private ReadOnly desktop As Desktop1

    ''' <summary>
    ''' Each row holds values in the order of the INSERT's column list. Member 90004 belongs to
    ''' client 902, so it must never appear in client 901's lists. Member 90002's DBNull values go
    ''' in as SQL NULL, to test empty fields.
    ''' </summary>
    Private Shared ReadOnly Members As Object()() = {
        New Object() {90001, 901, "Rossi Mario", "C1", "Via Roma 1", "00100", "Roma", "RM", #5/1/1970#, 9002, "0123", 5, "Attivo"},
        New Object() {90002, 901, "Bianchi Anna", DBNull.Value, "Via Po 2", "10100", "Torino", "TO", DBNull.Value, DBNull.Value, DBNull.Value, 2, "Sospeso"},
        New Object() {90003, 901, "Rossini Luca", "C3", "Via Verdi 3", "20100", "Milano", "MI", DBNull.Value, 9001, DBNull.Value, 1, "Attivo"},
        New Object() {90004, 902, "Rossi Altro", "C4", "Via X", "00000", "X", "XX", DBNull.Value, 9001, DBNull.Value, 0, "Attivo"}
    }

    Sub New()
        ' Codes 9001 and 9002 are the ones the members' carica column refers to. Their
        ' descriptions start with ZZ and AA, so they fall at opposite ends of a sorted list.
        Execute("INSERT INTO CARICA (CODTAB, DESCRI) VALUES (@p0, @p1), (@p2, @p3)", 9001, "ZZ Tesoriere", 9002, "AA Revisore")
        For Each member In Members
            ' Each member's array fills Execute's ParamArray, binding its 13 values to @p0 through
            ' @p12.
            Execute("INSERT INTO ANASOCI (IDSOCIO, CODCLIENTE, NOMINATIVO, cag, indirizzo, cap, localita, pr, datanascita, carica, PIVA, totazi, stsoci) " &
                    "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12)", member)
        Next
        ' The client is set before the desktop is built, and the tests expect panels to list only
        ' this client's members.
        LoginInfo.CodCliente = 901
        desktop = New Desktop1
        ' Setting Desktop calls its Show, which raises Load on the first showing.
        Application.Desktop = desktop
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        ' Rows are removed by the same ids and codes the constructor inserted, so the next test
        ' inserts them again from a clean state.
        Execute("DELETE FROM ANASOCI WHERE IDSOCIO BETWEEN @p0 AND @p1", 90001, 90004)
        Execute("DELETE FROM CARICA WHERE CODTAB IN (@p0, @p1)", 9001, 9002)
    End Sub

    Private Function OpenSoci() As ctAnagrafiacaSoci
        desktop.mnAnagraficaSoci.PerformClick()
        ' The newest panel is expected as the first of desktop.Controls, which is the front in the
        ' stub's ordering.
        Return desktop.Controls(0)
    End Function

    Private Shared Function Ids(panel As ctAnagrafiacaSoci) As Integer()
        ' This reads the DefaultView rather than the table's Rows, so the ids follow whatever
        ' filter the panel's search has set.
        Return DirectCast(panel.Dg1.DataSource, DataTable).DefaultView.Cast(Of DataRowView).Select(Function(r) CInt(r("IDSOCIO"))).ToArray()
    End Function

    <Fact>
    Sub SociOpensAPanelPerClickWithTheClientsMembers()
        Dim first = OpenSoci()
        Dim panel = OpenSoci()
        Assert.NotSame(first, panel)
        Assert.Equal(2, desktop.Controls.OfType(Of ctAnagrafiacaSoci).Count())
        ' 90004 is left out because it belongs to client 902.
        Assert.Equal({90001, 90002, 90003}, Ids(panel))
        Assert.Equal(300, panel.Dg1.Columns("NOMINATIVO").Width)
        Dim charges = DirectCast(panel.cmbCarica.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) r("DESCRI").ToString()).ToList()
        ' Sorting a copy case-insensitively and comparing it with the original shows that the
        ' combo's rows already come in that order.
        Assert.Equal(charges.OrderBy(Function(d) d, StringComparer.OrdinalIgnoreCase), charges)
        Assert.Contains("AA Revisore", charges)
        Assert.Equal("CODTAB", panel.cmbCarica.ValueMember)
    End Sub

    <Theory>
    <InlineData("90002", New Integer() {90002})>
    <InlineData("ross", New Integer() {90001, 90003})>
    <InlineData("", New Integer() {90001, 90002, 90003})>
    Sub SearchMatchesNumberOrPartOfName(text As String, expected As Integer())
        Dim panel = OpenSoci()
        ' A search for 90001 runs first, so each case also shows that a new search replaces the
        ' earlier one. An empty text brings back all three members, and "ross" matches both Rossi
        ' and Rossini.
        panel.txtRicerca.Text = "90001"
        panel.txtRicerca.PerformKeyDown(Keys.Enter)
        panel.txtRicerca.Text = text
        panel.txtRicerca.PerformKeyDown(Keys.Enter)
        Assert.Equal(expected, Ids(panel))
    End Sub

    <Fact>
    Sub SelectingAMemberFillsTheDetails()
        Dim panel = OpenSoci()
        panel.Dg1.PerformSelect(0)
        Assert.Equal("90001", panel.txtIdSocio.Text)
        Assert.Equal("Rossi Mario", panel.txtNominativo.Text)
        Assert.Equal("RM", panel.txtProvincia.Text)
        ' 9002 is Rossi Mario's carica, read back as the CODTAB of the selected combo row.
        Assert.Equal(9002, panel.cmbCarica.SelectedValue)
        Assert.Equal(5D, panel.totAzioniUpDown.Value)
        panel.Dg1.PerformSelect(1)
        Assert.Equal("Bianchi Anna", panel.txtNominativo.Text)
        ' Bianchi Anna's NULL cag must show as empty text, and her NULL carica as no selection.
        Assert.Equal("", panel.txtCag.Text)
        Assert.Null(panel.cmbCarica.SelectedValue)
        Assert.Equal("Sospeso", panel.txtStato.Text)
    End Sub

    <Fact>
    Sub PanelMaximisesMovesFromItsTitleAndCloses()
        Dim panel = OpenSoci()
        ' Each click on PicWinMax toggles the dock between Fill and None.
        panel.PicWinMax.PerformClick()
        Assert.Equal(DockStyle.Fill, panel.Dock)
        panel.PicWinMax.PerformClick()
        Assert.Equal(DockStyle.None, panel.Dock)
        ' The panel is movable only while the pointer is over its title.
        panel.lblTitolo.PerformMouseHover()
        Assert.True(panel.Movable)
        panel.lblTitolo.PerformMouseLeave()
        Assert.False(panel.Movable)
        panel.picWinClose.PerformClick()
        Assert.DoesNotContain(panel, desktop.Controls)
    End Sub

    <Fact>
    Sub MouseDownHandsTheActiveMarkToThePanelBehind()
        Dim back = OpenSoci()
        Dim front = OpenSoci()
        ' A mouse down on a field inside the back panel, not only on its title, must bring that
        ' panel to the front. It must also move the "1" Tag and the ombraform class onto it.
        back.txtCap.PerformMouseDown()
        Assert.Same(back, desktop.Controls(0))
        Assert.Equal("1", back.Tag)
        Assert.Equal("", front.Tag)
        Assert.Equal("ombraform", back.StyleSheet1.GetCssClass(back))
        front.lblTitolo.PerformMouseHover()
        Assert.Same(front, desktop.Controls(0))
        Assert.Equal("1", front.Tag)
        Assert.Equal("", back.Tag)
        ' Reordering the panels must leave the menu bar among the desktop's controls.
        Assert.Contains(desktop.MenuBar1, desktop.Controls)
    End Sub

    <Fact>
    Sub TrasportiOpensOnceAndComesToTheFront()
        desktop.mnAnagraficaTrasporti.PerformClick()
        Dim form = Application.OpenForms("AnagraficaTrasporti")
        Dim other As New Window1
        other.Show()
        ' Window1's Show put itself at index 0 of OpenForms. This second click must reuse the
        ' existing form and put it back in front, rather than open another.
        desktop.mnAnagraficaTrasporti.PerformClick()
        Assert.IsType(Of FrmAnagraficaTrasporti)(form)
        Assert.Single(Application.OpenForms.Where(Function(f) f.Name = "AnagraficaTrasporti"))
        Assert.Same(form, Application.OpenForms(0))
        ' OpenForms is Shared, so both forms are disposed to take them out of it before other
        ' tests run.
        other.Dispose()
        form.Dispose()
    End Sub

    <Fact>
    Sub StartButtonShowsTheStartMenu()
        desktop.cmdStart.PerformClick()
        ' UserPopup.Shown is never cleared between tests, so the last entry is the popup this
        ' click showed.
        Dim popup = Assert.IsType(Of StartPopup)(UserPopup.Shown.Last())
        Assert.Same(desktop.cmdStart, popup.Opener)
        Assert.Equal(Placement.BottomStart, popup.Alignment)
        Assert.Equal("Gestione soci", popup.mGestioneSoci.Label1.Text)
        Assert.NotNull(popup.mGestioneSoci.PictureBox1.Image)
    End Sub

    <Fact>
    Sub CustomFormPlacesItsCloseAndBecomesTheActivePanel()
        Dim panel = OpenSoci()
        Dim form As New CustomForm With {.Parent = desktop}
        form.Show()
        ' The close picture's expected left edge is 465, that is 500 − 32 − 3.
        Assert.Equal(500 - 32 - 3, form.picClose.Left)
        form.lblTitolo.PerformMouseHover()
        Assert.True(form.Movable)
        Assert.Same(form, desktop.Controls(0))
        Assert.Equal("1", form.Tag)
        Assert.Equal("", panel.Tag)
        form.lblTitolo.PerformMouseLeave()
        Assert.False(form.Movable)
        ' After AllControls, a mouse down on a child such as picClose must bring the form back in
        ' front of the panel that the hover had just raised.
        form.AllControls(form)
        panel.lblTitolo.PerformMouseHover()
        form.picClose.PerformMouseDown()
        Assert.Same(form, desktop.Controls(0))
        Assert.Equal("1", form.Tag)
    End Sub

    <Fact>
    Sub FrmMainAndWindow1Open()
        Dim main As New FrmMain
        Dim window As New Window1
        main.Show()
        window.Show()
        Assert.Same(main, Application.OpenForms("FrmMain"))
        Assert.Same(window, Application.OpenForms("Window1"))
        ' FrmMain must be an MDI container whose menu is its own MainMenu1.
        Assert.True(main.IsMdiContainer)
        Assert.Same(main.MainMenu1, main.Menu)
        main.Dispose()
        window.Dispose()
    End Sub

End Class
