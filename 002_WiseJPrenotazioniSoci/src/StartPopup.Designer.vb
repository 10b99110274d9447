<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StartPopup
    Inherits Wisej.Web.UserPopup

    'StartPopup sovrascrive il metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows
    'Può essere modificata in Progettazione Windows.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ImageList1_Images_0 As Wisej.Web.ImageListEntry = New Wisej.Web.ImageListEntry("Images/windows-8.svg", "windows-8")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StartPopup))
        Me.ImageList1 = New Wisej.Web.ImageList(Me.components)
        Me.mGestioneSoci = New WiseJPrenotazioniSoci.ctStartMenuItem()
        Me.Panel1 = New Wisej.Web.Panel()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.Images.AddRange(New Wisej.Web.ImageListEntry() {ImageList1_Images_0})
        Me.ImageList1.ImageSize = New System.Drawing.Size(40, 40)
        '
        'mGestioneSoci
        '
        Me.mGestioneSoci.Dock = Wisej.Web.DockStyle.Top
        Me.mGestioneSoci.Icon = CType(resources.GetObject("mGestioneSoci.Icon"), System.Drawing.Image)
        Me.mGestioneSoci.Label = "Gestione soci"
        Me.mGestioneSoci.Location = New System.Drawing.Point(44, 0)
        Me.mGestioneSoci.MaximumSize = New System.Drawing.Size(0, 40)
        Me.mGestioneSoci.MinimumSize = New System.Drawing.Size(50, 40)
        Me.mGestioneSoci.Name = "mGestioneSoci"
        Me.mGestioneSoci.Size = New System.Drawing.Size(256, 40)
        Me.mGestioneSoci.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Dock = Wisej.Web.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(44, 480)
        Me.Panel1.TabIndex = 1
        '
        'StartPopup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = Wisej.Web.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Controls.Add(Me.mGestioneSoci)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "StartPopup"
        Me.Size = New System.Drawing.Size(300, 480)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageList1 As Wisej.Web.ImageList
    Friend WithEvents mGestioneSoci As WiseJPrenotazioniSoci.ctStartMenuItem
    Friend WithEvents Panel1 As Wisej.Web.Panel

End Class
