Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
''' <summary>
''' Lets the user keep a schedule of entitlement rows in a DevExpress grid, each row holding a date
''' and a cumulative completion rate, and plots those rates on a chart. Data comes through
''' Program.LoadTable and Program.ExecuteCount, with Program.LaunchMode woven into the queries.
''' ShowingEditor narrows the date and rate editors to the values of the neighbouring rows.
''' CellValueChanged then clamps the entry to those limits, fetches the amount for the row's rate
''' increment, saves the row through SaveRow and does the same for the following row. Deleting from
''' the context menu recomputes the row that moves into the gap, and every change ends with
''' RefreshChart.
''' </summary>
Public Class EntitlementForm

    ''' <summary>
    ''' Fills the header labels from the first row of one query, then binds the grid to a second
    ''' query and draws the chart. Rows(0) raises an exception if the header query returns no rows.
    ''' Me.Tag is assigned before and after loading, and CellValueChanged reads it as its early-exit
    ''' guard.
    ''' </summary>
    Private Sub EntitlementForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim VERITABLOSU As DataTable
        Dim sql_SORGUSU As String
        Me.Tag = ""
        sql_SORGUSU = "" & Program.LaunchMode & ""
        VERITABLOSU = Program.LoadTable(sql_SORGUSU, "")
        ParcelLabel.Text = CStr(VERITABLOSU.Rows(0).Item(""))
        AddressLabel.Text = CStr(VERITABLOSU.Rows(0).Item(""))
        OwnerLabel.Text = CStr(VERITABLOSU.Rows(0).Item(""))
        ContractorLabel.Text = CStr(VERITABLOSU.Rows(0).Item(""))
        BuildingNoLabel.Text = CStr(VERITABLOSU.Rows(0).Item(""))
        sql_SORGUSU = "" & Program.LaunchMode & ""
        VERITABLOSU = Program.LoadTable(sql_SORGUSU, "")
        EntitlementGrid.DataSource = VERITABLOSU
        Me.Tag = ""
        RefreshChart()
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Handles an edited date or rate. The handler does nothing unless the focused row has a valid
    ''' date and a numeric rate, and it ignores changes to the columns it writes itself, so its own
    ''' SetFocusedRowCellValue calls do not start it again.
    ''' </summary>
    Private Sub EntitlementView_CellValueChanged(ByVal sender As Object, ByVal e As CellValueChangedEventArgs) Handles EntitlementView.CellValueChanged
        Dim VERITABLOSU As DataTable
        Dim oran As Double
        If Me.Tag = "" Then Exit Sub
        If Not IsDate(EntitlementView.GetFocusedRowCellValue(EntitlementDateColumn)) Then Exit Sub
        If Not IsNumeric(EntitlementView.GetFocusedRowCellValue(CompletionRateColumn)) Then Exit Sub
        If e.Column.FieldName = "DURUM" Or e.Column.FieldName = "HAK_OLUSAN_FARK_BEDELI" Or e.Column.FieldName = "" Then Exit Sub
        ' Clamps the new value to the limits that ShowingEditor put on the editor. A typed value
        ' can still fall outside them, and rows must stay ordered by date and by rate.
        Select Case EntitlementView.FocusedColumn.FieldName
            Case "HAKTARIH"
                If EntitlementView.GetFocusedRowCellValue(EntitlementDateColumn) < DateEditor.MinValue Then
                    EntitlementView.SetFocusedRowCellValue(EntitlementDateColumn, DateEditor.MinValue)
                End If
                If EntitlementView.GetFocusedRowCellValue(EntitlementDateColumn) > DateEditor.MaxValue Then
                    EntitlementView.SetFocusedRowCellValue(EntitlementDateColumn, DateEditor.MaxValue)
                End If
            Case "GERCEKLESME_ORANI"
                If EntitlementView.GetFocusedRowCellValue(CompletionRateColumn) < CompletionRateEditor.MinValue Then
                    EntitlementView.SetFocusedRowCellValue(CompletionRateColumn, CompletionRateEditor.MinValue)
                End If
                If EntitlementView.GetFocusedRowCellValue(CompletionRateColumn) > CompletionRateEditor.MaxValue Then
                    EntitlementView.SetFocusedRowCellValue(CompletionRateColumn, CompletionRateEditor.MaxValue)
                End If
        End Select
        ' The amount is computed from the rate increment over the previous row, not from the
        ' cumulative rate. The first row uses its own rate.
        oran = CDbl(EntitlementView.GetFocusedRowCellValue(CompletionRateColumn))
        ' The code treats handle RowCount - 2 as the last stored row, with the new-item row taking
        ' the final count. For example, a new row at rate 60 after a last stored row at 40 gives
        ' oran = 20.
        If EntitlementView.RowCount <> 1 Then
            If EntitlementView.IsNewItemRow(EntitlementView.FocusedRowHandle) Then
                oran = CDbl(EntitlementView.GetRowCellValue(EntitlementView.FocusedRowHandle, CompletionRateColumn) - EntitlementView.GetRowCellValue(EntitlementView.RowCount - 2, CompletionRateColumn))
            ElseIf EntitlementView.FocusedRowHandle > 0 Then
                oran = CDbl(EntitlementView.GetRowCellValue(EntitlementView.FocusedRowHandle, CompletionRateColumn) - EntitlementView.GetRowCellValue(EntitlementView.FocusedRowHandle - 1, CompletionRateColumn))
            End If
        End If
        ' Looks up the amount for this increment and date. The first cell of the first returned
        ' row becomes HAK_OLUSAN_FARK_BEDELI.
        VERITABLOSU = Program.LoadTable("" & Program.LaunchMode & "" & Replace(oran.ToString(), "", "") & "" & Format(CDate(EntitlementView.GetFocusedRowCellValue(EntitlementDateColumn)), "") & "", "")
        EntitlementView.SetFocusedRowCellValue("HAK_OLUSAN_FARK_BEDELI", VERITABLOSU.Rows(0).Item(0))
        ' If the save fails, the handler stops before touching the next row or the chart.
        If Not SaveRow(EntitlementView.FocusedRowHandle) Then
            MsgBox("", MsgBoxStyle.Critical, "")
            Exit Sub
        End If
        EntitlementView.SetFocusedRowCellValue("DURUM", "ÖDEME İPTAL EDİLDİ")
        ' When a stored row follows, its increment depended on this row's old rate, so it is
        ' recomputed. With rates 25, 40 and 70, editing the middle row to 50 gives the next row
        ' oran = 70 - 50 = 20, and that row is saved too.
        If Not EntitlementView.IsNewItemRow(EntitlementView.FocusedRowHandle) Then
            If EntitlementView.FocusedRowHandle < EntitlementView.RowCount - 2 Then
                oran = CDbl(EntitlementView.GetRowCellValue(EntitlementView.FocusedRowHandle + 1, CompletionRateColumn) - EntitlementView.GetFocusedRowCellValue(CompletionRateColumn))
                VERITABLOSU = Program.LoadTable("" & Program.LaunchMode & "" & Replace(oran.ToString(), "", "") & "" & Format(CDate(EntitlementView.GetRowCellValue(EntitlementView.FocusedRowHandle + 1, EntitlementDateColumn)), "") & "", "")
                EntitlementView.SetRowCellValue(EntitlementView.FocusedRowHandle + 1, "HAK_OLUSAN_FARK_BEDELI", VERITABLOSU.Rows(0).Item(0))
                If Not SaveRow(EntitlementView.FocusedRowHandle + 1) Then
                    MsgBox("", MsgBoxStyle.Critical, "")
                    Exit Sub
                End If
            End If
        End If
        RefreshChart()
    End Sub

    ''' <summary>
    ''' Opens the context menu only for stored rows whose DURUM equals "ÖDEME İPTAL EDİLDİ". The
    ''' new-item row and all other rows get no menu.
    ''' </summary>
    Private Sub EntitlementView_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles EntitlementView.PopupMenuShowing
        Dim hitInfo As GridHitInfo
        Dim view As GridView
        If EntitlementView.IsNewItemRow(e.HitInfo.RowHandle) Then Exit Sub
        If EntitlementView.GetRowCellValue(e.HitInfo.RowHandle, "DURUM") <> "ÖDEME İPTAL EDİLDİ" Then Exit Sub
        view = CType(sender, GridView)
        hitInfo = view.CalcHitInfo(e.Point)
        If hitInfo.InRow Then
            ' Focuses the row under the pointer first, because DeleteRowMenuItem_Click works on
            ' the focused row.
            view.FocusedRowHandle = hitInfo.RowHandle
            GridContextMenu.Show(view.GridControl, e.Point)
        End If
    End Sub

    ''' <summary>
    ''' Sets the editor's allowed range before editing begins, so a date or rate cannot pass a
    ''' neighbouring row's value. Rows whose DURUM is "ÖDEME ALINDI" cannot be edited in any column.
    ''' Exceptions here are swallowed, which leaves the editor with whatever limits were set up to
    ''' that point.
    ''' </summary>
    Private Sub EntitlementView_ShowingEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles EntitlementView.ShowingEditor
        Try
            Select Case EntitlementView.FocusedColumn.FieldName
                Case "HAKTARIH"
                    ' Dates start with a range from now to five years ahead, and the neighbours
                    ' narrow it further. For stored row 2, the range becomes row 1's date through
                    ' row 3's date, provided row 3 is a stored row.
                    DateEditor.MinValue = Now
                    DateEditor.MaxValue = DateAdd(DateInterval.Year, 5, Now)
                    If Not EntitlementView.IsNewItemRow(EntitlementView.FocusedRowHandle) Then
                        If EntitlementView.GetFocusedRowCellValue("DURUM") = "ÖDEME ALINDI" Then
                            e.Cancel = True
                        Else
                            If EntitlementView.FocusedRowHandle > 0 Then
                                DateEditor.MinValue = CDate(EntitlementView.GetRowCellValue(EntitlementView.FocusedRowHandle - 1, "HAKTARIH"))
                            End If
                            If EntitlementView.FocusedRowHandle < EntitlementView.RowCount - 2 Then
                                DateEditor.MaxValue = CDate(EntitlementView.GetRowCellValue(EntitlementView.FocusedRowHandle + 1, "HAKTARIH"))
                            End If
                            e.Cancel = False
                        End If
                    Else
                        ' A new row may not come before the last stored row's date. It has no
                        ' upper neighbour, so the five-year limit stays.
                        If EntitlementView.RowCount > 1 Then
                            DateEditor.MinValue = CDate(EntitlementView.GetRowCellValue(EntitlementView.RowCount - 2, "HAKTARIH"))
                        End If
                    End If
                Case "GERCEKLESME_ORANI"
                    ' Rates use the same pattern within 0 to 100, so cumulative rates never
                    ' decrease down the grid.
                    CompletionRateEditor.MinValue = 0
                    CompletionRateEditor.MaxValue = 100
                    If Not EntitlementView.IsNewItemRow(EntitlementView.FocusedRowHandle) Then
                        If EntitlementView.GetFocusedRowCellValue("DURUM") = "ÖDEME ALINDI" Then
                            e.Cancel = True
                        Else
                            If EntitlementView.FocusedRowHandle > 0 Then
                                CompletionRateEditor.MinValue = CDec(EntitlementView.GetRowCellValue(EntitlementView.FocusedRowHandle - 1, "GERCEKLESME_ORANI"))
                            End If
                            If EntitlementView.FocusedRowHandle < EntitlementView.RowCount - 2 Then
                                CompletionRateEditor.MaxValue = CDec(EntitlementView.GetRowCellValue(EntitlementView.FocusedRowHandle + 1, "GERCEKLESME_ORANI"))
                            End If
                            e.Cancel = False
                        End If
                    Else
                        If EntitlementView.RowCount > 1 Then
                            CompletionRateEditor.MinValue = CDec(EntitlementView.GetRowCellValue(EntitlementView.RowCount - 2, "GERCEKLESME_ORANI"))
                        End If
                    End If
                Case Else
                    If EntitlementView.GetFocusedRowCellValue("DURUM") = "ÖDEME ALINDI" Then e.Cancel = True Else e.Cancel = False
            End Select
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Writes one grid row to the database and returns True on success. A negative ExecuteCount
    ''' result counts as failure. An exception is shown in a message box, and the function then
    ''' returns the default False.
    ''' </summary>
    Private Function SaveRow(ByVal rowHandle As Integer) As Boolean
        Dim kayitNo As Integer
        Dim notlar As String
        Dim oran As String
        Dim tarih As String
        Dim bedel As String
        Try
            ' The date, rate, amount and notes are formatted and filtered with Replace before they
            ' are concatenated into the command text.
            tarih = Format(CDate(EntitlementView.GetRowCellValue(rowHandle, EntitlementDateColumn)), "")
            oran = Replace(CStr(EntitlementView.GetRowCellValue(rowHandle, CompletionRateColumn)), "", "")
            bedel = Replace(Replace(CStr(EntitlementView.GetRowCellValue(rowHandle, EntitlementValueColumn)), "", ""), "", "")
            notlar = Replace(CStr(EntitlementView.GetRowCellValue(rowHandle, NotesColumn)), "", "")
            ' A row counts as new when it is the new-item row or when its key cell is not numeric.
            ' Such rows are inserted, and the others are updated by that key.
            If EntitlementView.IsNewItemRow(rowHandle) Or Not IsNumeric(EntitlementView.GetRowCellValue(rowHandle, "")) Then
                kayitNo = Program.ExecuteCount("" & Program.LaunchMode & "" & tarih & "" & oran & "" & bedel & "" & notlar & "", "")
                If kayitNo < 0 Then
                    MsgBox("", MsgBoxStyle.Critical, "")
                    Return False
                End If
                ' Stores the value returned by the insert into the row's key cell. A later save of
                ' the same row then takes the update branch instead of inserting a duplicate.
                EntitlementView.SetRowCellValue(rowHandle, "", kayitNo)
            Else
                kayitNo = Program.ExecuteCount("" & tarih & "" & oran & "" & bedel & "" & notlar & "" & EntitlementView.GetRowCellValue(rowHandle, ""), "")
                If kayitNo < 0 Then
                    MsgBox("", MsgBoxStyle.Critical, "")
                    Return False
                End If
            End If
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, MessageBoxTitle.Value)
        End Try
    End Function

    ''' <summary>
    ''' Rebuilds the chart from the database rather than from the grid, so it shows only what has
    ''' been saved. Both line series plot GERCEKLESME_ORANI against HAKTARIH from two separate
    ''' queries.
    ''' </summary>
    Private Sub RefreshChart()
        Dim VERITABLOSU As DataTable
        Dim sql_SORGUSU As String
        Dim seri1 As DevExpress.XtraCharts.Series
        Dim seri2 As DevExpress.XtraCharts.Series
        ' Old series are cleared first; without this, each refresh would add two more lines.
        ProgressChart.Series.Clear()
        sql_SORGUSU = "" & Program.LaunchMode & ""
        VERITABLOSU = Program.LoadTable(sql_SORGUSU, "")
        seri1 = New DevExpress.XtraCharts.Series()
        seri1.Name = ""
        seri1.DataSource = VERITABLOSU
        seri1.View = New DevExpress.XtraCharts.LineSeriesView()
        seri1.ArgumentDataMember = "HAKTARIH"
        ' Only the first series sets a DateTime argument scale; the second keeps the default.
        seri1.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        seri1.ValueDataMembers.AddRange(New String() {"GERCEKLESME_ORANI"})
        seri1.LabelsVisibility = DefaultBoolean.[True]
        ProgressChart.Series.Add(seri1)
        CType(ProgressChart.Diagram, DevExpress.XtraCharts.XYDiagram).AxisX.Title.Text = ""
        sql_SORGUSU = "" & Program.LaunchMode & "" & Program.LaunchMode & ""
        VERITABLOSU = Program.LoadTable(sql_SORGUSU, "")
        seri2 = New DevExpress.XtraCharts.Series()
        seri2.Name = ""
        seri2.DataSource = VERITABLOSU
        seri2.View = New DevExpress.XtraCharts.LineSeriesView()
        seri2.ArgumentDataMember = "HAKTARIH"
        seri2.ValueDataMembers.AddRange(New String() {"GERCEKLESME_ORANI"})
        seri2.LabelsVisibility = DefaultBoolean.[True]
        ProgressChart.Series.Add(seri2)
    End Sub

    ''' <summary>
    ''' Deletes the focused row after the user confirms. The row that moves up has its increment
    ''' recomputed against the row before the deleted one, and it is then saved.
    ''' </summary>
    Private Sub DeleteRowMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteRowMenuItem.Click
        Dim VERITABLOSU As DataTable
        Dim oran As Single
        Dim secili_satir As Integer
        Dim satir_sayisi As Integer
        Dim sonrakiTarih As Date
        Dim silinen As Integer
        ' The count and the handle are captured before deletion, because handles shift once
        ' DeleteRow runs.
        satir_sayisi = EntitlementView.RowCount
        secili_satir = EntitlementView.FocusedRowHandle
        silinen = 0
        If MsgBox("", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, MessageBoxTitle.Value) = MsgBoxResult.No Then Exit Sub
        ' When the first row is deleted, the next row's increment is its whole rate. For example,
        ' if row 1 has rate 30, then oran = 30.
        If secili_satir < satir_sayisi - 2 And secili_satir = 0 Then
            oran = CSng(EntitlementView.GetRowCellValue(secili_satir + 1, CompletionRateColumn))
            sonrakiTarih = CDate(EntitlementView.GetRowCellValue(secili_satir + 1, EntitlementDateColumn))
        End If
        ' For a middle row, the gap spans the deleted row. With rates 20, 35 and 50 and the middle
        ' row deleted, oran = 50 - 20 = 30, taken together with the next row's date.
        If secili_satir < satir_sayisi - 2 And secili_satir > 0 Then
            oran = CSng(EntitlementView.GetRowCellValue(secili_satir + 1, CompletionRateColumn) - EntitlementView.GetRowCellValue(secili_satir - 1, CompletionRateColumn))
            sonrakiTarih = CDate(EntitlementView.GetRowCellValue(secili_satir + 1, EntitlementDateColumn))
        End If
        ' The database delete runs before the grid delete. A negative result leaves the grid
        ' unchanged.
        silinen = Program.ExecuteCount("" & EntitlementView.GetFocusedRowCellValue(""), "")
        If silinen < 0 Then Exit Sub
        EntitlementView.DeleteRow(secili_satir)
        ' After DeleteRow, the following row now sits at handle secili_satir. When the deleted row
        ' was the last stored row, nothing follows it and only the chart is refreshed.
        If secili_satir < satir_sayisi - 2 Then
            VERITABLOSU = Program.LoadTable("" & Program.LaunchMode & "" & Replace(oran.ToString(), "", "") & "" & Format(sonrakiTarih, "") & "", "")
            EntitlementView.SetRowCellValue(secili_satir, "HAK_OLUSAN_FARK_BEDELI", VERITABLOSU.Rows(0).Item(0))
            If Not SaveRow(secili_satir) Then
                MsgBox("", MsgBoxStyle.Critical, "")
                Exit Sub
            End If
        End If
        RefreshChart()
    End Sub
End Class
