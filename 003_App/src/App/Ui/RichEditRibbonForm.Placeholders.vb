' Fills placeholders in the rich-edit document according to a startup parameter. In the filling
' mode, each placeholder that Program.FindAllMatches finds in the document text is matched against
' numbered rows of VB registry settings, and companion keys on the matching row point to the
' setting that holds its replacement. Every occurrence of the placeholder is highlighted and then
' replaced. Afterwards, text boxes whose text equals a numbered label are overlaid with a picture
' loaded from a file path built from the same number. Errors are shown in a message box, and every
' path ends at Finish, which sets the editor's visibility.
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.Utils

Namespace App.Ui
Partial Public NotInheritable Class RichEditRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    ''' <summary>
    ''' Event handler; the Select picks a mode by comparing one entry of Program.Parameters with
    ''' resource strings.
    ''' </summary>
    Private Sub FillPlaceholders(ByVal sender As Object, ByVal e As EventArgs)
        Dim dataMap As New Dictionary(Of String, String)()
        Try
            Select Case Program.Parameters(ResourceLookup.GetInt32(15964))

                Case StringResources.GetString(46088)

                    dockPanel.Visibility = ResourceLookup.GetInt32(15976)

                    ' The document's text, not a path, is kept in _filePath and later scanned for
                    ' placeholders.
                    _filePath = richEditControl.Text
                Case StringResources.GetString(46330)

                    dockPanel.Visibility = ResourceLookup.GetInt32(15988)

                    _filePath = richEditControl.Text

                    '== Chèn chữ vào các nội dung cần điền.
                    Dim matches() As String = Program.FindAllMatches(_filePath)

                    For Each pattern As String In matches
                        Dim replacementText As String = ""

                        Dim rowIndex = ResourceLookup.GetInt32(15996)

                        ' Do...Loop While runs at least once, walking registry rows from the start
                        ' index to the upper bound and stopping early only when a row yields a
                        ' non-blank replacement.
                        Do
                            If Trim(GetSetting(StringResources.GetString(73991), StringResources.GetString(74012), CStr(rowIndex), StringResources.GetString(50460))) <> StringResources.GetString(50460) Then

                                If Trim(GetSetting(StringResources.GetString(73991), GetSetting(StringResources.GetString(73991), StringResources.GetString(74012), CStr(ResourceLookup.GetInt32(16008) + rowIndex), ""), GetSetting(StringResources.GetString(73991), StringResources.GetString(74012), CStr(ResourceLookup.GetInt32(16012) + rowIndex), ""), "")) <> "" Then
                                End If

                                If GetSetting(StringResources.GetString(73991), StringResources.GetString(74012), CStr(rowIndex), "") = pattern Then
                                    ' On a matching row, the values under two offset keys name the
                                    ' section and the key where the replacement text itself is
                                    ' stored.
                                    If Trim(GetSetting(StringResources.GetString(73991), GetSetting(StringResources.GetString(73991), StringResources.GetString(74012), CStr(ResourceLookup.GetInt32(16032) + rowIndex), ""), GetSetting(StringResources.GetString(73991), StringResources.GetString(74012), CStr(ResourceLookup.GetInt32(16036) + rowIndex), ""), "")) <> "" Then
                                        replacementText = GetSetting(StringResources.GetString(73991), GetSetting(StringResources.GetString(73991), StringResources.GetString(74012), CStr(ResourceLookup.GetInt32(16048) + rowIndex), ""), GetSetting(StringResources.GetString(73991), StringResources.GetString(74012), CStr(ResourceLookup.GetInt32(16052) + rowIndex), ""), "")
                                        Exit Do
                                    End If
                                Else
                                    ' A row that exists but names another placeholder resets the
                                    ' replacement to the default string.
                                    replacementText = StringResources.GetString(50460)
                                End If
                            Else
                                ' A missing row also resets it; a matching row with a blank target
                                ' leaves the previous value in place.
                                replacementText = StringResources.GetString(50460)
                            End If


                            rowIndex = rowIndex + ResourceLookup.GetInt32(16056)
                        Loop While rowIndex <= ResourceLookup.GetInt32(16060)

                        ' Occurrences are highlighted before replacement, so the yellow marks the
                        ' spots being filled.
                        Dim foundRanges = richEditControl.Document.FindAll(pattern, ResourceLookup.GetInt32(16064))

                        '== Lặp lại toàn bộ kết quả tìm
                        For Each foundRange As DocumentRange In foundRanges
                            Dim matchProperties As CharacterProperties = richEditControl.Document.BeginUpdateCharacters(foundRange)

                            matchProperties.BackColor = Color.Yellow

                            richEditControl.Document.EndUpdateCharacters(matchProperties)
                        Next
                        ' Uses whatever replacementText holds after the loop, which may be the
                        ' default string when no row matched.
                        richEditControl.Document.ReplaceAll(pattern, replacementText, ResourceLookup.GetInt32(16076))

                    Next


                    ' Jumping to Finish skips the picture step but still sets editor visibility.
                    If Not InstanceHolder0882.Call() Then GoTo Finish
                    richEditControl.Visible = ResourceLookup.GetInt32(16084) <> 0



                    Dim a_Count = 0
                    Dim shapes = richEditControl.Document.Shapes.Get(richEditControl.Document.Range)
                    For Each shp As Shape In shapes
                        ' a_Count advances for every shape visited, not only matching ones, so the
                        ' label number follows the shape's order in the collection.
                        a_Count = a_Count + ResourceLookup.GetInt32(16088)

                        Dim shapeText As String = shp.TextBox.Document.GetText(shp.TextBox.Document.Range)

                        If shapeText = String.Concat(StringResources.GetString(74031), CStr(a_Count), StringResources.GetString(74044)) Then
                            ' A missing or unreadable image file throws here; Catch reports it and
                            ' any remaining shapes are not processed.
                            Dim picture = Image.FromFile(String.Concat(StringResources.GetString(74047), CStr(a_Count), StringResources.GetString(74072)))
                            Dim doc As Document = richEditControl.Document
                            ' The picture is first inserted at a fixed document position and then
                            ' placed over the original shape through its anchoring and offset.
                            Dim picturePosition = doc.CreatePosition(ResourceLookup.GetInt32(16100))
                            ' insert image
                            Dim newShape As Shape = doc.Shapes.InsertPicture(picturePosition, picture)

                            newShape.Size = New SizeF(shp.Size.Width, shp.Size.Height)

                            newShape.TextWrapping = ResourceLookup.GetInt32(16104)

                            newShape.ZOrder = ResourceLookup.GetInt32(16108)
                            newShape.RelativeHorizontalPosition = ResourceLookup.GetInt32(16112)
                            newShape.RelativeVerticalPosition = ResourceLookup.GetInt32(16116)

                            ' These copies from the original shape replace the relative positions
                            ' set just above.
                            newShape.RelativeHorizontalPosition = shp.RelativeHorizontalPosition
                            newShape.RelativeVerticalPosition = shp.RelativeVerticalPosition


                            newShape.Offset = shp.Offset

                        End If

                    Next


                Case StringResources.GetString(46317)
                    choiceComboBox.SelectedIndex = ResourceLookup.GetInt32(16128)
                    If Not InstanceHolder0882.Call() Then GoTo Finish

                    _filePath = richEditControl.Text

                    ' Repeats the same placeholder scan as the filling mode, without replacing
                    ' anything.
                    Dim aryChain() As String = Program.FindAllMatches(_filePath)

                Case Else
                    dockPanel.Visibility = ResourceLookup.GetInt32(16132)

            End Select


        Catch ex As Exception
            ' After the message, execution continues to Finish.
            Dim answer As MsgBoxResult = MsgBox(String.Concat(StringResources.GetString(74081), ex.Message), ResourceLookup.GetInt32(16136), MessageBoxTitle.Value)
        End Try

Finish:

        ' Reached by normal completion, by either GoTo, and after an exception.
        richEditControl.Visible = ResourceLookup.GetInt32(16140) <> 0

    End Sub

End Class
End Namespace
