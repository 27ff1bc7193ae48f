Namespace App.Ui
Partial NotInheritable Class RichEditRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents GalleryChangeStyle As DevExpress.XtraRichEdit.UI.GalleryChangeStyleItem
    Friend WithEvents Find As DevExpress.XtraRichEdit.UI.FindItem
    Friend WithEvents Replace As DevExpress.XtraRichEdit.UI.ReplaceItem
    Friend WithEvents FileNew As DevExpress.XtraRichEdit.UI.FileNewItem
    Friend WithEvents FileOpen As DevExpress.XtraRichEdit.UI.FileOpenItem
    Friend WithEvents FileSave As DevExpress.XtraRichEdit.UI.FileSaveItem
    Friend WithEvents FileSaveAs As DevExpress.XtraRichEdit.UI.FileSaveAsItem
    Friend WithEvents QuickPrint As DevExpress.XtraRichEdit.UI.QuickPrintItem
    Friend WithEvents Print As DevExpress.XtraRichEdit.UI.PrintItem
    Friend WithEvents PrintPreview As DevExpress.XtraRichEdit.UI.PrintPreviewItem
    Friend WithEvents Undo As DevExpress.XtraRichEdit.UI.UndoItem
    Friend WithEvents Redo As DevExpress.XtraRichEdit.UI.RedoItem
    Friend WithEvents FloatingPictureFormatPage As DevExpress.XtraRichEdit.UI.FloatingPictureToolsFormatPage
    Friend WithEvents FloatingPictureShapeStylesGroup As DevExpress.XtraRichEdit.UI.FloatingPictureToolsShapeStylesPageGroup
    Friend WithEvents FloatingPictureArrangeGroup As DevExpress.XtraRichEdit.UI.FloatingPictureToolsArrangePageGroup
    Friend WithEvents TableGroup As DevExpress.XtraRichEdit.UI.TableTableRibbonPageGroup
    Friend WithEvents HeaderFooterDesignPage As DevExpress.XtraRichEdit.UI.HeaderFooterToolsDesignRibbonPage

End Class
End Namespace
