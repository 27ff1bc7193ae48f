' Each class here stands for one spreadsheet member that the
' workbook helpers (WorkbookUtilities) call through it.
Namespace App.Ui

    ''' <summary>IWorkbook.Worksheets.</summary>
    Friend NotInheritable Class InstanceHolder0563
        Public Shared Function Execute(workbook As DevExpress.Spreadsheet.IWorkbook) As DevExpress.Spreadsheet.WorksheetCollection
            Return workbook.Worksheets
        End Function
    End Class

    ''' <summary>IWorkbook.Range (cells of the active worksheet).</summary>
    Friend NotInheritable Class InstanceHolder147
        Public Shared Function Execute(workbook As DevExpress.Spreadsheet.IWorkbook) As DevExpress.Spreadsheet.IRangeProvider
            Return workbook.Range
        End Function
    End Class

    ''' <summary>WorksheetCollection.Count.</summary>
    Friend NotInheritable Class InstanceHolder017
        Public Shared Function Execute(sheets As DevExpress.Spreadsheet.WorksheetCollection) As Integer
            Return sheets.Count
        End Function
    End Class

    ''' <summary>WorksheetCollection.Item(index).</summary>
    Friend NotInheritable Class ProtectedInstanceHolder07
        Public Shared Function Execute(sheets As DevExpress.Spreadsheet.WorksheetCollection, index As Integer) As DevExpress.Spreadsheet.Worksheet
            Return sheets(index)
        End Function
    End Class

    ''' <summary>WorksheetCollection.Item(name).</summary>
    Friend NotInheritable Class InstanceHolder51
        Public Shared Function Execute(sheets As DevExpress.Spreadsheet.WorksheetCollection, name As String) As DevExpress.Spreadsheet.Worksheet
            Return sheets(name)
        End Function
    End Class

    ''' <summary>WorksheetCollection.Add(name).</summary>
    Friend NotInheritable Class InstanceHolder1302
        Public Shared Function Execute(sheets As DevExpress.Spreadsheet.WorksheetCollection, name As String) As DevExpress.Spreadsheet.Worksheet
            Return sheets.Add(name)
        End Function
    End Class

    ''' <summary>WorksheetCollection.ActiveWorksheet = sheet.</summary>
    Friend NotInheritable Class InstanceHolder153
        Public Shared Sub Execute(sheets As DevExpress.Spreadsheet.WorksheetCollection, sheet As DevExpress.Spreadsheet.Worksheet)
            sheets.ActiveWorksheet = sheet
        End Sub
    End Class

    ''' <summary>Worksheet.Name.</summary>
    Friend NotInheritable Class InstanceHolder0012
        Public Shared Function Execute(sheet As DevExpress.Spreadsheet.Worksheet) As String
            Return sheet.Name
        End Function
    End Class

    ''' <summary>Worksheet.Range.</summary>
    Friend NotInheritable Class StaticHolder038
        Public Shared Function Execute(sheet As DevExpress.Spreadsheet.Worksheet) As DevExpress.Spreadsheet.IRangeProvider
            Return sheet.Range
        End Function
    End Class

    ''' <summary>IRangeProvider.Item(reference).</summary>
    Friend NotInheritable Class ValueHolder137
        Public Shared Function Execute(cells As DevExpress.Spreadsheet.IRangeProvider, reference As String) As DevExpress.Spreadsheet.CellRange
            Return cells(reference)
        End Function
    End Class

    ''' <summary>CellRange.Value = value.</summary>
    Friend NotInheritable Class ValueHolder122
        Public Shared Sub Execute(range As DevExpress.Spreadsheet.CellRange, value As Object)
            range.Value = value
        End Sub
    End Class

    ''' <summary>CellRange.Formula = formula.</summary>
    Friend NotInheritable Class StaticHolder018
        Public Shared Sub Execute(range As DevExpress.Spreadsheet.CellRange, formula As String)
            range.Formula = formula
        End Sub
    End Class

    ''' <summary>CellRange.DisplayText.</summary>
    Friend NotInheritable Class ProtectedInstanceHolder27
        Public Shared Function Execute(range As DevExpress.Spreadsheet.CellRange) As String
            Return range.DisplayText
        End Function
    End Class

    ''' <summary>Worksheet.Rows.</summary>
    Friend NotInheritable Class ValueHolder048
        Public Shared Function Execute(sheet As DevExpress.Spreadsheet.Worksheet) As DevExpress.Spreadsheet.RowCollection
            Return sheet.Rows
        End Function
    End Class

    ''' <summary>RowCollection.Insert(index, count).</summary>
    Friend NotInheritable Class SingletonHolder053
        Public Shared Sub Execute(rows As DevExpress.Spreadsheet.RowCollection, index As Integer, count As Integer)
            rows.Insert(index, count)
        End Sub
    End Class

    ''' <summary>RowCollection.Item(heading).</summary>
    Friend NotInheritable Class InstanceHolder065
        Public Shared Function Execute(rows As DevExpress.Spreadsheet.RowCollection, heading As String) As DevExpress.Spreadsheet.Row
            Return rows(heading)
        End Function
    End Class

    ''' <summary>RowCollection.Item(index).</summary>
    Friend NotInheritable Class InstanceHolder0432
        Public Shared Function Execute(rows As DevExpress.Spreadsheet.RowCollection, index As Integer) As DevExpress.Spreadsheet.Row
            Return rows(index)
        End Function
    End Class

    ''' <summary>Row.Font.</summary>
    Friend NotInheritable Class InstanceHolder1223
        Public Shared Function Execute(row As DevExpress.Spreadsheet.Row) As DevExpress.Spreadsheet.SpreadsheetFont
            Return row.Font
        End Function
    End Class

    ''' <summary>SpreadsheetFont.Bold = value.</summary>
    Friend NotInheritable Class StaticHolder008
        Public Shared Sub Execute(font As DevExpress.Spreadsheet.SpreadsheetFont, value As Boolean)
            font.Bold = value
        End Sub
    End Class

    ''' <summary>CellRange.CopyFrom(source, pasteOptions).</summary>
    Friend NotInheritable Class InstanceHolder124
        Public Shared Sub Execute(target As DevExpress.Spreadsheet.CellRange, source As DevExpress.Spreadsheet.CellRange, pasteOptions As DevExpress.Spreadsheet.PasteSpecial)
            target.CopyFrom(source, pasteOptions)
        End Sub
    End Class

    ''' <summary>Worksheet.Columns.</summary>
    Friend NotInheritable Class InstanceHolder1352
        Public Shared Function Execute(sheet As DevExpress.Spreadsheet.Worksheet) As DevExpress.Spreadsheet.ColumnCollection
            Return sheet.Columns
        End Function
    End Class

    ''' <summary>ColumnCollection.Item(heading).</summary>
    Friend NotInheritable Class StaticHolder151
        Public Shared Function Execute(columns As DevExpress.Spreadsheet.ColumnCollection, heading As String) As DevExpress.Spreadsheet.Column
            Return columns(heading)
        End Function
    End Class

    ''' <summary>Column.AutoFit.</summary>
    Friend NotInheritable Class InstanceHolder0692
        Public Shared Sub Execute(column As DevExpress.Spreadsheet.Column)
            column.AutoFit()
        End Sub
    End Class

End Namespace
