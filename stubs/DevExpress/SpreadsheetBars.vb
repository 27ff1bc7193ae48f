' Stand-in for DevExpress: what the spreadsheet screen's ribbon needs beyond Bars.vb (DevExpress.XtraBars.Ribbon).
' DevExpress is not served anywhere reachable; these keep what is set on them.
Namespace DevExpress.XtraBars.Ribbon

    Partial Public Class RibbonPageGroup
        Public ReadOnly Property ItemLinks As New BarItemCollection()
    End Class

    Public Class RibbonPageCategory
        Inherits Component
        Public Property Name As String
        Public Property Text As String
        Public ReadOnly Property Pages As New RibbonPageCollection()
    End Class

End Namespace
