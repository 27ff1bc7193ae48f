Imports System.Windows.Forms
Imports App.Ui

''' <summary>The MDI shell with its ribbon, hosting the small dialogs as the example program opens them.</summary>
Public Class MainRibbonFormTests

    <Fact>
    Public Sub TheShellHostsTheDialogsAsItsChildren()
        Using shell As New App.Ui.MainRibbonForm()
            shell.Show()
            Dim first As New MainForm() With {.MdiParent = shell}
            Dim second As New MainForm2() With {.MdiParent = shell}
            first.Show()
            second.Show()
            Assert.True(shell.IsMdiContainer)
            Assert.Same(shell.RibbonControl, shell.Ribbon)
            Assert.NotNull(shell.BarButtonItem.LargeGlyph)
            Assert.Equal({first, second}, shell.MdiChildren)
        End Using
    End Sub
End Class
