' Menu item control whose Icon and Label properties store their values and push them straight into
' its picture box and label, so the displayed content always matches the property.
Imports System.ComponentModel
Imports System.Drawing
Imports Wisej.Web

Public Class ctStartMenuItem
    Private _img As Image
    Private _text As String

    ''' <summary>
    ''' SettingsBindable lets this property be bound to application settings from the designer.
    ''' </summary>
    <SettingsBindable(True)> _
    Public Property Icon() As Image
        Get
            Return Me._img
        End Get
        Set(ByVal value As Image)
            Me._img = value
            Me.PictureBox1.Image = Me._img
        End Set
    End Property

    <SettingsBindable(True)> _
    Public Property Label() As String
        Get
            Return Me._text
        End Get
        Set(ByVal value As String)
            Me._text = value
            Me.Label1.Text = Me._text
        End Set
    End Property

End Class
