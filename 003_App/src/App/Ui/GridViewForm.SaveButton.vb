' Runs a host macro whose name is built from the selected radio option, then opens the file of
' that same name in an external viewer if it exists, or reports that it is missing.
Namespace App.Ui
Partial Public NotInheritable Class GridViewForm
    Inherits BaseDialogForm

    Private Sub HandleSaveClick(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim Method_Name As String = ""
        Dim fName As String = ""
        Method_Name = ""
        ' Any index other than 0 or 1 (for example -1 when nothing is selected) leaves Method_Name
        ' empty, so the name ends with the separator string.
        Select Case RadioGroup1.SelectedIndex
            Case 0
                Method_Name = StringResources.GetString(46093)
            Case 1
                Method_Name = StringResources.GetString(46116)
        End Select
        fName = MacroAddressAll() & StringResources.GetString(76021) & Method_Name

        Try
            MacroHost.Run(fName)
        Catch ex As Exception
            Dim MB As MsgBoxResult = MsgBox(ex.Message & StringResources.GetString(76024) & fName, CType(ResourceLookup.GetInt32(17532), MsgBoxStyle), MessageBoxTitle.Value)
        End Try

        If IO.File.Exists(fName) Then
            ' The viewer command line uses the name after a Replace pass, not fName as stored.
            Dim processId As Integer = Shell(ViewerPath() & StringResources.GetString(76029) & Replace(fName, StringResources.GetString(50460), StringResources.GetString(76084), ResourceLookup.GetInt32(17536), ResourceLookup.GetInt32(17540), CType(ResourceLookup.GetInt32(17544), CompareMethod)), CType(CShort(ResourceLookup.GetInt32(17548)), AppWinStyle), ResourceLookup.GetInt32(17552) <> 0, ResourceLookup.GetInt32(17556))
        Else
            Dim MB As MsgBoxResult = MsgBox(fName & StringResources.GetString(76087), CType(ResourceLookup.GetInt32(17560), MsgBoxStyle), MessageBoxTitle.Value)
        End If
    End Sub

End Class
End Namespace
