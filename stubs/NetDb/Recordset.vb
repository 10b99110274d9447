' Stand-in for the NetDb library, which is not to be had here: an ADO-style recordset over
' ADO.NET, with the members the programs call.
Public Class Recordset

    Private adapter As DbDataAdapter
    Private table As DataTable

    ' Reads the rows of the query; the current row is the first.
    Public Sub Open(sql As String, connection As DbConnection)
        Dim factory = DbProviderFactories.GetFactory(connection)
        adapter = factory.CreateDataAdapter()
        adapter.SelectCommand = connection.CreateCommand()
        adapter.SelectCommand.CommandText = sql
        Dim builder = factory.CreateCommandBuilder()
        builder.DataAdapter = adapter
        table = New DataTable
        adapter.Fill(table)
    End Sub

    Public ReadOnly Property RecordCount As Integer
        Get
            Return table.Rows.Count
        End Get
    End Property

    ' The fields of the current row, the first: nothing here moves it.
    Public ReadOnly Property Fields(name As String) As Field
        Get
            Return New Field(table.Rows(0), name)
        End Get
    End Property

    ' Saves the changed rows back to their table.
    Public Sub Update()
        adapter.Update(table)
    End Sub

    ' The rows read; still usable after Close.
    Public Function GetDataTable() As DataTable
        Return table
    End Function

    Public Sub Close()
        adapter.Dispose()
        adapter = Nothing
    End Sub

    Public Class Field
        Private ReadOnly row As DataRow
        Private ReadOnly name As String

        Public Sub New(row As DataRow, name As String)
            Me.row = row
            Me.name = name
        End Sub

        Public Property Value As Object
            Get
                Return row(name)
            End Get
            Set(value As Object)
                row(name) = value
            End Set
        End Property
    End Class

End Class
