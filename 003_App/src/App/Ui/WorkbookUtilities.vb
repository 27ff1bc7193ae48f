' Holds process-wide Shared fields and Shared helpers that compute a rate-like Single from a
' database row and a date, and that fill DevExpress spreadsheet worksheets. ComputeAccrual reads
' rate, dayIndex and startDate from the row found for a code, lets its optional arguments override
' two of them, and gets a base figure from ComputeRateForPeriod. It then picks a result by finding
' the date window that contains targetDate. BuildReportSheet and PrepareSheet both write into the
' sheet named by StringResources 46160, so a cell they share keeps whichever value is written
' last. Every literal text and number comes from StringResources.GetString or ResourceLookup, so
' the behaviour follows those tables.
Imports DevExpress.Spreadsheet

Namespace App.Ui
''' <summary>
''' Sealed, with only Shared members, so callers use it without an instance and never construct it.
''' </summary>
Public NotInheritable Class WorkbookUtilities
    ''====================================================================
    ''[Fields]
    ''====================================================================
    Public Shared CellCount As Integer
    ''' <summary>
    ''' Being Shared, each field holds one value for the whole application domain. Any write is seen
    ''' by every caller, and each string starts as Nothing until something assigns it.
    ''' </summary>
    Public Shared HeaderText As String
    Public Shared FooterText As String
    Public Shared SheetName As String
    Public Shared FilePath As String
    Public Shared CurrencyFormat As String
    Public Shared DateFormat As String
    Public Shared ErrorMessage As String
    ''' <summary>
    ''' A DateTime field defaults to DateTime.MinValue, not to today, until it is assigned.
    ''' </summary>
    Public Shared BaseDate As DateTime
    ''====================================================================
    ''[Methods]
    ''====================================================================
    Public Shared Function ComputeAccrual(code As String, targetDate As DateTime, Optional defaultRate As Single = 0, Optional dayValue As Single = 0) As Single
        ' Starts at 0 and is returned as is when neither the DateDiff test nor any date window
        ' below matches.
        Dim result As Single
        ' Stays 0 when code is blank, when the row's rate cell is empty, and when defaultRate is
        ' not above the threshold.
        Dim rate As Single
        Dim table As DataTable
        ' Defaults to 0, so a blank code with no dayValue override sends dayIndex 0 into
        ' ComputeRateForPeriod.
        Dim dayIndex As Integer
        Dim periodRate As Single
        Dim startDate As DateTime
        Dim periodIndex As Integer
        Dim day_begin As DateTime = Now
        ' Today's date at midnight is the fallback start when code is blank or the row's date cell
        ' is empty.
        startDate = day_begin.Date
        ' Trim of Nothing yields "", so a Nothing code is treated like an empty one. CompareString
        ' returns -1, 0 or 1, and its third argument, when True, makes the comparison
        ' case-insensitive.
        If CompilerServices.Operators.CompareString(Trim(code), "", ResourceLookup.GetInt32(8856) <> 0) <> ResourceLookup.GetInt32(8860) Then
            ' The trimmed test above does not change code, so code goes untrimmed between the two
            ' resource strings that form the query text. The connection text is
            ' Program.ConnectionString followed directly by Program.DataPath.
            table = Database.LoadTable(StringResources.GetString(50169) & code & StringResources.GetString(46408), Program.ConnectionString & Program.DataPath, StringResources.GetString(46411), ResourceLookup.GetInt32(8864))
            ' The row count must equal the ResourceLookup value, or the method stops here.
            If table.Rows.Count <> ResourceLookup.GetInt32(8868) Then
                Dim answer As MsgBoxResult = MsgBox(StringResources.GetString(50381), CType(ResourceLookup.GetInt32(8872), MsgBoxStyle), MessageBoxTitle.Value)
                ' This early return skips both overrides, so defaultRate and dayValue have no
                ' effect when the row check fails.
                Return ResourceLookup.GetSingle(8876)
            End If
            ' The cell goes through CStr first, so a DBNull cell throws InvalidCastException
            ' rather than being treated as empty.
            If CompilerServices.Operators.CompareString(CStr(table.Rows(ResourceLookup.GetInt32(8880))(StringResources.GetString(50422))), "", ResourceLookup.GetInt32(8884) <> 0) <> ResourceLookup.GetInt32(8888) Then
                ' CSng parses with the current culture, so a decimal separator that doesn't match
                ' the culture makes the conversion throw or misread the number.
                rate = CSng(CStr(table.Rows(ResourceLookup.GetInt32(8892))(StringResources.GetString(50422))))
            End If
            ' Unlike rate and startDate, this read has no empty check, so an empty or non-numeric
            ' cell makes CInt throw. A fractional text such as "2.5" rounds to even, giving 2.
            dayIndex = CInt(CStr(table.Rows(ResourceLookup.GetInt32(8896))(StringResources.GetString(47019))))
            If CompilerServices.Operators.CompareString(CStr(table.Rows(ResourceLookup.GetInt32(8900))(StringResources.GetString(46435))), "", ResourceLookup.GetInt32(8904) <> 0) <> ResourceLookup.GetInt32(8908) Then
                ' CDate parses the text with the current culture, so the same stored text can give
                ' different dates on machines with different regional settings.
                startDate = CDate(CStr(table.Rows(ResourceLookup.GetInt32(8912))(StringResources.GetString(46435))))
            End If
        End If
        ' The override applies only when strictly above the threshold. A caller cannot force a
        ' rate at or below it, and an equal value leaves the stored rate in place.
        If defaultRate > ResourceLookup.GetSingle(8916) Then
            rate = defaultRate
        End If
        ' A dayValue above the threshold replaces the stored dayIndex after passing through
        ' Math.Round. The CInt conversion rounds to the nearest integer, with ties going to
        ' even.
        If dayValue > ResourceLookup.GetSingle(8920) Then
            dayIndex = CInt(Math.Round(dayValue))
        End If
        ' Computed once before the date tests, so every window branch scales the same periodRate.
        periodRate = ComputeRateForPeriod(dayIndex, rate)
        ' Int floors toward negative infinity before Math.Round, so a quotient of -0.5 becomes -1,
        ' while CInt alone would round it to 0. The Math.Round call only makes the Double exact
        ' for CInt.
        periodIndex = CInt(Math.Round(Int((dayIndex - ResourceLookup.GetDouble(8924)) / ResourceLookup.GetDouble(8932)) + ResourceLookup.GetDouble(8940)))
        ' With a string interval, DateDiff converts its second argument to a date and counts whole
        ' intervals from it to startDate. When that count is at or below the ResourceLookup value,
        ' the raw rate wins and every window below is skipped.
        If DateDiff(StringResources.GetString(50433), StringResources.GetString(50436), startDate, CType(ResourceLookup.GetInt32(8948), FirstDayOfWeek), CType(ResourceLookup.GetInt32(8952), FirstWeekOfYear)) <= ResourceLookup.GetInt32(8956) Then
            ' Unlike the window branches, this path returns rate without scaling or rounding.
            result = rate
        ElseIf If(Date.Compare(targetDate, startDate) < ResourceLookup.GetInt32(8960), 1, 0) = ResourceLookup.GetInt32(8964) And If(Date.Compare(targetDate, DateAdd(StringResources.GetString(50457), periodIndex * ResourceLookup.GetInt32(8968), startDate)) > ResourceLookup.GetInt32(8972), 1, 0) = ResourceLookup.GetInt32(8976) Then
            ' Each branch scales and offsets periodRate by its own lookup pair, passes the result
            ' through Math.Round with a third lookup value, and narrows it to Single.
            ' Precision beyond Single is lost here.
            result = CSng(Math.Round(periodRate + ResourceLookup.GetDouble(8980), ResourceLookup.GetInt32(8988)))
        ElseIf If(Date.Compare(targetDate, DateAdd(StringResources.GetString(50457), periodIndex * ResourceLookup.GetInt32(8992), startDate)) < ResourceLookup.GetInt32(8996), 1, 0) = ResourceLookup.GetInt32(9000) And If(Date.Compare(targetDate, DateAdd(StringResources.GetString(50457), (periodIndex + ResourceLookup.GetInt32(9004)) * ResourceLookup.GetInt32(9008), startDate)) > ResourceLookup.GetInt32(9012), 1, 0) = ResourceLookup.GetInt32(9016) Then
            ' The ElseIf test above maps each Date.Compare outcome to 1 or 0 and joins the two
            ' with And, which does not short-circuit. Both DateAdd bounds are therefore always
            ' computed, and a bound beyond the DateTime range throws ArgumentOutOfRangeException
            ' even when the first test already failed.
            result = CSng(Math.Round(periodRate * ResourceLookup.GetDouble(9020) + ResourceLookup.GetDouble(9028), ResourceLookup.GetInt32(9036)))
        ElseIf If(Date.Compare(targetDate, DateAdd(StringResources.GetString(50457), (periodIndex + ResourceLookup.GetInt32(9040)) * ResourceLookup.GetInt32(9044), startDate)) < ResourceLookup.GetInt32(9048), 1, 0) = ResourceLookup.GetInt32(9052) And If(Date.Compare(targetDate, DateAdd(StringResources.GetString(50457), (periodIndex + ResourceLookup.GetInt32(9056)) * ResourceLookup.GetInt32(9060), startDate)) > ResourceLookup.GetInt32(9064), 1, 0) = ResourceLookup.GetInt32(9068) Then
            ' Each later branch moves its window by adding its own ResourceLookup offset to
            ' periodIndex before multiplying. The DateAdd interval text is the same resource
            ' string in every branch, so all windows use one unit.
            result = CSng(Math.Round(periodRate * ResourceLookup.GetDouble(9072) + ResourceLookup.GetDouble(9080), ResourceLookup.GetInt32(9088)))
        ElseIf If(Date.Compare(targetDate, DateAdd(StringResources.GetString(50457), (periodIndex + ResourceLookup.GetInt32(9092)) * ResourceLookup.GetInt32(9096), startDate)) < ResourceLookup.GetInt32(9100), 1, 0) = ResourceLookup.GetInt32(9104) And If(Date.Compare(targetDate, DateAdd(StringResources.GetString(50457), (periodIndex + ResourceLookup.GetInt32(9108)) * ResourceLookup.GetInt32(9112), startDate)) > ResourceLookup.GetInt32(9116), 1, 0) = ResourceLookup.GetInt32(9120) Then
            ' ElseIf stops at the first true test, so if two windows overlap, a targetDate in both
            ' gets the earlier branch's formula.
            result = CSng(Math.Round(periodRate * ResourceLookup.GetDouble(9124) + ResourceLookup.GetDouble(9132), ResourceLookup.GetInt32(9140)))
        ElseIf If(Date.Compare(targetDate, DateAdd(StringResources.GetString(50457), (periodIndex + ResourceLookup.GetInt32(9144)) * ResourceLookup.GetInt32(9148), startDate)) < ResourceLookup.GetInt32(9152), 1, 0) = ResourceLookup.GetInt32(9156) And If(Date.Compare(targetDate, DateAdd(StringResources.GetString(50457), (periodIndex + ResourceLookup.GetInt32(9160)) * ResourceLookup.GetInt32(9164), startDate)) > ResourceLookup.GetInt32(9168), 1, 0) = ResourceLookup.GetInt32(9172) Then
            ' Math.Round on a Double rounds halves to even by default, so 2.125 rounded to two
            ' digits gives 2.12, not 2.13.
            result = CSng(Math.Round(periodRate * ResourceLookup.GetDouble(9176) + ResourceLookup.GetDouble(9184), ResourceLookup.GetInt32(9192)))
        ElseIf If(Date.Compare(targetDate, DateAdd(StringResources.GetString(50457), (periodIndex + ResourceLookup.GetInt32(9196)) * ResourceLookup.GetInt32(9200), startDate)) < ResourceLookup.GetInt32(9204), 1, 0) = ResourceLookup.GetInt32(9208) And If(Date.Compare(targetDate, DateAdd(StringResources.GetString(50457), (periodIndex + ResourceLookup.GetInt32(9212)) * ResourceLookup.GetInt32(9216), startDate)) > ResourceLookup.GetInt32(9220), 1, 0) = ResourceLookup.GetInt32(9224) Then
            ' Math.Round throws ArgumentOutOfRangeException when the digits value is below 0 or
            ' above 15, so each branch's digits value must stay in that range.
            result = CSng(Math.Round(periodRate * ResourceLookup.GetDouble(9228) + ResourceLookup.GetDouble(9236), ResourceLookup.GetInt32(9244)))
        ElseIf If(Date.Compare(targetDate, DateAdd(StringResources.GetString(50457), (periodIndex + ResourceLookup.GetInt32(9248)) * ResourceLookup.GetInt32(9252), startDate)) < ResourceLookup.GetInt32(9256), 1, 0) = ResourceLookup.GetInt32(9260) And If(Date.Compare(targetDate, DateAdd(StringResources.GetString(50457), (periodIndex + ResourceLookup.GetInt32(9264)) * ResourceLookup.GetInt32(9268), startDate)) > ResourceLookup.GetInt32(9272), 1, 0) = ResourceLookup.GetInt32(9276) Then
            ' Date.Compare uses the full tick value, time of day included. A targetDate at noon on
            ' a boundary day compares as later than a boundary that falls at midnight.
            result = CSng(Math.Round(periodRate * ResourceLookup.GetDouble(9280) + ResourceLookup.GetDouble(9288), ResourceLookup.GetInt32(9296)))
        ElseIf If(Date.Compare(targetDate, DateAdd(StringResources.GetString(50457), (periodIndex + ResourceLookup.GetInt32(9300)) * ResourceLookup.GetInt32(9304), startDate)) < ResourceLookup.GetInt32(9308), 1, 0) = ResourceLookup.GetInt32(9312) And If(Date.Compare(targetDate, DateAdd(StringResources.GetString(50457), (periodIndex + ResourceLookup.GetInt32(9316)) * ResourceLookup.GetInt32(9320), startDate)) > ResourceLookup.GetInt32(9324), 1, 0) = ResourceLookup.GetInt32(9328) Then
            ' Only the multiplier, offset and digits differ from branch to branch, while
            ' periodRate and the DateAdd unit stay the same.
            result = CSng(Math.Round(periodRate * ResourceLookup.GetDouble(9332) + ResourceLookup.GetDouble(9340), ResourceLookup.GetInt32(9348)))
        ElseIf If(Date.Compare(targetDate, DateAdd(StringResources.GetString(50457), (periodIndex + ResourceLookup.GetInt32(9352)) * ResourceLookup.GetInt32(9356), startDate)) < ResourceLookup.GetInt32(9360), 1, 0) = ResourceLookup.GetInt32(9364) And If(Date.Compare(targetDate, DateAdd(StringResources.GetString(50457), (periodIndex + ResourceLookup.GetInt32(9368)) * ResourceLookup.GetInt32(9372), startDate)) > ResourceLookup.GetInt32(9376), 1, 0) = ResourceLookup.GetInt32(9380) Then
            ' CSng narrows the rounded Double, so a value rounded to many digits may not keep all
            ' of them as a Single.
            result = CSng(Math.Round(periodRate * ResourceLookup.GetDouble(9384) + ResourceLookup.GetDouble(9392), ResourceLookup.GetInt32(9400)))
        ElseIf If(Date.Compare(targetDate, DateAdd(StringResources.GetString(50457), (periodIndex + ResourceLookup.GetInt32(9404)) * ResourceLookup.GetInt32(9408), startDate)) < ResourceLookup.GetInt32(9412), 1, 0) = ResourceLookup.GetInt32(9416) And If(Date.Compare(targetDate, DateAdd(StringResources.GetString(50457), (periodIndex + ResourceLookup.GetInt32(9420)) * ResourceLookup.GetInt32(9424), startDate)) > ResourceLookup.GetInt32(9428), 1, 0) = ResourceLookup.GetInt32(9432) Then
            result = CSng(Math.Round(periodRate * ResourceLookup.GetDouble(9436) + ResourceLookup.GetDouble(9444), ResourceLookup.GetInt32(9452)))
        ElseIf If(Date.Compare(targetDate, DateAdd(StringResources.GetString(50457), (periodIndex + ResourceLookup.GetInt32(9456)) * ResourceLookup.GetInt32(9460), startDate)) < ResourceLookup.GetInt32(9464), 1, 0) = ResourceLookup.GetInt32(9468) And If(Date.Compare(targetDate, DateAdd(StringResources.GetString(50457), (periodIndex + ResourceLookup.GetInt32(9472)) * ResourceLookup.GetInt32(9476), startDate)) > ResourceLookup.GetInt32(9480), 1, 0) = ResourceLookup.GetInt32(9484) Then
            ' A targetDate that fits no window reaches End If with result still 0.
            result = CSng(Math.Round(periodRate * ResourceLookup.GetDouble(9488) + ResourceLookup.GetDouble(9496), ResourceLookup.GetInt32(9504)))
        End If
        Return result
    End Function

    ''' <summary>
    ''' The period number th comes from dayIndex after a shift, a divide, Int and a
    ''' conversion. Only th values 0 through 9 produce a rate. Any other value, including a negative
    ''' one, returns 0, because day keeps its Single default.
    ''' </summary>
    Public Shared Function ComputeRateForPeriod(dayIndex As Integer, rate As Single) As Single
        ' Built like periodIndex in ComputeAccrual but with its own ResourceLookup values and no
        ' added offset, so th and periodIndex need not agree for the same dayIndex. Int floors
        ' here too, so a quotient of -0.2 becomes -1.
        Dim day As Single, th As Integer = CInt(Math.Round(Int((dayIndex - ResourceLookup.GetDouble(9556)) / ResourceLookup.GetDouble(9564))))
        ' Select Case compares the Integer th directly, and the range Case includes both 1 and 9.
        Select Case th
            Case 0
                ' Single times Double gives a Double, which CSng narrows back to Single, so period
                ' 0 uses fixed factors and no exponent.
                day = CSng(rate * ResourceLookup.GetSingle(9572) * ResourceLookup.GetDouble(9576))
            Case 1 To 9
                ' th minus a lookup value is the exponent of ^, so each period from 1 to 9
                ' yields a different factor on rate.
                day = CSng(rate * ResourceLookup.GetSingle(9584) * ResourceLookup.GetDouble(9588) ^ (th - ResourceLookup.GetInt32(9596)) + ResourceLookup.GetDouble(9600))
                ' This is an exact equality test after widening the Single to Double. A Single 0.1
                ' widens to 0.100000001490116, which never equals the Double 0.1, so the swap
                ' fires only on an exact bit match.
                If day = ResourceLookup.GetDouble(9608) Then day = ResourceLookup.GetSingle(9616)
        End Select
        Return day
    End Function

    ''' <summary>
    ''' Activates the sheet named by 46160, which must already exist (PrepareSheet can create it),
    ''' then switches to the 52713 sheet if one is present. It fills four columns of each of two
    ''' query results into the 46160 sheet. When the 52713 sheet exists, it may grow that sheet by
    ''' inserting rows and copying a template row into them.
    ''' </summary>
    Public Shared Sub BuildReportSheet(workbook As IWorkbook)
        ' Set first so this sheet stays active when the loop below finds no 52713 sheet.
        workbook.Worksheets.ActiveWorksheet = workbook.Worksheets(StringResources.GetString(46160))
        ' Changes only when the loop finds the 52713 sheet, and it later gates the row insertion.
        Dim start As Integer = ResourceLookup.GetInt32(11816)
        ' The loop bounds are read once when the loop starts. Names are compared with
        ' CompareString using a ResourceLookup flag for text mode.
        For i As Integer = ResourceLookup.GetInt32(11820) To workbook.Worksheets.Count - ResourceLookup.GetInt32(11824) Step ResourceLookup.GetInt32(11840)
            If CompilerServices.Operators.CompareString(workbook.Worksheets(i).Name, StringResources.GetString(52713), ResourceLookup.GetInt32(11828) <> 0) = ResourceLookup.GetInt32(11832) Then
                workbook.Worksheets.ActiveWorksheet = workbook.Worksheets(StringResources.GetString(52713))
                start = ResourceLookup.GetInt32(11836)
                ' Stops at the first matching sheet, so later sheets with the same name are never
                ' looked at.
                Exit For
            End If
        Next
        ' last_col never changes in this method and serves as the baseline row count. last_row
        ' moves forward once for each copied template row.
        Dim last_row As Integer = ResourceLookup.GetInt32(11844), last_col As Integer = ResourceLookup.GetInt32(11848)
        ' The query text takes Program.LaunchMode between two resource strings, so the rows
        ' returned depend on the current launch mode.
        Dim dt As DataTable = Database.LoadTable(StringResources.GetString(52728) & Program.LaunchMode & StringResources.GetString(52829), Program.ConnectionString & Program.DataPath, StringResources.GetString(46411), ResourceLookup.GetInt32(11852))
        ' These three fixed cells are written before the data, so a data row whose address lands
        ' on one of them overwrites it.
        workbook.Worksheets(StringResources.GetString(46160)).Range(StringResources.GetString(52870)).Value = StringResources.GetString(52875)
        workbook.Worksheets(StringResources.GetString(46160)).Range(StringResources.GetString(52908)).Value = StringResources.GetString(52913)
        workbook.Worksheets(StringResources.GetString(46160)).Range(StringResources.GetString(52946)).Value = StringResources.GetString(52951)
        ' Row i is written to the sheet row i plus a fixed offset, so the offset sets where the
        ' first record lands. For example, an offset of 3 puts row 0 on sheet row 3.
        For i As Integer = ResourceLookup.GetInt32(11856) To dt.Rows.Count - ResourceLookup.GetInt32(11860) Step ResourceLookup.GetInt32(11880)
            ' The address is a column string joined to the row number as text, which forms an
            ' A1-style reference.
            workbook.Worksheets(StringResources.GetString(46160)).Range(StringResources.GetString(51999) & CStr(i + ResourceLookup.GetInt32(11864))).Value = dt.Rows(i)(StringResources.GetString(52988))
            workbook.Worksheets(StringResources.GetString(46160)).Range(StringResources.GetString(52186) & CStr(i + ResourceLookup.GetInt32(11868))).Value = dt.Rows(i)(StringResources.GetString(52991))
            workbook.Worksheets(StringResources.GetString(46160)).Range(StringResources.GetString(52189) & CStr(i + ResourceLookup.GetInt32(11872))).Value = dt.Rows(i)(StringResources.GetString(52994))
            workbook.Worksheets(StringResources.GetString(46160)).Range(StringResources.GetString(52280) & CStr(i + ResourceLookup.GetInt32(11876))).Value = dt.Rows(i)(StringResources.GetString(52997))
        Next
        ' Kept so the larger of the two result counts can size the insertion below.
        Dim col_dt_content As Integer = dt.Rows.Count

        ' The same loading pattern with a different query prefix but the same LaunchMode filter.
        ' Its rows go to a second set of four columns, with the same field names in the same
        ' order.
        Dim _dt As DataTable = Database.LoadTable(StringResources.GetString(53016) & Program.LaunchMode & StringResources.GetString(52829), Program.ConnectionString & Program.DataPath, StringResources.GetString(46411), ResourceLookup.GetInt32(11884))
        For i As Integer = ResourceLookup.GetInt32(11888) To _dt.Rows.Count - ResourceLookup.GetInt32(11892) Step ResourceLookup.GetInt32(11912)
            workbook.Worksheets(StringResources.GetString(46160)).Range(StringResources.GetString(52209) & CStr(i + ResourceLookup.GetInt32(11896))).Value = _dt.Rows(i)(StringResources.GetString(52988))
            workbook.Worksheets(StringResources.GetString(46160)).Range(StringResources.GetString(52212) & CStr(i + ResourceLookup.GetInt32(11900))).Value = _dt.Rows(i)(StringResources.GetString(52991))
            workbook.Worksheets(StringResources.GetString(46160)).Range(StringResources.GetString(52215) & CStr(i + ResourceLookup.GetInt32(11904))).Value = _dt.Rows(i)(StringResources.GetString(52994))
            workbook.Worksheets(StringResources.GetString(46160)).Range(StringResources.GetString(52296) & CStr(i + ResourceLookup.GetInt32(11908))).Value = _dt.Rows(i)(StringResources.GetString(52997))
        Next
        Dim table_header_1 As Integer = _dt.Rows.Count
        Dim max_col_header As Integer
        ' With equal counts the Else branch runs, and either way the larger count wins. For
        ' example, 7 and 4 give 7.
        If col_dt_content > table_header_1 Then max_col_header = col_dt_content Else max_col_header = table_header_1
        ' AndAlso evaluates the count test only when start has the value set by finding the 52713
        ' sheet. Without that sheet no rows are inserted.
        If start = ResourceLookup.GetInt32(11916) AndAlso max_col_header > last_col Then
            ' Inserts as many rows as the larger count exceeds last_col. For example, 12 against 8
            ' inserts 4 rows at a fixed index.
            workbook.Worksheets(StringResources.GetString(52713)).Rows.Insert(ResourceLookup.GetInt32(11920), max_col_header - last_col)
            ' Both bounds are inclusive, so the number of copies depends on the start value as
            ' well as on the difference.
            For i As Integer = ResourceLookup.GetInt32(11924) To max_col_header - last_col Step ResourceLookup.GetInt32(11940)
                ' Despite its name, this holds a row number turned into text, because the row
                ' collection is indexed here by that heading string.
                Dim column As String = CStr(last_row + ResourceLookup.GetInt32(11928))
                ' Copies the fixed template row onto the target row, using the paste mode from
                ' ResourceLookup.
                workbook.Worksheets(StringResources.GetString(52713)).Rows(column).CopyFrom(workbook.Worksheets(StringResources.GetString(52713)).Rows(StringResources.GetString(53117)), CType(ResourceLookup.GetInt32(11932), PasteSpecial))
                ' Advancing here makes the next pass copy onto the following row rather than over
                ' the same one.
                last_row = last_row + ResourceLookup.GetInt32(11936)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Makes sure a sheet named sheetName exists, then writes fixed label texts chosen by which of
    ''' four resource names sheetName matches, and finally auto-fits some columns. Later lines reach
    ''' the sheet by name, so the match must work for the sheet just added.
    ''' </summary>
    Public Shared Sub PrepareSheet(sheetName As String, workbook As IWorkbook)
        ' Set to the found state only by the loop, which stops at the first name match.
        Dim bl As Boolean = ResourceLookup.GetInt32(11944) <> 0
        For i As Integer = ResourceLookup.GetInt32(11948) To workbook.Worksheets.Count - ResourceLookup.GetInt32(11952) Step ResourceLookup.GetInt32(11968)
            If CompilerServices.Operators.CompareString(workbook.Worksheets(i).Name, sheetName, ResourceLookup.GetInt32(11956) <> 0) = ResourceLookup.GetInt32(11960) Then
                bl = ResourceLookup.GetInt32(11964) <> 0
                Exit For
            End If
        Next
        If Not bl Then
            ' The new sheet is reached by name afterwards, so the returned Worksheet is not
            ' needed.
            Dim sheet As Worksheet = workbook.Worksheets.Add(sheetName)
        End If
        ' The four name tests run in order and only the first match writes labels. A sheetName
        ' that matches none of them is still created and auto-fitted.
        If CompilerServices.Operators.CompareString(sheetName, StringResources.GetString(46139), ResourceLookup.GetInt32(11972) <> 0) = ResourceLookup.GetInt32(11976) Then
            workbook.Worksheets(sheetName).Range(StringResources.GetString(45488)).Value = StringResources.GetString(53122)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53139)).Value = StringResources.GetString(53144)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53159)).Value = StringResources.GetString(53164)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(52946)).Value = StringResources.GetString(53189)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53224)).Value = StringResources.GetString(53229)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53252)).Value = StringResources.GetString(53257)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(52870)).Value = StringResources.GetString(53288)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(52908)).Value = StringResources.GetString(53315)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53338)).Value = StringResources.GetString(53343)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53370)).Value = StringResources.GetString(53375)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53394)).Value = StringResources.GetString(53399)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53432)).Value = StringResources.GetString(53437)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53470)).Value = StringResources.GetString(53475)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53518)).Value = StringResources.GetString(53523)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53544)).Value = StringResources.GetString(53549)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53576)).Value = StringResources.GetString(53581)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53606)).Value = StringResources.GetString(53611)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53650)).Value = StringResources.GetString(53655)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53670)).Value = StringResources.GetString(53675)
            ' Applies bold to a whole row, covering every label already written in it and any text
            ' put there later.
            workbook.Worksheets(sheetName).Rows(ResourceLookup.GetInt32(11980)).Font.Bold = ResourceLookup.GetInt32(11984) <> 0
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53686)).Value = StringResources.GetString(53693)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53700)).Value = StringResources.GetString(53707)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53750)).Value = StringResources.GetString(53757)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53790)).Value = StringResources.GetString(53797)
            ' Writes the same resource text as the first cell of this branch into a second cell.
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53808)).Value = StringResources.GetString(53122)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53815)).Value = StringResources.GetString(53822)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53833)).Value = StringResources.GetString(53840)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53855)).Value = StringResources.GetString(53862)
        ElseIf CompilerServices.Operators.CompareString(sheetName, StringResources.GetString(46160), ResourceLookup.GetInt32(11988) <> 0) = ResourceLookup.GetInt32(11992) Then
            workbook.Worksheets(sheetName).Range(StringResources.GetString(45488)).Value = StringResources.GetString(53875)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53912)).Value = StringResources.GetString(51599)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53917)).Value = StringResources.GetString(51602)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(46489)).Value = StringResources.GetString(51605)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(52946)).Value = StringResources.GetString(53875)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53922)).Value = StringResources.GetString(51599)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53927)).Value = StringResources.GetString(51602)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53932)).Value = StringResources.GetString(51605)
        ElseIf CompilerServices.Operators.CompareString(sheetName, StringResources.GetString(46292), ResourceLookup.GetInt32(11996) <> 0) = ResourceLookup.GetInt32(12000) Then
            workbook.Worksheets(sheetName).Range(StringResources.GetString(45488)).Value = StringResources.GetString(53937)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53912)).Value = StringResources.GetString(53948)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53959)).Value = StringResources.GetString(53797)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53964)).Value = StringResources.GetString(53969)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(53996)).Value = StringResources.GetString(54001)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(54018)).Value = StringResources.GetString(53122)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(54023)).Value = StringResources.GetString(54030)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(54085)).Value = StringResources.GetString(54092)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(54141)).Value = StringResources.GetString(54148)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(54187)).Value = StringResources.GetString(54194)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(54233)).Value = StringResources.GetString(54240)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(54271)).Value = StringResources.GetString(54278)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(54321)).Value = StringResources.GetString(54328)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(54349)).Value = StringResources.GetString(54356)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(54371)).Value = StringResources.GetString(54378)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(54407)).Value = StringResources.GetString(54414)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(54441)).Value = StringResources.GetString(54448)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(54469)).Value = StringResources.GetString(54476)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(54523)).Value = StringResources.GetString(54530)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(54579)).Value = StringResources.GetString(54586)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(54633)).Value = StringResources.GetString(54640)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(54808)).Value = StringResources.GetString(54815)
            ' DisplayText is the formatted text the cell shows, so a cell holding only spaces
            ' counts as empty after Trim. Existing content leaves the formula untouched.
            If CompilerServices.Operators.CompareString(Trim(workbook.Worksheets(sheetName).Range(StringResources.GetString(54854)).DisplayText), "", ResourceLookup.GetInt32(12004) <> 0) = ResourceLookup.GetInt32(12008) Then
                ' Assigns a formula, not a value, so the spreadsheet calculates the shown result.
                workbook.Worksheets(sheetName).Range(StringResources.GetString(54861)).Formula = StringResources.GetString(54868)
            End If
            workbook.Worksheets(sheetName).Range(StringResources.GetString(54877)).Value = StringResources.GetString(54884)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(54941)).Value = StringResources.GetString(54948)
        ElseIf CompilerServices.Operators.CompareString(sheetName, StringResources.GetString(46230), ResourceLookup.GetInt32(12012) <> 0) = ResourceLookup.GetInt32(12016) Then
            workbook.Worksheets(sheetName).Range(StringResources.GetString(54987)).Value = StringResources.GetString(54994)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(55019)).Value = StringResources.GetString(55026)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(55075)).Value = StringResources.GetString(55082)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(55143)).Value = StringResources.GetString(55152)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(55193)).Value = StringResources.GetString(55202)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(55233)).Value = StringResources.GetString(55242)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(55267)).Value = StringResources.GetString(55276)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(55301)).Value = StringResources.GetString(55310)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(55355)).Value = StringResources.GetString(55364)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(55397)).Value = StringResources.GetString(55406)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(55453)).Value = StringResources.GetString(55462)
            workbook.Worksheets(sheetName).Range(StringResources.GetString(55507)).Value = StringResources.GetString(55514)
        End If
        ' Runs after every write so the column widths fit the new text. A column written later is
        ' not resized.
        workbook.Worksheets(sheetName).Columns(StringResources.GetString(52435)).AutoFit()
    End Sub

    ''' <summary>
    ''' This writes into whatever workbook.Range returns for the workbook, not into a sheet
    ''' looked up by name. The target depends on the workbook's state when the method is called.
    ''' </summary>
    Public Shared Sub FillDefaultRows(workbook As IWorkbook)
        ' The bounds and step are read once. The Step argument comes from a different
        ' ResourceLookup entry than the upper bound.
        For j As Integer = ResourceLookup.GetInt32(12020) To ResourceLookup.GetInt32(12028) Step ResourceLookup.GetInt32(12024)
            ' GetSetting reads the current user's Visual Basic settings store and returns "" when
            ' the key is missing, so a missing key writes an empty string. The cell row and the
            ' key suffix both use j, pairing each cell with one setting.
            workbook.Range(StringResources.GetString(55533) & CStr(j)).Value = GetSetting(StringResources.GetString(50707), StringResources.GetString(46279), StringResources.GetString(52186) & CStr(j), "")
        Next
    End Sub

End Class
End Namespace
