' Stand-in for Wisej's host (web server and browser), which is not to be had here: it loads the
' program, calls its Program.Main as a session start would, then reads a user's actions from
' standard input, one a line, and prints what the screen shows.
Imports System.Reflection

Module Host

    ''' <summary>
    ''' Only one session runs here, fed by one input stream, whereas Wisej's server starts a
    ''' separate session, with its own Program.Main call, for each browser that connects.
    ''' </summary>
    Sub Main(args As String())
        Dim program = Assembly.LoadFrom(args(0)).GetTypes().First(Function(t) t.Name = "Program")
        Run(Sub() program.GetMethod("Main", BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).Invoke(Nothing, Nothing))
        Dim line = Console.ReadLine()
        Do While line IsNot Nothing
            Dim words = line.Split(New Char() {" "c}, 3)
            Dim arg = If(words.Length > 2, words(2), "")
            Select Case words(0)
                Case "show" : Run(Sub() Screen().ForEach(Sub(s) Show(s.Item1, s.Item2)))
                Case "type" : Run(Sub() Find(words(1)).Text = arg)
                Case "key" : Run(Sub() Find(words(1)).PerformKeyDown([Enum].Parse(GetType(Keys), arg)))
                Case "click" : Run(Sub() Find(words(1)).PerformClick())
                Case "select" : Run(Sub() Find(words(1)).PerformSelect(CInt(arg)))
                Case "hover" : Run(Sub() Find(words(1)).PerformMouseHover())
                Case "leave" : Run(Sub() Find(words(1)).PerformMouseLeave())
                Case "mousedown" : Run(Sub() Find(words(1)).PerformMouseDown())
                Case "" : 
                Case Else : Console.WriteLine("unknown command: " & words(0))
            End Select
            line = Console.ReadLine()
        Loop
    End Sub

    ' An exception from the program's handler is shown, and the session goes on.
    Private Sub Run(action As Action)
        Try
            action()
        Catch ex As Exception
            If TypeOf ex Is TargetInvocationException Then ex = ex.InnerException
            Console.WriteLine("exception: " & ex.GetType().Name & ": " & ex.Message)
        End Try
    End Sub

    ' The desktop, else the main page, then the open forms and the shown popups, depth-first.
    Private Function Screen() As List(Of Tuple(Of Object, Integer))
        Dim list As New List(Of Tuple(Of Object, Integer))
        Walk(If(DirectCast(Application.Desktop, Control), Application.MainPage), 0, list)
        For Each f In Application.OpenForms
            Walk(f, 0, list)
        Next
        For Each p In UserPopup.Shown
            Walk(p, 0, list)
        Next
        Return list
    End Function

    Private Sub Walk(item As Object, depth As Integer, list As List(Of Tuple(Of Object, Integer)))
        If item Is Nothing Then Return
        list.Add(Tuple.Create(item, depth))
        If TypeOf item Is DesktopTaskBarItemControl Then Walk(item.Control, depth + 1, list)
        Dim children = If(TypeOf item Is Control, DirectCast(item, Control).Controls.Cast(Of Object), Enumerable.Empty(Of Object))
        If TypeOf item Is Desktop Then children = children.Concat(item.Items)
        If TypeOf item Is MenuItem OrElse TypeOf item Is MenuBar Then children = children.Concat(item.MenuItems)
        For Each c In children
            Walk(c, depth + 1, list)
        Next
    End Sub

    ' NAME#N takes the N-th of that name.
    Private Function Find(name As String) As Object
        Dim parts = name.Split("#"c)
        Dim found = Screen().Where(Function(s) s.Item1.Name = parts(0)).Select(Function(s) s.Item1).ToList()
        If Not found.Any() Then Throw New ArgumentException("no control named " & name)
        Return found(If(parts.Length > 1, CInt(parts(1)) - 1, 0))
    End Function

    Private Sub Show(item As Object, depth As Integer)
        Dim pad = New String(" "c, depth * 2)
        Dim line = pad & item.Name & " (" & item.GetType().Name & ")"
        If TypeOf item Is MenuItem Then line &= " """ & item.Text & """"
        If TypeOf item Is DesktopTaskBarItemDateTime Then line &= " " & Now.ToString("dd/MM/yyyy HH:mm")
        If TypeOf item Is Control Then
            Dim c As Control = item
            Dim text = If(TypeOf c Is TextBox AndAlso item.PasswordChar <> Nothing, New String(item.PasswordChar, c.Text.Length), c.Text)
            If text <> "" Then line &= " """ & text & """"
            line &= $" at {c.Left},{c.Top} size {c.Width}x{c.Height}"
            If c.Dock <> DockStyle.None Then line &= " dock " & c.Dock.ToString()
            If c.Tag IsNot Nothing AndAlso c.Tag.ToString() <> "" Then line &= " tag " & c.Tag.ToString()
            If c.CssClass <> "" Then line &= " css " & c.CssClass
            If TypeOf c Is UserControl AndAlso item.Movable Then line &= " movable"
            If TypeOf c Is Desktop Then line &= " wallpaper " & item.Wallpaper
            If TypeOf c Is PictureBox AndAlso item.Image IsNot Nothing Then line &= $" image {item.Image.Width}x{item.Image.Height}"
            If TypeOf c Is NumericUpDown Then line &= " value " & item.Value.ToString()
            If TypeOf c Is ComboBox AndAlso item.DataSource IsNot Nothing Then
                line &= " items [" & String.Join(", ", DirectCast(item.DataSource, DataTable).DefaultView.Cast(Of DataRowView).Select(Function(r) r(item.DisplayMember).ToString())) & "]"
                line &= " selected " & If(item.SelectedItem Is Nothing, "none", item.SelectedItem(item.DisplayMember).ToString())
            End If
            If TypeOf c Is UserPopup Then line &= " shown at " & item.Opener.Name & " " & item.Alignment.ToString()
            If Control.Focused Is c Then line &= " focused"
        End If
        Console.WriteLine(line)
        If TypeOf item Is DataGridView AndAlso TypeOf item.DataSource Is DataTable Then
            Dim grid As DataGridView = item
            Console.WriteLine(pad & "  columns: " & String.Join(" | ", grid.Columns.Select(Function(col) $"{col.Name} {col.Width}")))
            For Each r As DataRowView In DirectCast(grid.DataSource, DataTable).DefaultView
                Console.WriteLine(pad & "  row: " & String.Join(" | ", r.Row.ItemArray))
            Next
        End If
    End Sub

End Module
