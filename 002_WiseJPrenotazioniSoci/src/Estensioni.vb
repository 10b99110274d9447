Module Estensioni

    ''' <summary>
    ''' Protegge la stringa da SQL Injection tramite l'escape dei caratteri speciali
    ''' </summary>
    ''' <param name="testo"></param>
    ''' <returns>Stringa protetta con l'escape dei caratteri speciali</returns>
    <System.Runtime.CompilerServices.Extension()>
    Public Function toStringQuery(ByVal testo As String) As String
        ' Doubles each single quote and backslash. Apply it only once per value, because a second
        ' call doubles them again.
        testo = Replace(testo, "'", "''")
        testo = Replace(testo, "\", "\\")
        Return testo
    End Function

    <System.Runtime.CompilerServices.Extension()>
    Public Function ToMySql(ByVal d As DateTime) As String
        ' HH gives the hour on the 24-hour clock, so afternoon times do not repeat morning ones.
        Return d.ToString("yyyy-MM-dd HH:mm:ss")
    End Function

    <System.Runtime.CompilerServices.Extension()>
    Public Function ToMySqlShortDate(ByVal d As DateTime) As String
        Return d.ToString("yyyy-MM-dd")
    End Function

End Module
