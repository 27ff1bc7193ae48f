' Declares the ribbon bar items for a rich-text editing form: header and footer navigation, view
' and ruler switches, zoom, spell checking, document protection, mail-merge fields and
' table-of-contents commands. Each is a Friend field of the partial form class, so other parts of
' the class and the assembly can reach it. Declaring them WithEvents lets methods in this class
' handle their events through Handles clauses.
Namespace App.Ui
Partial Public NotInheritable Class RichEditRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' The items down to ClosePageHeaderFooterButton act on page headers and footers: moving
    ''' between header, footer and neighbouring sections, and toggling section options.
    ''' </summary>
    Friend WithEvents GoToPageHeaderButton As DevExpress.XtraRichEdit.UI.GoToPageHeaderItem
    Friend WithEvents GoToPageFooterButton As DevExpress.XtraRichEdit.UI.GoToPageFooterItem
    Friend WithEvents GoToNextSectionButton As DevExpress.XtraRichEdit.UI.GoToNextHeaderFooterItem
    Friend WithEvents GoToPreviousSectionButton As DevExpress.XtraRichEdit.UI.GoToPreviousHeaderFooterItem
    Friend WithEvents LinkToPreviousToggle As DevExpress.XtraRichEdit.UI.ToggleLinkToPreviousItem
    Friend WithEvents DifferentFirstPageToggle As DevExpress.XtraRichEdit.UI.ToggleDifferentFirstPageItem
    Friend WithEvents OddEvenPagesToggle As DevExpress.XtraRichEdit.UI.ToggleDifferentOddAndEvenPagesItem
    Friend WithEvents ClosePageHeaderFooterButton As DevExpress.XtraRichEdit.UI.ClosePageHeaderFooterItem
    ''' <summary>
    ''' Each view button has its own item type, so which layout it selects is fixed by that type
    ''' rather than by any setting made here.
    ''' </summary>
    Friend WithEvents SimpleViewButton As DevExpress.XtraRichEdit.UI.SwitchToSimpleViewItem
    Friend WithEvents DraftViewButton As DevExpress.XtraRichEdit.UI.SwitchToDraftViewItem
    Friend WithEvents PrintLayoutViewButton As DevExpress.XtraRichEdit.UI.SwitchToPrintLayoutViewItem
    Friend WithEvents HorizontalRulerToggle As DevExpress.XtraRichEdit.UI.ToggleShowHorizontalRulerItem
    Friend WithEvents VerticalRulerToggle As DevExpress.XtraRichEdit.UI.ToggleShowVerticalRulerItem
    ''' <summary>
    ''' Zoom out and zoom in are separate item types, one per direction.
    ''' </summary>
    Friend WithEvents ZoomOutButton As DevExpress.XtraRichEdit.UI.ZoomOutItem
    Friend WithEvents ZoomInButton As DevExpress.XtraRichEdit.UI.ZoomInItem
    Friend WithEvents CheckSpellingButton As DevExpress.XtraRichEdit.UI.CheckSpellingItem
    ''' <summary>
    ''' Protecting and unprotecting the document are split into two items, with range editing
    ''' permissions between them.
    ''' </summary>
    Friend WithEvents ProtectDocumentButton As DevExpress.XtraRichEdit.UI.ProtectDocumentItem
    Friend WithEvents RangeEditingPermissionsButton As DevExpress.XtraRichEdit.UI.ChangeRangeEditingPermissionsItem
    Friend WithEvents UnprotectDocumentButton As DevExpress.XtraRichEdit.UI.UnprotectDocumentItem
    ''' <summary>
    ''' The merge-field items insert fields and switch between showing field codes, field results
    ''' and merged data.
    ''' </summary>
    Friend WithEvents InsertMergeFieldButton As DevExpress.XtraRichEdit.UI.InsertMergeFieldItem
    Friend WithEvents ShowFieldCodesToggle As DevExpress.XtraRichEdit.UI.ShowAllFieldCodesItem
    Friend WithEvents ShowFieldResultsToggle As DevExpress.XtraRichEdit.UI.ShowAllFieldResultsItem
    Friend WithEvents MergedDataViewToggle As DevExpress.XtraRichEdit.UI.ToggleViewMergedDataItem
    Friend WithEvents InsertTableOfContentsButton As DevExpress.XtraRichEdit.UI.InsertTableOfContentsItem
    Friend WithEvents UpdateTableOfContentsButton As DevExpress.XtraRichEdit.UI.UpdateTableOfContentsItem
    Friend WithEvents AddTocParagraphsButton As DevExpress.XtraRichEdit.UI.AddParagraphsToTableOfContentItem
    ''' <summary>
    ''' All eight heading buttons share SetParagraphHeadingLevelItem, so the declaration does not
    ''' fix a level; only the field names tell them apart.
    ''' </summary>
    Friend WithEvents SetHeadingLevelOneButton As DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem
    Friend WithEvents SetHeadingLevelTwoButton As DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem
    Friend WithEvents SetHeadingLevelThreeButton As DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem
    Friend WithEvents SetHeadingLevelFourButton As DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem
    Friend WithEvents SetHeadingLevelFiveButton As DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem
    Friend WithEvents SetHeadingLevelSixButton As DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem
    Friend WithEvents SetHeadingLevelSevenButton As DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem
    Friend WithEvents SetHeadingLevelEightButton As DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem
End Class
End Namespace
