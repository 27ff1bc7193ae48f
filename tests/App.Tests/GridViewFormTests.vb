Imports App.Ui

''' <summary>The monthly report dialog as its constructor builds it.</summary>
Public Class GridViewFormTests

    <Fact>
    Public Sub BuildingTheDialogStopsOnTheHiddenArrayLengthAndLogsIt()
        ' InitializeComponent sizes the grid's repository item array by a hidden length (0), then fills it.
        Dim logPath = ErrorLog.LogPath
        ErrorLog.LogPath = Path.GetTempFileName()
        Try
            Assert.Throws(Of IndexOutOfRangeException)(Function() New GridViewForm())
            Dim log = File.ReadAllText(ErrorLog.LogPath)
            Assert.Contains("IndexOutOfRangeException", log)
            Assert.Contains("source: App.Ui.GridViewForm", log)
        Finally
            File.Delete(ErrorLog.LogPath)
            ErrorLog.LogPath = logPath
        End Try
    End Sub
End Class
