Imports System.Resources

Partial Public NotInheritable Class BuildingRightsForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub BuildChart()
        clChartYFMiktarDagilim.Series.Clear()
        Dim table As DataTable
        Dim query As String = "" & Program.LaunchMode & ""
        table = Program.LoadTable(query, "")
        Dim series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        series1.Name = ""
        series1.DataSource = table
        series1.View = New DevExpress.XtraCharts.LineSeriesView()
        series1.ArgumentDataMember = ""
        series1.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Dim series2 As DevExpress.XtraCharts.Series
        series1.ValueDataMembers.AddRange(New String() {""})
        series1.LabelsVisibility = DevExpress.Utils.DefaultBoolean.True
        clChartYFMiktarDagilim.Series.Add(series1)
        CType(clChartYFMiktarDagilim.Diagram, DevExpress.XtraCharts.XYDiagram).AxisX.Title.Text = ""

        query = "" & Program.LaunchMode & "" & Program.LaunchMode & ""
        table = Program.LoadTable(query, "")
        series2 = New DevExpress.XtraCharts.Series()
        series2.Name = ""
        series2.DataSource = table
        series2.View = New DevExpress.XtraCharts.LineSeriesView()
        series2.ArgumentDataMember = ""
        series2.ValueDataMembers.AddRange(New String() {""})
        series2.LabelsVisibility = DevExpress.Utils.DefaultBoolean.True
        clChartYFMiktarDagilim.Series.Add(series2)
    End Sub

    Private Sub OnDeleteRowClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cltoolStripParametre.Click
        Dim table As DataTable
        Dim amount As Single
        Dim rowHandle As Integer
        Dim rowCount As Integer = clGridViewYF.RowCount
        rowHandle = clGridViewYF.FocusedRowHandle
        Dim termDate As Date
        Dim recordCount As Integer = 0

        If MsgBox("", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Return
        End If

        If rowHandle < rowCount - 1 And rowHandle = 0 Then
            amount = CSng(clGridViewYF.GetRowCellValue(rowHandle + 1, clGridColYFUretimTipi))
            termDate = CDate(clGridViewYF.GetRowCellValue(rowHandle + 1, clGridColYFSaat))
        End If

        If rowHandle < rowCount - 1 And rowHandle > 0 Then
            amount = CSng(clGridViewYF.GetRowCellValue(rowHandle + 1, clGridColYFUretimTipi) - clGridViewYF.GetRowCellValue(rowHandle - 1, clGridColYFUretimTipi))
            termDate = CDate(clGridViewYF.GetRowCellValue(rowHandle + 1, clGridColYFSaat))
        End If

        recordCount = Program.ExecuteCount("" & clGridViewYF.GetFocusedRowCellValue(""), "")
        If recordCount < 0 Then Return
        clGridViewYF.FocusedRowHandle = rowHandle

        If rowHandle < rowCount - 1 Then
            table = Program.LoadTable("" & Program.LaunchMode & "" & amount.ToString().Replace("", "") & "" & Format(termDate, "") & "", "")
            clGridViewYF.SetRowCellValue(rowHandle, "", table.Rows(0)(0))
            If Not SaveRow(rowHandle) Then
                MsgBox("", MsgBoxStyle.Exclamation, "")
                Return
            End If
        End If

        BuildChart()
    End Sub

End Class
