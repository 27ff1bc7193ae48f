' Stand-in for DevExpress: the editors of the document editor's side panel and ribbon (DevExpress.XtraEditors),
' each built on the WinForms control it resembles. DevExpress is not served anywhere reachable.
Namespace DevExpress.XtraEditors

    Public Class TextEdit
        Inherits TextBox
    End Class

    Public Class ButtonEdit
        Inherits TextEdit
    End Class

    Public Class ListBoxControl
        Inherits ListBox
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemFontEdit
        Inherits RepositoryItem
    End Class

End Namespace
