Imports MySqlConnector

''' <summary>
''' Connessione al database MySQL con i parametri letti da setup.ini (Module1).
''' </summary>
Public Class clsConnessione

    Public ReadOnly proprieta As New ProprietaConnessione

    Public Class ProprietaConnessione
        Public ReadOnly Property Connection As New MySqlConnection(New MySqlConnectionStringBuilder With {
            .Server = dbIp,
            .Database = dbNomeDb,
            .UserID = dbUtente,
            .Password = dbPass
        }.ConnectionString)
    End Class

End Class
