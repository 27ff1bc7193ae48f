' Holds, as part of the ribbon form class, the DevExpress rich-edit ribbon items for line
' numbering, page color, insert commands, clipboard commands and font formatting. Each field is
' Friend WithEvents, so it is Nothing until an instance is assigned, and any Handles clause on it
' follows whichever instance the field currently holds.
Namespace App.Ui
Partial Public NotInheritable Class RichEditRibbonForm

    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Assigning a new item to any of these fields detaches Handles-based handlers from the old
    ''' item and attaches them to the new one, so swapping items needs no manual AddHandler or
    ''' RemoveHandler.
    ''' </summary>
    Friend WithEvents LineNumberingRestartNewPageItem As DevExpress.XtraRichEdit.UI.SetSectionLineNumberingRestartNewPageItem
    Friend WithEvents LineNumberingRestartNewSectionItem As DevExpress.XtraRichEdit.UI.SetSectionLineNumberingRestartNewSectionItem
    Friend WithEvents SuppressParagraphLineNumbersItem As DevExpress.XtraRichEdit.UI.ToggleParagraphSuppressLineNumbersItem
    Friend WithEvents ShowLineNumberingDialogItem As DevExpress.XtraRichEdit.UI.ShowLineNumberingFormItem
    Friend WithEvents PageColorItem As DevExpress.XtraRichEdit.UI.ChangePageColorItem
    Friend WithEvents InsertTableCommandItem As DevExpress.XtraRichEdit.UI.InsertTableItem
    Friend WithEvents InsertPictureCommandItem As DevExpress.XtraRichEdit.UI.InsertPictureItem
    Friend WithEvents InsertFloatingPictureCommandItem As DevExpress.XtraRichEdit.UI.InsertFloatingPictureItem
    Friend WithEvents InsertBookmarkCommandItem As DevExpress.XtraRichEdit.UI.InsertBookmarkItem
    Friend WithEvents InsertHyperlinkCommandItem As DevExpress.XtraRichEdit.UI.InsertHyperlinkItem
    Friend WithEvents EditPageHeaderCommandItem As DevExpress.XtraRichEdit.UI.EditPageHeaderItem
    Friend WithEvents EditPageFooterCommandItem As DevExpress.XtraRichEdit.UI.EditPageFooterItem
    Friend WithEvents InsertPageNumberCommandItem As DevExpress.XtraRichEdit.UI.InsertPageNumberItem
    Friend WithEvents InsertPageCountCommandItem As DevExpress.XtraRichEdit.UI.InsertPageCountItem
    Friend WithEvents InsertTextBoxCommandItem As DevExpress.XtraRichEdit.UI.InsertTextBoxItem
    Friend WithEvents InsertSymbolCommandItem As DevExpress.XtraRichEdit.UI.InsertSymbolItem
    Friend WithEvents PasteCommandItem As DevExpress.XtraRichEdit.UI.PasteItem
    Friend WithEvents CutCommandItem As DevExpress.XtraRichEdit.UI.CutItem
    Friend WithEvents CopyCommandItem As DevExpress.XtraRichEdit.UI.CopyItem
    Friend WithEvents PasteSpecialCommandItem As DevExpress.XtraRichEdit.UI.PasteSpecialItem
    ''' <summary>
    ''' Declaring items next to a BarButtonGroup does not place them in it, because group membership
    ''' comes from the group's own item links.
    ''' </summary>
    Friend WithEvents FontNameGroup As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents FontNameItem As DevExpress.XtraRichEdit.UI.ChangeFontNameItem
    ''' <summary>
    ''' RepositoryItemFontEdit is editor settings, not a bar item, and a ribbon edit item shows it
    ''' only once its Edit property refers to it.
    ''' </summary>
    Friend WithEvents FontNameEditor As DevExpress.XtraEditors.Repository.RepositoryItemFontEdit
    Friend WithEvents FontSizeChooserItem As DevExpress.XtraRichEdit.UI.ChangeFontSizeItem
    ''' <summary>
    ''' The font-size repository item is likewise only an editor description for the size chooser
    ''' above.
    ''' </summary>
    Friend WithEvents FontSizeEditor As DevExpress.XtraRichEdit.Design.RepositoryItemRichEditFontSizeEdit
    Friend WithEvents GrowFontItem As DevExpress.XtraRichEdit.UI.FontSizeIncreaseItem
    Friend WithEvents ShrinkFontItem As DevExpress.XtraRichEdit.UI.FontSizeDecreaseItem
    Friend WithEvents FontStyleGroup As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents BoldItem As DevExpress.XtraRichEdit.UI.ToggleFontBoldItem
    Friend WithEvents ItalicItem As DevExpress.XtraRichEdit.UI.ToggleFontItalicItem
    Friend WithEvents UnderlineItem As DevExpress.XtraRichEdit.UI.ToggleFontUnderlineItem
    ''' <summary>
    ''' Double underline and double strikeout are separate toggles from single underline and
    ''' strikeout, each with its own rich-edit command.
    ''' </summary>
    Friend WithEvents DoubleUnderlineItem As DevExpress.XtraRichEdit.UI.ToggleFontDoubleUnderlineItem
    Friend WithEvents StrikeoutItem As DevExpress.XtraRichEdit.UI.ToggleFontStrikeoutItem
    Friend WithEvents DoubleStrikeoutItem As DevExpress.XtraRichEdit.UI.ToggleFontDoubleStrikeoutItem
End Class
End Namespace
