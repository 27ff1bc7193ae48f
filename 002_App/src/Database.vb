Imports System.Data.Common
Imports Mono.Data.Sqlite

''' <summary>
''' Runs the program's SQL on ADO.NET. The provider is named by its invariant name; with none named, SQLite
''' (Mono.Data.Sqlite) stands in for the database server, which can't be had here.
''' </summary>
Public NotInheritable Class Database

    Private Shared Function OpenConnection(ByVal connectionString As String, ByVal providerName As String) As DbConnection
        Dim factory As DbProviderFactory
        If providerName = "" Then
            factory = SqliteFactory.Instance
        Else
            factory = DbProviderFactories.GetFactory(providerName)
        End If
        Dim connection As DbConnection = factory.CreateConnection()
        connection.ConnectionString = connectionString
        connection.Open()
        Return connection
    End Function

    ''' <summary>The rows the query returns.</summary>
    Public Shared Function LoadTable(ByVal sql As String, ByVal connectionString As String, ByVal providerName As String, ByVal timeoutSeconds As Integer) As DataTable
        Using connection As DbConnection = OpenConnection(connectionString, providerName)
            Using command As DbCommand = connection.CreateCommand()
                command.CommandText = sql
                command.CommandTimeout = timeoutSeconds
                Dim table As New DataTable()
                Using reader As DbDataReader = command.ExecuteReader()
                    table.Load(reader)
                End Using
                Return table
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Runs a statement: what its first row's first column holds (a new record's number, say), or the
    ''' number of rows it changed when it returns no row.
    ''' </summary>
    Public Shared Function ExecuteCount(ByVal sql As String, ByVal connectionString As String, ByVal providerName As String) As Integer
        Using connection As DbConnection = OpenConnection(connectionString, providerName)
            Using command As DbCommand = connection.CreateCommand()
                command.CommandText = sql
                Using reader As DbDataReader = command.ExecuteReader()
                    If reader.FieldCount > 0 AndAlso reader.Read() Then Return CInt(reader(0))
                    Return reader.RecordsAffected
                End Using
            End Using
        End Using
    End Function

End Class
