Namespace App.Ui
''' <summary>
''' Blank dialog form. All of its layout is set in the designer file.
''' </summary>
Public NotInheritable Class MainForm2
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
End Namespace
