Namespace App.Ui
    ''' <summary>
    ''' Names the form's code uses that no other file declares, declared here so that it builds. Nothing assigns
    ''' these fields yet: joining them to the controls that InitializeComponent creates is a later step.
    ''' </summary>
    Partial Public NotInheritable Class GridViewForm
        Inherits BaseDialogForm

        Friend WithEvents YearEdit As DevExpress.XtraEditors.ComboBoxEdit
        Friend WithEvents MonthEdit As DevExpress.XtraEditors.ComboBoxEdit
        Friend WithEvents ReportTypeEdit As DevExpress.XtraEditors.ComboBoxEdit
        Friend WithEvents BranchEdit As DevExpress.XtraEditors.ComboBoxEdit
        Friend WithEvents PeriodTypeEdit As DevExpress.XtraEditors.RadioGroup
        Friend WithEvents ReportGridControl As DevExpress.XtraGrid.GridControl
        Friend WithEvents ReportGridView As DevExpress.XtraGrid.Views.Grid.GridView
        Friend WithEvents cmbYear As DevExpress.XtraEditors.ComboBoxEdit
        Friend WithEvents cmbMonth As DevExpress.XtraEditors.ComboBoxEdit
        Friend WithEvents cmbResults As DevExpress.XtraEditors.ComboBoxEdit
        Friend WithEvents reportTypeSelector As DevExpress.XtraEditors.RadioGroup
        Friend WithEvents gridView As DevExpress.XtraGrid.Views.Grid.GridView
        Friend WithEvents resultGrid As DevExpress.XtraGrid.GridControl
        Friend WithEvents FormatSelector As DevExpress.XtraEditors.ComboBoxEdit

        ''' <summary>The folder the program runs from, which holds its macro files.</summary>
        Private Function MacroAddressAll() As String
            Return Application.StartupPath
        End Function

        ''' <summary>The program that opens a finished file: the system's own file opener.</summary>
        Private Function ViewerPath() As String
            Return If(Environment.OSVersion.Platform = PlatformID.Unix, "xdg-open", "explorer.exe")
        End Function

        ''' <summary>The report's title, which RunReport compares to choose its queries: the dialog's caption.</summary>
        Private Function BuildStatusMessage() As String
            Return Text
        End Function
    End Class
End Namespace
