Imports System.Windows.Forms
Imports DevExpress.XtraGrid

''' <summary>The progress-payment sheet's editing rules and its delete, on rows bound as the sheet binds them.</summary>
Public Class EntitlementFormTests
    Implements IDisposable

    Private ReadOnly _form As New EntitlementForm()
    Private ReadOnly _table As New DataTable()

    Public Sub New()
        _table.Columns.Add("HAKNO", GetType(Integer))
        _table.Columns.Add("HAKTARIH", GetType(Date))
        _table.Columns.Add("GERCEKLESME_ORANI", GetType(Decimal))
        _table.Columns.Add("HAK_OLUSAN_FARK_BEDELI", GetType(Decimal))
        _table.Columns.Add("NOTLAR", GetType(String))
        _table.Columns.Add("DURUM", GetType(String))
        _table.Rows.Add(1, #1/10/2030#, 10D, 100D, "", "ÖDEME ALINDI")
        _table.Rows.Add(2, #3/1/2030#, 30D, 200D, "", "ÖDEME İPTAL EDİLDİ")
        _table.Rows.Add(3, #6/1/2030#, 60D, 300D, "", "ÖDEME İPTAL EDİLDİ")
        _form.EntitlementGrid.DataSource = _table
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _form.Dispose()
    End Sub

    Private Function StartEdit(rowHandle As Integer, column As Columns.GridColumn) As Boolean
        _form.EntitlementView.FocusedRowHandle = rowHandle
        _form.EntitlementView.FocusedColumn = column
        Return _form.EntitlementView.ShowEditor()
    End Function

    <Fact>
    Public Sub AnEditIsLimitedToTheNeighbouringRows()
        Assert.True(StartEdit(1, _form.EntitlementDateColumn))
        Assert.Equal(#1/10/2030#, _form.DateEditor.MinValue)
        Assert.Equal(#6/1/2030#, _form.DateEditor.MaxValue)
        Assert.True(StartEdit(1, _form.CompletionRateColumn))
        Assert.Equal(10D, _form.CompletionRateEditor.MinValue)
        Assert.Equal(60D, _form.CompletionRateEditor.MaxValue)
    End Sub

    <Fact>
    Public Sub TheLastRowHasNoUpperNeighbourAndTheNewRowStartsAfterIt()
        Assert.True(StartEdit(2, _form.CompletionRateColumn))
        Assert.Equal(30D, _form.CompletionRateEditor.MinValue)
        Assert.Equal(100D, _form.CompletionRateEditor.MaxValue)
        Assert.Equal(4, _form.EntitlementView.RowCount)
        Assert.True(StartEdit(GridControl.NewItemRowHandle, _form.EntitlementDateColumn))
        Assert.Equal(#6/1/2030#, _form.DateEditor.MinValue)
        Assert.Equal(Now.AddYears(5).Date, _form.DateEditor.MaxValue.Date)
    End Sub

    <Fact>
    Public Sub APaidRowCannotBeEdited()
        Assert.False(StartEdit(0, _form.EntitlementDateColumn))
        Assert.False(StartEdit(0, _form.CompletionRateColumn))
        Assert.False(StartEdit(0, _form.NotesColumn))
        Assert.True(StartEdit(1, _form.NotesColumn))
    End Sub

    <Fact>
    Public Sub ADeleteThatTheDatabaseRefusesKeepsTheRowAndTheChart()
        ' The delete's SQL is hidden (empty), so the database refuses it.
        Program.Parameters = New String() {"App.exe", "Data Source=", "data.db", Path.GetTempPath(), "", "", ""}
        Program.ConnectionString = "Data Source="
        Program.DataPath = Path.GetTempPath() & Guid.NewGuid().ToString("N") & ".db"
        _form.EntitlementView.FocusedRowHandle = 2
        Using boxes As New MessageBoxes(DialogResult.Yes)
            _form.DeleteRowMenuItem.PerformClick()
            Assert.Equal(2, boxes.Texts.Count)
        End Using
        Assert.Equal(3, _table.Select().Length)
        Assert.Equal(0, _form.ProgressChart.Series.Count)
        File.Delete(Program.DataPath)
    End Sub
    <Fact>
    Public Sub ARightClickOnASavedRowFocusesItAndOffersTheDeleteMenu()
        MessageBoxes.ShowScreen(_form)
        GridMouse.RightClick(_form.EntitlementGrid, 2, 2)
        Assert.Equal(2, _form.EntitlementView.FocusedRowHandle)
        Assert.True(_form.GridContextMenu.Visible)
    End Sub
End Class
