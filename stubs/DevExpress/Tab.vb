' Stand-in for DevExpress: tab pages (DevExpress.XtraTab) on the WinForms TabControl. DevExpress is not
' served anywhere reachable.
Imports DevExpress.Utils

Namespace DevExpress.XtraTab

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As New AppearanceObject()

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PageAppearance
        Public ReadOnly Property PageClient As New AppearanceObject()
        Public ReadOnly Property Header As New AppearanceObject()
    End Class

    Public Class XtraTabPage
        Inherits TabPage
        Public ReadOnly Property Appearance As New PageAppearance()
    End Class

End Namespace
