Namespace App.Ui
Partial Public NotInheritable Class RichEditRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private WithEvents MainRibbon As DevExpress.XtraBars.Ribbon.RibbonControl
    Private WithEvents NewButton As DevExpress.XtraBars.BarButtonItem
    Private WithEvents PageInfoItem As DevExpress.XtraBars.BarStaticItem
    Private WithEvents WordCountItem As DevExpress.XtraBars.BarStaticItem
    Private WithEvents HomePageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Private WithEvents StylesGallery As DevExpress.XtraBars.RibbonGalleryBarItem
    Private WithEvents HomePage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Private WithEvents InsertPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Private WithEvents SaveButton As DevExpress.XtraBars.BarButtonItem
    Private WithEvents PrintButton As DevExpress.XtraBars.BarButtonItem
    Private WithEvents FileMenu As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Private WithEvents FontPopup As DevExpress.XtraBars.PopupControlContainer
    Private WithEvents StatusLabel As DevExpress.XtraEditors.LabelControl
    Private WithEvents ZoomLabel As DevExpress.XtraEditors.LabelControl
    Private WithEvents ColorPopup As DevExpress.XtraBars.PopupControlContainer
    Private WithEvents SearchBox As DevExpress.XtraEditors.ButtonEdit
    Private WithEvents StatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Private WithEvents SmallImages As DevExpress.Utils.ImageCollection
    Private WithEvents LargeImages As DevExpress.Utils.ImageCollection
    Private WithEvents Editor As DevExpress.XtraRichEdit.RichEditControl
    Private WithEvents Spelling As DevExpress.XtraSpellChecker.SpellChecker
    Friend WithEvents FillColorItem As DevExpress.XtraRichEdit.UI.ChangeFloatingObjectFillColorItem
    Friend WithEvents OutlineColorItem As DevExpress.XtraRichEdit.UI.ChangeFloatingObjectOutlineColorItem
    Friend WithEvents OutlineWeightItem As DevExpress.XtraRichEdit.UI.ChangeFloatingObjectOutlineWeightItem
    Friend WithEvents OutlineWeightRepository As DevExpress.XtraRichEdit.Forms.Design.RepositoryItemFloatingObjectOutlineWeight
    Friend WithEvents TextWrapItem As DevExpress.XtraRichEdit.UI.ChangeFloatingObjectTextWrapTypeItem
    Friend WithEvents SquareWrapItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectSquareTextWrapTypeItem
    Friend WithEvents TightWrapItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectTightTextWrapTypeItem
    Friend WithEvents ThroughWrapItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectThroughTextWrapTypeItem
    Friend WithEvents TopBottomWrapItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectTopAndBottomTextWrapTypeItem
    Friend WithEvents BehindTextItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectBehindTextWrapTypeItem
    Friend WithEvents InFrontTextItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectInFrontOfTextWrapTypeItem
    Friend WithEvents AlignmentItem As DevExpress.XtraRichEdit.UI.ChangeFloatingObjectAlignmentItem
End Class
End Namespace
