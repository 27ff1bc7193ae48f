Imports App.Construction

''' <summary>
''' 001's building-rights sheet, on rows bound as its Load binds them. Its Load stops on its hidden SQL, so the sheet
''' is not shown.
''' </summary>
Public Class BuildingRightsFormTests

    <Fact>
    Public Sub TheRowMenuOpensOnASavedRowButNotOnTheNewItemRow()
        Using form As New BuildingRightsForm()
            Dim table As New DataTable()
            For Each name In {"SIRANO", "SINCETARIH", "SINCESAAT", "URETIMTIPI", "TIP", "SERINO", "YF"}
                table.Columns.Add(name)
            Next
            table.Rows.Add(1, "01.01.2030", "01.01.2030", 10, "A", "S1", "Y")
            table.Rows.Add(2, "01.02.2030", "01.02.2030", 20, "A", "S2", "Y")
            form.clgridYF.DataSource = table
            For Each row In {2, 1}
                GridMouse.RightClick(form.clgridYF, 1, row)
                Assert.Equal(row = 1, form.clsSagMenuTool.Visible)
            Next
            Assert.Equal(1, form.clGridViewYF.FocusedRowHandle)
        End Using
    End Sub
End Class
