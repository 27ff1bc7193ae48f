Namespace App.Ui
Partial Public NotInheritable Class RichEditRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Sub New(ByVal c As String)
        InstanceHolder1312.cc1a9f521ca525accf964cb88b2f40d26(Me, New FormClosingEventHandler(AddressOf ConfirmExit))
        InstanceHolder0523.cc1a9f521ca525accf964cb88b2f40d26(Me, New EventHandler(AddressOf HandleProcessClick))

        RefreshLayout()
        InitializeControls()
        ApplyReadOnlyState()
        SubscribeDocumentEvents()

        StaticHolder149.c6df41b592b0e1dbef64d23ab8ca0f2eb(SpellChecker, RichEditControl)
        StaticHolder023.c6df41b592b0e1dbef64d23ab8ca0f2eb(textEdit, c)
        ' The flag is True only when the lookup returns a nonzero value.
        InstanceHolder013.c6df41b592b0e1dbef64d23ab8ca0f2eb(textEdit, ResourceLookup.c16bdfdfdf537497971ad4aa4c6c334df(16372) <> 0)
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            Try
                If disposing Then
                    ' The container can be Nothing, so it is passed on only when set.
                    If _components IsNot Nothing Then
                        StaticHolder140.c6df41b592b0e1dbef64d23ab8ca0f2eb(_components)
                    End If
                End If
            Finally
                ' This call sits in Finally, so it runs even when releasing the component list
                ' throws.
                InstanceHolder0613.cc1a9f521ca525accf964cb88b2f40d26(Me, disposing)
            End Try
        Catch ex As Exception
            ExceptionLogger.cb22d1e4ec7396254deb959582c51080c(ex, Me, disposing)
            ' A bare Throw rethrows after logging and keeps the original stack trace.
            Throw
        End Try
    End Sub

End Class
End Namespace
