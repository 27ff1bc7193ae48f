' Stand-in for DevExpress: the editors of the document editor's side panel and ribbon (DevExpress.XtraEditors),
' each built on the WinForms control it resembles. DevExpress is not served anywhere reachable.
Namespace DevExpress.XtraEditors

    Public Class TextEdit
        Inherits TextBox
    End Class

    Public Class ButtonEdit
        Inherits TextEdit
    End Class

    ''' <summary>A list box whose Items stay its own list of entries: a DataSource set on it is shown in their
    ''' place, and Items are shown again once DataSource is set back to Nothing.</summary>
    Public Class ListBoxControl
        Inherits ListBox
        Public Shadows ReadOnly Property Items As New ListBoxItemCollection(Me)

        Public Shadows Property DataSource As Object
            Get
                Return MyBase.DataSource
            End Get
            Set(value As Object)
                MyBase.DataSource = value
                ShowItems()
            End Set
        End Property

        Friend Sub ShowItems()
            If MyBase.DataSource IsNot Nothing Then Return
            MyBase.Items.Clear()
            For Each entry In Items
                MyBase.Items.Add(entry)
            Next
        End Sub
    End Class

    Public Class ListBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of Object)
        Private ReadOnly _owner As ListBoxControl
        Friend Sub New(owner As ListBoxControl)
            _owner = owner
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item)
            _owner.ShowItems()
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As Object)
            MyBase.SetItem(index, item)
            _owner.ShowItems()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _owner.ShowItems()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _owner.ShowItems()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemFontEdit
        Inherits RepositoryItem
    End Class

End Namespace
