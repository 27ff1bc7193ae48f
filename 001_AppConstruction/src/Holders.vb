' Each class here stands for one .NET, VB-runtime or DevExpress member that the form calls through it.

''' <summary>GridView.FocusedColumn.</summary>
Friend NotInheritable Class ValueReader
    Public Shared Function Invoke(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraGrid.Columns.GridColumn
        Return view.FocusedColumn
    End Function
End Class

''' <summary>GridColumn.FieldName.</summary>
Friend NotInheritable Class Holder097
    Public Shared Function Invoke(ByVal column As DevExpress.XtraGrid.Columns.GridColumn) As String
        Return column.FieldName
    End Function
End Class

''' <summary>GridView.FocusedRowHandle.</summary>
Friend NotInheritable Class Holder065
    Public Shared Function Invoke(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView) As Integer
        Return view.FocusedRowHandle
    End Function
End Class

''' <summary>GridView.RowCount.</summary>
Friend NotInheritable Class Sentinel14
    Public Shared Function Invoke(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView) As Integer
        Return view.RowCount
    End Function
End Class

''' <summary>GridView.IsNewItemRow(rowHandle).</summary>
Friend NotInheritable Class Holder020
    Public Shared Function Invoke(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal rowHandle As Integer) As Boolean
        Return view.IsNewItemRow(rowHandle)
    End Function
End Class

''' <summary>GridView.GetFocusedRowCellValue(fieldName).</summary>
Friend NotInheritable Class Sentinel15
    Public Shared Function Invoke(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal fieldName As String) As Object
        Return view.GetFocusedRowCellValue(fieldName)
    End Function
End Class

''' <summary>GridView.GetRowCellValue(rowHandle, fieldName).</summary>
Friend NotInheritable Class Holder033
    Public Shared Function Invoke(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal rowHandle As Integer, ByVal fieldName As String) As Object
        Return view.GetRowCellValue(rowHandle, fieldName)
    End Function
End Class

''' <summary>GridView.GetRowCellValue(rowHandle, column).</summary>
Friend NotInheritable Class Holder019
    Public Shared Function Invoke(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal rowHandle As Integer, ByVal column As DevExpress.XtraGrid.Columns.GridColumn) As Object
        Return view.GetRowCellValue(rowHandle, column)
    End Function
End Class

''' <summary>GridView.SetRowCellValue(rowHandle, fieldName, value).</summary>
Friend NotInheritable Class RowCellSetter
    Public Shared Sub Invoke(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal rowHandle As Integer, ByVal fieldName As String, ByVal value As Object)
        view.SetRowCellValue(rowHandle, fieldName, value)
    End Sub
End Class

''' <summary>RepositoryItemDateEdit.MinValue = value.</summary>
Friend NotInheritable Class Holder135
    Public Shared Sub Invoke(ByVal editor As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit, ByVal value As Date)
        editor.MinValue = value
    End Sub
End Class

''' <summary>RepositoryItemDateEdit.MaxValue = value.</summary>
Friend NotInheritable Class EditorLimitSetter
    Public Shared Sub Invoke(ByVal editor As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit, ByVal value As Date)
        editor.MaxValue = value
    End Sub
End Class

''' <summary>RepositoryItemSpinEdit.MinValue = value.</summary>
Friend NotInheritable Class SpinLimitSetter
    Public Shared Sub Invoke(ByVal editor As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit, ByVal value As Decimal)
        editor.MinValue = value
    End Sub
End Class

''' <summary>RepositoryItemSpinEdit.MaxValue = value.</summary>
Friend NotInheritable Class Holder107
    Public Shared Sub Invoke(ByVal editor As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit, ByVal value As Decimal)
        editor.MaxValue = value
    End Sub
End Class

''' <summary>CancelEventArgs.Cancel = value.</summary>
Friend NotInheritable Class Sentinel97
    Public Shared Sub Invoke(ByVal e As System.ComponentModel.CancelEventArgs, ByVal value As Boolean)
        e.Cancel = value
    End Sub
End Class

''' <summary>Operators.CompareString(left, right, textCompare).</summary>
Friend NotInheritable Class StringCompare
    Public Shared Function InvokeStatic(ByVal left As String, ByVal right As String, ByVal textCompare As Boolean) As Integer
        Return CompilerServices.Operators.CompareString(left, right, textCompare)
    End Function
End Class

''' <summary>Operators.ConditionalCompareObjectEqual(left, right, textCompare).</summary>
Friend NotInheritable Class Sentinel45
    Public Shared Function InvokeStatic(ByVal left As Object, ByVal right As Object, ByVal textCompare As Boolean) As Boolean
        Return CompilerServices.Operators.ConditionalCompareObjectEqual(left, right, textCompare)
    End Function
End Class

''' <summary>Now.</summary>
Friend NotInheritable Class Sentinel36
    Public Shared Function InvokeStatic() As Date
        Return Now
    End Function
End Class

''' <summary>DateAdd(interval, number, dateValue).</summary>
Friend NotInheritable Class Holder085
    Public Shared Function InvokeStatic(ByVal interval As DateInterval, ByVal number As Double, ByVal dateValue As Date) As Date
        Return DateAdd(interval, number, dateValue)
    End Function
End Class

''' <summary>CDate.</summary>
Friend NotInheritable Class Holder050
    Public Shared Function InvokeStatic(ByVal value As Object) As Date
        Return CDate(value)
    End Function
End Class

''' <summary>CDec.</summary>
Friend NotInheritable Class Sentinel94
    Public Shared Function InvokeStatic(ByVal value As Object) As Decimal
        Return CDec(value)
    End Function
End Class

''' <summary>Format(expression, style).</summary>
Friend NotInheritable Class Sentinel13
    Public Shared Function InvokeStatic(ByVal expression As Object, ByVal style As String) As String
        Return Format(expression, style)
    End Function
End Class

''' <summary>Object.ToString().</summary>
Friend NotInheritable Class ExceptionText
    Public Shared Function Invoke(ByVal value As Object) As String
        Return value.ToString()
    End Function
End Class

''' <summary>String.Replace(oldValue, newValue).</summary>
Friend NotInheritable Class TextFormatter
    Public Shared Function Invoke(ByVal text As String, ByVal oldValue As String, ByVal newValue As String) As String
        Return text.Replace(oldValue, newValue)
    End Function
End Class

''' <summary>RuntimeHelpers.GetObjectValue.</summary>
Friend NotInheritable Class ObjectConverter
    Public Shared Function InvokeStatic(ByVal value As Object) As Object
        Return System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(value)
    End Function
End Class

''' <summary>IsNumeric.</summary>
Friend NotInheritable Class EmptyCheck
    Public Shared Function InvokeStatic(ByVal value As Object) As Boolean
        Return IsNumeric(value)
    End Function
End Class

''' <summary>New String(length - 1) {}: an array of the given length.</summary>
Friend NotInheritable Class StringArrayFactory
    Public Shared Function CreateArray(ByVal length As Integer) As String()
        Return New String(length - 1) {}
    End Function
End Class

''' <summary>String.Concat(values).</summary>
Friend NotInheritable Class Sentinel26
    Public Shared Function InvokeStatic(ByVal values As String()) As String
        Return String.Concat(values)
    End Function
End Class

''' <summary>String.Concat(left, right).</summary>
Friend NotInheritable Class Holder093
    Public Shared Function InvokeStatic(ByVal left As String, ByVal right As String) As String
        Return String.Concat(left, right)
    End Function
End Class

''' <summary>Operators.ConcatenateObject(left, right).</summary>
Friend NotInheritable Class TextWrapper
    Public Shared Function InvokeStatic(ByVal left As Object, ByVal right As Object) As Object
        Return CompilerServices.Operators.ConcatenateObject(left, right)
    End Function
End Class

''' <summary>CStr.</summary>
Friend NotInheritable Class Holder016
    Public Shared Function InvokeStatic(ByVal value As Object) As String
        Return CStr(value)
    End Function
End Class

''' <summary>MsgBox(prompt, buttons, title).</summary>
Friend NotInheritable Class Holder072
    Public Shared Function InvokeStatic(ByVal prompt As Object, ByVal buttons As MsgBoxStyle, ByVal title As Object) As MsgBoxResult
        Return MsgBox(prompt, buttons, title)
    End Function
End Class

''' <summary>Exception.Message.</summary>
Friend NotInheritable Class Holder080
    Public Shared Function Invoke(ByVal ex As Exception) As String
        Return ex.Message
    End Function
End Class

''' <summary>
''' Stand-in for the hidden message-box title: its data is not in this repository, so it reads as empty.
''' </summary>
Friend NotInheritable Class Holder008
    Public Shared ReadOnly Property Payload As Object
        Get
            Return String.Empty
        End Get
    End Property
End Class
