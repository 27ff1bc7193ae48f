' Keeps ribbon items in step with the rich edit control and sets up skinning. Header/footer
' editing start and finish set the close item's enabled state from lookup values, content changes
' mirror the undo/redo history, and a list box selection inserts its item at the caret. The list
' box handler is bound by Handles, while the three editor handlers only run after
' SubscribeDocumentEvents.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native

Namespace App.Ui
Partial Public NotInheritable Class RichEditRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents TitleTextEdit As DevExpress.XtraEditors.TextEdit

    ''' <summary>
    ''' Turns on skinning for forms and registers the bonus skin set.
    ''' </summary>
    Sub RegisterSkins()
        DevExpress.Skins.SkinManager.EnableFormSkins()
        DevExpress.UserSkins.BonusSkins.Register()
    End Sub

    Private Sub InitSkinGallery()
        ' Any non-zero lookup value passes True as the gallery flag.
        DevExpress.XtraBars.Helpers.SkinHelper.InitSkinGallery(skinsGalleryItem, ResourceLookup.GetInt32(15952) <> 0)
    End Sub

    ''' <summary>
    ''' Calling this twice attaches each handler twice, so every event would run it twice.
    ''' </summary>
    Sub SubscribeDocumentEvents()
        AddHandler richEditControl.StartHeaderFooterEditing, AddressOf OnHeaderFooterEditingStarted
        AddHandler richEditControl.ContentChanged, AddressOf OnDocumentContentChanged
        AddHandler richEditControl.FinishHeaderFooterEditing, AddressOf OnHeaderFooterEditingFinished
    End Sub

    Sub OnHeaderFooterEditingStarted(ByVal sender As Object, ByVal e As HeaderFooterEditingEventArgs)
        closePageHeaderFooterItem.Enabled = ResourceLookup.GetInt32(15956) <> 0
        ' The spell checker is given the editor as its container while a header or footer is being
        ' edited.
        spellChecker.ParentContainer = richEditControl
    End Sub

    Sub OnHeaderFooterEditingFinished(ByVal sender As Object, ByVal e As HeaderFooterEditingEventArgs)
        closePageHeaderFooterItem.Enabled = ResourceLookup.GetInt32(15960) <> 0
    End Sub

    Sub OnDocumentContentChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Undo and redo availability is re-read from the editor after each change.
        undoItem.Enabled = richEditControl.CanUndo
        redoItem.Enabled = richEditControl.CanRedo
    End Sub

    Private Sub OnItemListSelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemListBox.SelectedIndexChanged
        Dim listBox1 As ListBoxControl
        Dim pos As DocumentPosition

        ' A sender that is not a ListBoxControl makes this cast throw.
        listBox1 = CType(sender, ListBoxControl)

        pos = richEditControl.Document.CaretPosition
        Dim range As DocumentRange = richEditControl.Document.InsertText(pos, CStr(listBox1.SelectedItem))
    End Sub
End Class
End Namespace
