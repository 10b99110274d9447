''' <summary>
''' Wisej desktop whose menu items open the member-registry control and the transport-registry form,
''' and whose start button shows a shared popup anchored below it.
''' </summary>
Public Class Desktop1

    Dim startPopup As New StartPopup With {
        .Alignment = Wisej.Web.Placement.BottomStart
    }

#Region "Funzioni"

    Private Sub Desktop1_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

#End Region

#Region "MENU BAR"

    Private Sub mnAnagraficaSoci_Click(sender As Object, e As EventArgs) Handles mnAnagraficaSoci.Click
        Dim newCtrl As New ctAnagrafiacaSoci
        With newCtrl
            .Name = "AnagraficaSoci"
            .Tag = 1
            ' Parenting to the desktop places the control on it; no existing instance is looked up
            ' first, so each click adds another one.
            .Parent = Me
            .BringToFront()
            .Show()
        End With

    End Sub

    Private Sub mnAnagraficaTrasporti_Click(sender As Object, e As EventArgs) Handles mnAnagraficaTrasporti.Click
        ' The lookup uses the Name assigned below, so a second click brings the open form forward
        ' instead of opening another.
        If Wisej.Web.Application.OpenForms("AnagraficaTrasporti") IsNot Nothing Then
            Wisej.Web.Application.OpenForms("AnagraficaTrasporti").BringToFront()

        Else
            Dim newFrm As New FrmAnagraficaTrasporti
            With newFrm
                .Name = "AnagraficaTrasporti"

                .BringToFront()
                .Show()
            End With
        End If
    End Sub

#End Region

    Private Sub cmdStart_Click(sender As Object, e As EventArgs) Handles cmdStart.Click
        startPopup.ShowPopup(cmdStart)
    End Sub
End Class
