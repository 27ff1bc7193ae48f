' Stand-in for DevExpress: a minimal ComboBoxEdit (DevExpress.XtraEditors) on ComboBox, for the document
' editor's side panel. DevExpress is not served anywhere reachable.
Namespace DevExpress.XtraEditors

    Public Class ComboBoxEdit
        Inherits ComboBox
    End Class

End Namespace
