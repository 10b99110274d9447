''' <summary>
''' Reads values from the SETUP section of an INI file through the Win32 profile API, using
''' setup.ini in the application root by default.
''' </summary>
Public Module ReadINI
    Private Declare Unicode Function GetPrivateProfileString Lib "kernel32" _
Alias "GetPrivateProfileStringW" (ByVal lpApplicationName As String,
ByVal lpKeyName As String,
ByVal lpDefault As String,
ByVal lpReturnedString As String,
ByVal nSize As Integer,
ByVal lpFileName As String) As Integer
    Public Function LeggiINI(ByVal strName As String, Optional ByVal NomeFile As String = "") As String
        Dim lngRes As Long, strRes As String, ReadFrom As String
        If NomeFile = "" Then
            ReadFrom = Wisej.Base.ApplicationBase.MapPath("\setup.ini")
        Else
            ReadFrom = NomeFile
        End If
        ' The 255-space buffer, terminator included, caps a value at 254 characters.
        strRes = Space$(255)
        lngRes = GetPrivateProfileString("SETUP", strName, "", strRes, strRes.Length, ReadFrom)
        If lngRes > -1 Then
            ' The result is the number of characters copied, so this drops the padding, and a
            ' missing key yields an empty string.
            strRes = Left$(strRes, lngRes)
        Else
            LeggiINI = ""
            Exit Function
        End If
        LeggiINI = strRes
    End Function
End Module
