' Child window that passes itself to Program.RestoreFormState when it loads and to
' Program.SaveFormState when it begins closing.
Option Strict On
Option Explicit On
Partial Public Class ChildForm

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ChildForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Program.SaveFormState(Me)
    End Sub

    Private Sub ChildForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Program.RestoreFormState(Me)
    End Sub

End Class
