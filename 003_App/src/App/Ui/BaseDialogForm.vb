' Keeps a dialog's position, size and window state between sessions in the Visual Basic
' SaveSetting/GetSetting registry store. Each value is keyed by the form's Name plus its own
' suffix. Load restores the values and FormClosing saves them, and both use the same application
' and section keys, so what is written at close is read back at the next load.
Namespace App.Ui
Partial Public Class BaseDialogForm

    Private Sub BaseDialogForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        SaveFormPosition(Me)
    End Sub

    Private Sub BaseDialogForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        RestoreFormPosition(Me)
    End Sub

    Private Sub SaveFormPosition(ByVal form As DevExpress.XtraEditors.XtraForm)
        ' A maximized form saves nothing, so the next load uses the bounds and state saved at the
        ' last close made while the form was not maximized.
        Select Case form.WindowState
            Case FormWindowState.Maximized
            Case Else
                SaveSetting(StringResources.GetString(74177), StringResources.GetString(50728), form.Name & StringResources.GetString(74198), CStr(form.Top))
                SaveSetting(StringResources.GetString(74177), StringResources.GetString(50728), form.Name & StringResources.GetString(74203), CStr(form.Left))
                SaveSetting(StringResources.GetString(74177), StringResources.GetString(50728), form.Name & StringResources.GetString(74208), CStr(form.Width))
                SaveSetting(StringResources.GetString(74177), StringResources.GetString(50728), form.Name & StringResources.GetString(74213), CStr(form.Height))
                ' The window state is stored as its integer value, so Minimized can be written
                ' here and is handled on restore.
                SaveSetting(StringResources.GetString(74177), StringResources.GetString(50728), form.Name & StringResources.GetString(74218), CStr(CInt(form.WindowState)))
        End Select
    End Sub

    Private Sub RestoreFormPosition(ByVal form As DevExpress.XtraEditors.XtraForm)

        ' Each read falls back to the form's current value when no entry exists, so on first run
        ' the designer layout stays unchanged.
        form.Top = CInt(GetSetting(StringResources.GetString(74177), StringResources.GetString(50728), form.Name & StringResources.GetString(74198), CStr(form.Top)))
        form.Height = CInt(GetSetting(StringResources.GetString(74177), StringResources.GetString(50728), form.Name & StringResources.GetString(74213), CStr(form.Height)))
        form.Left = CInt(GetSetting(StringResources.GetString(74177), StringResources.GetString(50728), form.Name & StringResources.GetString(74203), CStr(form.Left)))
        form.Width = CInt(GetSetting(StringResources.GetString(74177), StringResources.GetString(50728), form.Name & StringResources.GetString(74208), CStr(form.Width)))
        form.WindowState = CType(CInt(GetSetting(StringResources.GetString(74177), StringResources.GetString(50728), form.Name & StringResources.GetString(74218), CStr(CInt(form.WindowState)))), FormWindowState)

        ' A saved Minimized state is turned into Normal, so the dialog never opens minimized.
        Select Case form.WindowState
            Case FormWindowState.Minimized
                form.WindowState = FormWindowState.Normal
        End Select
    End Sub

End Class
End Namespace
