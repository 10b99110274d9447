Imports MySqlConnector

Module Helpers

    ' As a session start: the program's own Program.Main, then its main page.
    Function Start(Of T)() As T
        Dim program = GetType(T).Assembly.GetTypes().First(Function(type) type.Name = "Program")
        program.GetMethod("Main").Invoke(Nothing, Nothing)
        Return DirectCast(CObj(Application.MainPage), T)
    End Function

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
