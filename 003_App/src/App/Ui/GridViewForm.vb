Namespace App.Ui
Partial Public NotInheritable Class GridViewForm
    Inherits BaseDialogForm

    ''' <summary>
    ''' Calls InitializeComponent so the form's components are built by the end of construction.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
