Namespace App.Ui
Partial Public NotInheritable Class SpreadsheetForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents FormulaAuditingGroup As DevExpress.XtraSpreadsheet.UI.FormulaAuditingRibbonPageGroup
    Friend WithEvents FormulaCalculationGroup As DevExpress.XtraSpreadsheet.UI.FormulaCalculationRibbonPageGroup
    Friend WithEvents DataPage As DevExpress.XtraSpreadsheet.UI.DataRibbonPage
    Friend WithEvents SortAndFilterGroup As DevExpress.XtraSpreadsheet.UI.SortAndFilterRibbonPageGroup
    Friend WithEvents ReviewPage As DevExpress.XtraSpreadsheet.UI.ReviewRibbonPage
    Friend WithEvents ChangesGroup As DevExpress.XtraSpreadsheet.UI.ChangesRibbonPageGroup
    Friend WithEvents ViewPage As DevExpress.XtraSpreadsheet.UI.ViewRibbonPage
    Friend WithEvents ShowGroup As DevExpress.XtraSpreadsheet.UI.ShowRibbonPageGroup
    Friend WithEvents ZoomGroup As DevExpress.XtraSpreadsheet.UI.ZoomRibbonPageGroup
    Friend WithEvents WindowGroup As DevExpress.XtraSpreadsheet.UI.WindowRibbonPageGroup
    Friend WithEvents FormulaBarControl As DevExpress.XtraSpreadsheet.SpreadsheetFormulaBarControl
    Friend WithEvents NameBoxControl As DevExpress.XtraSpreadsheet.SpreadsheetNameBoxControl
    Friend WithEvents SplitContainer As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents Splitter As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents BarController As DevExpress.XtraSpreadsheet.UI.SpreadsheetBarController
    Friend WithEvents CommandBarButton113 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandBarButton114 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandBarButton115 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandBarButton116 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandBarButton117 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem

    Private ReadOnly Property Workbook As DevExpress.Spreadsheet.IWorkbook
        Get
            Return SpreadsheetControl1.Document
        End Get
    End Property
End Class
End Namespace
