Imports MySqlConnector

Module Helpers

    ' As a session start: the program's own Program.Main, then its main page.
    Function Start(Of T)() As T
        Dim program = GetType(T).Assembly.GetTypes().First(Function(type) type.Name = "Program")
        program.GetMethod("Main").Invoke(Nothing, Nothing)
        Return DirectCast(CObj(Application.MainPage), T)
    End Function

    ' A click on the button, or Enter in the box, that has that name.
    Sub Press(root As Control, name As String)
        For Each c In root.Controls
            If c.Name <> name Then
                Press(c, name)
            ElseIf TypeOf c Is Button Then
                c.PerformClick()
            Else
                c.PerformKeyDown(Keys.Enter)
            End If
        Next
    End Sub

    ' Runs SQL on the program's database with the values as parameters @p0, @p1, ...
    Function Execute(sql As String, ParamArray values() As Object) As Object
        Using connection = New WiseJPrenotazioniSoci.clsConnessione().proprieta.Connection
            connection.Open()
            Using command = New MySqlCommand(sql, connection)
                For i = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

End Module
