' A Wisej panel that lists the current client's members in a grid, filters them, and copies the
' selected row into edit fields. On load it applies a shadow CSS class, hooks MouseDown2 onto
' every nested control, and fills the grid and the role combo from two queries through one
' recordset. MouseDown2 brings the panel to the front and moves the shadow to it. Hovering the
' title label makes the panel movable, and leaving the label makes it fixed again.
Imports System.Drawing
Imports Wisej.Web
Public Class ctAnagrafiacaSoci

    Sub MouseDown2(ByVal sender As Object, ByVal e As System.EventArgs)

        Me.BringToFront()
        If StyleSheet1.GetCssClass(Me) <> "ombraform" Then
            StyleSheet1.SetCssClass(Me, "ombraform")
        End If
        ' Tag "1" marks the sibling that holds the shadow, so only the sibling clicked last keeps
        ' one.
        For Each ctl As Control In Me.Parent.Controls
            If ctl.Tag = "1" Then
                ctl.Tag = ""
                ctl.Eval("this.getContentElement().setStyles({""box-shadow"": ""none""})")
            End If
        Next
        ' An empty value removes the inline "none" that was set when this panel lost the shadow,
        ' so the shadow from the CSS class shows again.
        If Me.Tag = "" Then
            Me.Eval("this.getContentElement().setStyles({""box-shadow"": """"})")
        End If
        Me.Tag = "1"
    End Sub
    Private Sub lblTitolo_MouseLeave(sender As Object, e As EventArgs) Handles lblTitolo.MouseLeave
        Me.Movable = False
    End Sub
    Private Sub lblTitolo_MouseHover(sender As Object, e As EventArgs) Handles lblTitolo.MouseHover
        Me.Movable = True
        Call MouseDown2(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' The method recurses on each child that has children, so controls at any depth raise
    ''' MouseDown2.
    ''' </summary>
    Sub AllControls(ByRef ctl As Control)  'Add MouseDown handler to the control and to its nested controls.
        AddHandler ctl.MouseDown, New MouseEventHandler(AddressOf MouseDown2)
        For Each Ctls As Control In ctl.Controls
            AddHandler Ctls.MouseDown, New MouseEventHandler(AddressOf MouseDown2)
            If Ctls.HasChildren = True Then
                Call AllControls(Ctls)
            End If
        Next Ctls
    End Sub

    Private Sub ctAnagrafiacaSoci_Load(sender As Object, e As EventArgs) Handles Me.Load
        StyleSheet1.SetCssClass(Me, "ombraform")
        picWinClose.ForeColor = Color.White
        PicWinMax.ForeColor = Color.White

        Call AllControls(Me)
        Dim Connessione As New clsConnessione
        Dim rs As New NetDb.Recordset

        ' The grid shows only the rows for the logged-in client's code.
        rs.Open("SELECT * FROM ANASOCI WHERE CODCLIENTE=" & LoginInfo.CodCliente, Connessione.proprieta.Connection)

        If Dg1.DataSource IsNot Nothing Then
            Dg1.DataSource = Nothing
        End If
        Dg1.DataSource = rs.GetDataTable

        Dg1.Columns("NOMINATIVO").Width = 300

        txtRicerca.Focus()
        rs.Close()
        ' The recordset is reused after Close. CODTAB is the combo value, which is matched against
        ' the carica cell when a row is selected.
        rs.Open("SELECT * FROM CARICA order by descri", Connessione.proprieta.Connection)
        cmbCarica.DataSource = rs.GetDataTable()
        cmbCarica.DisplayMember = "DESCRI"
        cmbCarica.ValueMember = "CODTAB"
    End Sub

    Private Sub txtRicerca_KeyDown(sender As Object, e As KeyEventArgs) Handles txtRicerca.KeyDown
        ' The filter runs only on Enter.
        If e.KeyCode = Keys.Enter Then
            ' Numeric text does an exact id match, so "42" gives "IDSOCIO = 42". Other text does a
            ' substring match, so "ros" gives NOMINATIVO like '%ros%'.
            If IsNumeric(txtRicerca.Text) Then
                Dg1.DataSource.defaultview.rowfilter = "IDSOCIO = " & txtRicerca.Text
            Else
                Dg1.DataSource.defaultview.rowfilter = ("NOMINATIVO like '%" & txtRicerca.Text.toStringQuery & "%'")
            End If
        End If
    End Sub

    Private Sub Dg1_Click(sender As Object, e As EventArgs) Handles Dg1.Click

    End Sub

    Private Sub Dg1_SelectionChanged(sender As Object, e As EventArgs) Handles Dg1.SelectionChanged
        ' No row is current when the grid is empty.
        If Dg1.CurrentRow Is Nothing Then Return

        With Dg1.CurrentRow
            txtIdSocio.Text = .Cells("idsocio").Value
            txtNominativo.Text = .Cells("nominativo").Value
            txtCag.Text = .Cells("cag").Value.ToString
            txtIndirizzo.Text = .Cells("indirizzo").Value
            txtCap.Text = .Cells("cap").Value
            txtLocalita.Text = .Cells("localita").Value
            txtProvincia.Text = .Cells("pr").Value
            txtDatanascita.Text = .Cells("datanascita").Value.ToString
            cmbCarica.SelectedValue = .Cells("carica").Value
            txtPiva.Text = .Cells("PIVA").Value.ToString
            totAzioniUpDown.Value = .Cells("totazi").Value()
            txtStato.Text = .Cells("stsoci").Value
        End With
    End Sub

    Private Sub PicWinMax_Click(sender As Object, e As EventArgs) Handles PicWinMax.Click
        ' The icon name holds the state. "window-restore" means the panel is docked to fill. Any
        ' other name leaves the click with no effect.
        If PicWinMax.BackgroundImageSource = "window-restore" Then
            PicWinMax.BackgroundImageSource = "window-maximixe2"
            Me.Dock = DockStyle.None
        ElseIf PicWinMax.BackgroundImageSource = "window-maximixe2" Then
            PicWinMax.BackgroundImageSource = "window-restore"
            Me.Dock = DockStyle.Fill
        End If
    End Sub
    Private Sub picWinClose_Click(sender As Object, e As EventArgs) Handles picWinClose.Click
        ' Closing disposes the panel instead of hiding it.
        Call Me.Dispose()
    End Sub
End Class
