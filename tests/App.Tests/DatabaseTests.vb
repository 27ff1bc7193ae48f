Imports Mono.Data.Sqlite

''' <summary>Program.LoadTable and ExecuteCount on a SQLite file made by the test.</summary>
Public Class DatabaseTests
    Implements IDisposable

    Private ReadOnly _folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar

    Public Sub New()
        Directory.CreateDirectory(_folder)
        Program.Parameters = New String() {"App.exe", "Data Source=", "data.db", _folder, "7", "key", "Yıl"}
        Program.ConnectionString = Program.Parameters(1)
        Program.DataPath = Program.Parameters(3) & Program.Parameters(2)
        Using connection As New SqliteConnection("Data Source=" & Program.DataPath)
            connection.Open()
            Using command = connection.CreateCommand()
                command.CommandText = "CREATE TABLE items (id INTEGER PRIMARY KEY, name TEXT); INSERT INTO items (name) VALUES ('a'), ('b');"
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SqliteConnection.ClearAllPools()
        Directory.Delete(_folder, True)
    End Sub

    <Fact>
    Public Sub LoadTableReadsTheRowsOfTheProgramsDatabase()
        Dim table = Program.LoadTable("SELECT name FROM items ORDER BY id")
        Assert.Equal(2, table.Rows.Count)
        Assert.Equal("b", table.Rows(1)("name"))
    End Sub

    <Fact>
    Public Sub ExecuteCountGivesTheNewRecordNumberOrTheRowsChanged()
        Assert.Equal(3, Program.ExecuteCount("INSERT INTO items (name) VALUES ('c'); SELECT last_insert_rowid()"))
        Assert.Equal(3, Program.ExecuteCount("UPDATE items SET name = 'z'"))
    End Sub

    <Fact>
    Public Sub ASecondArgumentNamesAnotherCatalogBesideTheFileName()
        Dim other = Path.Combine(_folder, "other") & Path.DirectorySeparatorChar
        Directory.CreateDirectory(other)
        Assert.Equal(0, Program.ExecuteCount("CREATE TABLE t (x)", other))
        Assert.True(File.Exists(other & "data.db"))
    End Sub
End Class
