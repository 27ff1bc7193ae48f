Partial Class BuildingRightsForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub HandleFormClosing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles clGridViewYF.ShowingEditor
        Try
            Dim secim As String = Holder097.Invoke(ValueReader.Invoke(clGridViewYF))
            If StringCompare.InvokeStatic(secim, EmbeddedStringReader.ReadString(2014), EmbeddedDataReader.ReadInt32(1124) <> 0) = EmbeddedDataReader.ReadInt32(1128) Then
                Holder135.Invoke(clBtnYFRepoTarihi, Sentinel36.InvokeStatic())
                EditorLimitSetter.Invoke(clBtnYFRepoTarihi, Holder085.InvokeStatic(EmbeddedDataReader.ReadInt32(1132), EmbeddedDataReader.ReadDouble(1136), Sentinel36.InvokeStatic()))

                If Holder020.Invoke(clGridViewYF, Holder065.Invoke(clGridViewYF)) = False Then
                    If Sentinel45.InvokeStatic(Sentinel15.Invoke(clGridViewYF, EmbeddedStringReader.ReadString(1375)), EmbeddedStringReader.ReadString(1844), EmbeddedDataReader.ReadInt32(1144) <> 0) = True Then
                        Sentinel97.Invoke(e, EmbeddedDataReader.ReadInt32(1148) <> 0)
                        Exit Sub
                    End If

                    If Holder065.Invoke(clGridViewYF) > EmbeddedDataReader.ReadInt32(1152) Then
                        Holder135.Invoke(clBtnYFRepoTarihi, Holder050.InvokeStatic(Holder033.Invoke(clGridViewYF, Holder065.Invoke(clGridViewYF) - EmbeddedDataReader.ReadInt32(1156), EmbeddedStringReader.ReadString(2014))))
                    End If

                    If Holder065.Invoke(clGridViewYF) < Sentinel14.Invoke(clGridViewYF) - EmbeddedDataReader.ReadInt32(1160) Then
                        EditorLimitSetter.Invoke(clBtnYFRepoTarihi, Holder050.InvokeStatic(Holder033.Invoke(clGridViewYF, Holder065.Invoke(clGridViewYF) + EmbeddedDataReader.ReadInt32(1164), EmbeddedStringReader.ReadString(2014))))
                    End If


                    Sentinel97.Invoke(e, EmbeddedDataReader.ReadInt32(1168) <> 0)
                    Exit Sub
                Else
                    If Sentinel14.Invoke(clGridViewYF) > EmbeddedDataReader.ReadInt32(1172) Then
                        Holder135.Invoke(clBtnYFRepoTarihi, Holder050.InvokeStatic(Holder033.Invoke(clGridViewYF, Sentinel14.Invoke(clGridViewYF) - EmbeddedDataReader.ReadInt32(1176), EmbeddedStringReader.ReadString(2014))))
                    End If

                    Exit Sub
                End If
            End If

            If StringCompare.InvokeStatic(secim, EmbeddedStringReader.ReadString(2124), EmbeddedDataReader.ReadInt32(1180) <> 0) = EmbeddedDataReader.ReadInt32(1184) Then
                SpinLimitSetter.Invoke(clBtnYFUretimTip, Decimal.Zero)
                Holder107.Invoke(clBtnYFUretimTip, CDec(EmbeddedDataReader.ReadInt32(1188)))

                If Holder020.Invoke(clGridViewYF, Holder065.Invoke(clGridViewYF)) = False Then
                    If Sentinel45.InvokeStatic(Sentinel15.Invoke(clGridViewYF, EmbeddedStringReader.ReadString(1375)), EmbeddedStringReader.ReadString(1844), EmbeddedDataReader.ReadInt32(1192) <> 0) = True Then
                        Sentinel97.Invoke(e, EmbeddedDataReader.ReadInt32(1196) <> 0)
                        Exit Sub
                    End If

                    If Holder065.Invoke(clGridViewYF) > EmbeddedDataReader.ReadInt32(1200) Then
                        SpinLimitSetter.Invoke(clBtnYFUretimTip, Sentinel94.InvokeStatic(Holder033.Invoke(clGridViewYF, Holder065.Invoke(clGridViewYF) - EmbeddedDataReader.ReadInt32(1204), EmbeddedStringReader.ReadString(2124))))
                    End If

                    If Holder065.Invoke(clGridViewYF) < Sentinel14.Invoke(clGridViewYF) - EmbeddedDataReader.ReadInt32(1208) Then
                        Holder107.Invoke(clBtnYFUretimTip, Sentinel94.InvokeStatic(Holder033.Invoke(clGridViewYF, Holder065.Invoke(clGridViewYF) + EmbeddedDataReader.ReadInt32(1212), EmbeddedStringReader.ReadString(2124))))
                    End If

                    Sentinel97.Invoke(e, EmbeddedDataReader.ReadInt32(1216) <> 0)
                    Exit Sub
                Else
                    If Sentinel14.Invoke(clGridViewYF) > EmbeddedDataReader.ReadInt32(1220) Then
                        SpinLimitSetter.Invoke(clBtnYFUretimTip, Sentinel94.InvokeStatic(Holder033.Invoke(clGridViewYF, Sentinel14.Invoke(clGridViewYF) - EmbeddedDataReader.ReadInt32(1224), EmbeddedStringReader.ReadString(2124))))
                    End If

                    Exit Sub
                End If
            End If

            If Sentinel45.InvokeStatic(Sentinel15.Invoke(clGridViewYF, EmbeddedStringReader.ReadString(1375)), EmbeddedStringReader.ReadString(1844), EmbeddedDataReader.ReadInt32(1228) <> 0) = True Then
                Sentinel97.Invoke(e, EmbeddedDataReader.ReadInt32(1232) <> 0)
            Else
                Sentinel97.Invoke(e, EmbeddedDataReader.ReadInt32(1236) <> 0)
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Function ValidateRow(ByVal rowHandle As Integer) As Boolean
        Try
            Dim UDF0039 As String = Sentinel13.InvokeStatic(Holder050.InvokeStatic(Holder019.Invoke(clGridViewYF, rowHandle, clGridColYFSaat)), EmbeddedStringReader.ReadString(3312))
            Dim YapilacakHareket As String = TextFormatter.Invoke(ExceptionText.Invoke(Holder019.Invoke(clGridViewYF, rowHandle, clGridColYFUretimTipi)), EmbeddedStringReader.ReadString(3301), EmbeddedStringReader.ReadString(3304))
            Dim rotaksiyon As String = TextFormatter.Invoke(TextFormatter.Invoke(ExceptionText.Invoke(Holder019.Invoke(clGridViewYF, rowHandle, clGridColYFHareketTipi)), EmbeddedStringReader.ReadString(3304), ""), EmbeddedStringReader.ReadString(3301), EmbeddedStringReader.ReadString(3304))
            Dim sorunlu As String = TextFormatter.Invoke(ExceptionText.Invoke(Holder019.Invoke(clGridViewYF, rowHandle, clGridColYFSeriNo)), EmbeddedStringReader.ReadString(1124), "")
            Dim sonuc As Integer

            If Holder020.Invoke(clGridViewYF, rowHandle) Or If(EmptyCheck.InvokeStatic(ObjectConverter.InvokeStatic(Holder033.Invoke(clGridViewYF, rowHandle, EmbeddedStringReader.ReadString(1906)))), 1, 0) = EmbeddedDataReader.ReadInt32(1240) Then
                Dim sorgu As String() = StringArrayFactory.CreateArray(EmbeddedDataReader.ReadInt32(1244))
                sorgu(EmbeddedDataReader.ReadInt32(1248)) = EmbeddedStringReader.ReadString(3420)
                sorgu(EmbeddedDataReader.ReadInt32(1252)) = Program.LaunchMode
                sorgu(EmbeddedDataReader.ReadInt32(1256)) = EmbeddedStringReader.ReadString(3543)
                sorgu(EmbeddedDataReader.ReadInt32(1260)) = UDF0039
                sorgu(EmbeddedDataReader.ReadInt32(1264)) = EmbeddedStringReader.ReadString(3543)
                sorgu(EmbeddedDataReader.ReadInt32(1268)) = YapilacakHareket
                sorgu(EmbeddedDataReader.ReadInt32(1272)) = EmbeddedStringReader.ReadString(3543)
                sorgu(EmbeddedDataReader.ReadInt32(1276)) = rotaksiyon
                sorgu(EmbeddedDataReader.ReadInt32(1280)) = EmbeddedStringReader.ReadString(3543)
                sorgu(EmbeddedDataReader.ReadInt32(1284)) = sorunlu
                sorgu(EmbeddedDataReader.ReadInt32(1288)) = EmbeddedStringReader.ReadString(3333)
                sonuc = Program.ExecuteCount(Sentinel26.InvokeStatic(sorgu), "")
                If sonuc < EmbeddedDataReader.ReadInt32(1292) Then
                    Select Case Holder072.InvokeStatic(EmbeddedStringReader.ReadString(3550), EmbeddedDataReader.ReadInt32(1296), EmbeddedStringReader.ReadString(3575))
                    End Select
                    Return EmbeddedDataReader.ReadInt32(1300) <> 0
                End If
                RowCellSetter.Invoke(clGridViewYF, rowHandle, EmbeddedStringReader.ReadString(1906), sonuc)
            Else
                sonuc = Program.ExecuteCount(Holder016.InvokeStatic(TextWrapper.InvokeStatic(Holder093.InvokeStatic(Holder093.InvokeStatic(Holder093.InvokeStatic(Holder093.InvokeStatic(Holder093.InvokeStatic(Holder093.InvokeStatic(Holder093.InvokeStatic(Holder093.InvokeStatic(EmbeddedStringReader.ReadString(3606), UDF0039), EmbeddedStringReader.ReadString(3661)), YapilacakHareket), EmbeddedStringReader.ReadString(3680)), rotaksiyon), EmbeddedStringReader.ReadString(3699)), sorunlu), EmbeddedStringReader.ReadString(3720)), Holder033.Invoke(clGridViewYF, rowHandle, EmbeddedStringReader.ReadString(1906)))), "")
                If sonuc < EmbeddedDataReader.ReadInt32(1304) Then
                    Select Case Holder072.InvokeStatic(EmbeddedStringReader.ReadString(3550), EmbeddedDataReader.ReadInt32(1308), EmbeddedStringReader.ReadString(3747))
                    End Select
                    Return EmbeddedDataReader.ReadInt32(1312) <> 0
                End If
            End If

            Return EmbeddedDataReader.ReadInt32(1316) <> 0
        Catch ex As Exception
            Select Case Holder072.InvokeStatic(Holder080.Invoke(ex), EmbeddedDataReader.ReadInt32(1320), Holder008.Payload)
            End Select
        End Try
    End Function

End Class
