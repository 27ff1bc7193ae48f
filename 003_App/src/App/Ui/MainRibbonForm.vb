' Sealed class whose constructor only calls InitializeComponent, nothing else.
Namespace App.Ui
Public NotInheritable Class MainRibbonForm

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
