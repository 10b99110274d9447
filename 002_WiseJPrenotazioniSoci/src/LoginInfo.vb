''' <summary>
''' Shared properties that read and write fields on the current Wisej session object, giving callers
''' typed access to login state without creating an instance.
''' </summary>
Public Class LoginInfo

    Public Shared Property Codutente As Integer
        Get
            ' The value is stored per user session, so these shared properties still keep each
            ' user's data apart.
            Return Wisej.Base.ApplicationBase.Session.codutente
        End Get
        Set(ByVal value As Integer)
            Wisej.Base.ApplicationBase.Session.codutente = value
        End Set
    End Property

    Public Shared Property Descrizione As String
        Get
            Return Wisej.Base.ApplicationBase.Session.descrizione
        End Get
        Set(ByVal value As String)
            Wisej.Base.ApplicationBase.Session.descrizione = value
        End Set
    End Property

    Public Shared Property CodCliente As Integer
        Get
            Return Wisej.Base.ApplicationBase.Session.codcliente
        End Get
        Set(ByVal value As Integer)
            Wisej.Base.ApplicationBase.Session.codcliente = value
        End Set
    End Property

    Public Shared Property IsLoggedOn As Boolean
        Get
            Return Wisej.Base.ApplicationBase.Session.isloggedon
        End Get
        Set(ByVal value As Boolean)
            Wisej.Base.ApplicationBase.Session.isloggedon = value
        End Set
    End Property

End Class
