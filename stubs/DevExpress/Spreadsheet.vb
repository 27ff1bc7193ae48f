' Stand-in for DevExpress: the spreadsheet (DevExpress.Spreadsheet, DevExpress.XtraSpreadsheet and its UI
' namespace). DevExpress is not served anywhere reachable. A workbook holds worksheets of cells in memory;
' reading and writing xls/xlsx is handed to NPOI, csv is read and written here. The control shows the active
' sheet through a DataGridView. Formulas are kept as text (no calculation); custom functions are kept in the
' workbook's list. Ribbon pages, groups and command items are plain components that keep what is set on them.
Imports System.IO
Imports System.Text.RegularExpressions
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports SS = NPOI.SS.UserModel

Namespace DevExpress.Spreadsheet

    Public Enum DocumentFormat
        Xlsx
        Xls
        Csv
    End Enum

    <Flags> Public Enum PasteSpecial
        Values = 1
        Formulas = 2
        Formats = 4
        All = 7
    End Enum

    Public Interface IWorkbook
        ReadOnly Property Worksheets As WorksheetCollection
        ''' <summary>Cells of the active worksheet by reference.</summary>
        ReadOnly Property Range As IRangeProvider
        ReadOnly Property CustomFunctions As CustomFunctionCollection
    End Interface

    ''' <summary>The custom functions registered with a workbook.</summary>
    Public Class CustomFunctionCollection : Inherits System.Collections.ObjectModel.Collection(Of Functions.ICustomFunction) : End Class

    Public Interface IRangeProvider
        Default ReadOnly Property Item(reference As String) As CellRange
    End Interface

    ''' <summary>The workbook of a SpreadsheetControl; it starts with one empty sheet.</summary>
    Public Class Workbook
        Implements IWorkbook

        Public Sub New()
            Worksheets = New WorksheetCollection(Me)
            Worksheets.Add("Sheet1")
        End Sub

        Public ReadOnly Property Worksheets As WorksheetCollection Implements IWorkbook.Worksheets

        Public ReadOnly Property Range As IRangeProvider Implements IWorkbook.Range
            Get
                Return Worksheets.ActiveWorksheet
            End Get
        End Property

        ''' <summary>True once a cell changed after the last load or save.</summary>
        Public Property Modified As Boolean

        Public ReadOnly Property CustomFunctions As New CustomFunctionCollection() Implements IWorkbook.CustomFunctions

        Public Sub Load(stream As Stream, format As DocumentFormat)
            Worksheets.Clear()
            If format = DocumentFormat.Csv Then
                Dim sheet = Worksheets.Add("Sheet1")
                Dim reader As New StreamReader(stream)
                Dim row As Integer = 0
                Do While reader.Peek() >= 0
                    Dim fields = ReadCsvRecord(reader)
                    For col As Integer = 0 To fields.Count - 1
                        Dim number As Double
                        If Double.TryParse(fields(col), System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.InvariantCulture, number) Then
                            sheet.SetValue(row, col, number)
                        ElseIf fields(col) <> "" Then
                            sheet.SetValue(row, col, fields(col))
                        End If
                    Next
                    row += 1
                Loop
            Else
                Dim book = SS.WorkbookFactory.Create(stream)
                For i As Integer = 0 To book.NumberOfSheets - 1
                    Dim source = book.GetSheetAt(i)
                    Dim sheet = Worksheets.Add(source.SheetName)
                    For Each row As SS.IRow In source
                        For Each cell In row.Cells
                            Dim type = cell.CellType
                            If type = SS.CellType.Formula Then type = cell.CachedFormulaResultType
                            Dim value As Object = Nothing
                            Select Case type
                                Case SS.CellType.Numeric
                                    value = If(SS.DateUtil.IsCellDateFormatted(cell), CObj(SS.DateUtil.GetJavaDate(cell.NumericCellValue)), cell.NumericCellValue)
                                Case SS.CellType.String
                                    value = cell.StringCellValue
                                Case SS.CellType.Boolean
                                    value = cell.BooleanCellValue
                            End Select
                            If value IsNot Nothing Then sheet.SetValue(cell.RowIndex, cell.ColumnIndex, value)
                            If cell.CellType = SS.CellType.Formula Then sheet.SetFormula(cell.RowIndex, cell.ColumnIndex, "=" & cell.CellFormula)
                        Next
                    Next
                Next
            End If
            If Worksheets.Count = 0 Then Worksheets.Add("Sheet1")
            Modified = False
        End Sub

        ''' <summary>Reads one csv record; a quoted field may hold commas, doubled quotes and line breaks.</summary>
        Private Shared Function ReadCsvRecord(reader As TextReader) As List(Of String)
            Dim fields As New List(Of String)
            Dim field As New System.Text.StringBuilder()
            Dim quoted As Boolean = False
            Do
                Dim c As Integer = reader.Read()
                If c < 0 OrElse (Not quoted AndAlso (c = 10 OrElse c = 13)) Then
                    If c = 13 AndAlso reader.Peek() = 10 Then reader.Read()
                    fields.Add(field.ToString())
                    Return fields
                End If
                If c = AscW(""""c) Then
                    If quoted AndAlso reader.Peek() = AscW(""""c) Then
                        field.Append(ChrW(reader.Read()))
                    Else
                        quoted = Not quoted
                    End If
                ElseIf c = AscW(","c) AndAlso Not quoted Then
                    fields.Add(field.ToString())
                    field.Clear()
                Else
                    field.Append(ChrW(c))
                End If
            Loop
        End Function

        ''' <summary>Writes every sheet (csv: the active one) in the given format.</summary>
        Public Sub Save(stream As Stream, format As DocumentFormat)
            If format = DocumentFormat.Csv Then
                Dim sheet = Worksheets.ActiveWorksheet
                Dim size = sheet.UsedSize
                Dim writer As New StreamWriter(stream)
                For row As Integer = 0 To size.Height - 1
                    Dim fields As New List(Of String)
                    For col As Integer = 0 To size.Width - 1
                        Dim text = Convert.ToString(sheet.GetValue(row, col), System.Globalization.CultureInfo.InvariantCulture)
                        If text.IndexOfAny({","c, """"c, ChrW(10), ChrW(13)}) >= 0 Then text = """" & text.Replace("""", """""") & """"
                        fields.Add(text)
                    Next
                    writer.WriteLine(String.Join(",", fields))
                Next
                writer.Flush()
            Else
                Dim book As SS.IWorkbook = If(format = DocumentFormat.Xls, CType(New NPOI.HSSF.UserModel.HSSFWorkbook(), SS.IWorkbook), New NPOI.XSSF.UserModel.XSSFWorkbook())
                Dim dateStyle = book.CreateCellStyle()
                dateStyle.DataFormat = book.CreateDataFormat().GetFormat("yyyy-mm-dd hh:mm:ss")
                For i As Integer = 0 To Worksheets.Count - 1
                    Dim sheet = Worksheets(i)
                    Dim target = book.CreateSheet(sheet.Name)
                    For Each p In sheet.Cells
                        Dim row = If(target.GetRow(p.Y), target.CreateRow(p.Y))
                        Dim cell = row.CreateCell(p.X)
                        Dim value = sheet.GetValue(p.Y, p.X)
                        Dim formula = sheet.GetFormula(p.Y, p.X)
                        If formula <> "" Then
                            cell.SetCellFormula(formula.TrimStart("="c))
                        ElseIf TypeOf value Is Date Then
                            cell.SetCellValue(CDate(value))
                            cell.CellStyle = dateStyle
                        ElseIf TypeOf value Is Boolean Then
                            cell.SetCellValue(CBool(value))
                        ElseIf value IsNot Nothing AndAlso IsNumeric(value) AndAlso Not TypeOf value Is String Then
                            cell.SetCellValue(CDbl(value))
                        Else
                            cell.SetCellValue(Convert.ToString(value))
                        End If
                    Next
                Next
                book.Write(stream, True)
            End If
            Modified = False
        End Sub
    End Class

    Public Class WorksheetCollection
        Private ReadOnly _book As Workbook
        Private ReadOnly _sheets As New List(Of Worksheet)
        Private _active As Worksheet

        Friend Sub New(book As Workbook)
            _book = book
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _sheets.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As Worksheet
            Get
                Return _sheets(index)
            End Get
        End Property

        ''' <summary>The sheet of this name (any case), or Nothing.</summary>
        Default Public ReadOnly Property Item(name As String) As Worksheet
            Get
                Return _sheets.Find(Function(s) String.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property

        Public Function Add(name As String) As Worksheet
            Dim sheet As New Worksheet(_book, name)
            _sheets.Add(sheet)
            Return sheet
        End Function

        Public Property ActiveWorksheet As Worksheet
            Get
                If _active Is Nothing OrElse Not _sheets.Contains(_active) Then Return If(_sheets.Count = 0, Nothing, _sheets(0))
                Return _active
            End Get
            Set(value As Worksheet)
                _active = value
            End Set
        End Property

        Friend Sub Clear()
            _sheets.Clear()
            _active = Nothing
        End Sub
    End Class

    ''' <summary>A sheet of cells keyed by (column, row), both 0-based.</summary>
    Public Class Worksheet
        Implements IRangeProvider

        Private ReadOnly _book As Workbook
        Private ReadOnly _values As New Dictionary(Of Point, Object)
        Private ReadOnly _formulas As New Dictionary(Of Point, String)
        Private ReadOnly _rowFonts As New Dictionary(Of Integer, SpreadsheetFont)

        Friend Sub New(book As Workbook, name As String)
            _book = book
            Me.Name = name
            Rows = New RowCollection(Me)
            Columns = New ColumnCollection(Me)
        End Sub

        Public Property Name As String
        Public ReadOnly Property Rows As RowCollection
        Public ReadOnly Property Columns As ColumnCollection

        Public ReadOnly Property Range As IRangeProvider
            Get
                Return Me
            End Get
        End Property

        Default Public ReadOnly Property Item(reference As String) As CellRange Implements IRangeProvider.Item
            Get
                Dim r = CellRange.Parse(reference)
                Return New CellRange(Me, r.Top, r.Left, r.Bottom, r.Right)
            End Get
        End Property

        ''' <summary>Every cell that holds a value or a formula.</summary>
        Friend ReadOnly Property Cells As List(Of Point)
            Get
                Dim keys As New List(Of Point)(_values.Keys)
                For Each p In _formulas.Keys
                    If Not _values.ContainsKey(p) Then keys.Add(p)
                Next
                Return keys
            End Get
        End Property

        ''' <summary>Columns (Width) and rows (Height) up to the last cell in use.</summary>
        Friend ReadOnly Property UsedSize As Size
            Get
                Dim size As New Size(0, 0)
                For Each p In Cells
                    size = New Size(Math.Max(size.Width, p.X + 1), Math.Max(size.Height, p.Y + 1))
                Next
                Return size
            End Get
        End Property

        Friend Function GetValue(row As Integer, col As Integer) As Object
            Dim value As Object = Nothing
            _values.TryGetValue(New Point(col, row), value)
            Return value
        End Function

        Friend Function GetFormula(row As Integer, col As Integer) As String
            Dim formula As String = Nothing
            _formulas.TryGetValue(New Point(col, row), formula)
            Return If(formula, "")
        End Function

        ''' <summary>A value replaces the cell's formula; Nothing empties the cell.</summary>
        Friend Sub SetValue(row As Integer, col As Integer, value As Object)
            Dim p As New Point(col, row)
            _formulas.Remove(p)
            If value Is Nothing OrElse TypeOf value Is DBNull Then _values.Remove(p) Else _values(p) = value
            _book.Modified = True
        End Sub

        Friend Sub SetFormula(row As Integer, col As Integer, formula As String)
            Dim p As New Point(col, row)
            If String.IsNullOrEmpty(formula) Then _formulas.Remove(p) Else _formulas(p) = formula
            _book.Modified = True
        End Sub

        Friend Function RowFont(row As Integer) As SpreadsheetFont
            If Not _rowFonts.ContainsKey(row) Then _rowFonts(row) = New SpreadsheetFont()
            Return _rowFonts(row)
        End Function

        ''' <summary>Moves the rows from index on down by count.</summary>
        Friend Sub ShiftRows(index As Integer, count As Integer)
            For Each store In New System.Collections.IDictionary() {_values, _formulas}
                Dim moved As New List(Of System.Collections.DictionaryEntry)
                For Each entry As System.Collections.DictionaryEntry In store
                    If CType(entry.Key, Point).Y >= index Then moved.Add(entry)
                Next
                For Each entry In moved
                    store.Remove(entry.Key)
                Next
                For Each entry In moved
                    Dim p = CType(entry.Key, Point)
                    store(New Point(p.X, p.Y + count)) = entry.Value
                Next
            Next
            _book.Modified = True
        End Sub
    End Class

    ''' <summary>A rectangle of cells, rows Top..Bottom and columns Left..Right (0-based).</summary>
    Public Class CellRange
        Friend Const LastRow As Integer = 1048575
        Friend Const LastColumn As Integer = 16383
        Friend ReadOnly Sheet As Worksheet
        Friend ReadOnly Top, Left, Bottom, Right As Integer

        Friend Sub New(sheet As Worksheet, top As Integer, left As Integer, bottom As Integer, right As Integer)
            Me.Sheet = sheet
            Me.Top = top
            Me.Left = left
            Me.Bottom = bottom
            Me.Right = right
        End Sub

        ''' <summary>The value of the top-left cell; setting it fills every cell of the range.</summary>
        Public Property Value As Object
            Get
                Return Sheet.GetValue(Top, Left)
            End Get
            Set(v As Object)
                For row As Integer = Top To Bottom
                    For col As Integer = Left To Right
                        Sheet.SetValue(row, col, v)
                    Next
                Next
            End Set
        End Property

        Public Property Formula As String
            Get
                Return Sheet.GetFormula(Top, Left)
            End Get
            Set(v As String)
                For row As Integer = Top To Bottom
                    For col As Integer = Left To Right
                        Sheet.SetFormula(row, col, v)
                    Next
                Next
            End Set
        End Property

        Public ReadOnly Property DisplayText As String
            Get
                Return Convert.ToString(Value)
            End Get
        End Property

        ''' <summary>Copies the source's cells to the same places relative to this range's top-left cell.</summary>
        Public Sub CopyFrom(source As CellRange, options As PasteSpecial)
            For Each p In source.Sheet.Cells
                If p.Y < source.Top OrElse p.Y > source.Bottom OrElse p.X < source.Left OrElse p.X > source.Right Then Continue For
                Dim row = p.Y - source.Top + Top, col = p.X - source.Left + Left
                If (options And PasteSpecial.Values) <> 0 Then Sheet.SetValue(row, col, source.Sheet.GetValue(p.Y, p.X))
                If (options And PasteSpecial.Formulas) <> 0 AndAlso source.Sheet.GetFormula(p.Y, p.X) <> "" Then Sheet.SetFormula(row, col, source.Sheet.GetFormula(p.Y, p.X))
            Next
        End Sub

        ''' <summary>Parses "A1", "A1:C3", "5", "5:7", "B" or "B:D" ($ allowed) into a rectangle.</summary>
        Friend Shared Function Parse(reference As String) As Rectangle
            Dim parts = If(reference, "").Replace("$", "").ToUpperInvariant().Split(":"c)
            Dim corners As New List(Of Point)
            For Each part In parts
                Dim m = Regex.Match(part.Trim(), "^([A-Z]*)([0-9]*)$")
                If Not m.Success OrElse part.Trim() = "" OrElse parts.Length > 2 Then Throw New ArgumentException("Invalid cell reference: " & reference)
                Dim col As Integer = 0
                For Each ch In m.Groups(1).Value
                    col = col * 26 + AscW(ch) - 64
                Next
                corners.Add(New Point(col - 1, If(m.Groups(2).Value = "", 0, CInt(m.Groups(2).Value)) - 1))
            Next
            Dim a = corners(0), b = corners(corners.Count - 1)
            Dim top = a.Y, bottom = b.Y, left = a.X, right = b.X
            If top < 0 Then top = 0 : bottom = LastRow
            If left < 0 Then left = 0 : right = LastColumn
            Return Rectangle.FromLTRB(left, top, right, bottom)
        End Function

        ''' <summary>The column heading of a 0-based index: A, B, ..., Z, AA, ...</summary>
        Friend Shared Function ColumnName(index As Integer) As String
            Dim name = ""
            index += 1
            Do While index > 0
                name = ChrW(65 + (index - 1) Mod 26) & name
                index = (index - 1) \ 26
            Loop
            Return name
        End Function
    End Class

    Public Class SpreadsheetFont
        Public Property Bold As Boolean
    End Class

    Public Class Row
        Inherits CellRange
        Friend Sub New(sheet As Worksheet, top As Integer, bottom As Integer)
            MyBase.New(sheet, top, 0, bottom, LastColumn)
        End Sub
        ''' <summary>The font of the row, kept by the sheet.</summary>
        Public ReadOnly Property Font As SpreadsheetFont
            Get
                Return Sheet.RowFont(Top)
            End Get
        End Property
    End Class

    Public Class Column
        Inherits CellRange
        Friend Sub New(sheet As Worksheet, left As Integer, right As Integer)
            MyBase.New(sheet, 0, left, LastRow, right)
        End Sub
        ''' <summary>The stand-in keeps no column widths.</summary>
        Public Sub AutoFit()
        End Sub
    End Class

    Public Class RowCollection
        Private ReadOnly _sheet As Worksheet
        Friend Sub New(sheet As Worksheet)
            _sheet = sheet
        End Sub
        Default Public ReadOnly Property Item(index As Integer) As Row
            Get
                Return New Row(_sheet, index, index)
            End Get
        End Property
        ''' <summary>The row (or rows) of a heading such as "5" or "5:7".</summary>
        Default Public ReadOnly Property Item(heading As String) As Row
            Get
                Dim r = CellRange.Parse(heading)
                Return New Row(_sheet, r.Top, r.Bottom)
            End Get
        End Property
        Public Sub Insert(index As Integer, count As Integer)
            _sheet.ShiftRows(index, count)
        End Sub
    End Class

    Public Class ColumnCollection
        Private ReadOnly _sheet As Worksheet
        Friend Sub New(sheet As Worksheet)
            _sheet = sheet
        End Sub
        ''' <summary>The column (or columns) of a heading such as "B" or "B:D".</summary>
        Default Public ReadOnly Property Item(heading As String) As Column
            Get
                Dim r = CellRange.Parse(heading)
                Return New Column(_sheet, r.Left, r.Right)
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.Spreadsheet.Functions

    Public Enum ParameterType
        Value
        Reference
        Array
        Any
    End Enum

    <Flags> Public Enum ParameterAttributes
        Required = 0
        [Optional] = 1
        OptionalUnlimited = 2
    End Enum

    Public Class ParameterInfo
        Public Sub New(type As ParameterType, attributes As ParameterAttributes)
            Me.Type = type
            Me.Attributes = attributes
        End Sub
        Public ReadOnly Property Type As ParameterType
        Public ReadOnly Property Attributes As ParameterAttributes
    End Class

    ''' <summary>A function argument or result: a number or a text.</summary>
    Public Class ParameterValue
        Private ReadOnly _value As Object
        Public Sub New(value As Object)
            _value = value
        End Sub
        Public ReadOnly Property IsNumeric As Boolean
            Get
                Return TypeOf _value Is Double
            End Get
        End Property
        Public ReadOnly Property NumericValue As Double
            Get
                Return If(IsNumeric, CDbl(_value), 0)
            End Get
        End Property
        Public Shared Widening Operator CType(value As String) As ParameterValue
            Return New ParameterValue(value)
        End Operator
    End Class

    Public Class EvaluationContext
    End Class

    Public Interface IFunction
        ReadOnly Property Name As String
        ReadOnly Property Parameters As ParameterInfo()
        ReadOnly Property ReturnType As ParameterType
        ReadOnly Property Volatile As Boolean
        Function Evaluate(parameters As IList(Of ParameterValue), context As EvaluationContext) As ParameterValue
        Function GetName(culture As System.Globalization.CultureInfo) As String
    End Interface

    Public Interface ICustomFunction
        Inherits IFunction
    End Interface

End Namespace

Namespace DevExpress.XtraSpreadsheet

    ''' <summary>
    ''' Shows the active sheet of its workbook in a DataGridView in virtual mode: cells are read from the sheet
    ''' when drawn and what the user types is written back to it.
    ''' </summary>
    Public Class SpreadsheetControl
        Inherits DataGridView
        Private ReadOnly _book As New DevExpress.Spreadsheet.Workbook()

        ''' <summary>Raised with an exception the control's own work met; unless Handled, the grid's default follows.</summary>
        Public Event UnhandledException As EventHandler(Of SpreadsheetUnhandledExceptionEventArgs)

        Protected Overrides Sub OnDataError(displayErrorDialogIfNoHandler As Boolean, e As DataGridViewDataErrorEventArgs)
            Dim args As New SpreadsheetUnhandledExceptionEventArgs(e.Exception)
            RaiseEvent UnhandledException(Me, args)
            If Not args.Handled Then MyBase.OnDataError(displayErrorDialogIfNoHandler, e)
        End Sub

        Public Sub New()
            VirtualMode = True
            AllowUserToAddRows = False
            ShowSheet()
        End Sub

        Public ReadOnly Property Document As DevExpress.Spreadsheet.IWorkbook
            Get
                Return _book
            End Get
        End Property

        Public ReadOnly Property Modified As Boolean
            Get
                Return _book.Modified
            End Get
        End Property

        Public Function LoadDocument(stream As Stream, format As DevExpress.Spreadsheet.DocumentFormat) As Boolean
            _book.Load(stream, format)
            ShowSheet()
            Return True
        End Function

        Public Sub SaveDocument(fileName As String, format As DevExpress.Spreadsheet.DocumentFormat)
            Using stream As New FileStream(fileName, FileMode.Create)
                _book.Save(stream, format)
            End Using
        End Sub

        Private ReadOnly Property Sheet As DevExpress.Spreadsheet.Worksheet
            Get
                Return _book.Worksheets.ActiveWorksheet
            End Get
        End Property

        Private Sub ShowSheet()
            Dim size = Sheet.UsedSize
            ColumnCount = Math.Max(size.Width + 1, 26)
            RowCount = Math.Max(size.Height + 1, 100)
            For i As Integer = 0 To ColumnCount - 1
                Columns(i).HeaderText = DevExpress.Spreadsheet.CellRange.ColumnName(i)
            Next
            For i As Integer = 0 To RowCount - 1
                Rows(i).HeaderCell.Value = CStr(i + 1)
            Next
            Invalidate()
        End Sub

        Protected Overrides Sub OnCellValueNeeded(e As DataGridViewCellValueEventArgs)
            e.Value = Sheet.GetValue(e.RowIndex, e.ColumnIndex)
            MyBase.OnCellValueNeeded(e)
        End Sub

        ''' <summary>Typed text that reads as a number is kept as a number.</summary>
        Protected Overrides Sub OnCellValuePushed(e As DataGridViewCellValueEventArgs)
            Dim number As Double
            Dim text = Convert.ToString(e.Value)
            Sheet.SetValue(e.RowIndex, e.ColumnIndex, If(Double.TryParse(text, number), CObj(number), If(text = "", Nothing, text)))
            MyBase.OnCellValuePushed(e)
        End Sub
    End Class

    Public Class SpreadsheetUnhandledExceptionEventArgs
        Inherits EventArgs
        Public Sub New(exception As Exception)
            Me.Exception = exception
        End Sub
        Public ReadOnly Property Exception As Exception
        Public Property Handled As Boolean
    End Class

    Public Class SpreadsheetFormulaBarControl : Inherits Control : End Class
    Public Class SpreadsheetNameBoxControl : Inherits Control : End Class

End Namespace

Namespace DevExpress.XtraSpreadsheet.UI

    Public Class SpreadsheetBarController : Inherits Component : End Class
    Public Class SpreadsheetCommandBarButtonItem : Inherits BarButtonItem : End Class
    Public Class SpreadsheetCommandBarCheckItem : Inherits BarButtonItem : End Class
    Public Class SpreadsheetCommandBarSubItem : Inherits BarButtonItem : End Class
    Public Class DefinedNameListItem : Inherits BarButtonItem : End Class
    Public Class FunctionsFinancialItem : Inherits SpreadsheetCommandBarSubItem : End Class
    Public Class FunctionsLogicalItem : Inherits SpreadsheetCommandBarSubItem : End Class
    Public Class FunctionsTextItem : Inherits SpreadsheetCommandBarSubItem : End Class
    Public Class FunctionsDateAndTimeItem : Inherits SpreadsheetCommandBarSubItem : End Class
    Public Class FunctionsLookupAndReferenceItem : Inherits SpreadsheetCommandBarSubItem : End Class
    Public Class FunctionsMathAndTrigonometryItem : Inherits SpreadsheetCommandBarSubItem : End Class
    Public Class FunctionsStatisticalItem : Inherits SpreadsheetCommandBarSubItem : End Class
    Public Class FunctionsEngineeringItem : Inherits SpreadsheetCommandBarSubItem : End Class
    Public Class FunctionsInformationItem : Inherits SpreadsheetCommandBarSubItem : End Class
    Public Class FunctionsCompatibilityItem : Inherits SpreadsheetCommandBarSubItem : End Class
    Public Class FunctionsWebItem : Inherits SpreadsheetCommandBarSubItem : End Class

    Public Class PictureToolsRibbonPageCategory : Inherits RibbonPageCategory : End Class
    Public Class DrawingToolsRibbonPageCategory : Inherits RibbonPageCategory : End Class

    Public Class FileRibbonPage : Inherits RibbonPage : End Class
    Public Class HomeRibbonPage : Inherits RibbonPage : End Class
    Public Class InsertRibbonPage : Inherits RibbonPage : End Class
    Public Class PageLayoutRibbonPage : Inherits RibbonPage : End Class
    Public Class FormulasRibbonPage : Inherits RibbonPage : End Class
    Public Class DataRibbonPage : Inherits RibbonPage : End Class
    Public Class ReviewRibbonPage : Inherits RibbonPage : End Class
    Public Class ViewRibbonPage : Inherits RibbonPage : End Class
    Public Class PictureFormatRibbonPage : Inherits RibbonPage : End Class
    Public Class DrawingFormatRibbonPage : Inherits RibbonPage : End Class

    Public Class CommonRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class ClipboardRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class FontRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class AlignmentRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class NumberRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class StylesRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class CellsRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class EditingRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class TablesRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class IllustrationsRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class ChartsRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class LinksRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class SymbolsRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class PageSetupRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class PageSetupShowRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class PageSetupPrintRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class ArrangeRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class FunctionLibraryRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class FormulaDefinedNamesRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class FormulaAuditingRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class FormulaCalculationRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class SortAndFilterRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class ChangesRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class ShowRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class ZoomRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class WindowRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class TableToolsRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class TableStyleOptionsRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class TableStylesRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class PictureFormatArrangeRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class DrawingFormatArrangeRibbonPageGroup : Inherits RibbonPageGroup : End Class

End Namespace
