' Holds the form's table-layout ribbon commands as Friend WithEvents fields: table element
' selection, deletion, row and column insertion, merge and split, auto-fit modes, the nine cell
' alignments, a border color command and a border line weight editor. Because the class is
' Partial, these fields belong to the same RibbonForm type as its other declarations. Each field
' stays Nothing until a value is assigned to it.
Namespace App.Ui
Partial Public NotInheritable Class RichEditRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Field"
    ''' <summary>
    ''' This is a repository item rather than a bar item, so it holds editor settings for picking a
    ''' line weight instead of acting as a command button itself.
    ''' </summary>
    Friend WithEvents BorderLineWeightRepository As DevExpress.XtraRichEdit.Forms.Design.RepositoryItemBorderLineWeight
    ''' <summary>
    ''' WithEvents means that assigning another instance here unhooks any Handles-bound handlers
    ''' from the old item and hooks them to the new one, and the same holds for every field below.
    ''' </summary>
    Friend WithEvents ChangeBorderColorItem As DevExpress.XtraRichEdit.UI.ChangeTableBorderColorItem
    Friend WithEvents SelectElementsItem As DevExpress.XtraRichEdit.UI.SelectTableElementsItem
    Friend WithEvents SelectCellItem As DevExpress.XtraRichEdit.UI.SelectTableCellItem
    Friend WithEvents SelectColumnItem As DevExpress.XtraRichEdit.UI.SelectTableColumnItem
    Friend WithEvents SelectRowItem As DevExpress.XtraRichEdit.UI.SelectTableRowItem
    Friend WithEvents SelectWholeTableItem As DevExpress.XtraRichEdit.UI.SelectTableItem
    Friend WithEvents ShowPropertiesItem As DevExpress.XtraRichEdit.UI.ShowTablePropertiesFormItem
    Friend WithEvents DeleteElementsItem As DevExpress.XtraRichEdit.UI.DeleteTableElementsItem
    ''' <summary>
    ''' Opens a dialog for deleting cells, while the three fields after it remove columns, rows or
    ''' the whole table directly.
    ''' </summary>
    Friend WithEvents ShowDeleteCellsItem As DevExpress.XtraRichEdit.UI.ShowDeleteTableCellsFormItem
    Friend WithEvents DeleteColumnsItem As DevExpress.XtraRichEdit.UI.DeleteTableColumnsItem
    Friend WithEvents DeleteRowsItem As DevExpress.XtraRichEdit.UI.DeleteTableRowsItem
    Friend WithEvents DeleteWholeTableItem As DevExpress.XtraRichEdit.UI.DeleteTableItem
    Friend WithEvents InsertRowAboveItem As DevExpress.XtraRichEdit.UI.InsertTableRowAboveItem
    Friend WithEvents InsertRowBelowItem As DevExpress.XtraRichEdit.UI.InsertTableRowBelowItem
    Friend WithEvents InsertColumnLeftItem As DevExpress.XtraRichEdit.UI.InsertTableColumnToLeftItem
    Friend WithEvents InsertColumnRightItem As DevExpress.XtraRichEdit.UI.InsertTableColumnToRightItem
    Friend WithEvents MergeCellsItem As DevExpress.XtraRichEdit.UI.MergeTableCellsItem
    Friend WithEvents ShowSplitCellsForm As DevExpress.XtraRichEdit.UI.ShowSplitTableCellsForm
    Friend WithEvents SplitTableBlockItem As DevExpress.XtraRichEdit.UI.SplitTableItem
    ''' <summary>
    ''' The generic auto-fit toggle sits beside three others for fitting to contents, fitting to the
    ''' window and keeping fixed column widths.
    ''' </summary>
    Friend WithEvents ToggleAutoFitItem As DevExpress.XtraRichEdit.UI.ToggleTableAutoFitItem
    Friend WithEvents ToggleAutoFitContentsItem As DevExpress.XtraRichEdit.UI.ToggleTableAutoFitContentsItem
    Friend WithEvents ToggleAutoFitWindowItem As DevExpress.XtraRichEdit.UI.ToggleTableAutoFitWindowItem
    Friend WithEvents ToggleFixedColumnWidthItem As DevExpress.XtraRichEdit.UI.ToggleTableFixedColumnWidthItem
    ''' <summary>
    ''' The nine alignment toggles form a grid of top, middle and bottom by left, center and right,
    ''' declared column by column with the left column first.
    ''' </summary>
    Friend WithEvents ToggleTopLeftAlignmentItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsTopLeftAlignmentItem
    Friend WithEvents ToggleMiddleLeftAlignmentItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleLeftAlignmentItem
    Friend WithEvents ToggleBottomLeftAlignmentItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomLeftAlignmentItem
    Friend WithEvents ToggleTopCenterAlignmentItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsTopCenterAlignmentItem
    Friend WithEvents ToggleMiddleCenterAlignmentItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleCenterAlignmentItem
    Friend WithEvents ToggleBottomCenterAlignmentItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomCenterAlignmentItem
    Friend WithEvents ToggleTopRightAlignmentItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsTopRightAlignmentItem
    Friend WithEvents ToggleMiddleRightAlignmentItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleRightAlignmentItem
    Friend WithEvents ToggleBottomRightAlignmentItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomRightAlignmentItem
    Friend WithEvents ShowOptionsItem As DevExpress.XtraRichEdit.UI.ShowTableOptionsFormItem

#End Region

End Class
End Namespace
