<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctAnagrafiacaSoci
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctAnagrafiacaSoci))
        Me.GroupBox1 = New Wisej.Web.GroupBox()
        Me.Dg1 = New Wisej.Web.DataGridView()
        Me.txtRicerca = New Wisej.Web.TextBox()
        Me.Panel1 = New Wisej.Web.Panel()
        Me.cmbCarica = New Wisej.Web.ComboBox()
        Me.Label16 = New Wisej.Web.Label()
        Me.Label10 = New Wisej.Web.Label()
        Me.txtDatanascita = New Wisej.Web.MaskedTextBox()
        Me.Label15 = New Wisej.Web.Label()
        Me.Label1 = New Wisej.Web.Label()
        Me.txtTotAzioni = New Wisej.Web.TextBox()
        Me.txtIdSocio = New Wisej.Web.TextBox()
        Me.Label14 = New Wisej.Web.Label()
        Me.Label2 = New Wisej.Web.Label()
        Me.txtStato = New Wisej.Web.TextBox()
        Me.txtCag = New Wisej.Web.TextBox()
        Me.Label13 = New Wisej.Web.Label()
        Me.Label3 = New Wisej.Web.Label()
        Me.txtCarica = New Wisej.Web.TextBox()
        Me.txtNominativo = New Wisej.Web.TextBox()
        Me.Label12 = New Wisej.Web.Label()
        Me.Label4 = New Wisej.Web.Label()
        Me.TextBox11 = New Wisej.Web.TextBox()
        Me.txtIndirizzo = New Wisej.Web.TextBox()
        Me.Label11 = New Wisej.Web.Label()
        Me.Label5 = New Wisej.Web.Label()
        Me.txtCap = New Wisej.Web.TextBox()
        Me.Label6 = New Wisej.Web.Label()
        Me.txtLegaleRapp = New Wisej.Web.TextBox()
        Me.txtLocalita = New Wisej.Web.TextBox()
        Me.Label9 = New Wisej.Web.Label()
        Me.Label7 = New Wisej.Web.Label()
        Me.txtPiva = New Wisej.Web.TextBox()
        Me.txtProvincia = New Wisej.Web.TextBox()
        Me.Label8 = New Wisej.Web.Label()
        Me.picWinClose = New Wisej.Web.PictureBox()
        Me.lblTitolo = New Wisej.Web.Label()
        Me.StyleSheet1 = New Wisej.Web.StyleSheet(Me.components)
        Me.PicWinMax = New Wisej.Web.PictureBox()
        Me.MaskedTextBox1 = New Wisej.Web.MaskedTextBox()
        Me.Label17 = New Wisej.Web.Label()
        Me.MaskedTextBox2 = New Wisej.Web.MaskedTextBox()
        Me.Label18 = New Wisej.Web.Label()
        Me.Label19 = New Wisej.Web.Label()
        Me.totAzioniUpDown = New Wisej.Web.NumericUpDown()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Dg1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.picWinClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicWinMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.totAzioniUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((Wisej.Web.AnchorStyles.Top Or Wisej.Web.AnchorStyles.Bottom) _
            Or Wisej.Web.AnchorStyles.Left) _
            Or Wisej.Web.AnchorStyles.Right), Wisej.Web.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Dg1)
        Me.GroupBox1.Controls.Add(Me.txtRicerca)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 61)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(575, 527)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.Text = "Ricerca"
        '
        'Dg1
        '
        Me.Dg1.Anchor = CType((((Wisej.Web.AnchorStyles.Top Or Wisej.Web.AnchorStyles.Bottom) _
            Or Wisej.Web.AnchorStyles.Left) _
            Or Wisej.Web.AnchorStyles.Right), Wisej.Web.AnchorStyles)
        Me.Dg1.Location = New System.Drawing.Point(6, 54)
        Me.Dg1.Name = "Dg1"
        Me.Dg1.Size = New System.Drawing.Size(563, 462)
        Me.Dg1.TabIndex = 1
        Me.Dg1.VirtualMode = True
        '
        'txtRicerca
        '
        Me.txtRicerca.Location = New System.Drawing.Point(6, 22)
        Me.txtRicerca.Name = "txtRicerca"
        Me.txtRicerca.Size = New System.Drawing.Size(313, 22)
        Me.txtRicerca.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((Wisej.Web.AnchorStyles.Top Or Wisej.Web.AnchorStyles.Right), Wisej.Web.AnchorStyles)
        Me.Panel1.Controls.Add(Me.totAzioniUpDown)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.MaskedTextBox2)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.MaskedTextBox1)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.cmbCarica)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.txtDatanascita)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtTotAzioni)
        Me.Panel1.Controls.Add(Me.txtIdSocio)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtStato)
        Me.Panel1.Controls.Add(Me.txtCag)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtCarica)
        Me.Panel1.Controls.Add(Me.txtNominativo)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.TextBox11)
        Me.Panel1.Controls.Add(Me.txtIndirizzo)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtCap)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtLegaleRapp)
        Me.Panel1.Controls.Add(Me.txtLocalita)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.txtPiva)
        Me.Panel1.Controls.Add(Me.txtProvincia)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Location = New System.Drawing.Point(596, 70)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(398, 518)
        Me.Panel1.TabIndex = 30
        '
        'cmbCarica
        '
        Me.cmbCarica.AutoSize = False
        Me.cmbCarica.DropDownStyle = Wisej.Web.ComboBoxStyle.DropDownList
        Me.cmbCarica.Location = New System.Drawing.Point(113, 235)
        Me.cmbCarica.Name = "cmbCarica"
        Me.cmbCarica.Size = New System.Drawing.Size(280, 22)
        Me.cmbCarica.TabIndex = 32
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 238)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(47, 16)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "Carica"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(275, 209)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(82, 16)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "gg/mm/aaaa"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDatanascita
        '
        Me.txtDatanascita.Location = New System.Drawing.Point(113, 207)
        Me.txtDatanascita.Mask = "00/00/0000"
        Me.txtDatanascita.Name = "txtDatanascita"
        Me.txtDatanascita.Size = New System.Drawing.Size(156, 22)
        Me.txtDatanascita.TabIndex = 29
        Me.txtDatanascita.Text = "________"
        Me.txtDatanascita.TextMaskFormat = Wisej.Web.MaskFormat.IncludePrompt
        Me.txtDatanascita.ValidatingType = GetType(Date)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 209)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(82, 16)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Data nascita"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Id Socio"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTotAzioni
        '
        Me.txtTotAzioni.Location = New System.Drawing.Point(113, 484)
        Me.txtTotAzioni.Name = "txtTotAzioni"
        Me.txtTotAzioni.Size = New System.Drawing.Size(280, 22)
        Me.txtTotAzioni.TabIndex = 27
        '
        'txtIdSocio
        '
        Me.txtIdSocio.Location = New System.Drawing.Point(113, 12)
        Me.txtIdSocio.Name = "txtIdSocio"
        Me.txtIdSocio.Size = New System.Drawing.Size(280, 22)
        Me.txtIdSocio.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 487)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(84, 16)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Totale azioni"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Cag Socio"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtStato
        '
        Me.txtStato.Location = New System.Drawing.Point(113, 456)
        Me.txtStato.Name = "txtStato"
        Me.txtStato.Size = New System.Drawing.Size(280, 22)
        Me.txtStato.TabIndex = 25
        '
        'txtCag
        '
        Me.txtCag.Location = New System.Drawing.Point(113, 40)
        Me.txtCag.Name = "txtCag"
        Me.txtCag.Size = New System.Drawing.Size(280, 22)
        Me.txtCag.TabIndex = 3
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 459)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(74, 16)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Stato socio"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Nominativo"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCarica
        '
        Me.txtCarica.Location = New System.Drawing.Point(113, 428)
        Me.txtCarica.Name = "txtCarica"
        Me.txtCarica.Size = New System.Drawing.Size(280, 22)
        Me.txtCarica.TabIndex = 23
        '
        'txtNominativo
        '
        Me.txtNominativo.Location = New System.Drawing.Point(113, 68)
        Me.txtNominativo.Name = "txtNominativo"
        Me.txtNominativo.Size = New System.Drawing.Size(280, 22)
        Me.txtNominativo.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 431)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(82, 16)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Carica socio"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Indirizzo"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(113, 400)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(280, 22)
        Me.TextBox11.TabIndex = 21
        '
        'txtIndirizzo
        '
        Me.txtIndirizzo.Location = New System.Drawing.Point(113, 96)
        Me.txtIndirizzo.Name = "txtIndirizzo"
        Me.txtIndirizzo.Size = New System.Drawing.Size(280, 22)
        Me.txtIndirizzo.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 403)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(75, 16)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Nominativo"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 127)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 16)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Cap"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCap
        '
        Me.txtCap.Location = New System.Drawing.Point(113, 124)
        Me.txtCap.Name = "txtCap"
        Me.txtCap.Size = New System.Drawing.Size(280, 22)
        Me.txtCap.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 155)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(54, 16)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Località"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLegaleRapp
        '
        Me.txtLegaleRapp.Location = New System.Drawing.Point(113, 374)
        Me.txtLegaleRapp.Name = "txtLegaleRapp"
        Me.txtLegaleRapp.Size = New System.Drawing.Size(280, 22)
        Me.txtLegaleRapp.TabIndex = 17
        '
        'txtLocalita
        '
        Me.txtLocalita.Location = New System.Drawing.Point(113, 152)
        Me.txtLocalita.Name = "txtLocalita"
        Me.txtLocalita.Size = New System.Drawing.Size(280, 22)
        Me.txtLocalita.TabIndex = 11
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 377)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(87, 16)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Legale Rapp."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 183)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 16)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Provincia"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPiva
        '
        Me.txtPiva.Location = New System.Drawing.Point(113, 346)
        Me.txtPiva.Name = "txtPiva"
        Me.txtPiva.Size = New System.Drawing.Size(280, 22)
        Me.txtPiva.TabIndex = 15
        '
        'txtProvincia
        '
        Me.txtProvincia.Location = New System.Drawing.Point(113, 180)
        Me.txtProvincia.Name = "txtProvincia"
        Me.txtProvincia.Size = New System.Drawing.Size(280, 22)
        Me.txtProvincia.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 349)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 16)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "PIVA"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picWinClose
        '
        Me.picWinClose.Anchor = CType((Wisej.Web.AnchorStyles.Top Or Wisej.Web.AnchorStyles.Right), Wisej.Web.AnchorStyles)
        Me.picWinClose.BackColor = System.Drawing.Color.Transparent
        Me.picWinClose.BackgroundImageLayout = Wisej.Web.ImageLayout.Center
        Me.picWinClose.BackgroundImageSource = "window-close"
        Me.StyleSheet1.SetCssClass(Me.picWinClose, "illumina")
        Me.picWinClose.ForeColor = System.Drawing.Color.Black
        Me.picWinClose.Location = New System.Drawing.Point(965, 3)
        Me.picWinClose.Name = "picWinClose"
        Me.picWinClose.Size = New System.Drawing.Size(32, 32)
        Me.picWinClose.TabIndex = 37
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
        Me.lblTitolo.Size = New System.Drawing.Size(1000, 40)
        Me.lblTitolo.TabIndex = 36
        Me.lblTitolo.Text = "Anagrafica soci - (sola lettura)"
        Me.lblTitolo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StyleSheet1
        '
        Me.StyleSheet1.Styles = resources.GetString("StyleSheet1.Styles")
        '
        'PicWinMax
        '
        Me.PicWinMax.Anchor = CType((Wisej.Web.AnchorStyles.Top Or Wisej.Web.AnchorStyles.Right), Wisej.Web.AnchorStyles)
        Me.PicWinMax.BackColor = System.Drawing.Color.Transparent
        Me.PicWinMax.BackgroundImageLayout = Wisej.Web.ImageLayout.Center
        Me.PicWinMax.BackgroundImageSource = "window-maximixe2"
        Me.StyleSheet1.SetCssClass(Me.PicWinMax, "illumina")
        Me.PicWinMax.ForeColor = System.Drawing.Color.Black
        Me.PicWinMax.Location = New System.Drawing.Point(927, 3)
        Me.PicWinMax.Name = "PicWinMax"
        Me.PicWinMax.Size = New System.Drawing.Size(32, 32)
        Me.PicWinMax.TabIndex = 38
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Location = New System.Drawing.Point(113, 262)
        Me.MaskedTextBox1.Mask = "00/00/0000"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(156, 22)
        Me.MaskedTextBox1.TabIndex = 34
        Me.MaskedTextBox1.Text = "________"
        Me.MaskedTextBox1.TextMaskFormat = Wisej.Web.MaskFormat.IncludePrompt
        Me.MaskedTextBox1.ValidatingType = GetType(Date)
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 264)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(87, 16)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "Data delibera"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.Location = New System.Drawing.Point(113, 290)
        Me.MaskedTextBox2.Mask = "00/00/0000"
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.Size = New System.Drawing.Size(156, 22)
        Me.MaskedTextBox2.TabIndex = 36
        Me.MaskedTextBox2.Text = "________"
        Me.MaskedTextBox2.TextMaskFormat = Wisej.Web.MaskFormat.IncludePrompt
        Me.MaskedTextBox2.ValidatingType = GetType(Date)
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(12, 292)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(107, 16)
        Me.Label18.TabIndex = 35
        Me.Label18.Text = "Data decorrenza"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(12, 321)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(84, 16)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "Totale azioni"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'totAzioniUpDown
        '
        Me.totAzioniUpDown.Location = New System.Drawing.Point(113, 319)
        Me.totAzioniUpDown.Name = "totAzioniUpDown"
        Me.totAzioniUpDown.Size = New System.Drawing.Size(156, 22)
        Me.totAzioniUpDown.TabIndex = 38
        Me.totAzioniUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ctAnagrafiacaSoci
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.PicWinMax)
        Me.Controls.Add(Me.picWinClose)
        Me.Controls.Add(Me.lblTitolo)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.StyleSheet1.SetCssClass(Me, "ombraform")
        Me.Name = "ctAnagrafiacaSoci"
        Me.ResizableEdges = CType((Wisej.Web.AnchorStyles.Bottom Or Wisej.Web.AnchorStyles.Right), Wisej.Web.AnchorStyles)
        Me.Size = New System.Drawing.Size(1000, 600)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Dg1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picWinClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicWinMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.totAzioniUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As Wisej.Web.GroupBox
    Friend WithEvents Dg1 As Wisej.Web.DataGridView
    Friend WithEvents txtRicerca As Wisej.Web.TextBox
    Friend WithEvents Panel1 As Wisej.Web.Panel
    Friend WithEvents Label1 As Wisej.Web.Label
    Friend WithEvents txtTotAzioni As Wisej.Web.TextBox
    Friend WithEvents txtIdSocio As Wisej.Web.TextBox
    Friend WithEvents Label14 As Wisej.Web.Label
    Friend WithEvents Label2 As Wisej.Web.Label
    Friend WithEvents txtStato As Wisej.Web.TextBox
    Friend WithEvents txtCag As Wisej.Web.TextBox
    Friend WithEvents Label13 As Wisej.Web.Label
    Friend WithEvents Label3 As Wisej.Web.Label
    Friend WithEvents txtCarica As Wisej.Web.TextBox
    Friend WithEvents txtNominativo As Wisej.Web.TextBox
    Friend WithEvents Label12 As Wisej.Web.Label
    Friend WithEvents Label4 As Wisej.Web.Label
    Friend WithEvents TextBox11 As Wisej.Web.TextBox
    Friend WithEvents txtIndirizzo As Wisej.Web.TextBox
    Friend WithEvents Label11 As Wisej.Web.Label
    Friend WithEvents Label5 As Wisej.Web.Label
    Friend WithEvents txtCap As Wisej.Web.TextBox
    Friend WithEvents Label6 As Wisej.Web.Label
    Friend WithEvents txtLegaleRapp As Wisej.Web.TextBox
    Friend WithEvents txtLocalita As Wisej.Web.TextBox
    Friend WithEvents Label9 As Wisej.Web.Label
    Friend WithEvents Label7 As Wisej.Web.Label
    Friend WithEvents txtPiva As Wisej.Web.TextBox
    Friend WithEvents txtProvincia As Wisej.Web.TextBox
    Friend WithEvents Label8 As Wisej.Web.Label
    Friend WithEvents picWinClose As Wisej.Web.PictureBox
    Friend WithEvents lblTitolo As Wisej.Web.Label
    Friend WithEvents StyleSheet1 As Wisej.Web.StyleSheet
    Friend WithEvents PicWinMax As Wisej.Web.PictureBox
    Friend WithEvents Label15 As Wisej.Web.Label
    Friend WithEvents Label10 As Wisej.Web.Label
    Friend WithEvents txtDatanascita As Wisej.Web.MaskedTextBox
    Friend WithEvents cmbCarica As Wisej.Web.ComboBox
    Friend WithEvents Label16 As Wisej.Web.Label
    Friend WithEvents totAzioniUpDown As Wisej.Web.NumericUpDown
    Friend WithEvents Label19 As Wisej.Web.Label
    Friend WithEvents MaskedTextBox2 As Wisej.Web.MaskedTextBox
    Friend WithEvents Label18 As Wisej.Web.Label
    Friend WithEvents MaskedTextBox1 As Wisej.Web.MaskedTextBox
    Friend WithEvents Label17 As Wisej.Web.Label
End Class
