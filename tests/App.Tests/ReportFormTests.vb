Imports DevExpress.XtraCharts

''' <summary>The meter report's chart controls, reached as the chart builder reaches them.</summary>
Public Class ReportFormTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        App.My.MyProject.Forms.ReportForm.Dispose()
    End Sub

    <Fact>
    Public Sub TheLayoutShowsTheFiltersWithTheRunButtonBelowTheSections()
        ' The hidden mode names read as empty, so an empty sixth argument takes the first layout.
        Program.Parameters = New String() {"App.exe", "", "", "", "", "", ""}
        Dim form = App.My.MyProject.Forms.ReportForm
        MessageBoxes.ShowScreen(form)
        ChartSeriesBuilder.ApplyLayoutSettings()
        Assert.Same(App.My.MyProject.Forms.ReportForm, form)
        Assert.True(form.DateRangeLabel.Visible AndAlso form.FromDateEdit.Visible AndAlso form.ToDateEdit.Visible AndAlso form.SectionList.Visible)
        Assert.Equal(form.SectionList.Bottom + 10, form.RunButton.Top)
    End Sub

    <Fact>
    Public Sub TheSecondChartTypeTurnsTheYearChartTo3D()
        Program.Parameters = New String() {"App.exe", "", "", "", "", "", "Yıl"}
        Dim form = App.My.MyProject.Forms.ReportForm
        form.ChartTypeRadio.SelectedIndex = 1
        Dim diagram = CType(form.TrendChart.Diagram, XYDiagram3D)
        Assert.True(diagram.RuntimeRotation)
        Assert.Equal(150, diagram.ZoomPercent)
        Assert.Equal(DateTimeMeasureUnit.Month, diagram.AxisX.DateTimeScaleOptions.MeasureUnit)
    End Sub
End Class
