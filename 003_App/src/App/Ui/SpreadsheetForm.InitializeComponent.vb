Namespace App.Ui
    ''' <summary>
    ''' The form's designer part in its plainest form: it creates the spreadsheet, the formula bar and name box
    ''' in their split container, the ribbon pages with their groups, and the command items, each named item in
    ''' the group its name calls for. The numbered items belong to no group that their names tell, so they are
    ''' only in the ribbon's items. The table-tools groups belong to no page or category that the form declares.
    ''' </summary>
    Partial Public NotInheritable Class SpreadsheetForm
        Inherits DevExpress.XtraEditors.XtraForm

        Friend WithEvents SpreadsheetControl1 As DevExpress.XtraSpreadsheet.SpreadsheetControl

        <System.Diagnostics.DebuggerStepThrough()>
        Private Sub InitializeComponent()
            Me._components = New System.ComponentModel.Container()
            Dim ribbon As New DevExpress.XtraBars.Ribbon.RibbonControl()
            Me.SpreadsheetControl1 = New DevExpress.XtraSpreadsheet.SpreadsheetControl()
            Me.TableToolsGroup = New DevExpress.XtraSpreadsheet.UI.TableToolsRibbonPageGroup()
            Me.TableStyleOptionsGroup = New DevExpress.XtraSpreadsheet.UI.TableStyleOptionsRibbonPageGroup()
            Me.TableStylesGroup = New DevExpress.XtraSpreadsheet.UI.TableStylesRibbonPageGroup()
            Me.PictureToolsCategory = New DevExpress.XtraSpreadsheet.UI.PictureToolsRibbonPageCategory()
            Me.PictureFormatPage = New DevExpress.XtraSpreadsheet.UI.PictureFormatRibbonPage()
            Me.PictureFormatArrangeGroup = New DevExpress.XtraSpreadsheet.UI.PictureFormatArrangeRibbonPageGroup()
            Me.DrawingToolsCategory = New DevExpress.XtraSpreadsheet.UI.DrawingToolsRibbonPageCategory()
            Me.DrawingFormatPage = New DevExpress.XtraSpreadsheet.UI.DrawingFormatRibbonPage()
            Me.DrawingFormatArrangeGroup = New DevExpress.XtraSpreadsheet.UI.DrawingFormatArrangeRibbonPageGroup()
            Me.FileMenuPage = New DevExpress.XtraSpreadsheet.UI.FileRibbonPage()
            Me.CommonGroup = New DevExpress.XtraSpreadsheet.UI.CommonRibbonPageGroup()
            Me.HomePage = New DevExpress.XtraSpreadsheet.UI.HomeRibbonPage()
            Me.ClipboardGroup = New DevExpress.XtraSpreadsheet.UI.ClipboardRibbonPageGroup()
            Me.FontGroup = New DevExpress.XtraSpreadsheet.UI.FontRibbonPageGroup()
            Me.AlignmentGroup = New DevExpress.XtraSpreadsheet.UI.AlignmentRibbonPageGroup()
            Me.NumberGroup = New DevExpress.XtraSpreadsheet.UI.NumberRibbonPageGroup()
            Me.StylesGroup = New DevExpress.XtraSpreadsheet.UI.StylesRibbonPageGroup()
            Me.CellsGroup = New DevExpress.XtraSpreadsheet.UI.CellsRibbonPageGroup()
            Me.EditingGroup = New DevExpress.XtraSpreadsheet.UI.EditingRibbonPageGroup()
            Me.InsertPage = New DevExpress.XtraSpreadsheet.UI.InsertRibbonPage()
            Me.TablesGroup = New DevExpress.XtraSpreadsheet.UI.TablesRibbonPageGroup()
            Me.IllustrationsGroup = New DevExpress.XtraSpreadsheet.UI.IllustrationsRibbonPageGroup()
            Me.ChartsGroup = New DevExpress.XtraSpreadsheet.UI.ChartsRibbonPageGroup()
            Me.LinksGroup = New DevExpress.XtraSpreadsheet.UI.LinksRibbonPageGroup()
            Me.SymbolsGroup = New DevExpress.XtraSpreadsheet.UI.SymbolsRibbonPageGroup()
            Me.PageLayoutPage = New DevExpress.XtraSpreadsheet.UI.PageLayoutRibbonPage()
            Me.PageSetupGroup = New DevExpress.XtraSpreadsheet.UI.PageSetupRibbonPageGroup()
            Me.PageSetupShowGroup = New DevExpress.XtraSpreadsheet.UI.PageSetupShowRibbonPageGroup()
            Me.PageSetupPrintGroup = New DevExpress.XtraSpreadsheet.UI.PageSetupPrintRibbonPageGroup()
            Me.ArrangeGroup = New DevExpress.XtraSpreadsheet.UI.ArrangeRibbonPageGroup()
            Me.FormulasPage = New DevExpress.XtraSpreadsheet.UI.FormulasRibbonPage()
            Me.FunctionLibraryGroup = New DevExpress.XtraSpreadsheet.UI.FunctionLibraryRibbonPageGroup()
            Me.FormulaDefinedNamesGroup = New DevExpress.XtraSpreadsheet.UI.FormulaDefinedNamesRibbonPageGroup()
            Me.FileMenuItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem()
            Me.SaveButton = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.OpenButton = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.EditMenuItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem()
            Me.CutButton = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CopyButton = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.PasteMenuItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem()
            Me.FinancialFunctionsItem = New DevExpress.XtraSpreadsheet.UI.FunctionsFinancialItem()
            Me.LogicalFunctionsItem = New DevExpress.XtraSpreadsheet.UI.FunctionsLogicalItem()
            Me.TextFunctionsItem = New DevExpress.XtraSpreadsheet.UI.FunctionsTextItem()
            Me.DateAndTimeFunctionsItem = New DevExpress.XtraSpreadsheet.UI.FunctionsDateAndTimeItem()
            Me.LookupFunctionsItem = New DevExpress.XtraSpreadsheet.UI.FunctionsLookupAndReferenceItem()
            Me.MathFunctionsItem = New DevExpress.XtraSpreadsheet.UI.FunctionsMathAndTrigonometryItem()
            Me.InsertMenuItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem()
            Me.StatisticalFunctionsItem = New DevExpress.XtraSpreadsheet.UI.FunctionsStatisticalItem()
            Me.EngineeringFunctionsItem = New DevExpress.XtraSpreadsheet.UI.FunctionsEngineeringItem()
            Me.InformationFunctionsItem = New DevExpress.XtraSpreadsheet.UI.FunctionsInformationItem()
            Me.CompatibilityFunctionsItem = New DevExpress.XtraSpreadsheet.UI.FunctionsCompatibilityItem()
            Me.WebFunctionsItem = New DevExpress.XtraSpreadsheet.UI.FunctionsWebItem()
            Me.PrintButton = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.SaveAsButton = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.DefinedNamesListItem = New DevExpress.XtraSpreadsheet.UI.DefinedNameListItem()
            Me.InsertFunctionButton = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.GridlinesCheckItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem()
            Me.ViewMenuItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem()
            Me.FormulaBarCheckItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem()
            Me.HeadersCheckItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem()
            Me.ZoomInButton = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.ZoomOutButton = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.FindButton = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.ReplaceButton = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.SortButton = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.FilterButton = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.FormulaAuditingGroup = New DevExpress.XtraSpreadsheet.UI.FormulaAuditingRibbonPageGroup()
            Me.FormulaCalculationGroup = New DevExpress.XtraSpreadsheet.UI.FormulaCalculationRibbonPageGroup()
            Me.DataPage = New DevExpress.XtraSpreadsheet.UI.DataRibbonPage()
            Me.SortAndFilterGroup = New DevExpress.XtraSpreadsheet.UI.SortAndFilterRibbonPageGroup()
            Me.ReviewPage = New DevExpress.XtraSpreadsheet.UI.ReviewRibbonPage()
            Me.ChangesGroup = New DevExpress.XtraSpreadsheet.UI.ChangesRibbonPageGroup()
            Me.ViewPage = New DevExpress.XtraSpreadsheet.UI.ViewRibbonPage()
            Me.ShowGroup = New DevExpress.XtraSpreadsheet.UI.ShowRibbonPageGroup()
            Me.ZoomGroup = New DevExpress.XtraSpreadsheet.UI.ZoomRibbonPageGroup()
            Me.WindowGroup = New DevExpress.XtraSpreadsheet.UI.WindowRibbonPageGroup()
            Me.FormulaBarControl = New DevExpress.XtraSpreadsheet.SpreadsheetFormulaBarControl()
            Me.NameBoxControl = New DevExpress.XtraSpreadsheet.SpreadsheetNameBoxControl()
            Me.SplitContainer = New DevExpress.XtraEditors.SplitContainerControl()
            Me.Splitter = New DevExpress.XtraEditors.SplitterControl()
            Me.BarController = New DevExpress.XtraSpreadsheet.UI.SpreadsheetBarController()
            Me.CommandBarButton113 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandBarButton114 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandBarButton115 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandBarButton116 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandBarButton117 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandButton01 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandCheck01 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem()
            Me.CommandButton02 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandMenu01 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem()
            Me.CommandButton03 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandButton04 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandButton05 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandButton06 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandButton07 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandMenu02 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem()
            Me.CommandButton08 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandButton09 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandButton10 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandButton11 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandMenu03 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem()
            Me.CommandButton12 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandButton13 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandButton14 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandButton15 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandButton16 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandButton17 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandMenu04 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem()
            Me.CommandButton18 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandButton19 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandMenu05 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem()
            Me.CommandButton20 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandButton21 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandButton22 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandButton23 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandButton24 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandButton25 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandButton26 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.CommandButton27 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
            Me.SuspendLayout()
            Me.NameBoxControl.Dock = DockStyle.Fill
            Me.FormulaBarControl.Dock = DockStyle.Fill
            Me.SplitContainer.Panel1.Controls.Add(Me.NameBoxControl)
            Me.SplitContainer.Panel2.Controls.Add(Me.FormulaBarControl)
            Me.SplitContainer.Dock = DockStyle.Top
            Me.SplitContainer.Height = 24
            Me.Splitter.Dock = DockStyle.Top
            Me.SpreadsheetControl1.Dock = DockStyle.Fill
            Me.Controls.Add(Me.SpreadsheetControl1)
            Me.Controls.Add(Me.Splitter)
            Me.Controls.Add(Me.SplitContainer)
            Me.Controls.Add(ribbon)
            ribbon.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.FileMenuItem, Me.SaveButton, Me.OpenButton, Me.EditMenuItem, _
            Me.CutButton, Me.CopyButton, Me.PasteMenuItem, Me.FinancialFunctionsItem, _
            Me.LogicalFunctionsItem, Me.TextFunctionsItem, Me.DateAndTimeFunctionsItem, Me.LookupFunctionsItem, _
            Me.MathFunctionsItem, Me.InsertMenuItem, Me.StatisticalFunctionsItem, Me.EngineeringFunctionsItem, _
            Me.InformationFunctionsItem, Me.CompatibilityFunctionsItem, Me.WebFunctionsItem, Me.PrintButton, _
            Me.SaveAsButton, Me.DefinedNamesListItem, Me.InsertFunctionButton, Me.GridlinesCheckItem, _
            Me.ViewMenuItem, Me.FormulaBarCheckItem, Me.HeadersCheckItem, Me.ZoomInButton, _
            Me.ZoomOutButton, Me.FindButton, Me.ReplaceButton, Me.SortButton, _
            Me.FilterButton, Me.CommandBarButton113, Me.CommandBarButton114, Me.CommandBarButton115, _
            Me.CommandBarButton116, Me.CommandBarButton117, Me.CommandButton01, Me.CommandCheck01, _
            Me.CommandButton02, Me.CommandMenu01, Me.CommandButton03, Me.CommandButton04, _
            Me.CommandButton05, Me.CommandButton06, Me.CommandButton07, Me.CommandMenu02, _
            Me.CommandButton08, Me.CommandButton09, Me.CommandButton10, Me.CommandButton11, _
            Me.CommandMenu03, Me.CommandButton12, Me.CommandButton13, Me.CommandButton14, _
            Me.CommandButton15, Me.CommandButton16, Me.CommandButton17, Me.CommandMenu04, _
            Me.CommandButton18, Me.CommandButton19, Me.CommandMenu05, Me.CommandButton20, _
            Me.CommandButton21, Me.CommandButton22, Me.CommandButton23, Me.CommandButton24, _
            Me.CommandButton25, Me.CommandButton26, Me.CommandButton27})
            ribbon.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.FileMenuPage, Me.HomePage, Me.InsertPage, Me.PageLayoutPage, _
            Me.FormulasPage, Me.DataPage, Me.ReviewPage, Me.ViewPage})
            Me.PictureToolsCategory.Pages.Add(Me.PictureFormatPage)
            Me.DrawingToolsCategory.Pages.Add(Me.DrawingFormatPage)
            Me.FileMenuPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonGroup})
            Me.HomePage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ClipboardGroup, Me.FontGroup, Me.AlignmentGroup, Me.NumberGroup, _
            Me.StylesGroup, Me.CellsGroup, Me.EditingGroup})
            Me.InsertPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.TablesGroup, Me.IllustrationsGroup, Me.ChartsGroup, Me.LinksGroup, _
            Me.SymbolsGroup})
            Me.PageLayoutPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.PageSetupGroup, Me.PageSetupShowGroup, Me.PageSetupPrintGroup, Me.ArrangeGroup})
            Me.FormulasPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FunctionLibraryGroup, Me.FormulaDefinedNamesGroup, Me.FormulaAuditingGroup, Me.FormulaCalculationGroup})
            Me.DataPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.SortAndFilterGroup})
            Me.ReviewPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ChangesGroup})
            Me.ViewPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ShowGroup, Me.ZoomGroup, Me.WindowGroup})
            Me.PictureFormatPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.PictureFormatArrangeGroup})
            Me.DrawingFormatPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.DrawingFormatArrangeGroup})
            Me.CommonGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.OpenButton, Me.SaveButton, Me.SaveAsButton, Me.PrintButton})
            Me.ClipboardGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.PasteMenuItem, Me.CutButton, Me.CopyButton})
            Me.EditingGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.FindButton, Me.ReplaceButton})
            Me.FunctionLibraryGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.InsertFunctionButton, Me.FinancialFunctionsItem, Me.LogicalFunctionsItem, Me.TextFunctionsItem, _
            Me.DateAndTimeFunctionsItem, Me.LookupFunctionsItem, Me.MathFunctionsItem, Me.StatisticalFunctionsItem, _
            Me.EngineeringFunctionsItem, Me.InformationFunctionsItem, Me.CompatibilityFunctionsItem, Me.WebFunctionsItem})
            Me.FormulaDefinedNamesGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.DefinedNamesListItem})
            Me.SortAndFilterGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.SortButton, Me.FilterButton})
            Me.ShowGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.GridlinesCheckItem, Me.FormulaBarCheckItem, Me.HeadersCheckItem})
            Me.ZoomGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.ZoomInButton, Me.ZoomOutButton})
            Me.ResumeLayout(False)
        End Sub
    End Class
End Namespace
