' Code-behind for a dialog that shows a period report in a DevExpress grid. On load it fills the
' year list, picks the current month and year, and sets the layout radio group. Changing the radio
' group makes BuildMonthlyReport derive a date range from the month and year boxes, query one of
' two layouts and rebuild the ComboBoxEdit4 filter list. Changing any of the four combo boxes runs
' RunReport. HandleCellMerge controls which adjacent grid cells merge, and NormalizeText cleans
' message text by chaining substring replacements.
Imports DevExpress.XtraGrid.Views.Grid

Namespace App.Ui
Partial Public NotInheritable Class GridViewForm
    Inherits BaseDialogForm

    ''' <summary>
    ''' Set once from BuildStatusMessage during Load.
    ''' </summary>
    Private _reportTitle As String

    Private Sub HandleLoad(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Declared outside the Try so the handler can log the last year the loop reached if
        ' filling the list fails.
        Dim year As Integer
        Try
            _reportTitle = BuildStatusMessage()
            ' Adds one entry per step from a looked-up first year up to the current year, so the
            ' list grows each new year without any code change.
            For year = ResourceLookup.GetInt32(19164) To DateAndTime.Year(Now) Step ResourceLookup.GetInt32(19168)
                ComboBoxEdit2.Properties.Items.Add(year)
            Next
            ' The current month, shifted by a looked-up offset, picks the month entry; the order
            ' of these assignments matters because combo changes can raise HandleRefresh.
            ComboBoxEdit1.SelectedIndex = Month(Now) - ResourceLookup.GetInt32(19172)
            ComboBoxEdit2.Text = CStr(DateAndTime.Year(Now))
            ' Comes last so that, if the index changes, the SelectedIndexChanged it raises runs
            ' BuildMonthlyReport after month and year are already set.
            RadioGroup1.SelectedIndex = ResourceLookup.GetInt32(19176)
        Catch ex As Exception
            ExceptionLogger.LogErrorWithValue(ex, Me, sender, e, year)
            Throw
        End Try
    End Sub

    Private Sub HandleRefresh(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged, ComboBoxEdit2.SelectedIndexChanged, ComboBoxEdit3.SelectedIndexChanged, ComboBoxEdit4.SelectedIndexChanged
        Try
            RunReport()
        Catch ex As Exception
            ExceptionLogger.LogError(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    Private Sub BuildMonthlyReport( _
        sender As Object, _
        e As EventArgs _
    ) Handles RadioGroup1.SelectedIndexChanged
        ' These locals are declared before the Try so the Catch can log whatever values they had
        ' reached.
        Dim table As DataTable
        Dim startDate As Date
        Dim endDate As Date
        Dim rowIndex As Integer
        Try
            Dim monthText As String = StringResources.GetString(76132)
            ' Turns the zero-based combo index back into a month number by adding a looked-up
            ' offset.
            Dim month As Integer = ComboBoxEdit1.SelectedIndex + ResourceLookup.GetInt32(19180)
            ' The month is padded to a fixed width with a looked-up fill character and joined with
            ' fixed text and the year box text, and CDate then parses the result under the current
            ' culture.
            startDate = CDate( _
                monthText & _
                month.ToString().PadLeft( _
                    ResourceLookup.GetInt32(19184), _
                    ChrW(ResourceLookup.GetInt32(19188)) _
                ) & _
                StringResources.GetString(76139) & _
                ComboBoxEdit2.Text _
            )
            ' The end of the period comes from two nested DateAdd calls, each with its own
            ' looked-up interval and amount, applied to the start date.
            endDate = DateAdd( _
                CType(ResourceLookup.GetInt32(19192), DateInterval), _
                ResourceLookup.GetDouble(19196), _
                DateAdd( _
                    CType(ResourceLookup.GetInt32(19204), DateInterval), _
                    ResourceLookup.GetDouble(19208), _
                    startDate _
                ) _
            )

            Dim values As String()
            Select Case RadioGroup1.SelectedIndex
                Case 0
                    ' Both layouts fill the same entries in the same slots. They differ only in
                    ' the first entry, the last LoadTable argument and the grid layout, so a
                    ' change to the shared entries must be made in both branches.
                    values = New String(ResourceLookup.GetInt32(19216) - 1) {}
                    ' Any slot that is left unset stays Nothing, and String.Concat treats it as an
                    ' empty string when the pieces are joined.
                    values(ResourceLookup.GetInt32(19220)) = StringResources.GetString(90559)
                    values(ResourceLookup.GetInt32(19224)) = Format(endDate, StringResources.GetString(90735))
                    values(ResourceLookup.GetInt32(19228)) = StringResources.GetString(90754)
                    values(ResourceLookup.GetInt32(19232)) = Format( _
                        CDate( _
                            StringResources.GetString(90769) _
                        ), _
                        StringResources.GetString(90735) _
                    )
                    values(ResourceLookup.GetInt32(19236)) = StringResources.GetString(90790)
                    ' The connection string has one substring swapped for another before LoadTable
                    ' uses it; the shared Program.ConnectionString is left as it was.
                    table = Database.LoadTable( _
                        String.Concat(values), _
                        Program.ConnectionString.Replace(StringResources.GetString(50939), StringResources.GetString(50625)), _
                        StringResources.GetString(46411), _
                        ResourceLookup.GetInt32(19240) _
                    )
                    ' The caption is what tells the user which layout is on screen.
                    GridView1.ViewCaption = StringResources.GetString(74269)
                Case 1
                    values = New String(ResourceLookup.GetInt32(19244) - 1) {}
                    values(ResourceLookup.GetInt32(19248)) = StringResources.GetString(90819)
                    values(ResourceLookup.GetInt32(19252)) = Format(endDate, StringResources.GetString(90735))
                    values(ResourceLookup.GetInt32(19256)) = StringResources.GetString(90754)
                    values(ResourceLookup.GetInt32(19260)) = Format( _
                        CDate( _
                            StringResources.GetString(90769) _
                        ), _
                        StringResources.GetString(90735) _
                    )
                    values(ResourceLookup.GetInt32(19264)) = StringResources.GetString(90790)
                    table = Database.LoadTable( _
                        String.Concat(values), _
                        Program.ConnectionString.Replace(StringResources.GetString(50939), StringResources.GetString(50625)), _
                        StringResources.GetString(46411), _
                        ResourceLookup.GetInt32(19268) _
                    )
                    GridView1.ViewCaption = StringResources.GetString(90999)
            End Select
            ' The list is cleared first, so each rebuild replaces the old entries instead of
            ' adding to them; the fixed first entry always sits ahead of the per-row values.
            ComboBoxEdit4.Properties.Items.Clear()
            ComboBoxEdit4.Properties.Items.Add( _
                StringResources.GetString(73685) _
            )
            ' Adds one looked-up column of each row in the looked-up range, so the filter list
            ' shows only values that are in the current result.
            For rowIndex = ResourceLookup.GetInt32(19272) To table.Rows.Count - ResourceLookup.GetInt32(19276) Step ResourceLookup.GetInt32(19284)
                ComboBoxEdit4.Properties.Items.Add( _
                    CStr( _
                        table.Rows(rowIndex)( _
                            ResourceLookup.GetInt32(19280) _
                        ) _
                    ) _
                )
            Next
            ' Setting the index can raise SelectedIndexChanged, which makes HandleRefresh run
            ' RunReport against the new list.
            ComboBoxEdit4.SelectedIndex = ResourceLookup.GetInt32(19288)
            GridControl1.Refresh()
        Catch ex As Exception
            ExceptionLogger.LogErrorWithValues(ex, Me, sender, e, table, startDate, endDate, rowIndex)
            Throw
        End Try
    End Sub

    Private Sub HandleCellMerge( _
        sender As Object, _
        e As CellMergeEventArgs _
    ) Handles GridView1.CellMerge
        Try
            ' With Handled set, the grid uses e.Merge from this handler for these cells instead of
            ' its own value comparison.
            e.Handled = ResourceLookup.GetInt32(19292) <> 0
            ' Both name tests are joined with And, so each one is always evaluated; only columns
            ' that pass the combined test get a merge decision here.
            If (If(CompilerServices.Operators.CompareString( _
                    e.Column.FieldName, _
                    StringResources.GetString(75090), _
                    ResourceLookup.GetInt32(19296) <> 0 _
                ) = ResourceLookup.GetInt32(19300), 1, 0) = ResourceLookup.GetInt32(19304)) And ( _
                If(CompilerServices.Operators.CompareString( _
                    e.Column.FieldName, _
                    StringResources.GetString(75143), _
                    ResourceLookup.GetInt32(19308) <> 0 _
                ) = ResourceLookup.GetInt32(19312), 1, 0) = ResourceLookup.GetInt32(19316) _
            ) Then
                ' Two adjacent cells merge only when their rows hold equal values in one shared
                ' field, so identical cell text from different groups does not merge across the
                ' group boundary.
                If CompilerServices.Operators.ConditionalCompareObjectEqual( _
                            GridView1.GetRowCellValue( _
                                e.RowHandle1, _
                                StringResources.GetString(46482) _
                            ), _
                            GridView1.GetRowCellValue( _
                                e.RowHandle2, _
                                StringResources.GetString(46482) _
                            ), _
                            ResourceLookup.GetInt32(19320) <> 0 _
                        ) Then
                    e.Merge = ResourceLookup.GetInt32(19324) <> 0
                Else
                    ' When the condition above is false, e.Merge is left at the value the grid
                    ' supplied.
                    e.Merge = ResourceLookup.GetInt32(19328) <> 0
                End If
            End If
        Catch ex As Exception
            ExceptionLogger.LogError(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    Private Sub HandleFormShown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' The Try has no body, so the Catch is never reached.
        Try
        Catch ex As Exception
            ExceptionLogger.LogError(ex, Me, sender, e)
            Throw
        End Try
    End Sub


    ''' <summary>
    ''' Inside this function the name NormalizeText refers to its implicit return variable, not to a
    ''' recursive call.
    ''' </summary>
    Private Function NormalizeText(Message As String) As String
        Dim result As String
        Try
            result = Message
            ' Strings.Replace takes start, count and compare arguments and returns the text from
            ' the start position onward, so those looked-up values set how much text is kept, how
            ' many matches are replaced and whether case counts.
            result = Strings.Replace( _
                result, _
                StringResources.GetString(91090), _
                StringResources.GetString(91093), _
                ResourceLookup.GetInt32(19332), ResourceLookup.GetInt32(19336), ResourceLookup.GetInt32(19340) _
            )
            ' The passes run one after another, and each one sees the output of the pass before
            ' it.
            result = Strings.Replace( _
                result, _
                StringResources.GetString(51539), _
                StringResources.GetString(91093), _
                ResourceLookup.GetInt32(19344), ResourceLookup.GetInt32(19348), ResourceLookup.GetInt32(19352) _
            )
            result = Strings.Replace( _
                result, _
                StringResources.GetString(49306), _
                StringResources.GetString(91093), _
                ResourceLookup.GetInt32(19356), ResourceLookup.GetInt32(19360), ResourceLookup.GetInt32(19364) _
            )
            result = Strings.Replace( _
                result, _
                StringResources.GetString(91096), _
                StringResources.GetString(91093), _
                ResourceLookup.GetInt32(19368), ResourceLookup.GetInt32(19372), ResourceLookup.GetInt32(19376) _
            )
            result = Strings.Replace( _
                result, _
                StringResources.GetString(91099), _
                StringResources.GetString(91093), _
                ResourceLookup.GetInt32(19380), ResourceLookup.GetInt32(19384), ResourceLookup.GetInt32(19388) _
            )
            result = Strings.Replace( _
                result, _
                StringResources.GetString(76021), _
                StringResources.GetString(91093), _
                ResourceLookup.GetInt32(19392), ResourceLookup.GetInt32(19396), ResourceLookup.GetInt32(19400) _
            )
            result = Strings.Replace( _
                result, _
                StringResources.GetString(91102), _
                StringResources.GetString(91093), _
                ResourceLookup.GetInt32(19404), ResourceLookup.GetInt32(19408), ResourceLookup.GetInt32(19412) _
            )
            result = Strings.Replace( _
                result, _
                StringResources.GetString(74044), _
                StringResources.GetString(91093), _
                ResourceLookup.GetInt32(19416), ResourceLookup.GetInt32(19420), ResourceLookup.GetInt32(19424) _
            )
            result = Strings.Replace( _
                result, _
                StringResources.GetString(50460), _
                StringResources.GetString(91093), _
                ResourceLookup.GetInt32(19428), ResourceLookup.GetInt32(19432), ResourceLookup.GetInt32(19436) _
            )
            result = Strings.Replace( _
                result, _
                StringResources.GetString(91105), _
                StringResources.GetString(91093), _
                ResourceLookup.GetInt32(19440), ResourceLookup.GetInt32(19444), ResourceLookup.GetInt32(19448) _
            )
            ' The last pass deletes its pattern outright instead of swapping in the shared
            ' replacement text.
            result = Strings.Replace( _
                result, _
                StringResources.GetString(91108), _
                "", _
                ResourceLookup.GetInt32(19452), ResourceLookup.GetInt32(19456), ResourceLookup.GetInt32(19460) _
            )
            Return result
        Catch ex As Exception
            ' The original message and the partly built result are both logged, so the failing
            ' pass can be found from the log.
            ExceptionLogger.LogErrorWithValue(ex, Me, Message, NormalizeText, result)
            Throw
        End Try
    End Function


End Class
End Namespace
