' Fills a list box with entries from one registry section, picking a range of numeric keys from
' the combo box selection, then filters the list by the text in an edit box. Load and combo
' changes run LoadEntries, which calls FillListRange for each key and then RefreshEntries. Closing
' and rich edit errors are handled with Yes/No prompts.
Namespace App.Ui
Partial Public NotInheritable Class RichEditRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Reads the entry stored under the index. Missing, empty or whitespace-only entries are
    ''' skipped. clearFirst lets the first call of a range reset the list.
    ''' </summary>
    Private Sub FillListRange(ByVal index As Integer, ByVal list As DevExpress.XtraEditors.ListBoxControl, Optional ByVal clearFirst As Boolean = True)
        If clearFirst Then
            list.Items.Clear()
        End If

        If Trim(GetSetting(StringResources.GetString(73991), StringResources.GetString(74012), CStr(index), "")) <> "" Then
            list.Items.Add(GetSetting(StringResources.GetString(73991), StringResources.GetString(74012), CStr(index), ""))
        End If
    End Sub

    Private Sub LoadEntries(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load, choiceComboBox.SelectedIndexChanged
        Dim firstIndex As Integer
        Dim entries As DevExpress.XtraEditors.ListBoxControl
        Dim lastIndex As Integer
        Dim index As Integer
        Dim extraIndex As Integer
        entries = Me.itemListBox
        ' For any other selection, such as -1, both bounds stay 0, so the loop runs once for key
        ' 0. It clears the list and adds entry 0 if that entry exists.
        Select Case Me.choiceComboBox.SelectedIndex
            Case 0
                firstIndex = 6
                lastIndex = 21
            Case 1
                firstIndex = 28
                lastIndex = 38
            Case 2
                firstIndex = 44
                lastIndex = 47
            Case 3
                firstIndex = 48
                lastIndex = 54
            Case 4
                firstIndex = 80
                lastIndex = 88
            Case 5
                firstIndex = 106
                lastIndex = 113
            Case 6
                firstIndex = 114
                lastIndex = 130
            Case 7
                firstIndex = 134
                lastIndex = 149
        End Select
        For index = firstIndex To lastIndex Step 1
            ' index = firstIndex is True only on the first pass. For example, choice 2 clears the
            ' list at 44 and then appends 45 to 47.
            Me.FillListRange(index, Me.itemListBox, index = firstIndex)
        Next
        Select Case firstIndex
            Case 6

                ' After the range 6 to 21, entries 7 and 8 are appended a second time.
                For extraIndex = 7 To 8 Step 1
                    Me.FillListRange(extraIndex, Me.itemListBox, False)
                Next

        End Select
        ' textEdit is passed as sender because RefreshEntries casts sender to a TextEdit.
        Me.RefreshEntries(Me.textEdit, e)
    End Sub

    Private Sub RefreshEntries(ByVal sender As Object, ByVal e As EventArgs) Handles textEdit.TextChanged
        Dim editor As DevExpress.XtraEditors.TextEdit
        Dim matches As List(Of String)
        Dim pattern As String
        Dim entry As String

        editor = CType(sender, DevExpress.XtraEditors.TextEdit)
        ' Both sides are uppercased, so matching ignores case. An empty pattern matches every
        ' entry.
        pattern = editor.Text.ToUpper
        matches = New List(Of String)
        For Each entry In Me.itemListBox.Items
            If entry.ToUpper.Contains(pattern) Then
                matches.Add(entry)
            End If

        Next entry

        Me.itemListBox.DataSource = matches
    End Sub

    Private Sub ConfirmExit(ByVal sender As Object, ByVal e As FormClosingEventArgs)
        Dim answer As DialogResult
        If Me.richEditControl.Modified Then

            ' The MsgBox result is cast to DialogResult; Yes and No have the same values in both
            ' enumerations. Yes saves and lets the close go on, and No cancels it.
            answer = CType(MsgBox(StringResources.GetString(49987), MsgBoxStyle.YesNo, MessageBoxTitle.Value), DialogResult)
            If answer = DialogResult.Yes Then
                Me.richEditControl.SaveDocument()
            ElseIf answer = DialogResult.No Then
                e.Cancel = True
            End If

        End If
    End Sub

    Private Sub HandleRichEditError(ByVal sender As Object, ByVal e As DevExpress.XtraRichEdit.RichEditUnhandledExceptionEventArgs) Handles richEditControl.UnhandledException
        Dim answer As MsgBoxResult
        answer = MsgBox(e.Exception.Message, MsgBoxStyle.YesNo, MessageBoxTitle.Value)
        ' Yes marks the exception handled. No leaves it unhandled for the control's default
        ' handling.
        e.Handled = (answer = vbYes)
    End Sub

End Class
End Namespace
