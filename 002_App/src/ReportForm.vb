' Runs a report in one of two modes read from Program.Parameters(6), shows the result in a grid
' and passes a copy to ChartSeriesBuilder for the chart. Load fills the option lists for the mode.
' The Run button and section checks both go through bRaporGetir, which picks the mode's query
' routine. The grid's DataSource is the shared state that the chart switch handler rebuilds from,
' so a report must run before chart changes show data.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraCharts

Public Class ReportForm

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ReportForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Tablo As DataTable
        Dim i As Integer

        Call ChartSeriesBuilder.ApplyLayoutSettings()
        SeriesList.Items.Clear()
        ChartTypeRadio.Properties.Items.Clear()
        ' The start date keeps only today's date part because it goes through its short string
        ' form. The end date, one year on, keeps the current time of day.
        FromDateEdit.EditValue = CDate(DateTime.Now.ToShortDateString())
        ToDateEdit.EditValue = DateAdd(DateInterval.Year, 1, DateTime.Now)
        Select Case Program.Parameters(6)
            Case "Yıl"
                Me.Text = ""
                ChartTypeRadio.Properties.Items.Add(New RadioGroupItem("", "Yıl"))
                ChartTypeRadio.Properties.Items.Add(New RadioGroupItem("", ""))
                SeriesList.Items.Add("Seri", "Seri", CheckState.Checked, True)
                SeriesList.Items.Add("Bobin", "Bobin", CheckState.Checked, True)
                SeriesList.Items.Add("Akım Trafosu", "Akım Trafosu", CheckState.Checked, True)
                SeriesList.Items.Add("Gerilim Trafosu", "Gerilim Trafosu", CheckState.Checked, True)
                SeriesList.Items.Add("Röle", "Röle", CheckState.Checked, True)
                SectionList.Items.Add("Üretim (OG)", "Üretim (OG)", CheckState.Checked, True)
                SectionList.Items.Add("Tedarik (OG)", "Tedarik (OG)", CheckState.Checked, True)
            Case "Ay"
                Me.Text = ""
                Tablo = Program.LoadTable("", "")
                ' The range comes from the first row of the loaded table, so that table needs at
                ' least one row. Each integer from the first value to the second, inclusive,
                ' becomes one unchecked item, and a start above the end adds none.
                For i = CInt(Tablo.Rows(0).Item("")) To CInt(Tablo.Rows(0).Item(""))
                    SectionList.Items.Add("", CStr(i), CheckState.Unchecked, True)
                Next
        End Select
    End Sub

    Private Sub RunButton_Click(sender As Object, e As EventArgs) Handles RunButton.Click
        Call bRaporGetir()
    End Sub

    ''' <summary>
    ''' Both the Run button and every section check call this, so a toggle reruns the whole query. A
    ''' mode other than "Yıl" or "Ay" does nothing.
    ''' </summary>
    Private Sub bRaporGetir()
        Select Case Program.Parameters(6)
            Case "Yıl"
                Call bGetir()
            Case "Ay"
                Call bGrafikGetir()
        End Select
    End Sub

    Private Sub bGetir()
        Dim Tablo As DataTable
        Dim TablolarSorgu As String
        Dim Sonuc As Integer
        Dim Sorgu As String

        Sonuc = 0
        Sorgu = ""
        TablolarSorgu = ""
        ' Only the first two section items are read. For example, first checked and second
        ' unchecked gives Sayac_kisim=0, both checked give 0 or 1, and neither falls back to
        ' Sayac_kisim=2.
        If SectionList.Items.Item(0).CheckState = CheckState.Checked Then
            If SectionList.Items.Item(1).CheckState = CheckState.Checked Then
                TablolarSorgu = "(Sayac_kisim=0 or Sayac_kisim=1)"
            Else
                TablolarSorgu = "(Sayac_kisim=0)"
            End If
        ElseIf SectionList.Items.Item(1).CheckState = CheckState.Checked Then
            TablolarSorgu = "(Sayac_kisim=1)"
        Else
            TablolarSorgu = "(Sayac_kisim=2)"
        End If

        Sorgu = "Select Top 3 * From (" & TablolarSorgu & "" & Format(FromDateEdit.DateTime, "") & "" & Format(ToDateEdit.DateTime, "") & ""
        Tablo = Program.LoadTable(Sorgu, "")
        ' The grid and the chart each get a separate copy of the table returned by
        ' ComputeColumnTotals.
        Tablo = ChartSeriesBuilder.ComputeColumnTotals(Tablo)
        ReportGrid.DataSource = Tablo.Copy()

        ' An empty result disables the chart tab and skips the chart build and the caption, so the
        ' previous caption stays.
        If Tablo.Rows.Count = 0 Then
            ChartTab.Enabled = False
            Exit Sub
        End If
        ChartTab.Enabled = True
        ' If the index actually changes, this raises SelectedIndexChanged, which builds the chart
        ' from a copy of the grid's table before the build below.
        ChartTypeRadio.SelectedIndex = 0
        Call ChartSeriesBuilder.BuildChart(Tablo.Copy())
        ReportGridView.ViewCaption = FromDateEdit.DateTime.ToShortDateString() & "" & ToDateEdit.DateTime.ToShortDateString() & ""
    End Sub

    Private Sub bGrafikGetir()
        Dim Tablo As DataTable
        Dim Sonuc As Integer
        Dim Sorgu As String
        Dim Kisimlar As String
        Dim Eleman As Object

        Sonuc = 0
        Sorgu = ""
        Kisimlar = ""
        ' The checked section texts, in checked order, form the query. The date edits are not read
        ' here, although the caption below still shows them.
        For Each Eleman In SectionList.CheckedItems
            Kisimlar = CStr(Kisimlar & IIf(Kisimlar = "", "", "") & Eleman.ToString())
        Next

        Sorgu = "" & Kisimlar & ""
        Tablo = Program.LoadTable(Sorgu, "")
        ReportGrid.DataSource = Tablo.Copy()

        ' Unlike bGetir, this path neither resets the chart type selection nor computes totals.
        If Tablo.Rows.Count = 0 Then
            ChartTab.Enabled = False
            Exit Sub
        End If
        ChartTab.Enabled = True
        Call ChartSeriesBuilder.BuildChart(Tablo.Copy())
        ReportGridView.ViewCaption = FromDateEdit.DateTime.ToShortDateString() & "" & ToDateEdit.DateTime.ToShortDateString() & ""
    End Sub

    Private Sub bDetayAlGrid(sender As Object, e As EventArgs) Handles ExportButton.Click
        ReportGrid.ShowPrintPreview()
    End Sub

    Private Sub bDetayAlChart(sender As Object, e As EventArgs) Handles ChartExportButton.Click
        TrendChart.ShowPrintPreview()
    End Sub

    ''' <summary>
    ''' Shared by the chart type switch and series checks. It only acts in "Yıl" mode and rebuilds from a copy
    ''' of the grid's table, so before the first run it passes Nothing.
    ''' </summary>
    Private Sub ChartTypeRadio_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ChartTypeRadio.SelectedIndexChanged, SeriesList.ItemCheck
        Dim Diagram3D As DevExpress.XtraCharts.XYDiagram3D
        Dim Diagram2D As DevExpress.XtraCharts.XYDiagram
        Dim FallbackDiagram3D As DevExpress.XtraCharts.XYDiagram3D

        Select Case Program.Parameters(6)
            Case "Yıl"
                ' The null-conditional Copy passes Nothing when the grid has no data source yet.
                Call ChartSeriesBuilder.BuildChart(CType(ReportGrid.DataSource, DataTable)?.Copy())
                ' Index 1 expects a 3D diagram and turns on rotation, 150 percent zoom and a flat
                ' perspective. Any other index tries the 2D diagram first and falls back to 3D,
                ' and both set a monthly axis unit.
                If ChartTypeRadio.SelectedIndex = 1 Then
                    Diagram3D = CType(TrendChart.Diagram, XYDiagram3D)
                    If Diagram3D Is Nothing Then
                        Exit Sub
                    End If
                    Diagram3D.AxisX.DateTimeScaleOptions.MeasureUnit = DateTimeMeasureUnit.Month
                    Diagram3D.RuntimeRotation = True
                    Diagram3D.RuntimeZooming = True
                    Diagram3D.AxisY.Interlaced = True
                    Diagram3D.ZoomPercent = 150
                    Diagram3D.PerspectiveAngle = 0
                Else
                    Diagram2D = TryCast(TrendChart.Diagram, XYDiagram)
                    If Diagram2D IsNot Nothing Then
                        Diagram2D.AxisX.DateTimeScaleOptions.MeasureUnit = DateTimeMeasureUnit.Month
                    Else
                        FallbackDiagram3D = CType(TrendChart.Diagram, XYDiagram3D)
                        If FallbackDiagram3D IsNot Nothing Then
                            FallbackDiagram3D.AxisX.DateTimeScaleOptions.MeasureUnit = DateTimeMeasureUnit.Month
                        End If
                    End If
                End If
        End Select
    End Sub

    Private Sub SectionList_ItemCheck(sender As Object, e As DevExpress.XtraEditors.Controls.ItemCheckEventArgs) Handles SectionList.ItemCheck
        ' This fires in "Ay" mode too, where each toggle reruns the query on the checked sections
        ' at once.
        Call bRaporGetir()
    End Sub

End Class
