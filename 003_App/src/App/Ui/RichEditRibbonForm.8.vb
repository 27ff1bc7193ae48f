Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native

Namespace App.Ui
Partial Public NotInheritable Class RichEditRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents TitleTextEdit As DevExpress.XtraEditors.TextEdit

    Sub RefreshLayout()
        StaticHolder096.Run()
        SharedHolder65.Run()
    End Sub

    Private Sub ApplyReadOnlyState()
        ' A nonzero lookup value reads as True and zero as False.
        ValueHolder051.Run(skinsGalleryItem, ResourceLookup.GetValue(15952) <> 0)
    End Sub

    Sub SubscribeDocumentEvents()
        ValueHolder068.Invoke(richEditControl, New HeaderFooterEditingEventHandler(AddressOf OnHeaderFooterEditing))
        InstanceHolder1452.Invoke(richEditControl, New EventHandler(AddressOf OnDocumentContentChanged))
        InstanceHolder46.Invoke(richEditControl, New HeaderFooterEditingEventHandler(AddressOf OnFooterEditing))
    End Sub

    Sub OnHeaderFooterEditing(ByVal sender As Object, ByVal e As HeaderFooterEditingEventArgs)
        StaticHolder026.Invoke(closePageHeaderFooterItem, ResourceLookup.GetValue(15956) <> 0)
        StaticHolder149.Invoke(spellChecker, richEditControl)
    End Sub

    Sub OnFooterEditing(ByVal sender As Object, ByVal e As HeaderFooterEditingEventArgs)
        StaticHolder026.Invoke(closePageHeaderFooterItem, ResourceLookup.GetValue(15960) <> 0)
    End Sub

    Sub OnDocumentContentChanged(ByVal sender As Object, ByVal e As EventArgs)
        StaticHolder026.Invoke(undoItem, SingletonHolder07.Invoke(richEditControl))
        StaticHolder026.Invoke(redoItem, ValueHolder133.Invoke(richEditControl))
    End Sub

    Private Sub OnItemListSelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemListBox.SelectedIndexChanged
        Dim listBox1 As ListBoxControl
        Dim pos As DocumentPosition

        ' Through Handles, the sender is ItemListBox. Any sender of another type would throw
        ' InvalidCastException here.
        listBox1 = CType(sender, ListBoxControl)

        ' The position is read first because the range below starts from it.
        pos = InstanceHolder010.Invoke(SingletonHolder113.Invoke(richEditControl))
        Dim range As DocumentRange = StaticHolder139.Invoke(SingletonHolder113.Invoke(richEditControl), pos, ValueHolder146.Invoke(InstanceHolder48.Invoke(listBox1)))
    End Sub
End Class
End Namespace
