' Builds a ribbon rich-text editor form: the constructor hooks closing and load handlers, sets up
' skins, controls and document events, then fills the search box, while Dispose releases owned
' components.
Namespace App.Ui
Partial Public NotInheritable Class RichEditRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Sub New(ByVal searchText As String)
        AddHandler FormClosing, AddressOf ConfirmExit
        AddHandler Load, AddressOf FillPlaceholders

        RegisterSkins()
        InitializeControls()
        InitSkinGallery()
        SubscribeDocumentEvents()

        spellChecker.ParentContainer = richEditControl
        textEdit.Text = searchText
        ' The search box stays hidden whenever the looked-up resource value is zero.
        textEdit.Visible = ResourceLookup.GetInt32(16372) <> 0
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The Finally block disposes the base form even if releasing the components throws.
            Try
                If disposing Then
                    If _components IsNot Nothing Then
                        _components.Dispose()
                    End If
                End If
            Finally
                MyBase.Dispose(disposing)
            End Try
        Catch ex As Exception
            ' Logs the failure, then rethrows it with a bare Throw so the original stack trace is
            ' kept.
            ExceptionLogger.LogException1(ex, Me, disposing)
            Throw
        End Try
    End Sub

End Class
End Namespace
