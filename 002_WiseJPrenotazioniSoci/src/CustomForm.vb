' Makes the form draggable only while the pointer is over its title label, and highlights
' whichever sibling form was clicked last. AllControls wires MouseDown2 into a control and all its
' nested children, so a click anywhere on the form activates it.
Imports System.Drawing
Imports Wisej.Web

Public Class CustomForm
    Private Sub lblTitolo_MouseLeave(sender As Object, e As EventArgs) Handles lblTitolo.MouseLeave
        Me.Movable = False
    End Sub
    Private Sub lblTitolo_MouseHover(sender As Object, e As EventArgs) Handles lblTitolo.MouseHover
        Me.Movable = True
        MouseDown2(sender, e)
    End Sub
    Public Sub AllControls(ByRef ctl As Control)
        AddHandler ctl.MouseDown, AddressOf MouseDown2
        For Each kid As Control In ctl.Controls
            AddHandler kid.MouseDown, AddressOf MouseDown2
            If kid.HasChildren Then
                AllControls(kid)
            End If
        Next
    End Sub
    Public Sub MouseDown2(sender As Object, e As EventArgs)
        Me.BringToFront()
        Me.StyleSheet2.SetCssClass(Me, "ombraform")
        ' Tag "1" marks the sibling that currently has the shadow. Clearing it on every sibling,
        ' this form included, leaves at most one shadowed form.
        For Each ele As Control In Me.Parent.Controls
            If ele.Tag = "1" Then
                ele.Tag = ""
                ele.Eval("this.getContentElement().setStyles({""box-shadow"": ""none""})")
            End If

        Next
        If Me.Tag = "" Then
            Me.Eval("this.getContentElement().setStyles({""box-shadow"": """"})")
        End If
        Me.Tag = "1"

    End Sub

    Private Sub CustomForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Pins the close picture 3 pixels in from the form's right edge.
        Me.picClose.Left = Me.Width - Me.picClose.Width - 3
        Me.picClose.ForeColor = Color.White
    End Sub
End Class
