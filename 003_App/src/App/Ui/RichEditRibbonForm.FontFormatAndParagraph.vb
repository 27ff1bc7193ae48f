' Declares, as fields of the partial ribbon form, the DevExpress rich edit ribbon items that
' format fonts (superscript, subscript, colors, text case, clearing formatting) and lay out
' paragraphs (lists, indents, alignment, line spacing, paragraph shading). Each item is a
' DevExpress command item tied to a rich edit command, and three BarButtonGroup fields are
' declared alongside them. Declaring every field WithEvents lets any member of the class handle
' its events with a Handles clause; each field stays Nothing until an instance is assigned.
Namespace App.Ui
Partial Public NotInheritable Class RichEditRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Superscript and subscript are declared as toggles, so they show an on or off state for the
    ''' current selection.
    ''' </summary>
    Friend WithEvents SuperscriptToggle As DevExpress.XtraRichEdit.UI.ToggleFontSuperscriptItem
    Friend WithEvents SubscriptToggle As DevExpress.XtraRichEdit.UI.ToggleFontSubscriptItem
    Friend WithEvents FontColorChange As DevExpress.XtraRichEdit.UI.ChangeFontColorItem
    Friend WithEvents FontBackColorChange As DevExpress.XtraRichEdit.UI.ChangeFontBackColorItem
    ''' <summary>
    ''' ChangeTextCaseItem is the text-case drop-down, while the upper, lower and toggle case items
    ''' are separate fields.
    ''' </summary>
    Friend WithEvents TextCaseChange As DevExpress.XtraRichEdit.UI.ChangeTextCaseItem
    Friend WithEvents UpperCaseChange As DevExpress.XtraRichEdit.UI.MakeTextUpperCaseItem
    Friend WithEvents LowerCaseChange As DevExpress.XtraRichEdit.UI.MakeTextLowerCaseItem
    Friend WithEvents TextCaseToggle As DevExpress.XtraRichEdit.UI.ToggleTextCaseItem
    Friend WithEvents ClearFormatting As DevExpress.XtraRichEdit.UI.ClearFormattingItem
    Friend WithEvents BulletedListToggle As DevExpress.XtraRichEdit.UI.ToggleBulletedListItem
    Friend WithEvents NumberingListToggle As DevExpress.XtraRichEdit.UI.ToggleNumberingListItem
    Friend WithEvents MultiLevelListToggle As DevExpress.XtraRichEdit.UI.ToggleMultiLevelListItem
    Friend WithEvents ListLevelButtonGroup As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents DecreaseIndent As DevExpress.XtraRichEdit.UI.DecreaseIndentItem
    Friend WithEvents IncreaseIndent As DevExpress.XtraRichEdit.UI.IncreaseIndentItem
    ''' <summary>
    ''' Showing whitespace changes only how the document is displayed, not its content.
    ''' </summary>
    Friend WithEvents WhitespaceToggle As DevExpress.XtraRichEdit.UI.ToggleShowWhitespaceItem
    Friend WithEvents ParagraphAlignmentGroup As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents AlignLeftToggle As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentLeftItem
    Friend WithEvents AlignCenterToggle As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentCenterItem
    Friend WithEvents AlignRightToggle As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentRightItem
    Friend WithEvents AlignJustifyToggle As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentJustifyItem
    Friend WithEvents LineSpacingGroup As DevExpress.XtraBars.BarButtonGroup
    ''' <summary>
    ''' ChangeParagraphLineSpacingItem is the line-spacing drop-down, and the preset spacing,
    ''' spacing form and before/after spacing items are separate fields.
    ''' </summary>
    Friend WithEvents LineSpacingChange As DevExpress.XtraRichEdit.UI.ChangeParagraphLineSpacingItem
    Friend WithEvents SingleSpacing As DevExpress.XtraRichEdit.UI.SetSingleParagraphSpacingItem
    ''' <summary>
    ''' In the DevExpress type name, "Sesquialteral" means 1.5 line spacing.
    ''' </summary>
    Friend WithEvents OneAndHalfSpacing As DevExpress.XtraRichEdit.UI.SetSesquialteralParagraphSpacingItem
    Friend WithEvents DoubleSpacing As DevExpress.XtraRichEdit.UI.SetDoubleParagraphSpacingItem
    Friend WithEvents LineSpacingForm As DevExpress.XtraRichEdit.UI.ShowLineSpacingFormItem
    Friend WithEvents AddSpacingBefore As DevExpress.XtraRichEdit.UI.AddSpacingBeforeParagraphItem
    Friend WithEvents RemoveSpacingBefore As DevExpress.XtraRichEdit.UI.RemoveSpacingBeforeParagraphItem
    Friend WithEvents AddSpacingAfter As DevExpress.XtraRichEdit.UI.AddSpacingAfterParagraphItem
    Friend WithEvents RemoveSpacingAfter As DevExpress.XtraRichEdit.UI.RemoveSpacingAfterParagraphItem
    Friend WithEvents ParagraphBackColorChange As DevExpress.XtraRichEdit.UI.ChangeParagraphBackColorItem
End Class
End Namespace
