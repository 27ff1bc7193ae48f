Namespace App.Ui
Partial Public NotInheritable Class MainForm


#Region "Form ve Kontroller Olayları"

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ActionButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton.Click
        Try
        Catch exception As System.Exception
            ExceptionLogger.LogException2(exception, Me, sender, e)
            Throw
        End Try
    End Sub

    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
        Catch exception As System.Exception
            ExceptionLogger.LogException2(exception, Me, sender, e)
            Throw
        End Try
    End Sub

#End Region


End Class
End Namespace
