Namespace App.Ui
Partial Class SpreadsheetForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents TableToolsGroup As DevExpress.XtraSpreadsheet.UI.TableToolsRibbonPageGroup
    Friend WithEvents TableStyleOptionsGroup As DevExpress.XtraSpreadsheet.UI.TableStyleOptionsRibbonPageGroup
    Friend WithEvents TableStylesGroup As DevExpress.XtraSpreadsheet.UI.TableStylesRibbonPageGroup
    Friend WithEvents PictureToolsCategory As DevExpress.XtraSpreadsheet.UI.PictureToolsRibbonPageCategory
    Friend WithEvents PictureFormatPage As DevExpress.XtraSpreadsheet.UI.PictureFormatRibbonPage
    Friend WithEvents PictureFormatArrangeGroup As DevExpress.XtraSpreadsheet.UI.PictureFormatArrangeRibbonPageGroup
    Friend WithEvents DrawingToolsCategory As DevExpress.XtraSpreadsheet.UI.DrawingToolsRibbonPageCategory
    Friend WithEvents DrawingFormatPage As DevExpress.XtraSpreadsheet.UI.DrawingFormatRibbonPage
    Friend WithEvents DrawingFormatArrangeGroup As DevExpress.XtraSpreadsheet.UI.DrawingFormatArrangeRibbonPageGroup
    Friend WithEvents FileMenuPage As DevExpress.XtraSpreadsheet.UI.FileRibbonPage
    Friend WithEvents CommonGroup As DevExpress.XtraSpreadsheet.UI.CommonRibbonPageGroup
    Friend WithEvents HomePage As DevExpress.XtraSpreadsheet.UI.HomeRibbonPage
    Friend WithEvents ClipboardGroup As DevExpress.XtraSpreadsheet.UI.ClipboardRibbonPageGroup
    Friend WithEvents FontGroup As DevExpress.XtraSpreadsheet.UI.FontRibbonPageGroup
    Friend WithEvents AlignmentGroup As DevExpress.XtraSpreadsheet.UI.AlignmentRibbonPageGroup
    Friend WithEvents NumberGroup As DevExpress.XtraSpreadsheet.UI.NumberRibbonPageGroup
    Friend WithEvents StylesGroup As DevExpress.XtraSpreadsheet.UI.StylesRibbonPageGroup
    Friend WithEvents CellsGroup As DevExpress.XtraSpreadsheet.UI.CellsRibbonPageGroup
    Friend WithEvents EditingGroup As DevExpress.XtraSpreadsheet.UI.EditingRibbonPageGroup
    Friend WithEvents InsertPage As DevExpress.XtraSpreadsheet.UI.InsertRibbonPage
    Friend WithEvents TablesGroup As DevExpress.XtraSpreadsheet.UI.TablesRibbonPageGroup
    Friend WithEvents IllustrationsGroup As DevExpress.XtraSpreadsheet.UI.IllustrationsRibbonPageGroup
    Friend WithEvents ChartsGroup As DevExpress.XtraSpreadsheet.UI.ChartsRibbonPageGroup
    Friend WithEvents LinksGroup As DevExpress.XtraSpreadsheet.UI.LinksRibbonPageGroup
    Friend WithEvents SymbolsGroup As DevExpress.XtraSpreadsheet.UI.SymbolsRibbonPageGroup
    Friend WithEvents PageLayoutPage As DevExpress.XtraSpreadsheet.UI.PageLayoutRibbonPage
    Friend WithEvents PageSetupGroup As DevExpress.XtraSpreadsheet.UI.PageSetupRibbonPageGroup
    Friend WithEvents PageSetupShowGroup As DevExpress.XtraSpreadsheet.UI.PageSetupShowRibbonPageGroup
    Friend WithEvents PageSetupPrintGroup As DevExpress.XtraSpreadsheet.UI.PageSetupPrintRibbonPageGroup
    Friend WithEvents ArrangeGroup As DevExpress.XtraSpreadsheet.UI.ArrangeRibbonPageGroup
    Friend WithEvents FormulasPage As DevExpress.XtraSpreadsheet.UI.FormulasRibbonPage
    Friend WithEvents FunctionLibraryGroup As DevExpress.XtraSpreadsheet.UI.FunctionLibraryRibbonPageGroup
    Friend WithEvents FormulaDefinedNamesGroup As DevExpress.XtraSpreadsheet.UI.FormulaDefinedNamesRibbonPageGroup

End Class
End Namespace
