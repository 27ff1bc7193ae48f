' Handles the closing of the spreadsheet form and errors raised by its spreadsheet control, and
' defines event arguments that carry an operation's success flag and exception. On closing, an
' unmodified document closes without a prompt; otherwise the message box answer decides whether
' the document is saved as Xls to _filePath or whether closing is cancelled. Both handlers log any
' failure and then rethrow it.
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraGrid
Imports DevExpress.XtraSpreadsheet.Menu
Imports DevExpress.XtraEditors

Namespace App.Ui
Partial Public NotInheritable Class SpreadsheetForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub ConfirmSaveOnClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim Er As DialogResult
        Try
            'Doing checks
            If Not SpreadsheetControl1.Modified Then
                ' Returning here leaves e.Cancel unchanged, so the form closes.
                Return
            End If
            'Checks passed, doing code

            Er = CType(MsgBox(StringResources.GetString(49987), CType(ResourceLookup.GetInt32(8796), MsgBoxStyle), StringResources.GetString(50110)), DialogResult)
            ' Any answer that matches neither looked-up number lets the form close without saving.
            If CInt(Er) = ResourceLookup.GetInt32(8800) Then
                SpreadsheetControl1.SaveDocument(_filePath, DevExpress.Spreadsheet.DocumentFormat.Xls)
            ElseIf CInt(Er) = ResourceLookup.GetInt32(8804) Then
                ' Closing is cancelled only when the looked-up number is nonzero.
                e.Cancel = ResourceLookup.GetInt32(8808) <> 0
            End If

        Catch ex As Exception
            ExceptionLogger.LogWithResult(ex, Me, sender, e, Er)
            Throw
        End Try
    End Sub

    Private Sub HandleUnhandledException(ByVal sender As Object, ByVal e As DevExpress.XtraSpreadsheet.SpreadsheetUnhandledExceptionEventArgs) Handles SpreadsheetControl1.UnhandledException
        Try
            Dim result As MsgBoxResult = MsgBox(e.Exception.Message, CType(ResourceLookup.GetInt32(8812), MsgBoxStyle), MessageBoxTitle.Value)
            ' A nonzero looked-up number marks the control's exception as handled.
            e.Handled = ResourceLookup.GetInt32(8816) <> 0
        Catch ex As Exception
            ExceptionLogger.Log(ex, Me, sender, e)
            Throw
        End Try
    End Sub
End Class

''' <summary>
''' The Friend fields stay writable inside the assembly; the properties only read them.
''' </summary>
Friend NotInheritable Class OperationResultEventArgs
    Inherits EventArgs

    Friend Succeeded As Boolean
    Friend [Error] As Exception

    Public Sub New(ByVal succeeded As Boolean, ByVal err As Exception)
        Me.Succeeded = succeeded
        [Error] = err
    End Sub

    Public ReadOnly Property IsSucceeded() As Boolean
        Get
            Return Succeeded
        End Get
    End Property

    Public ReadOnly Property ResultError() As Exception
        Get
            Return [Error]
        End Get
    End Property

End Class

End Namespace
