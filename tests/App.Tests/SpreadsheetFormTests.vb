Imports App.Ui
Imports NPOI.XSSF.UserModel

''' <summary>The spreadsheet screen on a workbook file that the test writes.</summary>
Public Class SpreadsheetFormTests
    Implements IDisposable

    Private ReadOnly _path As String = Path.Combine(Path.GetTempPath(), "SpreadsheetFormTests.xlsx")

    Public Sub New()
        Dim book As New XSSFWorkbook()
        Dim row = book.CreateSheet("Data").CreateRow(0)
        row.CreateCell(0).SetCellValue("Amount")
        row.CreateCell(1).SetCellValue(1250.5)
        Using stream As New FileStream(_path, FileMode.Create)
            book.Write(stream)
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(_path)
    End Sub

    <Fact>
    Public Sub TheFileOpensInTheSpreadsheetWithItsFunction()
        Using form As New SpreadsheetForm(_path, ".xlsx")
            Dim sheet = form.SpreadsheetControl1.Document.Worksheets(0)
            Assert.Equal("Data", sheet.Name)
            Assert.Equal("Amount", form.SpreadsheetControl1(0, 0).Value)
            Assert.Equal(1250.5, form.SpreadsheetControl1(1, 0).Value)
            Assert.False(form.SpreadsheetControl1.Modified)
            Assert.IsType(Of NumberToTextFunction)(Assert.Single(form.SpreadsheetControl1.Document.CustomFunctions))
        End Using
    End Sub

    <Fact>
    Public Sub OnlyAChangedSheetAsksOnClosingAndTheAnswerLeavesTheFile()
        Dim before = File.ReadAllBytes(_path)
        Using boxes As New MessageBoxes()
            Dim unchanged As New SpreadsheetForm(_path, ".xlsx")
            unchanged.Show()
            unchanged.Close()
            Assert.Empty(boxes.Texts)
            Assert.True(unchanged.IsDisposed)

            Dim changed As New SpreadsheetForm(_path, ".xlsx")
            changed.Show()
            changed.SpreadsheetControl1(1, 1).Value = "42"
            Assert.True(changed.SpreadsheetControl1.Modified)
            changed.Close()
            ' The hidden answer values (0) match no box result, so neither the save nor the cancel runs.
            Assert.Single(boxes.Texts)
            Assert.True(changed.IsDisposed)
        End Using
        Assert.Equal(before, File.ReadAllBytes(_path))
    End Sub

    <Fact>
    Public Sub AFileThatAnotherProgramHoldsOpenIsRead()
        Using other As New FileStream(_path, FileMode.Open, FileAccess.Read, FileShare.Read)
            Using form As New SpreadsheetForm(_path, ".xlsx")
                Assert.Equal("Amount", form.SpreadsheetControl1(0, 0).Value)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub AMissingFileIsNotOpened()
        Assert.Throws(Of FileNotFoundException)(Function() New SpreadsheetForm(_path & ".missing", ".xlsx"))
    End Sub
End Class
