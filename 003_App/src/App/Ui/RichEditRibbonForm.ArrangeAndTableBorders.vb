' Holds, in the rich-edit ribbon form, the ribbon items for placing and layering floating objects
' and for setting table cell borders. Each field is Friend WithEvents and typed to a DevExpress
' RichEdit UI item class, so code in this class can handle its events with Handles clauses.
Namespace App.Ui
Partial Public NotInheritable Class RichEditRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' These nine alignment items form a three-by-three grid of top, middle and bottom by left,
    ''' center and right positions for a floating object.
    ''' </summary>
    Friend WithEvents TopLeftAlignmentItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectTopLeftAlignmentItem
    Friend WithEvents TopCenterAlignmentItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectTopCenterAlignmentItem
    Friend WithEvents TopRightAlignmentItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectTopRightAlignmentItem
    Friend WithEvents MiddleLeftAlignmentItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectMiddleLeftAlignmentItem
    Friend WithEvents MiddleCenterAlignmentItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectMiddleCenterAlignmentItem
    Friend WithEvents MiddleRightAlignmentItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectMiddleRightAlignmentItem
    Friend WithEvents BottomLeftAlignmentItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectBottomLeftAlignmentItem
    Friend WithEvents BottomCenterAlignmentItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectBottomCenterAlignmentItem
    Friend WithEvents BottomRightAlignmentItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectBottomRightAlignmentItem
    ''' <summary>
    ''' Bring-forward and send-backward each have a sub-item type plus three single-command items.
    ''' The in-front-of-text and behind-text items change text wrapping rather than only stacking
    ''' order.
    ''' </summary>
    Friend WithEvents BringForwardSubItem As DevExpress.XtraRichEdit.UI.FloatingObjectBringForwardSubItem
    Friend WithEvents BringForwardItem As DevExpress.XtraRichEdit.UI.FloatingObjectBringForwardItem
    Friend WithEvents BringToFrontItem As DevExpress.XtraRichEdit.UI.FloatingObjectBringToFrontItem
    Friend WithEvents BringInFrontOfTextItem As DevExpress.XtraRichEdit.UI.FloatingObjectBringInFrontOfTextItem
    Friend WithEvents SendBackwardSubItem As DevExpress.XtraRichEdit.UI.FloatingObjectSendBackwardSubItem
    Friend WithEvents SendBackwardItem As DevExpress.XtraRichEdit.UI.FloatingObjectSendBackwardItem
    Friend WithEvents SendToBackItem As DevExpress.XtraRichEdit.UI.FloatingObjectSendToBackItem
    Friend WithEvents SendBehindTextItem As DevExpress.XtraRichEdit.UI.FloatingObjectSendBehindTextItem
    ''' <summary>
    ''' Shading and the border picker act on the currently selected table cells.
    ''' </summary>
    Friend WithEvents TableCellsShadingItem As DevExpress.XtraRichEdit.UI.ChangeTableCellsShadingItem
    Friend WithEvents TableBordersItem As DevExpress.XtraRichEdit.UI.ChangeTableBordersItem
    ''' <summary>
    ''' Each toggle item switches one side or group of borders on the selected cells, while the
    ''' reset item clears all of them.
    ''' </summary>
    Friend WithEvents ToggleBottomBorderItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomBorderItem
    Friend WithEvents ToggleTopBorderItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsTopBorderItem
    Friend WithEvents ToggleLeftBorderItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsLeftBorderItem
    Friend WithEvents ToggleRightBorderItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsRightBorderItem
    Friend WithEvents ResetAllBordersItem As DevExpress.XtraRichEdit.UI.ResetTableCellsAllBordersItem
    Friend WithEvents ToggleAllBordersItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsAllBordersItem
    Friend WithEvents ToggleOutsideBorderItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsOutsideBorderItem
    Friend WithEvents ToggleInsideBorderItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideBorderItem
    Friend WithEvents ToggleInsideHorizontalBorderItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideHorizontalBorderItem
    Friend WithEvents ToggleInsideVerticalBorderItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideVerticalBorderItem
    ''' <summary>
    ''' Grid lines are a view setting, not a border, so this toggle is kept apart from the cell
    ''' border items.
    ''' </summary>
    Friend WithEvents ToggleTableGridLinesItem As DevExpress.XtraRichEdit.UI.ToggleShowTableGridLinesItem
    Friend WithEvents TableBorderLineStyleItem As DevExpress.XtraRichEdit.UI.ChangeTableBorderLineStyleItem
    ''' <summary>
    ''' A bar edit item takes its in-place editor from a repository item, and this repository type
    ''' is the border line style editor.
    ''' </summary>
    Friend WithEvents BorderLineStyleRepository As DevExpress.XtraRichEdit.Forms.Design.RepositoryItemBorderLineStyle
    Friend WithEvents TableBorderLineWeightItem As DevExpress.XtraRichEdit.UI.ChangeTableBorderLineWeightItem
End Class
End Namespace
