' Each class here stands for one spreadsheet member that the
' workbook helpers (WorkbookUtilities) call through it.
Namespace App.Ui

End Namespace
