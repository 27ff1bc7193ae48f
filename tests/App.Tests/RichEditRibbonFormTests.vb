Imports System.Windows.Forms
Imports App.Ui

''' <summary>The document editor's side list, its search, the undo state and the question on closing, as the
''' form joins them to its controls.</summary>
Public Class RichEditRibbonFormTests
    Implements IDisposable

    Private ReadOnly _form As New RichEditRibbonForm("")

    Public Sub Dispose() Implements IDisposable.Dispose
        _form.richEditControl.Modified = False
        _form.Dispose()
    End Sub

    Private Function Shown() As String()
        Return CType(_form.itemListBox.DataSource, List(Of String)).ToArray()
    End Function

    <Fact>
    Public Sub TheSearchBoxFiltersTheEntriesIgnoringCaseAndAnEmptySearchShowsThemAll()
        _form.itemListBox.Items.Add("Contract date")
        _form.itemListBox.Items.Add("Price")
        _form.itemListBox.Items.Add("Contractor")
        _form.textEdit.Text = "CONTRACT"
        Assert.Equal({"Contract date", "Contractor"}, Shown())
        _form.textEdit.Text = "or"
        Assert.Equal({"Contractor"}, Shown())
        _form.textEdit.Text = ""
        Assert.Equal({"Contract date", "Price", "Contractor"}, Shown())
    End Sub

    <Fact>
    Public Sub SelectingAnEntryInsertsItAtTheCaret()
        _form.richEditControl.Text = "Dear , welcome"
        _form.richEditControl.SelectionStart = 5
        _form.itemListBox.Items.Add("Ayşe")
        _form.itemListBox.SelectedIndex = 0
        Assert.Equal("Dear Ayşe, welcome", _form.richEditControl.Text)
    End Sub

    <Fact>
    Public Sub UndoAndRedoAreEnabledAsTheDocumentAllowsThem()
        _form.richEditControl.SelectedText = "typed"
        Assert.Equal(_form.richEditControl.CanUndo, _form.undoItem.Enabled)
        Assert.True(_form.undoItem.Enabled)
        _form.richEditControl.Undo()
        Assert.Equal(_form.richEditControl.CanRedo, _form.redoItem.Enabled)
        Assert.Equal(_form.richEditControl.CanUndo, _form.undoItem.Enabled)
    End Sub

    <Fact>
    Public Sub InTheShellClosingAChangedDocumentAsksAndNoKeepsItOpen()
        ' Opened as the example opens it: the load stops at the hidden registry name of the entries, and the error
        ' goes to the program's handler.
        Dim errors As New List(Of Exception)
        Dim onError As Threading.ThreadExceptionEventHandler = Sub(sender, e) errors.Add(e.Exception)
        AddHandler Application.ThreadException, onError
        Using shell As New App.Ui.MainRibbonForm()
            ' Once Program.Main has run, its own handler shows the error in a box too.
            Using boxes As New MessageBoxes()
                shell.Show()
                _form.MdiParent = shell
                _form.Show()
            End Using
            RemoveHandler Application.ThreadException, onError
            Assert.IsType(Of ArgumentException)(Assert.Single(errors))
            _form.richEditControl.Modified = True
            Using boxes As New MessageBoxes(DialogResult.No)
                _form.Close()
                Assert.Single(boxes.Texts)
            End Using
            Assert.Contains(_form, shell.MdiChildren)
            _form.richEditControl.Modified = False
            Using boxes As New MessageBoxes()
                _form.Close()
                Assert.Empty(boxes.Texts)
            End Using
            Assert.True(_form.IsDisposed)
        End Using
    End Sub
End Class
