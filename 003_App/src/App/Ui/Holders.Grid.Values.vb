' Each class here stands for one .NET or VB-runtime member that the grid dialog and the workbook helpers call
' through it: data rows, strings, conversions, dates and numbers.
Namespace App.Ui

    ''' <summary>DataTable.Rows.</summary>
    Friend NotInheritable Class InstanceHolder50
        Public Shared Function Invoke(table As DataTable) As DataRowCollection
            Return table.Rows
        End Function
        Public Shared Function Execute(table As DataTable) As DataRowCollection
            Return Invoke(table)
        End Function
        Public Shared Function Run(table As DataTable) As DataRowCollection
            Return Invoke(table)
        End Function
    End Class

    ''' <summary>DataRowCollection.Count.</summary>
    Friend NotInheritable Class InstanceHolder1124
        Public Shared Function Invoke(rows As DataRowCollection) As Integer
            Return rows.Count
        End Function
        Public Shared Function Execute(rows As DataRowCollection) As Integer
            Return Invoke(rows)
        End Function
        Public Shared Function Run(rows As DataRowCollection) As Integer
            Return Invoke(rows)
        End Function
    End Class

    ''' <summary>DataRowCollection.Item(index).</summary>
    Friend NotInheritable Class InstanceHolder0552
        Public Shared Function Invoke(rows As DataRowCollection, index As Integer) As DataRow
            Return rows(index)
        End Function
        Public Shared Function Execute(rows As DataRowCollection, index As Integer) As DataRow
            Return Invoke(rows, index)
        End Function
        Public Shared Function Run(rows As DataRowCollection, index As Integer) As DataRow
            Return Invoke(rows, index)
        End Function
    End Class

    ''' <summary>DataRow.Item(columnName).</summary>
    Friend NotInheritable Class InstanceHolder1292
        Public Shared Function Execute(row As DataRow, columnName As String) As Object
            Return row(columnName)
        End Function
        Public Shared Function Run(row As DataRow, columnName As String) As Object
            Return Execute(row, columnName)
        End Function
    End Class

    ''' <summary>Operators.CompareString(left, right, textCompare).</summary>
    Friend NotInheritable Class StaticHolder037
        Public Shared Function Invoke(left As String, right As String, textCompare As Boolean) As Integer
            Return CompilerServices.Operators.CompareString(left, right, textCompare)
        End Function
        Public Shared Function InvokeStatic(left As String, right As String, textCompare As Boolean) As Integer
            Return Invoke(left, right, textCompare)
        End Function
    End Class

    ''' <summary>CSng of a String.</summary>
    Friend NotInheritable Class SingletonHolder110
        Public Shared Function Invoke(value As String) As Single
            Return CSng(value)
        End Function
    End Class

    ''' <summary>CInt of a String.</summary>
    Friend NotInheritable Class InstanceHolder1482
        Public Shared Function Invoke(value As String) As Integer
            Return CInt(value)
        End Function
    End Class

    ''' <summary>CDate of a String.</summary>
    Friend NotInheritable Class ValueHolder088
        Public Shared Function Invoke(value As String) As Date
            Return CDate(value)
        End Function
        Public Shared Function InvokeStatic(value As String) As Date
            Return Invoke(value)
        End Function
    End Class

    ''' <summary>RuntimeHelpers.GetObjectValue.</summary>
    Friend NotInheritable Class SharedHolder39
        Public Shared Function Invoke(value As Object) As Object
            Return System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(value)
        End Function
    End Class

    ''' <summary>DateAndTime.Now.</summary>
    Friend NotInheritable Class ValueHolder100
        Public Shared Function Invoke() As Date
            Return Now
        End Function
        Public Shared Function InvokeStatic() As Date
            Return Invoke()
        End Function
    End Class

    ''' <summary>Date.Date (the day, time cut).</summary>
    Friend NotInheritable Class InstanceHolder059
        Public Shared Function Invoke(value As Date) As Date
            Return value.Date
        End Function
    End Class

    ''' <summary>DateAndTime.DateAdd(interval As String, number, dateValue).</summary>
    Friend NotInheritable Class InstanceHolder03
        Public Shared Function Invoke(interval As String, number As Double, dateValue As Object) As Date
            Return DateAdd(interval, number, dateValue)
        End Function
    End Class

    ''' <summary>DateAndTime.DateDiff(interval As String, date1, date2, dayOfWeek, weekOfYear).</summary>
    Friend NotInheritable Class ValueHolder114
        Public Shared Function Invoke(interval As String, date1 As Object, date2 As Object, dayOfWeek As FirstDayOfWeek, weekOfYear As FirstWeekOfYear) As Long
            Return DateDiff(interval, date1, date2, dayOfWeek, weekOfYear)
        End Function
    End Class

    ''' <summary>Date.Compare.</summary>
    Friend NotInheritable Class SharedHolder73
        Public Shared Function Invoke(left As Date, right As Date) As Integer
            Return Date.Compare(left, right)
        End Function
    End Class

    ''' <summary>Math.Round(value).</summary>
    Friend NotInheritable Class SharedHolder02
        Public Shared Function Invoke(value As Double) As Double
            Return Math.Round(value)
        End Function
    End Class

    ''' <summary>Math.Round(value, digits).</summary>
    Friend NotInheritable Class InstanceHolder1402
        Public Shared Function Invoke(value As Double, digits As Integer) As Double
            Return Math.Round(value, digits)
        End Function
    End Class

    ''' <summary>Math.Pow (the ^ operator).</summary>
    Friend NotInheritable Class ValueHolder117
        Public Shared Function Invoke(x As Double, y As Double) As Double
            Return Math.Pow(x, y)
        End Function
    End Class

    ''' <summary>Conversion.Int.</summary>
    Friend NotInheritable Class StaticHolder124
        Public Shared Function Invoke(value As Double) As Double
            Return Int(value)
        End Function
    End Class

End Namespace
