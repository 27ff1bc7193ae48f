' Fills the report form's trend chart from a DataTable and arranges that form's controls, and
' works on the form directly rather than on values passed in. ComputeColumnTotals writes running
' totals into the table in place. BuildChart then plots up to five series. The line series read
' the columns that ComputeColumnTotals fills, so the totals must be computed before the chart is
' built. ApplyLayoutSettings sets which controls show and where they sit, based on a program
' parameter.
Imports DevExpress.Utils
Imports DevExpress.XtraCharts

Public Class ChartSeriesBuilder

    Public Shared Sub BuildChart(ByVal table As DataTable)
        ' A null table returns before the chart is touched, so its previous title and series stay
        ' on screen.
        If table Is Nothing Then Exit Sub

        Dim title As ChartTitle
        Dim barViewType As ViewType, lineViewType As ViewType
        Dim series1 As Series, series2 As Series, series3 As Series
        Dim series4 As Series, series5 As Series

        ' Only indices 0 and 1 set the view types: bars become stacked, flat or 3D, with matching
        ' line views. The two bar series use barViewType and the three line series use
        ' lineViewType.
        Select Case My.Forms.ReportForm.ChartTypeRadio.SelectedIndex
            Case 0
                barViewType = ViewType.StackedBar  ' Stacked Bar
                lineViewType = ViewType.Line
            Case 1
                barViewType = ViewType.StackedBar3D
                lineViewType = ViewType.Line3D
        End Select

        ' Titles and series are cleared first, so calling this again replaces the chart contents
        ' instead of adding to them.
        My.Forms.ReportForm.TrendChart.Titles.Clear()
        title = New ChartTitle()
        With title
            .Text = My.Forms.ReportForm.FromDateEdit.DateTime.ToShortDateString() & ResourceStrings.GetString(6749) & My.Forms.ReportForm.ToDateEdit.DateTime.ToShortDateString() & ResourceStrings.GetString(6756)
        End With
        My.Forms.ReportForm.TrendChart.Titles.Add(title)
        My.Forms.ReportForm.TrendChart.Series.Clear()

        ' Each series is keyed by a SeriesList item name. A series is only added when its item is
        ' fully Checked, so an Indeterminate state leaves it out.
        Dim firstState As CheckState = My.Forms.ReportForm.SeriesList.Items(ResourceStrings.GetString(5149)).CheckState
        If firstState = CheckState.Checked Then
            series1 = New Series(ResourceStrings.GetString(7410), barViewType)

            ' The filter is set on the table's shared DefaultView and stays set after this block.
            ' ToTable copies just the rows that pass the filter, so each series keeps its own
            ' snapshot even after the filter changes.
            table.DefaultView.RowFilter = ResourceStrings.GetString(5705)
            series1.DataSource = table.DefaultView.ToTable()

            series1.ArgumentDataMember = ResourceStrings.GetString(4104)
            series1.ValueDataMembers.AddRange(New String() {ResourceStrings.GetString(4166)})
            series1.LabelsVisibility = DefaultBoolean.True

            My.Forms.ReportForm.TrendChart.Series.AddRange(New Series() {series1})
        End If

        Dim secondState As CheckState = My.Forms.ReportForm.SeriesList.Items(ResourceStrings.GetString(5152)).CheckState
        If secondState = CheckState.Checked Then
            series2 = New Series(ResourceStrings.GetString(7433), barViewType)

            table.DefaultView.RowFilter = ResourceStrings.GetString(5773)
            series2.DataSource = table.DefaultView.ToTable()

            series2.ArgumentDataMember = ResourceStrings.GetString(4104)
            series2.ValueDataMembers.AddRange(New String() {ResourceStrings.GetString(4166)})
            series2.LabelsVisibility = DefaultBoolean.True

            My.Forms.ReportForm.TrendChart.Series.AddRange(New Series() {series2})
        End If

        Dim thirdState As CheckState = My.Forms.ReportForm.SeriesList.Items(ResourceStrings.GetString(5235)).CheckState
        If thirdState = CheckState.Checked Then
            ' Uses the same filter as the first series but plots the running-total column. This
            ' gives a cumulative line over the same rows as the first bar series.
            series3 = New Series(ResourceStrings.GetString(7452), lineViewType)

            table.DefaultView.RowFilter = ResourceStrings.GetString(5705)
            series3.DataSource = table.DefaultView.ToTable()

            series3.ArgumentDataMember = ResourceStrings.GetString(4104)
            series3.ValueDataMembers.AddRange(New String() {ResourceStrings.GetString(4300)})
            series3.LabelsVisibility = DefaultBoolean.True

            My.Forms.ReportForm.TrendChart.Series.AddRange(New Series() {series3})
        End If

        Dim fourthState = My.Forms.ReportForm.SeriesList.Items(ResourceStrings.GetString(5285)).CheckState
        If fourthState = CheckState.Checked Then
            series4 = New Series(ResourceStrings.GetString(7497), lineViewType)

            table.DefaultView.RowFilter = ResourceStrings.GetString(5773)
            series4.DataSource = table.DefaultView.ToTable()

            series4.ArgumentDataMember = ResourceStrings.GetString(4104)
            series4.ValueDataMembers.AddRange(New String() {ResourceStrings.GetString(4300)})
            series4.LabelsVisibility = DefaultBoolean.True

            My.Forms.ReportForm.TrendChart.Series.AddRange(New Series() {series4})
        End If


        Dim fifthState = My.Forms.ReportForm.SeriesList.Items(ResourceStrings.GetString(5331)).CheckState
        If fifthState = CheckState.Checked Then
            series5 = New Series(ResourceStrings.GetString(7538), lineViewType)

            ' Clearing the filter lets the last series see every row. If this series is unchecked,
            ' the DefaultView keeps whichever filter was set last.
            table.DefaultView.RowFilter = ""
            series5.DataSource = table.DefaultView.ToTable()
            series5.ArgumentDataMember = ResourceStrings.GetString(4104)
            series5.ValueDataMembers.AddRange(New String() {ResourceStrings.GetString(4457)})
            series5.LabelsVisibility = DefaultBoolean.True

            My.Forms.ReportForm.TrendChart.Series.AddRange(New Series() {series5})
        End If
    End Sub

    Public Shared Sub ApplyLayoutSettings()
        ' Parameters(6) picks the layout. A value matching neither string leaves every control
        ' unchanged.
        Dim layoutMode As String = Program.Parameters(6)
        If layoutMode = ResourceStrings.GetString(5061) Then
            My.Forms.ReportForm.DateRangeLabel.Visible = True
            My.Forms.ReportForm.FromDateEdit.Visible = True
            My.Forms.ReportForm.ToDateEdit.Visible = True
            My.Forms.ReportForm.SeriesList.Visible = True
            My.Forms.ReportForm.ChartTypeRadio.Visible = True
            My.Forms.ReportForm.SectionList.Visible = True
            ' RunButton sits 10 pixels below SectionList, so SectionList must already have its
            ' final position and size.
            My.Forms.ReportForm.RunButton.Top = My.Forms.ReportForm.SectionList.Top + My.Forms.ReportForm.SectionList.Height + 10
        ElseIf layoutMode = ResourceStrings.GetString(5369) Then
            ' In this mode SeriesList moves up to where DateRangeLabel starts.
            My.Forms.ReportForm.SeriesList.Top = My.Forms.ReportForm.DateRangeLabel.Top
            My.Forms.ReportForm.SectionList.Visible = True
            My.Forms.ReportForm.RunButton.Top = My.Forms.ReportForm.SectionList.Top + My.Forms.ReportForm.SectionList.Height + 10
        End If
    End Sub


    ''' <summary>
    ''' Works through the rows in order and changes the passed table in place, returning the same
    ''' instance. Rows whose category column matches the first string accumulate into one running
    ''' total, and rows matching the second string into another. Either total goes into the shared
    ''' running-total column. Every row also adds to an overall running total. For example, values 5
    ''' (first), 3 (second), 2 (first) give per-category totals 5, 3, 7 and overall totals 5, 8, 10.
    ''' </summary>
    Public Shared Function ComputeColumnTotals(ByVal table As DataTable) As DataTable
        Dim firstTotal As Double = 0, overallTotal As Double = 0, secondTotal As Double = 0
        For rowIndex As Integer = 0 To table.Rows.Count - 1
            ' Values are late-bound Objects, so both the comparison and the additions below are
            ' resolved at run time.
            If table.Rows(rowIndex)(ResourceStrings.GetString(520)) = ResourceStrings.GetString(989) Then
                firstTotal += table.Rows(rowIndex)(ResourceStrings.GetString(4166))
                table.Rows(rowIndex)(ResourceStrings.GetString(4300)) = firstTotal
            ElseIf table.Rows(rowIndex)(ResourceStrings.GetString(520)) = ResourceStrings.GetString(992) Then
                secondTotal += table.Rows(rowIndex)(ResourceStrings.GetString(4166))
                table.Rows(rowIndex)(ResourceStrings.GetString(4300)) = secondTotal
            End If
            ' This runs for every row, including rows matching neither category. Those rows get no
            ' per-category total written but still count toward the overall total.
            overallTotal += table.Rows(rowIndex)(ResourceStrings.GetString(4166))
            table.Rows(rowIndex)(ResourceStrings.GetString(4457)) = overallTotal
        Next
        Return table
    End Function

End Class
