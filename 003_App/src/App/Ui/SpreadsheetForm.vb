' Shows a spreadsheet file in a DevExpress spreadsheet form, registering a custom function and
' then loading the file in a format picked from the extension argument. The constructor is the
' only place state is set: it picks the format, reads the file through a shared-read stream and
' keeps the path, while Dispose releases the designer component container.
Namespace App.Ui
Partial Public NotInheritable Class SpreadsheetForm
    Inherits DevExpress.XtraEditors.XtraForm

    Dim _components As System.ComponentModel.IContainer

    Dim _filePath As String

    Public Sub New(filePath As String, Optional fileExtension As String = ".xls")
        Me.InitializeComponent()
        Workbook.CustomFunctions.Add(New NumberToTextFunction())

        ' Paths equal to resource string 50133 skip loading, leaving the control's empty workbook.
        If filePath <> StringResources.GetString(50133) Then
            Dim format As DevExpress.Spreadsheet.DocumentFormat
            ' Matching is exact string comparison, and any unmatched extension falls back to Xls.
            Select Case fileExtension
                Case StringResources.GetString(50140)
                    format = DevExpress.Spreadsheet.DocumentFormat.Csv
                Case StringResources.GetString(50149)
                    format = DevExpress.Spreadsheet.DocumentFormat.Xls
                Case StringResources.GetString(50158)
                    format = DevExpress.Spreadsheet.DocumentFormat.Xlsx
                Case Else
                    format = DevExpress.Spreadsheet.DocumentFormat.Xls
            End Select

            ' FileMode.Open throws if the file does not exist; the file is only read, also while
            ' another program has it open, and the stream is closed as soon as loading returns.
            Using stream As New System.IO.FileStream(filePath, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.ReadWrite)
                Dim loaded As Boolean = Me.SpreadsheetControl1.LoadDocument(stream, format)
            End Using
        End If

        ' Stored for every path, including the one that skipped loading.
        _filePath = filePath
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(disposing As Boolean)
        ' Component disposal happens only on an explicit Dispose, not during finalization.
        If disposing Then
            If _components IsNot Nothing Then
                _components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
End Namespace
