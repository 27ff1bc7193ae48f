Namespace App.Ui
Partial Public NotInheritable Class RichEditRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents ParagraphHeadingLevelItem As DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem
    Friend WithEvents ParagraphHeadingLevelItemSecondary As DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem
    Friend WithEvents CaptionPlaceholderItem As DevExpress.XtraRichEdit.UI.InsertCaptionPlaceholderItem
    Friend WithEvents FiguresCaptionItems As DevExpress.XtraRichEdit.UI.InsertFiguresCaptionItems
    Friend WithEvents TablesCaptionItems As DevExpress.XtraRichEdit.UI.InsertTablesCaptionItems
    Friend WithEvents EquationsCaptionItems As DevExpress.XtraRichEdit.UI.InsertEquationsCaptionItems
    Friend WithEvents TableOfFiguresPlaceholderItem As DevExpress.XtraRichEdit.UI.InsertTableOfFiguresPlaceholderItem
    Friend WithEvents TableOfFiguresItems As DevExpress.XtraRichEdit.UI.InsertTableOfFiguresItems
    Friend WithEvents TableOfTablesItems As DevExpress.XtraRichEdit.UI.InsertTableOfTablesItems
    Friend WithEvents TableOfEquationsItems As DevExpress.XtraRichEdit.UI.InsertTableOfEquationsItems
    Friend WithEvents PageMarginsItem As DevExpress.XtraRichEdit.UI.ChangeSectionPageMarginsItem
    Friend WithEvents NormalPageMarginsItem As DevExpress.XtraRichEdit.UI.SetNormalSectionPageMarginsItem
    Friend WithEvents NarrowPageMarginsItem As DevExpress.XtraRichEdit.UI.SetNarrowSectionPageMarginsItem
    Friend WithEvents ModeratePageMarginsItem As DevExpress.XtraRichEdit.UI.SetModerateSectionPageMarginsItem
    Friend WithEvents WidePageMarginsItem As DevExpress.XtraRichEdit.UI.SetWideSectionPageMarginsItem
    Friend WithEvents PageMarginsSetupItem As DevExpress.XtraRichEdit.UI.ShowPageMarginsSetupFormItem
    Friend WithEvents PageOrientationItem As DevExpress.XtraRichEdit.UI.ChangeSectionPageOrientationItem
    Friend WithEvents PortraitOrientationItem As DevExpress.XtraRichEdit.UI.SetPortraitPageOrientationItem
    Friend WithEvents LandscapeOrientationItem As DevExpress.XtraRichEdit.UI.SetLandscapePageOrientationItem
    Friend WithEvents PaperKindItem As DevExpress.XtraRichEdit.UI.ChangeSectionPaperKindItem
    Friend WithEvents ColumnsItem As DevExpress.XtraRichEdit.UI.ChangeSectionColumnsItem
    Friend WithEvents OneColumnItem As DevExpress.XtraRichEdit.UI.SetSectionOneColumnItem
    Friend WithEvents TwoColumnsItem As DevExpress.XtraRichEdit.UI.SetSectionTwoColumnsItem
    Friend WithEvents ThreeColumnsItem As DevExpress.XtraRichEdit.UI.SetSectionThreeColumnsItem
    Friend WithEvents ColumnsSetupItem As DevExpress.XtraRichEdit.UI.ShowColumnsSetupFormItem
    Friend WithEvents BreakItem As DevExpress.XtraRichEdit.UI.InsertBreakItem
    Friend WithEvents PageBreakItem As DevExpress.XtraRichEdit.UI.InsertPageBreakItem
    Friend WithEvents ColumnBreakItem As DevExpress.XtraRichEdit.UI.InsertColumnBreakItem
    Friend WithEvents SectionBreakNextPageItem As DevExpress.XtraRichEdit.UI.InsertSectionBreakNextPageItem
    Friend WithEvents SectionBreakEvenPageItem As DevExpress.XtraRichEdit.UI.InsertSectionBreakEvenPageItem
    Friend WithEvents SectionBreakOddPageItem As DevExpress.XtraRichEdit.UI.InsertSectionBreakOddPageItem
    Friend WithEvents LineNumberingItem As DevExpress.XtraRichEdit.UI.ChangeSectionLineNumberingItem
    Friend WithEvents LineNumberingNoneItem As DevExpress.XtraRichEdit.UI.SetSectionLineNumberingNoneItem
    Friend WithEvents LineNumberingContinuousItem As DevExpress.XtraRichEdit.UI.SetSectionLineNumberingContinuousItem

End Class
End Namespace
