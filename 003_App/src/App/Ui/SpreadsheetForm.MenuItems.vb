' Declares the spreadsheet form's menu and command items as fields, with no logic of its own. Each
' field is Friend, so other code in the assembly can reach it. Each is also WithEvents, so methods
' of the class can bind to its events with Handles clauses, and assigning a new instance moves
' those bindings to it.
Imports DevExpress.XtraSpreadsheet.UI
Imports DevExpress.Office
Imports DevExpress.XtraSpellChecker
Imports DevExpress.XtraEditors

Namespace App.Ui
    Partial Public NotInheritable Class SpreadsheetForm
        Inherits XtraForm

        ''' <summary>
        ''' File, Edit, Paste, Insert and View are declared as sub items, which hold other items
        ''' rather than standing as a single button.
        ''' </summary>
        Friend WithEvents FileMenuItem As SpreadsheetCommandBarSubItem
        Friend WithEvents SaveButton As SpreadsheetCommandBarButtonItem
        Friend WithEvents OpenButton As SpreadsheetCommandBarButtonItem
        Friend WithEvents EditMenuItem As SpreadsheetCommandBarSubItem
        Friend WithEvents CutButton As SpreadsheetCommandBarButtonItem
        Friend WithEvents CopyButton As SpreadsheetCommandBarButtonItem
        Friend WithEvents PasteMenuItem As SpreadsheetCommandBarSubItem
        ''' <summary>
        ''' Each function category has its own item type instead of a shared button type, so the
        ''' declared type fixes the category.
        ''' </summary>
        Friend WithEvents FinancialFunctionsItem As FunctionsFinancialItem
        Friend WithEvents LogicalFunctionsItem As FunctionsLogicalItem
        Friend WithEvents TextFunctionsItem As FunctionsTextItem
        Friend WithEvents DateAndTimeFunctionsItem As FunctionsDateAndTimeItem
        Friend WithEvents LookupFunctionsItem As FunctionsLookupAndReferenceItem
        Friend WithEvents MathFunctionsItem As FunctionsMathAndTrigonometryItem
        Friend WithEvents InsertMenuItem As SpreadsheetCommandBarSubItem
        Friend WithEvents StatisticalFunctionsItem As FunctionsStatisticalItem
        Friend WithEvents EngineeringFunctionsItem As FunctionsEngineeringItem
        Friend WithEvents InformationFunctionsItem As FunctionsInformationItem
        Friend WithEvents CompatibilityFunctionsItem As FunctionsCompatibilityItem
        Friend WithEvents WebFunctionsItem As FunctionsWebItem
        Friend WithEvents PrintButton As SpreadsheetCommandBarButtonItem
        Friend WithEvents SaveAsButton As SpreadsheetCommandBarButtonItem
        Friend WithEvents DefinedNamesListItem As DefinedNameListItem
        Friend WithEvents InsertFunctionButton As SpreadsheetCommandBarButtonItem
        ''' <summary>
        ''' Gridlines, formula bar and headers are check items, which carry an on or off state,
        ''' unlike the button items around them.
        ''' </summary>
        Friend WithEvents GridlinesCheckItem As SpreadsheetCommandBarCheckItem
        Friend WithEvents ViewMenuItem As SpreadsheetCommandBarSubItem
        Friend WithEvents FormulaBarCheckItem As SpreadsheetCommandBarCheckItem
        Friend WithEvents HeadersCheckItem As SpreadsheetCommandBarCheckItem
        Friend WithEvents ZoomInButton As SpreadsheetCommandBarButtonItem
        Friend WithEvents ZoomOutButton As SpreadsheetCommandBarButtonItem
        Friend WithEvents FindButton As SpreadsheetCommandBarButtonItem
        Friend WithEvents ReplaceButton As SpreadsheetCommandBarButtonItem
        Friend WithEvents SortButton As SpreadsheetCommandBarButtonItem
        Friend WithEvents FilterButton As SpreadsheetCommandBarButtonItem
    End Class
End Namespace
