' Ribbon form whose constructor only calls InitializeComponent.
Option Strict On
Option Explicit On
Partial Public Class MainRibbonForm

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
