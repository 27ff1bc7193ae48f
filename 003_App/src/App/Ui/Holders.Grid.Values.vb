' Each class here stands for one .NET or VB-runtime member that the grid dialog and the workbook helpers call
' through it: data rows, strings, conversions, dates and numbers.
Namespace App.Ui

End Namespace
