Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.Utils

Namespace App.Ui
Partial Public NotInheritable Class RichEditRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    Private Sub HandleProcessClick(ByVal sender As Object, ByVal e As EventArgs)
        Dim dataMap As Dictionary(Of String, String) = SharedHolder08.Call()
        Try
            Select Case Program.Parameters(ResourceLookup.GetInt32(15964))

                Case StringResources.GetString(46088)

                    StaticHolder098.Invoke(dockPanel, ResourceLookup.GetInt32(15976))

                    _filePath = InstanceHolder148.Invoke(richEditControl)
                Case StringResources.GetString(46330)

                    StaticHolder098.Invoke(dockPanel, ResourceLookup.GetInt32(15988))

                    _filePath = InstanceHolder148.Invoke(richEditControl)

                    '== Chèn chữ vào các nội dung cần điền.
                    Dim matches() As String = Program.FindAllMatches(_filePath)

                    For Each pattern As String In matches
                        Dim replacementText As String = ""

                        Dim rowIndex = ResourceLookup.GetInt32(15996)

                        ' Do...Loop While runs the body at least once, even if the start row is
                        ' past the end bound.
                        Do
                            If ProtectedInstanceHolder21.Invoke(InstanceHolder0022.Call(StringResources.GetString(73991), StringResources.GetString(74012), SingletonHolder042.Call(rowIndex), StringResources.GetString(50460))) <> StringResources.GetString(50460) Then

                                If ProtectedInstanceHolder21.Invoke(InstanceHolder0022.Call(StringResources.GetString(73991), InstanceHolder0022.Call(StringResources.GetString(73991), StringResources.GetString(74012), SingletonHolder042.Call(ResourceLookup.GetInt32(16008) + rowIndex), ""), InstanceHolder0022.Call(StringResources.GetString(73991), StringResources.GetString(74012), SingletonHolder042.Call(ResourceLookup.GetInt32(16012) + rowIndex), ""), "")) <> "" Then
                                End If

                                If InstanceHolder0022.Call(StringResources.GetString(73991), StringResources.GetString(74012), SingletonHolder042.Call(rowIndex), "") = pattern Then
                                    ' If the matching row's value is empty, nothing is assigned
                                    ' and the scan goes on to the next row.
                                    If ProtectedInstanceHolder21.Invoke(InstanceHolder0022.Call(StringResources.GetString(73991), InstanceHolder0022.Call(StringResources.GetString(73991), StringResources.GetString(74012), SingletonHolder042.Call(ResourceLookup.GetInt32(16032) + rowIndex), ""), InstanceHolder0022.Call(StringResources.GetString(73991), StringResources.GetString(74012), SingletonHolder042.Call(ResourceLookup.GetInt32(16036) + rowIndex), ""), "")) <> "" Then
                                        replacementText = InstanceHolder0022.Call(StringResources.GetString(73991), InstanceHolder0022.Call(StringResources.GetString(73991), StringResources.GetString(74012), SingletonHolder042.Call(ResourceLookup.GetInt32(16048) + rowIndex), ""), InstanceHolder0022.Call(StringResources.GetString(73991), StringResources.GetString(74012), SingletonHolder042.Call(ResourceLookup.GetInt32(16052) + rowIndex), ""), "")
                                        ' The first matching row with a non-empty value wins.
                                        ' Later rows with the same key are never read.
                                        Exit Do
                                    End If
                                Else
                                    ' Every row that does not match overwrites replacementText.
                                    ' Only the Exit Do path keeps a looked-up value, so a pattern
                                    ' with no matching row ends with this resource text rather
                                    ' than "".
                                    replacementText = StringResources.GetString(50460)
                                End If
                            Else
                                replacementText = StringResources.GetString(50460)
                            End If


                            rowIndex = rowIndex + ResourceLookup.GetInt32(16056)
                        Loop While rowIndex <= ResourceLookup.GetInt32(16060)

                        Dim foundRanges = InstanceHolder1083.Invoke(SingletonHolder113.Invoke(richEditControl), pattern, ResourceLookup.GetInt32(16064))

                        '== Lặp lại toàn bộ kết quả tìm
                        For Each foundRange As DocumentRange In foundRanges
                            Dim matchProperties As CharacterProperties = InstanceHolder0893.Invoke(SingletonHolder113.Invoke(richEditControl), foundRange)

                            InstanceHolder1224.Invoke(matchProperties, InstanceHolder0163.Call(SingletonHolder121.Call()))

                            SingletonHolder06.Invoke(SingletonHolder113.Invoke(richEditControl), matchProperties)
                        Next
                        Dim dj = StaticHolder119.Invoke(SingletonHolder113.Invoke(richEditControl), pattern, replacementText, ResourceLookup.GetInt32(16076))

                    Next


                    ' Jumping here skips the shape swap but still runs the closing call after the
                    ' Try.
                    If Not InstanceHolder0882.Call() Then GoTo sFsdf
                    InstanceHolder013.Invoke(richEditControl, ResourceLookup.GetInt32(16084) <> 0)



                    ' Every shape is counted, not only placeholders. The number expected in a
                    ' placeholder's text is its position in this enumeration.
                    Dim a_Count = 0
                    Dim shapes = StaticHolder003.Invoke(SingletonHolder113.Invoke(richEditControl), ProtectedInstanceHolder03.Invoke(SingletonHolder113.Invoke(richEditControl)))
                    For Each shp As Shape In shapes
                        a_Count = a_Count + ResourceLookup.GetInt32(16088)

                        Dim shape1 As String = InstanceHolder1523.Invoke(SingletonHolder041.Invoke(StaticHolder103.Invoke(shp)), ProtectedInstanceHolder03.Invoke(SingletonHolder041.Invoke(StaticHolder103.Invoke(shp))))

                        ' Only a shape whose text is exactly prefix + count + suffix is swapped.
                        ' The picture name is built from the same count.
                        If shape1 = InstanceHolder0452.Call(StringResources.GetString(74031), SingletonHolder042.Call(a_Count), StringResources.GetString(74044)) Then
                            Dim imageName = StaticHolder039.Call(InstanceHolder0452.Call(StringResources.GetString(74047), SingletonHolder042.Call(a_Count), StringResources.GetString(74072)))
                            Dim doc As Document = SingletonHolder113.Invoke(richEditControl)
                            Dim pictureRange = InstanceHolder0453.Invoke(doc, ResourceLookup.GetInt32(16100))
                            ' insert image
                            Dim newShape As Shape = SingletonHolder38.Invoke(doc, pictureRange, imageName)

                            ' The new picture takes the placeholder's size.
                            InstanceHolder0272.Invoke(newShape, New SizeF(InstanceHolder121.Call(InstanceHolder0873.Invoke(shp)), SharedHolder41.Call(InstanceHolder0873.Invoke(shp))))

                            SingletonHolder058.Invoke(newShape, ResourceLookup.GetInt32(16104))

                            ProtectedInstanceHolder15.Invoke(newShape, ResourceLookup.GetInt32(16108))
                            InstanceHolder1423.Invoke(newShape, ResourceLookup.GetInt32(16112))
                            StaticHolder015.Invoke(newShape, ResourceLookup.GetInt32(16116))

                            InstanceHolder1423.Invoke(newShape, ValueHolder112.Invoke(shp))
                            StaticHolder015.Invoke(newShape, SingletonHolder034.Invoke(shp))


                            ValueHolder147.Invoke(newShape, SingletonHolder101.Invoke(shp))

                        End If

                    Next


                Case StringResources.GetString(46317)
                    InstanceHolder028.Invoke(choiceComboBox, ResourceLookup.GetInt32(16128))
                    If Not InstanceHolder0882.Call() Then GoTo sFsdf

                    _filePath = InstanceHolder148.Invoke(richEditControl)

                    Dim aryChain() As String = Program.FindAllMatches(_filePath)

                Case Else
                    StaticHolder098.Invoke(dockPanel, ResourceLookup.GetInt32(16132))

            End Select


        Catch ex As Exception
            ' The exception is handled here and not rethrown, so execution falls through to the
            ' label.
            Dim answer As MsgBoxResult = ValueHolder028.Call(ValueHolder113.Call(StringResources.GetString(74081), InstanceHolder051.Invoke(ex)), ResourceLookup.GetInt32(16136), StateHolder.SharedState)
        End Try

sFsdf:

        InstanceHolder013.Invoke(richEditControl, ResourceLookup.GetInt32(16140) <> 0)

    End Sub

End Class
End Namespace
