Imports System.Windows.Forms

''' <summary>The start and the database calls' error paths.</summary>
Public Class ProgramTests

    <Fact>
    Public Sub MainStopsWithItsOwnMessageWhereTheRegistryNameIsHidden()
        Using boxes As New MessageBoxes()
            Program.Main()
            ' SaveSetting gets the hidden (empty) application name; the error handler then fails on the
            ' same name and shows its own error.
            Assert.Equal(2, boxes.Texts.Count)
            Assert.Contains("Nothing or empty", boxes.Texts(0))
        End Using
    End Sub

    <Fact>
    Public Sub AFailedQueryShowsItsErrorAndGivesAnEmptyTableOrMinusOne()
        Program.Parameters = New String() {"App.exe", "Data Source=", "missing.db", Path.GetTempPath() & Guid.NewGuid().ToString("N") & "/", "", "", ""}
        Program.ConnectionString = Program.Parameters(1)
        Program.DataPath = Program.Parameters(3) & Program.Parameters(2)
        Using boxes As New MessageBoxes()
            Assert.Equal(0, Program.LoadTable("SELECT 1").Rows.Count)
            Assert.Equal(-1, Program.ExecuteCount("DELETE FROM nothing"))
            Assert.Equal(2, boxes.Texts.Count)
        End Using
    End Sub
End Class
