Partial Class BuildingRightsForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OnShowingEditor(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles clGridViewYF.ShowingEditor
        Try
            Dim secim As String = clGridViewYF.FocusedColumn.FieldName
            If CompilerServices.Operators.CompareString(secim, EmbeddedStringReader.ReadString(2014), EmbeddedDataReader.ReadInt32(1124) <> 0) = EmbeddedDataReader.ReadInt32(1128) Then
                clBtnYFRepoTarihi.MinValue = Now
                clBtnYFRepoTarihi.MaxValue = DateAdd(CType(EmbeddedDataReader.ReadInt32(1132), DateInterval), EmbeddedDataReader.ReadDouble(1136), Now)

                If clGridViewYF.IsNewItemRow(clGridViewYF.FocusedRowHandle) = False Then
                    If CompilerServices.Operators.ConditionalCompareObjectEqual(clGridViewYF.GetFocusedRowCellValue(EmbeddedStringReader.ReadString(1375)), EmbeddedStringReader.ReadString(1844), EmbeddedDataReader.ReadInt32(1144) <> 0) = True Then
                        e.Cancel = EmbeddedDataReader.ReadInt32(1148) <> 0
                        Exit Sub
                    End If

                    If clGridViewYF.FocusedRowHandle > EmbeddedDataReader.ReadInt32(1152) Then
                        clBtnYFRepoTarihi.MinValue = CDate(clGridViewYF.GetRowCellValue(clGridViewYF.FocusedRowHandle - EmbeddedDataReader.ReadInt32(1156), EmbeddedStringReader.ReadString(2014)))
                    End If

                    If clGridViewYF.FocusedRowHandle < clGridViewYF.RowCount - EmbeddedDataReader.ReadInt32(1160) Then
                        clBtnYFRepoTarihi.MaxValue = CDate(clGridViewYF.GetRowCellValue(clGridViewYF.FocusedRowHandle + EmbeddedDataReader.ReadInt32(1164), EmbeddedStringReader.ReadString(2014)))
                    End If


                    e.Cancel = EmbeddedDataReader.ReadInt32(1168) <> 0
                    Exit Sub
                Else
                    If clGridViewYF.RowCount > EmbeddedDataReader.ReadInt32(1172) Then
                        clBtnYFRepoTarihi.MinValue = CDate(clGridViewYF.GetRowCellValue(clGridViewYF.RowCount - EmbeddedDataReader.ReadInt32(1176), EmbeddedStringReader.ReadString(2014)))
                    End If

                    Exit Sub
                End If
            End If

            If CompilerServices.Operators.CompareString(secim, EmbeddedStringReader.ReadString(2124), EmbeddedDataReader.ReadInt32(1180) <> 0) = EmbeddedDataReader.ReadInt32(1184) Then
                clBtnYFUretimTip.MinValue = Decimal.Zero
                clBtnYFUretimTip.MaxValue = CDec(EmbeddedDataReader.ReadInt32(1188))

                If clGridViewYF.IsNewItemRow(clGridViewYF.FocusedRowHandle) = False Then
                    If CompilerServices.Operators.ConditionalCompareObjectEqual(clGridViewYF.GetFocusedRowCellValue(EmbeddedStringReader.ReadString(1375)), EmbeddedStringReader.ReadString(1844), EmbeddedDataReader.ReadInt32(1192) <> 0) = True Then
                        e.Cancel = EmbeddedDataReader.ReadInt32(1196) <> 0
                        Exit Sub
                    End If

                    If clGridViewYF.FocusedRowHandle > EmbeddedDataReader.ReadInt32(1200) Then
                        clBtnYFUretimTip.MinValue = CDec(clGridViewYF.GetRowCellValue(clGridViewYF.FocusedRowHandle - EmbeddedDataReader.ReadInt32(1204), EmbeddedStringReader.ReadString(2124)))
                    End If

                    If clGridViewYF.FocusedRowHandle < clGridViewYF.RowCount - EmbeddedDataReader.ReadInt32(1208) Then
                        clBtnYFUretimTip.MaxValue = CDec(clGridViewYF.GetRowCellValue(clGridViewYF.FocusedRowHandle + EmbeddedDataReader.ReadInt32(1212), EmbeddedStringReader.ReadString(2124)))
                    End If

                    e.Cancel = EmbeddedDataReader.ReadInt32(1216) <> 0
                    Exit Sub
                Else
                    If clGridViewYF.RowCount > EmbeddedDataReader.ReadInt32(1220) Then
                        clBtnYFUretimTip.MinValue = CDec(clGridViewYF.GetRowCellValue(clGridViewYF.RowCount - EmbeddedDataReader.ReadInt32(1224), EmbeddedStringReader.ReadString(2124)))
                    End If

                    Exit Sub
                End If
            End If

            If CompilerServices.Operators.ConditionalCompareObjectEqual(clGridViewYF.GetFocusedRowCellValue(EmbeddedStringReader.ReadString(1375)), EmbeddedStringReader.ReadString(1844), EmbeddedDataReader.ReadInt32(1228) <> 0) = True Then
                e.Cancel = EmbeddedDataReader.ReadInt32(1232) <> 0
            Else
                e.Cancel = EmbeddedDataReader.ReadInt32(1236) <> 0
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Function SaveRow(ByVal rowHandle As Integer) As Boolean
        Try
            Dim tarih As String = Format(CDate(clGridViewYF.GetRowCellValue(rowHandle, clGridColYFSaat)), EmbeddedStringReader.ReadString(3312))
            Dim YapilacakHareket As String = clGridViewYF.GetRowCellValue(rowHandle, clGridColYFUretimTipi).ToString().Replace(EmbeddedStringReader.ReadString(3301), EmbeddedStringReader.ReadString(3304))
            Dim rotaksiyon As String = clGridViewYF.GetRowCellValue(rowHandle, clGridColYFHareketTipi).ToString().Replace(EmbeddedStringReader.ReadString(3304), "").Replace(EmbeddedStringReader.ReadString(3301), EmbeddedStringReader.ReadString(3304))
            Dim sorunlu As String = clGridViewYF.GetRowCellValue(rowHandle, clGridColYFSeriNo).ToString().Replace(EmbeddedStringReader.ReadString(1124), "")
            Dim sonuc As Integer

            If clGridViewYF.IsNewItemRow(rowHandle) Or If(IsNumeric(clGridViewYF.GetRowCellValue(rowHandle, EmbeddedStringReader.ReadString(1906))), 1, 0) = EmbeddedDataReader.ReadInt32(1240) Then
                Dim sorgu As String() = New String(EmbeddedDataReader.ReadInt32(1244) - 1) {}
                sorgu(EmbeddedDataReader.ReadInt32(1248)) = EmbeddedStringReader.ReadString(3420)
                sorgu(EmbeddedDataReader.ReadInt32(1252)) = Program.LaunchMode
                sorgu(EmbeddedDataReader.ReadInt32(1256)) = EmbeddedStringReader.ReadString(3543)
                sorgu(EmbeddedDataReader.ReadInt32(1260)) = tarih
                sorgu(EmbeddedDataReader.ReadInt32(1264)) = EmbeddedStringReader.ReadString(3543)
                sorgu(EmbeddedDataReader.ReadInt32(1268)) = YapilacakHareket
                sorgu(EmbeddedDataReader.ReadInt32(1272)) = EmbeddedStringReader.ReadString(3543)
                sorgu(EmbeddedDataReader.ReadInt32(1276)) = rotaksiyon
                sorgu(EmbeddedDataReader.ReadInt32(1280)) = EmbeddedStringReader.ReadString(3543)
                sorgu(EmbeddedDataReader.ReadInt32(1284)) = sorunlu
                sorgu(EmbeddedDataReader.ReadInt32(1288)) = EmbeddedStringReader.ReadString(3333)
                sonuc = Program.ExecuteCount(String.Concat(sorgu), "")
                If sonuc < EmbeddedDataReader.ReadInt32(1292) Then
                    MsgBox(EmbeddedStringReader.ReadString(3550), EmbeddedDataReader.ReadInt32(1296), EmbeddedStringReader.ReadString(3575))
                    Return EmbeddedDataReader.ReadInt32(1300) <> 0
                End If
                clGridViewYF.SetRowCellValue(rowHandle, EmbeddedStringReader.ReadString(1906), sonuc)
            Else
                sonuc = Program.ExecuteCount(CStr(EmbeddedStringReader.ReadString(3606) & tarih & EmbeddedStringReader.ReadString(3661) & YapilacakHareket & EmbeddedStringReader.ReadString(3680) & rotaksiyon & EmbeddedStringReader.ReadString(3699) & sorunlu & EmbeddedStringReader.ReadString(3720) & clGridViewYF.GetRowCellValue(rowHandle, EmbeddedStringReader.ReadString(1906))), "")
                If sonuc < EmbeddedDataReader.ReadInt32(1304) Then
                    MsgBox(EmbeddedStringReader.ReadString(3550), EmbeddedDataReader.ReadInt32(1308), EmbeddedStringReader.ReadString(3747))
                    Return EmbeddedDataReader.ReadInt32(1312) <> 0
                End If
            End If

            Return EmbeddedDataReader.ReadInt32(1316) <> 0
        Catch ex As Exception
            MsgBox(ex.Message, EmbeddedDataReader.ReadInt32(1320), MessageBoxTitle.Value)
        End Try
    End Function

End Class
