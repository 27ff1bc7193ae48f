' Handles two events of the grid view clGridViewYF. When a cell in the focused row changes, the
' handler clamps the edited value, derives a difference in the clGridColYFUretimTipi column
' against a neighbouring row, and loads a table with it through Program.LoadTable. It writes the
' looked-up value into the row, saves the row and marks it, then repeats the lookup and save for a
' later row before rebuilding the chart. The popup handler reads that mark, so the context menu
' appears only on rows this handler has saved.
Partial Public NotInheritable Class BuildingRightsForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OnCellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles clGridViewYF.CellValueChanged

        ' Any cell change is ignored while the form's Tag holds this stored value.
        If Me.Tag = EmbeddedStringReader.ReadString(2517) Then Exit Sub
        If Not IsDate(clGridViewYF.GetFocusedRowCellValue(clGridColYFSaat)) Then Exit Sub
        If Not IsNumeric(clGridViewYF.GetFocusedRowCellValue(clGridColYFUretimTipi)) Then Exit Sub
        ' The handler writes the columns named by 1375 and 2244 itself, so without this exit its
        ' own writes would start it again.
        If e.Column.FieldName = EmbeddedStringReader.ReadString(1375) Or e.Column.FieldName = EmbeddedStringReader.ReadString(2244) Or e.Column.FieldName = EmbeddedStringReader.ReadString(1906) Then Exit Sub

        Dim table As DataTable
        Dim difference As Double
        Dim fieldName As String = clGridViewYF.FocusedColumn.FieldName

        ' Keeps the edited value inside its button editor's MinValue..MaxValue, so a value below
        ' the minimum is replaced by the minimum.
        If fieldName = EmbeddedStringReader.ReadString(2014) Then
            If clGridViewYF.GetFocusedRowCellValue(clGridColYFSaat) < clBtnYFRepoTarihi.MinValue Then
                clGridViewYF.SetFocusedRowCellValue(clGridColYFSaat, clBtnYFRepoTarihi.MinValue)
            End If
            If clGridViewYF.GetFocusedRowCellValue(clGridColYFSaat) > clBtnYFRepoTarihi.MaxValue Then
                clGridViewYF.SetFocusedRowCellValue(clGridColYFSaat, clBtnYFRepoTarihi.MaxValue)
            End If
        ElseIf fieldName = EmbeddedStringReader.ReadString(2124) Then
            If clGridViewYF.GetFocusedRowCellValue(clGridColYFUretimTipi) < clBtnYFUretimTip.MinValue Then
                clGridViewYF.SetFocusedRowCellValue(clGridColYFUretimTipi, clBtnYFUretimTip.MinValue)
            End If
            If clGridViewYF.GetFocusedRowCellValue(clGridColYFUretimTipi) > clBtnYFUretimTip.MaxValue Then
                clGridViewYF.SetFocusedRowCellValue(clGridColYFUretimTipi, clBtnYFUretimTip.MaxValue)
            End If
        End If

        ' Defaults to the row's own value. This default stays when the row count equals the stored
        ' count, or when an existing row's handle is not above the stored threshold.
        difference = CDbl(clGridViewYF.GetFocusedRowCellValue(clGridColYFUretimTipi))
        If clGridViewYF.RowCount <> EmbeddedDataReader.ReadInt32(996) Then
            If clGridViewYF.IsNewItemRow(clGridViewYF.FocusedRowHandle) Then
                ' A new-item row is compared with the row a stored offset back from RowCount. For
                ' example, values 8 and 5 give a difference of 3.
                difference = CDbl(clGridViewYF.GetRowCellValue(clGridViewYF.FocusedRowHandle, clGridColYFUretimTipi) - clGridViewYF.GetRowCellValue(clGridViewYF.RowCount - EmbeddedDataReader.ReadInt32(1000), clGridColYFUretimTipi))
            ElseIf clGridViewYF.FocusedRowHandle > EmbeddedDataReader.ReadInt32(1004) Then
                difference = CDbl(clGridViewYF.GetRowCellValue(clGridViewYF.FocusedRowHandle, clGridColYFUretimTipi) - clGridViewYF.GetRowCellValue(clGridViewYF.FocusedRowHandle - EmbeddedDataReader.ReadInt32(1008), clGridColYFUretimTipi))
            End If
        End If

        ' The query text is built from stored fragments, the launch mode, the difference with one
        ' stored substring replaced, and the row's date in a stored format. A single cell of the
        ' result is copied into the column named by 2244.
        table = Program.LoadTable(EmbeddedStringReader.ReadString(3229) & Program.LaunchMode & EmbeddedStringReader.ReadString(3296) & difference.ToString().Replace(EmbeddedStringReader.ReadString(3301), EmbeddedStringReader.ReadString(3304)) & EmbeddedStringReader.ReadString(3307) & Format(CDate(clGridViewYF.GetFocusedRowCellValue(clGridColYFSaat)), EmbeddedStringReader.ReadString(3312)) & EmbeddedStringReader.ReadString(3333), "")
        clGridViewYF.SetFocusedRowCellValue(EmbeddedStringReader.ReadString(2244), table.Rows(EmbeddedDataReader.ReadInt32(1044))(EmbeddedDataReader.ReadInt32(1048)))

        ' On a failed save, the handler stops before marking the row, so that row gets no context
        ' menu and the chart is not rebuilt.
        If Not SaveRow(clGridViewYF.FocusedRowHandle) Then
            MsgBox(EmbeddedStringReader.ReadString(3338), CType(EmbeddedDataReader.ReadInt32(1052), MsgBoxStyle), EmbeddedStringReader.ReadString(3389))
            Exit Sub
        End If

        ' OnPopupMenuShowing compares this column with the same stored value.
        clGridViewYF.SetFocusedRowCellValue(EmbeddedStringReader.ReadString(1375), EmbeddedStringReader.ReadString(1847))

        ' For an existing row that is not among the last rows, the later row's difference depends
        ' on this row's value. That row is recomputed with its own date and then saved.
        If Not clGridViewYF.IsNewItemRow(clGridViewYF.FocusedRowHandle) Then
            If clGridViewYF.FocusedRowHandle < clGridViewYF.RowCount - EmbeddedDataReader.ReadInt32(1056) Then
                difference = CDbl(clGridViewYF.GetRowCellValue(clGridViewYF.FocusedRowHandle + EmbeddedDataReader.ReadInt32(1060), clGridColYFUretimTipi) - clGridViewYF.GetFocusedRowCellValue(clGridColYFUretimTipi))
                table = Program.LoadTable(EmbeddedStringReader.ReadString(3229) & Program.LaunchMode & EmbeddedStringReader.ReadString(3296) & difference.ToString().Replace(EmbeddedStringReader.ReadString(3301), EmbeddedStringReader.ReadString(3304)) & EmbeddedStringReader.ReadString(3307) & Format(CDate(clGridViewYF.GetRowCellValue(clGridViewYF.FocusedRowHandle + EmbeddedDataReader.ReadInt32(1092), clGridColYFSaat)), EmbeddedStringReader.ReadString(3312)) & EmbeddedStringReader.ReadString(3333), "")
                clGridViewYF.SetRowCellValue(clGridViewYF.FocusedRowHandle + EmbeddedDataReader.ReadInt32(1100), EmbeddedStringReader.ReadString(2244), table.Rows(EmbeddedDataReader.ReadInt32(1104))(EmbeddedDataReader.ReadInt32(1108)))

                ' A failed save of the later row shows the same message and skips BuildChart.
                If Not SaveRow(clGridViewYF.FocusedRowHandle + EmbeddedDataReader.ReadInt32(1112)) Then
                    MsgBox(EmbeddedStringReader.ReadString(3338), CType(EmbeddedDataReader.ReadInt32(1116), MsgBoxStyle), EmbeddedStringReader.ReadString(3389))
                    Exit Sub
                End If
            End If
        End If

        ' Reached only when every row was saved.
        BuildChart()
    End Sub

    Private Sub OnPopupMenuShowing(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles clGridViewYF.PopupMenuShowing
        ' The menu is suppressed on the new-item row and on any row not marked by a successful
        ' save.
        If clGridViewYF.IsNewItemRow(e.HitInfo.RowHandle) Then Exit Sub
        If clGridViewYF.GetRowCellValue(e.HitInfo.RowHandle, EmbeddedStringReader.ReadString(1375)) <> EmbeddedStringReader.ReadString(1847) Then Exit Sub

        Dim hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        ' Focuses the row under the pointer, so the menu commands act on it, and then shows the
        ' menu at the click point.
        hitInfo = view.CalcHitInfo(e.Point)
        If hitInfo.InRow Then
            view.FocusedRowHandle = hitInfo.RowHandle
            clsSagMenuTool.Show(view.GridControl, e.Point)
        End If
    End Sub

End Class
