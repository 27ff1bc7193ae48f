Namespace App.Ui
Partial Public NotInheritable Class RichEditRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeControls()
        Me._components = New System.ComponentModel.Container()
        Me.ribbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.exitItem = New DevExpress.XtraBars.BarButtonItem()
        Me.statusItem = New DevExpress.XtraBars.BarStaticItem()
        Me.infoItem = New DevExpress.XtraBars.BarStaticItem()
        Me.skinsPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.skinsGalleryItem = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.helpPage = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.helpPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.helpItem = New DevExpress.XtraBars.BarButtonItem()
        Me.aboutItem = New DevExpress.XtraBars.BarButtonItem()
        Me.applicationMenu = New DevExpress.XtraBars.Ribbon.ApplicationMenu()
        Me.popupContainer1 = New DevExpress.XtraBars.PopupControlContainer()
        Me.labelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.labelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.popupContainer2 = New DevExpress.XtraBars.PopupControlContainer()
        Me.buttonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.ribbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.richEditControl = New DevExpress.XtraRichEdit.RichEditControl()
        Me.spellChecker = New DevExpress.XtraSpellChecker.SpellChecker()
        Me.changeFloatingFillColorItem = New DevExpress.XtraRichEdit.UI.ChangeFloatingObjectFillColorItem()
        Me.changeFloatingOutlineColorItem = New DevExpress.XtraRichEdit.UI.ChangeFloatingObjectOutlineColorItem()
        Me.changeFloatingOutlineWeightItem = New DevExpress.XtraRichEdit.UI.ChangeFloatingObjectOutlineWeightItem()
        Me.floatingOutlineWeightEdit = New DevExpress.XtraRichEdit.Forms.Design.RepositoryItemFloatingObjectOutlineWeight()
        Me.changeFloatingTextWrapTypeItem = New DevExpress.XtraRichEdit.UI.ChangeFloatingObjectTextWrapTypeItem()
        Me.setFloatingSquareTextWrapItem = New DevExpress.XtraRichEdit.UI.SetFloatingObjectSquareTextWrapTypeItem()
        Me.setFloatingTightTextWrapItem = New DevExpress.XtraRichEdit.UI.SetFloatingObjectTightTextWrapTypeItem()
        Me.setFloatingThroughTextWrapItem = New DevExpress.XtraRichEdit.UI.SetFloatingObjectThroughTextWrapTypeItem()
        Me.setFloatingTopAndBottomTextWrapItem = New DevExpress.XtraRichEdit.UI.SetFloatingObjectTopAndBottomTextWrapTypeItem()
        Me.setFloatingBehindTextWrapItem = New DevExpress.XtraRichEdit.UI.SetFloatingObjectBehindTextWrapTypeItem()
        Me.setFloatingInFrontOfTextWrapItem = New DevExpress.XtraRichEdit.UI.SetFloatingObjectInFrontOfTextWrapTypeItem()
        Me.changeFloatingAlignmentItem = New DevExpress.XtraRichEdit.UI.ChangeFloatingObjectAlignmentItem()
        Me.setFloatingTopLeftAlignmentItem = New DevExpress.XtraRichEdit.UI.SetFloatingObjectTopLeftAlignmentItem()
        Me.setFloatingTopCenterAlignmentItem = New DevExpress.XtraRichEdit.UI.SetFloatingObjectTopCenterAlignmentItem()
        Me.setFloatingTopRightAlignmentItem = New DevExpress.XtraRichEdit.UI.SetFloatingObjectTopRightAlignmentItem()
        Me.setFloatingMiddleLeftAlignmentItem = New DevExpress.XtraRichEdit.UI.SetFloatingObjectMiddleLeftAlignmentItem()
        Me.setFloatingMiddleCenterAlignmentItem = New DevExpress.XtraRichEdit.UI.SetFloatingObjectMiddleCenterAlignmentItem()
        Me.setFloatingMiddleRightAlignmentItem = New DevExpress.XtraRichEdit.UI.SetFloatingObjectMiddleRightAlignmentItem()
        Me.setFloatingBottomLeftAlignmentItem = New DevExpress.XtraRichEdit.UI.SetFloatingObjectBottomLeftAlignmentItem()
        Me.setFloatingBottomCenterAlignmentItem = New DevExpress.XtraRichEdit.UI.SetFloatingObjectBottomCenterAlignmentItem()
        Me.setFloatingBottomRightAlignmentItem = New DevExpress.XtraRichEdit.UI.SetFloatingObjectBottomRightAlignmentItem()
        Me.floatingBringForwardSubItem = New DevExpress.XtraRichEdit.UI.FloatingObjectBringForwardSubItem()
        Me.floatingBringForwardItem = New DevExpress.XtraRichEdit.UI.FloatingObjectBringForwardItem()
        Me.floatingBringToFrontItem = New DevExpress.XtraRichEdit.UI.FloatingObjectBringToFrontItem()
        Me.floatingBringInFrontOfTextItem = New DevExpress.XtraRichEdit.UI.FloatingObjectBringInFrontOfTextItem()
        Me.floatingSendBackwardSubItem = New DevExpress.XtraRichEdit.UI.FloatingObjectSendBackwardSubItem()
        Me.floatingSendBackwardItem = New DevExpress.XtraRichEdit.UI.FloatingObjectSendBackwardItem()
        Me.floatingSendToBackItem = New DevExpress.XtraRichEdit.UI.FloatingObjectSendToBackItem()
        Me.floatingSendBehindTextItem = New DevExpress.XtraRichEdit.UI.FloatingObjectSendBehindTextItem()
        Me.changeTableCellsShadingItem = New DevExpress.XtraRichEdit.UI.ChangeTableCellsShadingItem()
        Me.changeTableBordersItem = New DevExpress.XtraRichEdit.UI.ChangeTableBordersItem()
        Me.toggleTableCellsBottomBorderItem = New DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomBorderItem()
        Me.toggleTableCellsTopBorderItem = New DevExpress.XtraRichEdit.UI.ToggleTableCellsTopBorderItem()
        Me.toggleTableCellsLeftBorderItem = New DevExpress.XtraRichEdit.UI.ToggleTableCellsLeftBorderItem()
        Me.toggleTableCellsRightBorderItem = New DevExpress.XtraRichEdit.UI.ToggleTableCellsRightBorderItem()
        Me.resetTableCellsAllBordersItem = New DevExpress.XtraRichEdit.UI.ResetTableCellsAllBordersItem()
        Me.toggleTableCellsAllBordersItem = New DevExpress.XtraRichEdit.UI.ToggleTableCellsAllBordersItem()
        Me.toggleTableCellsOutsideBorderItem = New DevExpress.XtraRichEdit.UI.ToggleTableCellsOutsideBorderItem()
        Me.toggleTableCellsInsideBorderItem = New DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideBorderItem()
        Me.toggleTableCellsInsideHorizontalBorderItem = New DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideHorizontalBorderItem()
        Me.toggleTableCellsInsideVerticalBorderItem = New DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideVerticalBorderItem()
        Me.toggleShowTableGridLinesItem = New DevExpress.XtraRichEdit.UI.ToggleShowTableGridLinesItem()
        Me.changeTableBorderLineStyleItem = New DevExpress.XtraRichEdit.UI.ChangeTableBorderLineStyleItem()
        Me.borderLineStyleEdit = New DevExpress.XtraRichEdit.Forms.Design.RepositoryItemBorderLineStyle()
        Me.changeTableBorderLineWeightItem = New DevExpress.XtraRichEdit.UI.ChangeTableBorderLineWeightItem()
        Me.borderLineWeightEdit = New DevExpress.XtraRichEdit.Forms.Design.RepositoryItemBorderLineWeight()
        Me.changeTableBorderColorItem = New DevExpress.XtraRichEdit.UI.ChangeTableBorderColorItem()
        Me.selectTableElementsItem = New DevExpress.XtraRichEdit.UI.SelectTableElementsItem()
        Me.selectTableCellItem = New DevExpress.XtraRichEdit.UI.SelectTableCellItem()
        Me.selectTableColumnItem = New DevExpress.XtraRichEdit.UI.SelectTableColumnItem()
        Me.selectTableRowItem = New DevExpress.XtraRichEdit.UI.SelectTableRowItem()
        Me.selectTableItem = New DevExpress.XtraRichEdit.UI.SelectTableItem()
        Me.showTablePropertiesFormItem = New DevExpress.XtraRichEdit.UI.ShowTablePropertiesFormItem()
        Me.deleteTableElementsItem = New DevExpress.XtraRichEdit.UI.DeleteTableElementsItem()
        Me.showDeleteTableCellsFormItem = New DevExpress.XtraRichEdit.UI.ShowDeleteTableCellsFormItem()
        Me.deleteTableColumnsItem = New DevExpress.XtraRichEdit.UI.DeleteTableColumnsItem()
        Me.deleteTableRowsItem = New DevExpress.XtraRichEdit.UI.DeleteTableRowsItem()
        Me.deleteTableItem = New DevExpress.XtraRichEdit.UI.DeleteTableItem()
        Me.insertTableRowAboveItem = New DevExpress.XtraRichEdit.UI.InsertTableRowAboveItem()
        Me.insertTableRowBelowItem = New DevExpress.XtraRichEdit.UI.InsertTableRowBelowItem()
        Me.insertTableColumnToLeftItem = New DevExpress.XtraRichEdit.UI.InsertTableColumnToLeftItem()
        Me.insertTableColumnToRightItem = New DevExpress.XtraRichEdit.UI.InsertTableColumnToRightItem()
        Me.mergeTableCellsItem = New DevExpress.XtraRichEdit.UI.MergeTableCellsItem()
        Me.showSplitTableCellsForm = New DevExpress.XtraRichEdit.UI.ShowSplitTableCellsForm()
        Me.splitTableItem = New DevExpress.XtraRichEdit.UI.SplitTableItem()
        Me.toggleTableAutoFitItem = New DevExpress.XtraRichEdit.UI.ToggleTableAutoFitItem()
        Me.toggleTableAutoFitContentsItem = New DevExpress.XtraRichEdit.UI.ToggleTableAutoFitContentsItem()
        Me.toggleTableAutoFitWindowItem = New DevExpress.XtraRichEdit.UI.ToggleTableAutoFitWindowItem()
        Me.toggleTableFixedColumnWidthItem = New DevExpress.XtraRichEdit.UI.ToggleTableFixedColumnWidthItem()
        Me.toggleTableCellsTopLeftAlignmentItem = New DevExpress.XtraRichEdit.UI.ToggleTableCellsTopLeftAlignmentItem()
        Me.toggleTableCellsMiddleLeftAlignmentItem = New DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleLeftAlignmentItem()
        Me.toggleTableCellsBottomLeftAlignmentItem = New DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomLeftAlignmentItem()
        Me.toggleTableCellsTopCenterAlignmentItem = New DevExpress.XtraRichEdit.UI.ToggleTableCellsTopCenterAlignmentItem()
        Me.toggleTableCellsMiddleCenterAlignmentItem = New DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleCenterAlignmentItem()
        Me.toggleTableCellsBottomCenterAlignmentItem = New DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomCenterAlignmentItem()
        Me.toggleTableCellsTopRightAlignmentItem = New DevExpress.XtraRichEdit.UI.ToggleTableCellsTopRightAlignmentItem()
        Me.toggleTableCellsMiddleRightAlignmentItem = New DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleRightAlignmentItem()
        Me.toggleTableCellsBottomRightAlignmentItem = New DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomRightAlignmentItem()
        Me.showTableOptionsFormItem = New DevExpress.XtraRichEdit.UI.ShowTableOptionsFormItem()
        Me.goToPageHeaderItem = New DevExpress.XtraRichEdit.UI.GoToPageHeaderItem()
        Me.goToPageFooterItem = New DevExpress.XtraRichEdit.UI.GoToPageFooterItem()
        Me.goToNextHeaderFooterItem = New DevExpress.XtraRichEdit.UI.GoToNextHeaderFooterItem()
        Me.goToPreviousHeaderFooterItem = New DevExpress.XtraRichEdit.UI.GoToPreviousHeaderFooterItem()
        Me.toggleLinkToPreviousItem = New DevExpress.XtraRichEdit.UI.ToggleLinkToPreviousItem()
        Me.toggleDifferentFirstPageItem = New DevExpress.XtraRichEdit.UI.ToggleDifferentFirstPageItem()
        Me.toggleDifferentOddAndEvenPagesItem = New DevExpress.XtraRichEdit.UI.ToggleDifferentOddAndEvenPagesItem()
        Me.closePageHeaderFooterItem = New DevExpress.XtraRichEdit.UI.ClosePageHeaderFooterItem()
        Me.switchToSimpleViewItem = New DevExpress.XtraRichEdit.UI.SwitchToSimpleViewItem()
        Me.switchToDraftViewItem = New DevExpress.XtraRichEdit.UI.SwitchToDraftViewItem()
        Me.switchToPrintLayoutViewItem = New DevExpress.XtraRichEdit.UI.SwitchToPrintLayoutViewItem()
        Me.toggleShowHorizontalRulerItem = New DevExpress.XtraRichEdit.UI.ToggleShowHorizontalRulerItem()
        Me.toggleShowVerticalRulerItem = New DevExpress.XtraRichEdit.UI.ToggleShowVerticalRulerItem()
        Me.zoomOutItem = New DevExpress.XtraRichEdit.UI.ZoomOutItem()
        Me.zoomInItem = New DevExpress.XtraRichEdit.UI.ZoomInItem()
        Me.checkSpellingItem = New DevExpress.XtraRichEdit.UI.CheckSpellingItem()
        Me.protectDocumentItem = New DevExpress.XtraRichEdit.UI.ProtectDocumentItem()
        Me.changeRangeEditingPermissionsItem = New DevExpress.XtraRichEdit.UI.ChangeRangeEditingPermissionsItem()
        Me.unprotectDocumentItem = New DevExpress.XtraRichEdit.UI.UnprotectDocumentItem()
        Me.insertMergeFieldItem = New DevExpress.XtraRichEdit.UI.InsertMergeFieldItem()
        Me.showAllFieldCodesItem = New DevExpress.XtraRichEdit.UI.ShowAllFieldCodesItem()
        Me.showAllFieldResultsItem = New DevExpress.XtraRichEdit.UI.ShowAllFieldResultsItem()
        Me.toggleViewMergedDataItem = New DevExpress.XtraRichEdit.UI.ToggleViewMergedDataItem()
        Me.insertTableOfContentsItem = New DevExpress.XtraRichEdit.UI.InsertTableOfContentsItem()
        Me.updateTableOfContentsItem = New DevExpress.XtraRichEdit.UI.UpdateTableOfContentsItem()
        Me.addParagraphsToTableOfContentItem = New DevExpress.XtraRichEdit.UI.AddParagraphsToTableOfContentItem()
        Me.setParagraphHeadingLevelItem1 = New DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem()
        Me.setParagraphHeadingLevelItem2 = New DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem()
        Me.setParagraphHeadingLevelItem3 = New DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem()
        Me.setParagraphHeadingLevelItem4 = New DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem()
        Me.setParagraphHeadingLevelItem5 = New DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem()
        Me.setParagraphHeadingLevelItem6 = New DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem()
        Me.setParagraphHeadingLevelItem7 = New DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem()
        Me.setParagraphHeadingLevelItem8 = New DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem()
        Me.setParagraphHeadingLevelItem9 = New DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem()
        Me.setParagraphHeadingLevelItem10 = New DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem()
        Me.insertCaptionPlaceholderItem = New DevExpress.XtraRichEdit.UI.InsertCaptionPlaceholderItem()
        Me.insertFiguresCaptionItems = New DevExpress.XtraRichEdit.UI.InsertFiguresCaptionItems()
        Me.insertTablesCaptionItems = New DevExpress.XtraRichEdit.UI.InsertTablesCaptionItems()
        Me.insertEquationsCaptionItems = New DevExpress.XtraRichEdit.UI.InsertEquationsCaptionItems()
        Me.insertTableOfFiguresPlaceholderItem = New DevExpress.XtraRichEdit.UI.InsertTableOfFiguresPlaceholderItem()
        Me.insertTableOfFiguresItems = New DevExpress.XtraRichEdit.UI.InsertTableOfFiguresItems()
        Me.insertTableOfTablesItems = New DevExpress.XtraRichEdit.UI.InsertTableOfTablesItems()
        Me.insertTableOfEquationsItems = New DevExpress.XtraRichEdit.UI.InsertTableOfEquationsItems()
        Me.changeSectionPageMarginsItem = New DevExpress.XtraRichEdit.UI.ChangeSectionPageMarginsItem()
        Me.setNormalSectionPageMarginsItem = New DevExpress.XtraRichEdit.UI.SetNormalSectionPageMarginsItem()
        Me.setNarrowSectionPageMarginsItem = New DevExpress.XtraRichEdit.UI.SetNarrowSectionPageMarginsItem()
        Me.setModerateSectionPageMarginsItem = New DevExpress.XtraRichEdit.UI.SetModerateSectionPageMarginsItem()
        Me.setWideSectionPageMarginsItem = New DevExpress.XtraRichEdit.UI.SetWideSectionPageMarginsItem()
        Me.showPageMarginsSetupFormItem = New DevExpress.XtraRichEdit.UI.ShowPageMarginsSetupFormItem()
        Me.changeSectionPageOrientationItem = New DevExpress.XtraRichEdit.UI.ChangeSectionPageOrientationItem()
        Me.setPortraitPageOrientationItem = New DevExpress.XtraRichEdit.UI.SetPortraitPageOrientationItem()
        Me.setLandscapePageOrientationItem = New DevExpress.XtraRichEdit.UI.SetLandscapePageOrientationItem()
        Me.changeSectionPaperKindItem = New DevExpress.XtraRichEdit.UI.ChangeSectionPaperKindItem()
        Me.changeSectionColumnsItem = New DevExpress.XtraRichEdit.UI.ChangeSectionColumnsItem()
        Me.setSectionOneColumnItem = New DevExpress.XtraRichEdit.UI.SetSectionOneColumnItem()
        Me.setSectionTwoColumnsItem = New DevExpress.XtraRichEdit.UI.SetSectionTwoColumnsItem()
        Me.setSectionThreeColumnsItem = New DevExpress.XtraRichEdit.UI.SetSectionThreeColumnsItem()
        Me.showColumnsSetupFormItem = New DevExpress.XtraRichEdit.UI.ShowColumnsSetupFormItem()
        Me.insertBreakItem = New DevExpress.XtraRichEdit.UI.InsertBreakItem()
        Me.insertPageBreakItem = New DevExpress.XtraRichEdit.UI.InsertPageBreakItem()
        Me.insertColumnBreakItem = New DevExpress.XtraRichEdit.UI.InsertColumnBreakItem()
        Me.insertSectionBreakNextPageItem = New DevExpress.XtraRichEdit.UI.InsertSectionBreakNextPageItem()
        Me.insertSectionBreakEvenPageItem = New DevExpress.XtraRichEdit.UI.InsertSectionBreakEvenPageItem()
        Me.insertSectionBreakOddPageItem = New DevExpress.XtraRichEdit.UI.InsertSectionBreakOddPageItem()
        Me.changeSectionLineNumberingItem = New DevExpress.XtraRichEdit.UI.ChangeSectionLineNumberingItem()
        Me.setSectionLineNumberingNoneItem = New DevExpress.XtraRichEdit.UI.SetSectionLineNumberingNoneItem()
        Me.setSectionLineNumberingContinuousItem = New DevExpress.XtraRichEdit.UI.SetSectionLineNumberingContinuousItem()
        Me.setSectionLineNumberingRestartNewPageItem = New DevExpress.XtraRichEdit.UI.SetSectionLineNumberingRestartNewPageItem()
        Me.setSectionLineNumberingRestartNewSectionItem = New DevExpress.XtraRichEdit.UI.SetSectionLineNumberingRestartNewSectionItem()
        Me.toggleParagraphSuppressLineNumbersItem = New DevExpress.XtraRichEdit.UI.ToggleParagraphSuppressLineNumbersItem()
        Me.showLineNumberingFormItem = New DevExpress.XtraRichEdit.UI.ShowLineNumberingFormItem()
        Me.changePageColorItem = New DevExpress.XtraRichEdit.UI.ChangePageColorItem()
        Me.insertTableItem = New DevExpress.XtraRichEdit.UI.InsertTableItem()
        Me.insertPictureItem = New DevExpress.XtraRichEdit.UI.InsertPictureItem()
        Me.insertFloatingPictureItem = New DevExpress.XtraRichEdit.UI.InsertFloatingPictureItem()
        Me.insertBookmarkItem = New DevExpress.XtraRichEdit.UI.InsertBookmarkItem()
        Me.insertHyperlinkItem = New DevExpress.XtraRichEdit.UI.InsertHyperlinkItem()
        Me.editPageHeaderItem = New DevExpress.XtraRichEdit.UI.EditPageHeaderItem()
        Me.editPageFooterItem = New DevExpress.XtraRichEdit.UI.EditPageFooterItem()
        Me.insertPageNumberItem = New DevExpress.XtraRichEdit.UI.InsertPageNumberItem()
        Me.insertPageCountItem = New DevExpress.XtraRichEdit.UI.InsertPageCountItem()
        Me.insertTextBoxItem = New DevExpress.XtraRichEdit.UI.InsertTextBoxItem()
        Me.insertSymbolItem = New DevExpress.XtraRichEdit.UI.InsertSymbolItem()
        Me.pasteItem = New DevExpress.XtraRichEdit.UI.PasteItem()
        Me.cutItem = New DevExpress.XtraRichEdit.UI.CutItem()
        Me.copyItem = New DevExpress.XtraRichEdit.UI.CopyItem()
        Me.pasteSpecialItem = New DevExpress.XtraRichEdit.UI.PasteSpecialItem()
        Me.clipboardButtonGroup = New DevExpress.XtraBars.BarButtonGroup()
        Me.changeFontNameItem = New DevExpress.XtraRichEdit.UI.ChangeFontNameItem()
        Me.fontNameEdit = New DevExpress.XtraEditors.Repository.RepositoryItemFontEdit()
        Me.changeFontSizeItem = New DevExpress.XtraRichEdit.UI.ChangeFontSizeItem()
        Me.fontSizeEdit = New DevExpress.XtraRichEdit.Design.RepositoryItemRichEditFontSizeEdit()
        Me.fontSizeIncreaseItem = New DevExpress.XtraRichEdit.UI.FontSizeIncreaseItem()
        Me.fontSizeDecreaseItem = New DevExpress.XtraRichEdit.UI.FontSizeDecreaseItem()
        Me.fontButtonGroup = New DevExpress.XtraBars.BarButtonGroup()
        Me.toggleFontBoldItem = New DevExpress.XtraRichEdit.UI.ToggleFontBoldItem()
        Me.toggleFontItalicItem = New DevExpress.XtraRichEdit.UI.ToggleFontItalicItem()
        Me.toggleFontUnderlineItem = New DevExpress.XtraRichEdit.UI.ToggleFontUnderlineItem()
        Me.toggleFontDoubleUnderlineItem = New DevExpress.XtraRichEdit.UI.ToggleFontDoubleUnderlineItem()
        Me.toggleFontStrikeoutItem = New DevExpress.XtraRichEdit.UI.ToggleFontStrikeoutItem()
        Me.toggleFontDoubleStrikeoutItem = New DevExpress.XtraRichEdit.UI.ToggleFontDoubleStrikeoutItem()
        Me.toggleFontSuperscriptItem = New DevExpress.XtraRichEdit.UI.ToggleFontSuperscriptItem()
        Me.toggleFontSubscriptItem = New DevExpress.XtraRichEdit.UI.ToggleFontSubscriptItem()
        Me.fontStyleButtonGroup = New DevExpress.XtraBars.BarButtonGroup()
        Me.changeFontColorItem = New DevExpress.XtraRichEdit.UI.ChangeFontColorItem()
        Me.changeFontBackColorItem = New DevExpress.XtraRichEdit.UI.ChangeFontBackColorItem()
        Me.changeTextCaseItem = New DevExpress.XtraRichEdit.UI.ChangeTextCaseItem()
        Me.makeTextUpperCaseItem = New DevExpress.XtraRichEdit.UI.MakeTextUpperCaseItem()
        Me.makeTextLowerCaseItem = New DevExpress.XtraRichEdit.UI.MakeTextLowerCaseItem()
        Me.toggleTextCaseItem = New DevExpress.XtraRichEdit.UI.ToggleTextCaseItem()
        Me.clearFormattingItem = New DevExpress.XtraRichEdit.UI.ClearFormattingItem()
        Me.listButtonGroup = New DevExpress.XtraBars.BarButtonGroup()
        Me.toggleBulletedListItem = New DevExpress.XtraRichEdit.UI.ToggleBulletedListItem()
        Me.toggleNumberingListItem = New DevExpress.XtraRichEdit.UI.ToggleNumberingListItem()
        Me.toggleMultiLevelListItem = New DevExpress.XtraRichEdit.UI.ToggleMultiLevelListItem()
        Me.indentButtonGroup = New DevExpress.XtraBars.BarButtonGroup()
        Me.decreaseIndentItem = New DevExpress.XtraRichEdit.UI.DecreaseIndentItem()
        Me.increaseIndentItem = New DevExpress.XtraRichEdit.UI.IncreaseIndentItem()
        Me.toggleShowWhitespaceItem = New DevExpress.XtraRichEdit.UI.ToggleShowWhitespaceItem()
        Me.alignmentButtonGroup = New DevExpress.XtraBars.BarButtonGroup()
        Me.toggleParagraphAlignmentLeftItem = New DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentLeftItem()
        Me.toggleParagraphAlignmentCenterItem = New DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentCenterItem()
        Me.toggleParagraphAlignmentRightItem = New DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentRightItem()
        Me.toggleParagraphAlignmentJustifyItem = New DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentJustifyItem()
        Me.spacingButtonGroup = New DevExpress.XtraBars.BarButtonGroup()
        Me.changeParagraphLineSpacingItem = New DevExpress.XtraRichEdit.UI.ChangeParagraphLineSpacingItem()
        Me.setSingleParagraphSpacingItem = New DevExpress.XtraRichEdit.UI.SetSingleParagraphSpacingItem()
        Me.setSesquialteralParagraphSpacingItem = New DevExpress.XtraRichEdit.UI.SetSesquialteralParagraphSpacingItem()
        Me.setDoubleParagraphSpacingItem = New DevExpress.XtraRichEdit.UI.SetDoubleParagraphSpacingItem()
        Me.showLineSpacingFormItem = New DevExpress.XtraRichEdit.UI.ShowLineSpacingFormItem()
        Me.addSpacingBeforeParagraphItem = New DevExpress.XtraRichEdit.UI.AddSpacingBeforeParagraphItem()
        Me.removeSpacingBeforeParagraphItem = New DevExpress.XtraRichEdit.UI.RemoveSpacingBeforeParagraphItem()
        Me.addSpacingAfterParagraphItem = New DevExpress.XtraRichEdit.UI.AddSpacingAfterParagraphItem()
        Me.removeSpacingAfterParagraphItem = New DevExpress.XtraRichEdit.UI.RemoveSpacingAfterParagraphItem()
        Me.changeParagraphBackColorItem = New DevExpress.XtraRichEdit.UI.ChangeParagraphBackColorItem()
        Me.galleryChangeStyleItem = New DevExpress.XtraRichEdit.UI.GalleryChangeStyleItem()
        Me.findItem = New DevExpress.XtraRichEdit.UI.FindItem()
        Me.replaceItem = New DevExpress.XtraRichEdit.UI.ReplaceItem()
        Me.fileNewItem = New DevExpress.XtraRichEdit.UI.FileNewItem()
        Me.fileOpenItem = New DevExpress.XtraRichEdit.UI.FileOpenItem()
        Me.fileSaveItem = New DevExpress.XtraRichEdit.UI.FileSaveItem()
        Me.fileSaveAsItem = New DevExpress.XtraRichEdit.UI.FileSaveAsItem()
        Me.quickPrintItem = New DevExpress.XtraRichEdit.UI.QuickPrintItem()
        Me.printItem = New DevExpress.XtraRichEdit.UI.PrintItem()
        Me.printPreviewItem = New DevExpress.XtraRichEdit.UI.PrintPreviewItem()
        Me.undoItem = New DevExpress.XtraRichEdit.UI.UndoItem()
        Me.redoItem = New DevExpress.XtraRichEdit.UI.RedoItem()
        Me.floatingPictureToolsCategory = New DevExpress.XtraRichEdit.UI.FloatingPictureToolsRibbonPageCategory()
        Me.floatingPictureToolsFormatPage = New DevExpress.XtraRichEdit.UI.FloatingPictureToolsFormatPage()
        Me.floatingPictureToolsShapeStylesGroup = New DevExpress.XtraRichEdit.UI.FloatingPictureToolsShapeStylesPageGroup()
        Me.floatingPictureToolsArrangeGroup = New DevExpress.XtraRichEdit.UI.FloatingPictureToolsArrangePageGroup()
        Me.tableToolsCategory = New DevExpress.XtraRichEdit.UI.TableToolsRibbonPageCategory()
        Me.tableLayoutPage = New DevExpress.XtraRichEdit.UI.TableLayoutRibbonPage()
        Me.tableTableGroup = New DevExpress.XtraRichEdit.UI.TableTableRibbonPageGroup()
        Me.tableRowsAndColumnsGroup = New DevExpress.XtraRichEdit.UI.TableRowsAndColumnsRibbonPageGroup()
        Me.tableMergeGroup = New DevExpress.XtraRichEdit.UI.TableMergeRibbonPageGroup()
        Me.tableCellSizeGroup = New DevExpress.XtraRichEdit.UI.TableCellSizeRibbonPageGroup()
        Me.tableAlignmentGroup = New DevExpress.XtraRichEdit.UI.TableAlignmentRibbonPageGroup()
        Me.tableDesignPage = New DevExpress.XtraRichEdit.UI.TableDesignRibbonPage()
        Me.tableStylesGroup = New DevExpress.XtraRichEdit.UI.TableStylesRibbonPageGroup()
        Me.tableDrawBordersGroup = New DevExpress.XtraRichEdit.UI.TableDrawBordersRibbonPageGroup()
        Me.headerFooterToolsCategory = New DevExpress.XtraRichEdit.UI.HeaderFooterToolsRibbonPageCategory()
        Me.headerFooterToolsDesignPage = New DevExpress.XtraRichEdit.UI.HeaderFooterToolsDesignRibbonPage()
        Me.headerFooterNavigationGroup = New DevExpress.XtraRichEdit.UI.HeaderFooterToolsDesignNavigationRibbonPageGroup()
        Me.headerFooterOptionsGroup = New DevExpress.XtraRichEdit.UI.HeaderFooterToolsDesignOptionsRibbonPageGroup()
        Me.headerFooterCloseGroup = New DevExpress.XtraRichEdit.UI.HeaderFooterToolsDesignCloseRibbonPageGroup()
        Me.filePage = New DevExpress.XtraRichEdit.UI.FileRibbonPage()
        Me.commonGroup = New DevExpress.XtraRichEdit.UI.CommonRibbonPageGroup()
        Me.homePage = New DevExpress.XtraRichEdit.UI.HomeRibbonPage()
        Me.clipboardGroup = New DevExpress.XtraRichEdit.UI.ClipboardRibbonPageGroup()
        Me.fontGroup = New DevExpress.XtraRichEdit.UI.FontRibbonPageGroup()
        Me.paragraphGroup = New DevExpress.XtraRichEdit.UI.ParagraphRibbonPageGroup()
        Me.stylesGroup = New DevExpress.XtraRichEdit.UI.StylesRibbonPageGroup()
        Me.editingGroup = New DevExpress.XtraRichEdit.UI.EditingRibbonPageGroup()
        Me.insertPage = New DevExpress.XtraRichEdit.UI.InsertRibbonPage()
        Me.pagesGroup = New DevExpress.XtraRichEdit.UI.PagesRibbonPageGroup()
        Me.tablesGroup = New DevExpress.XtraRichEdit.UI.TablesRibbonPageGroup()
        Me.illustrationsGroup = New DevExpress.XtraRichEdit.UI.IllustrationsRibbonPageGroup()
        Me.linksGroup = New DevExpress.XtraRichEdit.UI.LinksRibbonPageGroup()
        Me.headerFooterGroup = New DevExpress.XtraRichEdit.UI.HeaderFooterRibbonPageGroup()
        Me.textGroup = New DevExpress.XtraRichEdit.UI.TextRibbonPageGroup()
        Me.symbolsGroup = New DevExpress.XtraRichEdit.UI.SymbolsRibbonPageGroup()
        Me.pageLayoutPage = New DevExpress.XtraRichEdit.UI.PageLayoutRibbonPage()
        Me.pageSetupGroup = New DevExpress.XtraRichEdit.UI.PageSetupRibbonPageGroup()
        Me.pageBackgroundGroup = New DevExpress.XtraRichEdit.UI.PageBackgroundRibbonPageGroup()
        Me.referencesPage = New DevExpress.XtraRichEdit.UI.ReferencesRibbonPage()
        Me.tableOfContentsGroup = New DevExpress.XtraRichEdit.UI.TableOfContentsRibbonPageGroup()
        Me.captionsGroup = New DevExpress.XtraRichEdit.UI.CaptionsRibbonPageGroup()
        Me.mailingsPage = New DevExpress.XtraRichEdit.UI.MailingsRibbonPage()
        Me.mailMergeGroup = New DevExpress.XtraRichEdit.UI.MailMergeRibbonPageGroup()
        Me.reviewPage = New DevExpress.XtraRichEdit.UI.ReviewRibbonPage()
        Me.documentProofingGroup = New DevExpress.XtraRichEdit.UI.DocumentProofingRibbonPageGroup()
        Me.documentProtectionGroup = New DevExpress.XtraRichEdit.UI.DocumentProtectionRibbonPageGroup()
        Me.viewPage = New DevExpress.XtraRichEdit.UI.ViewRibbonPage()
        Me.documentViewsGroup = New DevExpress.XtraRichEdit.UI.DocumentViewsRibbonPageGroup()
        Me.showGroup = New DevExpress.XtraRichEdit.UI.ShowRibbonPageGroup()
        Me.zoomGroup = New DevExpress.XtraRichEdit.UI.ZoomRibbonPageGroup()
        Me.richEditBarController = New DevExpress.XtraRichEdit.UI.RichEditBarController()
        Me.skinsPage = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.insertPageBreakItem2 = New DevExpress.XtraRichEdit.UI.InsertPageBreakItem2()
        Me.dockManager = New DevExpress.XtraBars.Docking.DockManager()
        Me.dockPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.dockPanelContainer = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.itemListBox = New DevExpress.XtraEditors.ListBoxControl()
        Me.choiceComboBox = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.textEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SuspendLayout()
        ' The command items in their groups and drop-downs, the groups in their pages, the pages in the ribbon.
        Me.commonGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.fileNewItem, Me.fileOpenItem,
            Me.fileSaveItem, Me.fileSaveAsItem, Me.quickPrintItem, Me.printItem, Me.printPreviewItem, Me.undoItem,
            Me.redoItem})
        Me.clipboardGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.pasteItem, Me.cutItem, Me.copyItem,
            Me.pasteSpecialItem})
        Me.clipboardButtonGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.changeFontNameItem,
            Me.changeFontSizeItem, Me.fontSizeIncreaseItem, Me.fontSizeDecreaseItem})
        Me.fontButtonGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.toggleFontBoldItem,
            Me.toggleFontItalicItem, Me.toggleFontUnderlineItem, Me.toggleFontDoubleUnderlineItem,
            Me.toggleFontStrikeoutItem, Me.toggleFontDoubleStrikeoutItem, Me.toggleFontSuperscriptItem,
            Me.toggleFontSubscriptItem})
        Me.fontStyleButtonGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.changeFontColorItem,
            Me.changeFontBackColorItem, Me.changeTextCaseItem})
        Me.changeTextCaseItem.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.makeTextUpperCaseItem,
            Me.makeTextLowerCaseItem, Me.toggleTextCaseItem})
        Me.fontGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.clipboardButtonGroup,
            Me.fontButtonGroup, Me.fontStyleButtonGroup, Me.clearFormattingItem})
        Me.listButtonGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.toggleBulletedListItem,
            Me.toggleNumberingListItem, Me.toggleMultiLevelListItem})
        Me.indentButtonGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.decreaseIndentItem,
            Me.increaseIndentItem, Me.toggleShowWhitespaceItem})
        Me.alignmentButtonGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {
            Me.toggleParagraphAlignmentLeftItem, Me.toggleParagraphAlignmentCenterItem,
            Me.toggleParagraphAlignmentRightItem, Me.toggleParagraphAlignmentJustifyItem})
        Me.spacingButtonGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.changeParagraphLineSpacingItem,
            Me.changeParagraphBackColorItem})
        Me.changeParagraphLineSpacingItem.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {
            Me.setSingleParagraphSpacingItem, Me.setSesquialteralParagraphSpacingItem,
            Me.setDoubleParagraphSpacingItem, Me.showLineSpacingFormItem, Me.addSpacingBeforeParagraphItem,
            Me.removeSpacingBeforeParagraphItem, Me.addSpacingAfterParagraphItem, Me.removeSpacingAfterParagraphItem})
        Me.paragraphGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.listButtonGroup,
            Me.indentButtonGroup, Me.alignmentButtonGroup, Me.spacingButtonGroup})
        Me.stylesGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.galleryChangeStyleItem})
        Me.editingGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.findItem, Me.replaceItem})
        Me.pagesGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.insertPageBreakItem2})
        Me.tablesGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.insertTableItem})
        Me.illustrationsGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.insertPictureItem,
            Me.insertFloatingPictureItem})
        Me.linksGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.insertBookmarkItem,
            Me.insertHyperlinkItem})
        Me.headerFooterGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.editPageHeaderItem,
            Me.editPageFooterItem, Me.insertPageNumberItem, Me.insertPageCountItem})
        Me.textGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.insertTextBoxItem})
        Me.symbolsGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.insertSymbolItem})
        Me.changeSectionPageMarginsItem.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {
            Me.setNormalSectionPageMarginsItem, Me.setNarrowSectionPageMarginsItem,
            Me.setModerateSectionPageMarginsItem, Me.setWideSectionPageMarginsItem, Me.showPageMarginsSetupFormItem})
        Me.changeSectionPageOrientationItem.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {
            Me.setPortraitPageOrientationItem, Me.setLandscapePageOrientationItem})
        Me.changeSectionColumnsItem.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.setSectionOneColumnItem,
            Me.setSectionTwoColumnsItem, Me.setSectionThreeColumnsItem, Me.showColumnsSetupFormItem})
        Me.insertBreakItem.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.insertPageBreakItem,
            Me.insertColumnBreakItem, Me.insertSectionBreakNextPageItem, Me.insertSectionBreakEvenPageItem,
            Me.insertSectionBreakOddPageItem})
        Me.changeSectionLineNumberingItem.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {
            Me.setSectionLineNumberingNoneItem, Me.setSectionLineNumberingContinuousItem,
            Me.setSectionLineNumberingRestartNewPageItem, Me.setSectionLineNumberingRestartNewSectionItem,
            Me.toggleParagraphSuppressLineNumbersItem, Me.showLineNumberingFormItem})
        Me.pageSetupGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.changeSectionPageMarginsItem,
            Me.changeSectionPageOrientationItem, Me.changeSectionPaperKindItem, Me.changeSectionColumnsItem,
            Me.insertBreakItem, Me.changeSectionLineNumberingItem})
        Me.pageBackgroundGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.changePageColorItem})
        Me.addParagraphsToTableOfContentItem.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {
            Me.setParagraphHeadingLevelItem1, Me.setParagraphHeadingLevelItem2, Me.setParagraphHeadingLevelItem3,
            Me.setParagraphHeadingLevelItem4, Me.setParagraphHeadingLevelItem5, Me.setParagraphHeadingLevelItem6,
            Me.setParagraphHeadingLevelItem7, Me.setParagraphHeadingLevelItem8, Me.setParagraphHeadingLevelItem9,
            Me.setParagraphHeadingLevelItem10})
        Me.tableOfContentsGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.insertTableOfContentsItem,
            Me.updateTableOfContentsItem, Me.addParagraphsToTableOfContentItem})
        Me.insertCaptionPlaceholderItem.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {
            Me.insertFiguresCaptionItems, Me.insertTablesCaptionItems, Me.insertEquationsCaptionItems})
        Me.insertTableOfFiguresPlaceholderItem.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {
            Me.insertTableOfFiguresItems, Me.insertTableOfTablesItems, Me.insertTableOfEquationsItems})
        Me.captionsGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.insertCaptionPlaceholderItem,
            Me.insertTableOfFiguresPlaceholderItem})
        Me.mailMergeGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.insertMergeFieldItem,
            Me.showAllFieldCodesItem, Me.showAllFieldResultsItem, Me.toggleViewMergedDataItem})
        Me.documentProofingGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.checkSpellingItem})
        Me.documentProtectionGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.protectDocumentItem,
            Me.changeRangeEditingPermissionsItem, Me.unprotectDocumentItem})
        Me.documentViewsGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.switchToSimpleViewItem,
            Me.switchToDraftViewItem, Me.switchToPrintLayoutViewItem})
        Me.showGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.toggleShowHorizontalRulerItem,
            Me.toggleShowVerticalRulerItem})
        Me.zoomGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.zoomOutItem, Me.zoomInItem})
        Me.skinsPageGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.skinsGalleryItem})
        Me.helpPageGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.helpItem, Me.aboutItem})
        Me.changeFloatingTextWrapTypeItem.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {
            Me.setFloatingSquareTextWrapItem, Me.setFloatingTightTextWrapItem, Me.setFloatingThroughTextWrapItem,
            Me.setFloatingTopAndBottomTextWrapItem, Me.setFloatingBehindTextWrapItem,
            Me.setFloatingInFrontOfTextWrapItem})
        Me.changeFloatingAlignmentItem.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {
            Me.setFloatingTopLeftAlignmentItem, Me.setFloatingTopCenterAlignmentItem,
            Me.setFloatingTopRightAlignmentItem, Me.setFloatingMiddleLeftAlignmentItem,
            Me.setFloatingMiddleCenterAlignmentItem, Me.setFloatingMiddleRightAlignmentItem,
            Me.setFloatingBottomLeftAlignmentItem, Me.setFloatingBottomCenterAlignmentItem,
            Me.setFloatingBottomRightAlignmentItem})
        Me.floatingBringForwardSubItem.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {
            Me.floatingBringForwardItem, Me.floatingBringToFrontItem, Me.floatingBringInFrontOfTextItem})
        Me.floatingSendBackwardSubItem.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {
            Me.floatingSendBackwardItem, Me.floatingSendToBackItem, Me.floatingSendBehindTextItem})
        Me.floatingPictureToolsShapeStylesGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {
            Me.changeFloatingFillColorItem, Me.changeFloatingOutlineColorItem, Me.changeFloatingOutlineWeightItem})
        Me.floatingPictureToolsArrangeGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {
            Me.changeFloatingTextWrapTypeItem, Me.changeFloatingAlignmentItem, Me.floatingBringForwardSubItem,
            Me.floatingSendBackwardSubItem})
        Me.changeTableBordersItem.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {
            Me.toggleTableCellsBottomBorderItem, Me.toggleTableCellsTopBorderItem, Me.toggleTableCellsLeftBorderItem,
            Me.toggleTableCellsRightBorderItem, Me.resetTableCellsAllBordersItem, Me.toggleTableCellsAllBordersItem,
            Me.toggleTableCellsOutsideBorderItem, Me.toggleTableCellsInsideBorderItem,
            Me.toggleTableCellsInsideHorizontalBorderItem, Me.toggleTableCellsInsideVerticalBorderItem})
        Me.tableStylesGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.changeTableCellsShadingItem,
            Me.changeTableBordersItem})
        Me.tableDrawBordersGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {
            Me.changeTableBorderLineStyleItem, Me.changeTableBorderLineWeightItem, Me.changeTableBorderColorItem})
        Me.selectTableElementsItem.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.selectTableCellItem,
            Me.selectTableColumnItem, Me.selectTableRowItem, Me.selectTableItem})
        Me.tableTableGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.selectTableElementsItem,
            Me.toggleShowTableGridLinesItem, Me.showTablePropertiesFormItem})
        Me.deleteTableElementsItem.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {
            Me.showDeleteTableCellsFormItem, Me.deleteTableColumnsItem, Me.deleteTableRowsItem, Me.deleteTableItem})
        Me.tableRowsAndColumnsGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.deleteTableElementsItem,
            Me.insertTableRowAboveItem, Me.insertTableRowBelowItem, Me.insertTableColumnToLeftItem,
            Me.insertTableColumnToRightItem})
        Me.tableMergeGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.mergeTableCellsItem,
            Me.showSplitTableCellsForm, Me.splitTableItem})
        Me.toggleTableAutoFitItem.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {
            Me.toggleTableAutoFitContentsItem, Me.toggleTableAutoFitWindowItem, Me.toggleTableFixedColumnWidthItem})
        Me.tableCellSizeGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.toggleTableAutoFitItem})
        Me.tableAlignmentGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {
            Me.toggleTableCellsTopLeftAlignmentItem, Me.toggleTableCellsMiddleLeftAlignmentItem,
            Me.toggleTableCellsBottomLeftAlignmentItem, Me.toggleTableCellsTopCenterAlignmentItem,
            Me.toggleTableCellsMiddleCenterAlignmentItem, Me.toggleTableCellsBottomCenterAlignmentItem,
            Me.toggleTableCellsTopRightAlignmentItem, Me.toggleTableCellsMiddleRightAlignmentItem,
            Me.toggleTableCellsBottomRightAlignmentItem, Me.showTableOptionsFormItem})
        Me.headerFooterNavigationGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.goToPageHeaderItem,
            Me.goToPageFooterItem, Me.goToNextHeaderFooterItem, Me.goToPreviousHeaderFooterItem,
            Me.toggleLinkToPreviousItem})
        Me.headerFooterOptionsGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {
            Me.toggleDifferentFirstPageItem, Me.toggleDifferentOddAndEvenPagesItem})
        Me.headerFooterCloseGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.closePageHeaderFooterItem})
        Me.applicationMenu.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.exitItem})
        Me.filePage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.commonGroup})
        Me.homePage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.clipboardGroup, Me.fontGroup,
            Me.paragraphGroup, Me.stylesGroup, Me.editingGroup})
        Me.insertPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pagesGroup, Me.tablesGroup,
            Me.illustrationsGroup, Me.linksGroup, Me.headerFooterGroup, Me.textGroup, Me.symbolsGroup})
        Me.pageLayoutPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pageSetupGroup,
            Me.pageBackgroundGroup})
        Me.referencesPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.tableOfContentsGroup,
            Me.captionsGroup})
        Me.mailingsPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.mailMergeGroup})
        Me.reviewPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.documentProofingGroup,
            Me.documentProtectionGroup})
        Me.viewPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.documentViewsGroup,
            Me.showGroup, Me.zoomGroup})
        Me.skinsPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.skinsPageGroup})
        Me.helpPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.helpPageGroup})
        Me.floatingPictureToolsFormatPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {
            Me.floatingPictureToolsShapeStylesGroup, Me.floatingPictureToolsArrangeGroup})
        Me.tableLayoutPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.tableTableGroup,
            Me.tableRowsAndColumnsGroup, Me.tableMergeGroup, Me.tableCellSizeGroup, Me.tableAlignmentGroup})
        Me.tableDesignPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.tableStylesGroup,
            Me.tableDrawBordersGroup})
        Me.headerFooterToolsDesignPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {
            Me.headerFooterNavigationGroup, Me.headerFooterOptionsGroup, Me.headerFooterCloseGroup})
        Me.floatingPictureToolsCategory.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {
            Me.floatingPictureToolsFormatPage})
        Me.ribbonControl.PageCategories.Add(Me.floatingPictureToolsCategory)
        Me.tableToolsCategory.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.tableDesignPage,
            Me.tableLayoutPage})
        Me.ribbonControl.PageCategories.Add(Me.tableToolsCategory)
        Me.headerFooterToolsCategory.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {
            Me.headerFooterToolsDesignPage})
        Me.ribbonControl.PageCategories.Add(Me.headerFooterToolsCategory)
        Me.ribbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.filePage, Me.homePage,
            Me.insertPage, Me.pageLayoutPage, Me.referencesPage, Me.mailingsPage, Me.reviewPage, Me.viewPage,
            Me.skinsPage, Me.helpPage})
        Me.changeFontNameItem.Edit = Me.fontNameEdit
        Me.changeFontSizeItem.Edit = Me.fontSizeEdit
        Me.changeTableBorderLineStyleItem.Edit = Me.borderLineStyleEdit
        Me.changeTableBorderLineWeightItem.Edit = Me.borderLineWeightEdit
        Me.changeFloatingOutlineWeightItem.Edit = Me.floatingOutlineWeightEdit
        Me.applicationMenu.Ribbon = Me.ribbonControl
        Me.ribbonControl.StatusBar = Me.ribbonStatusBar
        Me.ribbonStatusBar.Ribbon = Me.ribbonControl
        Me.ribbonStatusBar.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.statusItem, Me.infoItem})
        Me.popupContainer1.Controls.AddRange(New Control() {Me.labelControl1, Me.labelControl2})
        Me.popupContainer2.Controls.Add(Me.buttonEdit)
        Me.richEditBarController.Control = Me.richEditControl
        Me.richEditControl.Dock = DockStyle.Fill
        '
        'dockPanel: the side panel with a choice, a search box and the list of entries
        '
        Me.dockManager.Form = Me
        Me.choiceComboBox.Dock = DockStyle.Top
        Me.textEdit.Dock = DockStyle.Top
        Me.itemListBox.Dock = DockStyle.Fill
        Me.dockPanelContainer.Controls.AddRange(New Control() {Me.itemListBox, Me.textEdit, Me.choiceComboBox})
        Me.dockPanelContainer.Dock = DockStyle.Fill
        Me.dockPanel.Controls.Add(Me.dockPanelContainer)
        Me.dockPanel.Dock = DockStyle.Left
        '
        'RichEditRibbonForm
        '
        Me.Controls.Add(Me.richEditControl)
        Me.Controls.Add(Me.dockPanel)
        Me.Controls.Add(Me.ribbonStatusBar)
        Me.Controls.Add(Me.ribbonControl)
        Me.Ribbon = Me.ribbonControl
        MyBase.StatusBar = Me.ribbonStatusBar
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
End Namespace
