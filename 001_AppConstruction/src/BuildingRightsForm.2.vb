Partial Public NotInheritable Class BuildingRightsForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OnCellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs)

        ' Skips all handling while the form's Tag holds this marker value.
        If Me.Tag = EmbeddedStringReader.ReadString(2517) Then Exit Sub
        If Not IsDate(gvRights.GetFocusedRowCellValue(colDate)) Then Exit Sub
        If Not IsNumeric(gvRights.GetFocusedRowCellValue(colValue)) Then Exit Sub
        ' This handler writes these fields itself, so changes to them are ignored here to
        ' avoid re-running the lookup on its own writes.
        If e.Column.FieldName = EmbeddedStringReader.ReadString(1375) Or e.Column.FieldName = EmbeddedStringReader.ReadString(2244) Or e.Column.FieldName = EmbeddedStringReader.ReadString(1906) Then Exit Sub

        Dim table As DataTable
        Dim difference As Double
        Dim fieldName As String = gvRights.FocusedColumn.FieldName

        If fieldName = EmbeddedStringReader.ReadString(2014) Then
            If gvRights.GetFocusedRowCellValue(colDate) < dtpRange.MinDate Then
                gvRights.SetFocusedRowCellValue(colDate, dtpRange.MinDate)
            End If
            If gvRights.GetFocusedRowCellValue(colDate) > dtpRange.MaxDate Then
                gvRights.SetFocusedRowCellValue(colDate, dtpRange.MaxDate)
            End If
        ElseIf fieldName = EmbeddedStringReader.ReadString(2124) Then
            If gvRights.GetFocusedRowCellValue(colValue) < numRange.Minimum Then
                gvRights.SetFocusedRowCellValue(colValue, numRange.Minimum)
            End If
            If gvRights.GetFocusedRowCellValue(colValue) > numRange.Maximum Then
                gvRights.SetFocusedRowCellValue(colValue, numRange.Maximum)
            End If
        End If

        ' Starts as the row's own value. It becomes the change from the preceding row only in
        ' the branches below.
        difference = CDbl(gvRights.GetFocusedRowCellValue(colValue))
        If gvRights.RowCount <> EmbeddedDataReader.ReadInt32(996) Then
            If gvRights.IsNewItemRow(gvRights.FocusedRowHandle) Then
                ' A new row is compared against an existing row counted back from RowCount,
                ' not against its own handle.
                difference = CDbl(gvRights.GetRowCellValue(gvRights.FocusedRowHandle, colValue) - gvRights.GetRowCellValue(gvRights.RowCount - EmbeddedDataReader.ReadInt32(1000), colValue))
            ElseIf gvRights.FocusedRowHandle > EmbeddedDataReader.ReadInt32(1004) Then
                difference = CDbl(gvRights.GetRowCellValue(gvRights.FocusedRowHandle, colValue) - gvRights.GetRowCellValue(gvRights.FocusedRowHandle - EmbeddedDataReader.ReadInt32(1008), colValue))
            End If
        End If

        ' The result is indexed directly, so an empty result from the query raises an
        ' exception.
        table = Program.QueryTable(EmbeddedStringReader.ReadString(3229) & Program.DatabaseName & EmbeddedStringReader.ReadString(3296) & difference.ToString().Replace(EmbeddedStringReader.ReadString(3301), EmbeddedStringReader.ReadString(3304)) & EmbeddedStringReader.ReadString(3307) & Format(CDate(gvRights.GetFocusedRowCellValue(colDate)), EmbeddedStringReader.ReadString(3312)) & EmbeddedStringReader.ReadString(3333), "")
        gvRights.SetFocusedRowCellValue(EmbeddedStringReader.ReadString(2244), table.Rows(EmbeddedDataReader.ReadInt32(1044))(EmbeddedDataReader.ReadInt32(1048)))

        ' On failure the lookup value is already written, but the row is not marked and the
        ' chart is not rebuilt.
        If Not ValidateRow(gvRights.FocusedRowHandle) Then
            MsgBox(EmbeddedStringReader.ReadString(3338), CType(EmbeddedDataReader.ReadInt32(1052), MsgBoxStyle), EmbeddedStringReader.ReadString(3389))
            Exit Sub
        End If

        ' This mark is what allows the row context menu to open.
        gvRights.SetFocusedRowCellValue(EmbeddedStringReader.ReadString(1375), EmbeddedStringReader.ReadString(1847))

        ' The next row's change is measured against this row, so its lookup is redone. The
        ' new-item row has no following row.
        If Not gvRights.IsNewItemRow(gvRights.FocusedRowHandle) Then
            If gvRights.FocusedRowHandle < gvRights.RowCount - EmbeddedDataReader.ReadInt32(1056) Then
                difference = CDbl(gvRights.GetRowCellValue(gvRights.FocusedRowHandle + EmbeddedDataReader.ReadInt32(1060), colValue) - gvRights.GetFocusedRowCellValue(colValue))
                table = Program.QueryTable(EmbeddedStringReader.ReadString(3229) & Program.DatabaseName & EmbeddedStringReader.ReadString(3296) & difference.ToString().Replace(EmbeddedStringReader.ReadString(3301), EmbeddedStringReader.ReadString(3304)) & EmbeddedStringReader.ReadString(3307) & Format(CDate(gvRights.GetRowCellValue(gvRights.FocusedRowHandle + EmbeddedDataReader.ReadInt32(1092), colDate)), EmbeddedStringReader.ReadString(3312)) & EmbeddedStringReader.ReadString(3333), "")
                gvRights.SetRowCellValue(gvRights.FocusedRowHandle + EmbeddedDataReader.ReadInt32(1100), EmbeddedStringReader.ReadString(2244), table.Rows(EmbeddedDataReader.ReadInt32(1104))(EmbeddedDataReader.ReadInt32(1108)))

                If Not ValidateRow(gvRights.FocusedRowHandle + EmbeddedDataReader.ReadInt32(1112)) Then
                    MsgBox(EmbeddedStringReader.ReadString(3338), CType(EmbeddedDataReader.ReadInt32(1116), MsgBoxStyle), EmbeddedStringReader.ReadString(3389))
                    Exit Sub
                End If
            End If
        End If

        ' Reached only when every validated row passed.
        BuildChart()
    End Sub

    Private Sub OnPopupMenuShowing(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs)
        If gvRights.IsNewItemRow(gvRights.FocusedRowHandle) Then Exit Sub
        If gvRights.GetFocusedRowCellValue(EmbeddedStringReader.ReadString(1375)) <> EmbeddedStringReader.ReadString(1847) Then Exit Sub

        Dim hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        hitInfo = view.CalcHitInfo(e.Point)
        If hitInfo.InRow Then
            ' Focuses the clicked row so the menu commands act on it, not on the previously
            ' focused row.
            view.FocusedRowHandle = hitInfo.RowHandle
            cmsRow.Show(view.GridControl, e.Point)
        End If
    End Sub

End Class
