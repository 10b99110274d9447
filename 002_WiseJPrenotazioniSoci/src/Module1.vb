''' <summary>
''' Database connection settings read from the SETUP section of setup.ini when the module is first
''' used.
''' </summary>
Module Module1
    Public dbUtente As String = ReadINI.LeggiINI("utente")
    Public dbPass As String = ReadINI.LeggiINI("pass")
    Public dbNomeDb As String = ReadINI.LeggiINI("db")
    Public dbIp As String = ReadINI.LeggiINI("ip")
End Module
