' Stand-in for the Wisej framework, which is not to be had here: the controls, components and
' enums that the two programs' designers and code use, holding their values.
Namespace Web

    Public Class Panel
        Inherits Control
        Public Property ShowCloseButton As Boolean
        Public Property ShowHeader As Boolean
        Public Property BorderStyle As BorderStyle
    End Class

    Public Class GroupBox
        Inherits Control
    End Class

    Public Class Label
        Inherits Control
        Public Property TextAlign As ContentAlignment
    End Class

    Public Class Button
        Inherits Control
        Public Property ImageSource As String
        Public Property TextAlign As ContentAlignment
        Public Property TextImageRelation As TextImageRelation
    End Class

    Public Class TextBoxInput
        Public Property Type As TextBoxType
    End Class

    Public Class TextBox
        Inherits Control
        Public Property PasswordChar As Char
        Public Property Watermark As String
        Public ReadOnly Property InputType As New TextBoxInput
    End Class

    Public Class MaskedTextBox
        Inherits TextBox
        ''' <summary>
        ''' Mask and TextMaskFormat are only stored, so Text is never checked or formatted against
        ''' the mask as in WinForms.
        ''' </summary>
        Public Property Mask As String
        Public Property TextMaskFormat As MaskFormat
        Public Property ValidatingType As Type
    End Class

    Public Class PictureBox
        Inherits Control
        Public Property Image As Image
        Public Property ImageSource As String
        Public Property SizeMode As PictureBoxSizeMode
    End Class

    Public Class NumericUpDown
        Inherits Control
        Public Property Value As Decimal
    End Class

    Public Class ComboBox
        Inherits Control
        Public Property DataSource As Object
        Public Property DisplayMember As String
        Public Property ValueMember As String
        Public Property DropDownStyle As ComboBoxStyle
        Public Property SelectedItem As DataRowView

        ' Selects the row whose ValueMember column equals the value.
        Public Property SelectedValue As Object
            Get
                Return SelectedItem?(ValueMember)
            End Get
            Set(value As Object)
                SelectedItem = DirectCast(DataSource, DataTable).DefaultView.Cast(Of DataRowView).FirstOrDefault(Function(r) Equals(r(ValueMember), value))
            End Set
        End Property
    End Class

    Public Class DataGridViewColumn
        Public Property Name As String
        Public Property Width As Integer = 100
    End Class

    Public Class DataGridViewColumnCollection
        Inherits KeyedCollection(Of String, DataGridViewColumn)
        Public Sub New()
            MyBase.New(StringComparer.OrdinalIgnoreCase)
        End Sub
        Protected Overrides Function GetKeyForItem(item As DataGridViewColumn) As String
            Return item.Name
        End Function
    End Class

    Public Class DataGridViewCell
        Public Property Value As Object
    End Class

    Public Class DataGridViewRow
        Private ReadOnly row As DataRowView
        Public Sub New(row As DataRowView)
            Me.row = row
        End Sub
        Public ReadOnly Property Cells(column As String) As DataGridViewCell
            Get
                ' Each call makes a new cell holding a copy of the row's value, so setting its
                ' Value writes nothing back. In a bound WinForms grid, that would update the data
                ' source.
                Return New DataGridViewCell With {.Value = row(column)}
            End Get
        End Property
    End Class

    Public Class DataGridView
        Inherits Control
        Private source As Object
        Public Property VirtualMode As Boolean
        Public Property CurrentRow As DataGridViewRow
        Public ReadOnly Property Columns As New DataGridViewColumnCollection
        Public Event SelectionChanged As EventHandler

        ' A DataTable gives a column per table column; the rows are those of its DefaultView.
        Public Property DataSource As Object
            Get
                Return source
            End Get
            Set(value As Object)
                ' Columns are made only for a DataTable, and any other source leaves the grid with
                ' none. WinForms binds any list or list source.
                source = value
                CurrentRow = Nothing
                Columns.Clear()
                If TypeOf value Is DataTable Then
                    For Each c As DataColumn In DirectCast(value, DataTable).Columns
                        Columns.Add(New DataGridViewColumn With {.Name = c.ColumnName})
                    Next
                End If
            End Set
        End Property

        ' Selects the row at that index among the rows shown now.
        Public Sub PerformSelect(index As Integer)
            CurrentRow = New DataGridViewRow(DirectCast(source, DataTable).DefaultView(index))
            RaiseEvent SelectionChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class MenuItem
        Public Property Name As String
        Public Property Text As String
        Public Property Index As Integer
        Public Property ForeColor As Color
        Public ReadOnly Property MenuItems As New List(Of MenuItem)
        Public Event Click As EventHandler
        Public Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class MenuBar
        Inherits Control
        Public ReadOnly Property MenuItems As New List(Of MenuItem)
    End Class

    Public Class MainMenu
        Public Property Name As String
        ''' <summary>
        ''' The container is ignored here, as it is in StyleSheet, ImageList and BingWallpaper. In
        ''' WinForms, a component built with a container adds itself to it, so disposing the
        ''' container disposes the component.
        ''' </summary>
        Public Sub New(container As IContainer)
        End Sub
    End Class

    Public Class StyleSheet
        Public Property Styles As String
        Public Sub New(container As IContainer)
        End Sub
        Public Sub SetCssClass(control As Control, value As String)
            control.CssClass = value
        End Sub
        Public Function GetCssClass(control As Control) As String
            Return control.CssClass
        End Function
    End Class

    Public Class ImageListEntry
        Public ReadOnly Property ImageSource As String
        Public ReadOnly Property Key As String
        Public Sub New(imageSource As String, key As String)
            Me.ImageSource = imageSource
            Me.Key = key
        End Sub
    End Class

    Public Class ImageList
        Public Property ImageSize As Size
        Public ReadOnly Property Images As New List(Of ImageListEntry)
        Public Sub New(container As IContainer)
        End Sub
    End Class

    Public Structure Padding
        Public Left, Top, Right, Bottom As Integer
        Public Sub New(all As Integer)
            Me.New(all, all, all, all)
        End Sub
        Public Sub New(left As Integer, top As Integer, right As Integer, bottom As Integer)
            Me.Left = left
            Me.Top = top
            Me.Right = right
            Me.Bottom = bottom
        End Sub
    End Structure

    <Flags>
    Public Enum AnchorStyles
        None = 0
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
    End Enum

    Public Enum DockStyle
        None
        Top
        Bottom
        Left
        Right
        Fill
    End Enum

    Public Enum Keys
        Enter = 13
    End Enum

    Public Enum BorderStyle
        None
        Solid
    End Enum

    Public Enum ImageLayout
        None
        Center
        Zoom
    End Enum

    Public Enum PictureBoxSizeMode
        Normal
        Zoom
    End Enum

    Public Enum AutoScaleMode
        None
        Font
    End Enum

    Public Enum TextBoxType
        Text
        Password
    End Enum

    Public Enum TextImageRelation
        Overlay
    End Enum

    Public Enum ComboBoxStyle
        DropDown
        DropDownList
    End Enum

    Public Enum MaskFormat
        IncludePrompt
    End Enum

    Public Enum Placement
        BottomStart
    End Enum

End Namespace

Namespace Web.Ext.BingWallpaper

    Public Class BingWallpaper
        Public Sub New(container As IContainer)
        End Sub
    End Class

End Namespace
