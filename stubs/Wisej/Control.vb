' Stand-in for the Wisej framework, which is not to be had here: only the types and members that
' the two programs call. Controls keep their state and raise their events; nothing is drawn.
Namespace Web

    Public Delegate Sub KeyEventHandler(sender As Object, e As KeyEventArgs)
    Public Delegate Sub MouseEventHandler(sender As Object, e As MouseEventArgs)

    ''' <summary>
    ''' KeyEventArgs here carries only KeyCode. The WinForms KeyEventArgs also has Modifiers,
    ''' KeyData and Handled.
    ''' </summary>
    Public Class KeyEventArgs
        Inherits EventArgs
        Public ReadOnly Property KeyCode As Keys
        Public Sub New(keyCode As Keys)
            Me.KeyCode = keyCode
        End Sub
    End Class

    Public Class MouseEventArgs
        Inherits EventArgs
    End Class

    Public Class ControlCollection
        Inherits Collection(Of Control)
        Private ReadOnly owner As Control
        Public Sub New(owner As Control)
            Me.owner = owner
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Control)
            item.Parent = Nothing
            item.parentControl = owner
            MyBase.InsertItem(index, item)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).parentControl = Nothing
            MyBase.RemoveItem(index)
        End Sub
    End Class

    Public Class Control
        Inherits Component
        Implements ISupportInitialize

        Friend Shared Focused As Control
        Friend parentControl As Control
        Friend CssClass As String

        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Tag As Object
        Public Property Dock As DockStyle
        Public Property Anchor As AnchorStyles
        Public Property Location As Point
        Public Property Size As Size
        Public Property MinimumSize As Size
        Public Property MaximumSize As Size
        Public Property Padding As Padding
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property TabIndex As Integer
        Public Property TabStop As Boolean
        Public Property AutoSize As Boolean
        Public Property BackgroundImageSource As String
        Public Property BackgroundImageLayout As ImageLayout
        Public ReadOnly Property Controls As New ControlCollection(Me)

        Public Event Click As EventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event MouseDown As MouseEventHandler
        Public Event MouseHover As EventHandler
        Public Event MouseLeave As EventHandler

        Public Property Parent As Control
            Get
                Return parentControl
            End Get
            Set(value As Control)
                If parentControl IsNot Nothing Then parentControl.Controls.Remove(Me)
                If value IsNot Nothing Then value.Controls.Add(Me)
            End Set
        End Property

        Public Property Left As Integer
            Get
                Return Location.X
            End Get
            Set(value As Integer)
                Location = New Point(value, Location.Y)
            End Set
        End Property

        Public Property Top As Integer
            Get
                Return Location.Y
            End Get
            Set(value As Integer)
                Location = New Point(Location.X, value)
            End Set
        End Property

        ''' <summary>
        ''' Width and Height are read-only here, and a size change goes through Size. In WinForms,
        ''' setting either of them resizes the control.
        ''' </summary>
        Public ReadOnly Property Width As Integer
            Get
                Return Size.Width
            End Get
        End Property

        Public ReadOnly Property Height As Integer
            Get
                Return Size.Height
            End Get
        End Property

        ''' <summary>
        ''' ClientSize is the whole Size here. In WinForms, a form's ClientSize leaves out its
        ''' borders and title bar.
        ''' </summary>
        Public Property ClientSize As Size
            Get
                Return Size
            End Get
            Set(value As Size)
                Size = value
            End Set
        End Property

        Public ReadOnly Property HasChildren As Boolean
            Get
                Return Controls.Count > 0
            End Get
        End Property

        ' The first control of its parent's Controls is the one in front.
        Public Sub BringToFront()
            Dim p = parentControl
            If p IsNot Nothing Then
                p.Controls.Remove(Me)
                p.Controls.Insert(0, Me)
            ElseIf TypeOf Me Is Form AndAlso Application.OpenForms.Remove(Me) Then
                Application.OpenForms.Insert(0, Me)
            End If
        End Sub

        Public Sub Focus()
            Focused = Me
        End Sub

        ' The browser would run the script; here it is written out.
        Public Sub Eval(script As String)
            Console.WriteLine(Name & ": eval " & script)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            Parent = Nothing
            MyBase.Dispose(disposing)
        End Sub

        Public Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Public Sub PerformKeyDown(key As Keys)
            RaiseEvent KeyDown(Me, New KeyEventArgs(key))
        End Sub

        Public Sub PerformMouseDown()
            RaiseEvent MouseDown(Me, New MouseEventArgs())
        End Sub

        Public Sub PerformMouseHover()
            RaiseEvent MouseHover(Me, EventArgs.Empty)
        End Sub

        Public Sub PerformMouseLeave()
            RaiseEvent MouseLeave(Me, EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' The layout calls do nothing, and nothing reads Dock or Anchor, so a docked control keeps
        ''' its own Location and Size. In WinForms, Dock Fill would resize it to its parent.
        ''' </summary>
        Public Sub SuspendLayout()
        End Sub

        Public Sub ResumeLayout(Optional performLayout As Boolean = True)
        End Sub

        Public Sub PerformLayout()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' Page, Desktop, Form, UserControl and UserPopup: Load runs at the first showing.
    Public Class ContainerControl
        Inherits Control
        Private loaded As Boolean

        Public Property AutoScaleDimensions As SizeF
        Public Property AutoScaleMode As AutoScaleMode
        Public Event Load As EventHandler

        Public Overridable Sub Show()
            If loaded Then Return
            loaded = True
            RaiseEvent Load(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class Page
        Inherits ContainerControl
    End Class

    Public Class Desktop
        Inherits ContainerControl
        Public Property Wallpaper As String
        Public ReadOnly Property Items As New List(Of DesktopTaskBarItem)
    End Class

    Public Class DesktopTaskBarItem
        Public Property Name As String
    End Class

    Public Class DesktopTaskBarItemDateTime
        Inherits DesktopTaskBarItem
    End Class

    Public Class DesktopTaskBarItemControl
        Inherits DesktopTaskBarItem
        Public Property Control As Control
    End Class

    Public Class Form
        Inherits ContainerControl
        Public Property IsMdiContainer As Boolean
        Public Property Menu As MainMenu
        Public ReadOnly Property MdiTabProperties As New MdiTabProperties

        Public Overrides Sub Show()
            If Not Application.OpenForms.Contains(Me) Then Application.OpenForms.Insert(0, Me)
            MyBase.Show()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            Application.OpenForms.Remove(Me)
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class MdiTabProperties
        Public Property BackColor As Color
        Public Property BorderStyle As BorderStyle
        Public Property ShowThumbnails As Boolean
    End Class

    Public Class FormCollection
        Inherits Collection(Of Form)
        Default Public Overloads ReadOnly Property Item(name As String) As Form
            Get
                Return Me.FirstOrDefault(Function(f) f.Name = name)
            End Get
        End Property
    End Class

    Public Class UserControl
        Inherits ContainerControl
        Public Property Movable As Boolean
        Public Property ResizableEdges As AnchorStyles
    End Class

    Public Class UserPopup
        Inherits UserControl
        Friend Shared ReadOnly Shown As New List(Of UserPopup)
        Public Property Alignment As Placement
        Public Property Opener As Control

        Public Sub ShowPopup(opener As Control)
            Me.Opener = opener
            If Not Shown.Contains(Me) Then Shown.Add(Me)
            Show()
        End Sub
    End Class

    Public NotInheritable Class Application
        Inherits Base.ApplicationBase
        Private Shared page As Page
        Private Shared screen As Desktop

        Public Shared ReadOnly Property OpenForms As New FormCollection

        Public Shared Property MainPage As Page
            Get
                Return page
            End Get
            Set(value As Page)
                page = value
                value.Show()
            End Set
        End Property

        Public Shared Property Desktop As Desktop
            Get
                Return screen
            End Get
            Set(value As Desktop)
                screen = value
                value.Show()
            End Set
        End Property
    End Class

End Namespace

Namespace Base

    Public Class ApplicationBase
        ' One session: the host serves one browser.
        Public Shared ReadOnly Property Session As Object = New SessionValues

        ' The program's root is the folder of the running program.
        Public Shared Function MapPath(path As String) As String
            Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, path.Replace("\"c, "/"c).TrimStart("/"c))
        End Function
    End Class

    ' Members are made on first set; VB's late binder asks ignoring case.
    Friend Class SessionValues
        Inherits Dynamic.DynamicObject
        Private ReadOnly values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Public Overrides Function TryGetMember(binder As Dynamic.GetMemberBinder, ByRef result As Object) As Boolean
            values.TryGetValue(binder.Name, result)
            Return True
        End Function

        Public Overrides Function TrySetMember(binder As Dynamic.SetMemberBinder, value As Object) As Boolean
            values(binder.Name) = value
            Return True
        End Function
    End Class

End Namespace
