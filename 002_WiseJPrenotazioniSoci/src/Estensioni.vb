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

    ''' <summary>
    ''' Hash PBKDF2 (HMAC-SHA256) della password, nella forma "sale:hash" in cui UTENTI.PASS la conserva
    ''' </summary>
    ''' <param name="sale">Il sale, oppure un valore di UTENTI.PASS, di cui vale come sale la parte prima dei due punti</param>
    <System.Runtime.CompilerServices.Extension()>
    Public Function ToPasswordHash(ByVal password As String, ByVal sale As String) As String
        sale = Split(sale, ":")(0)
        Using kdf As New Security.Cryptography.Rfc2898DeriveBytes(password, Text.Encoding.UTF8.GetBytes(sale), 100000, Security.Cryptography.HashAlgorithmName.SHA256)
            Return sale & ":" & Convert.ToBase64String(kdf.GetBytes(32))
        End Using
    End Function

End Module
