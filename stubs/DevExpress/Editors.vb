' Stand-in for DevExpress: forms and editors (DevExpress.XtraEditors and its Controls and Repository
' namespaces), each built on the WinForms control it resembles. DevExpress is not served anywhere reachable.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class XtraForm
        Inherits Form
    End Class

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum

    Public Class LabelControl
        Inherits Label
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Property AutoSizeMode As LabelAutoSizeMode
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SimpleButton
        Inherits Button
    End Class

    ''' <summary>A date editor on DateTimePicker whose value may also be empty (Nothing).</summary>
    Public Class DateEdit
        Inherits DateTimePicker
        Private _editValue As Object
        Public ReadOnly Property Properties As New RepositoryItemDateEdit()

        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                _editValue = value
                If TypeOf value Is Date Then MyBase.Value = CDate(value)
            End Set
        End Property

        ''' <summary>The edited date, or Date.MinValue while the editor is empty.</summary>
        Public Property DateTime As Date
            Get
                If _editValue Is Nothing Then Return Date.MinValue
                Return CDate(_editValue)
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(e As EventArgs)
            _editValue = MyBase.Value
            MyBase.OnValueChanged(e)
        End Sub
    End Class

    ''' <summary>A checked list whose items carry a value, a description and a check state.</summary>
    Public Class CheckedListBoxControl
        Inherits CheckedListBox
        Implements ISupportInitialize

        Public Shadows Event ItemCheck As ItemCheckEventHandler

        Public Sub New()
            _items = New CheckedListBoxItemCollection(Me)
        End Sub

        Private ReadOnly _items As CheckedListBoxItemCollection
        Public Shadows ReadOnly Property Items As CheckedListBoxItemCollection
            Get
                Return _items
            End Get
        End Property

        Friend ReadOnly Property BaseItems As ObjectCollection
            Get
                Return MyBase.Items
            End Get
        End Property

        ''' <summary>The checked items, in list order.</summary>
        Public Shadows ReadOnly Property CheckedItems As List(Of CheckedListBoxItem)
            Get
                Dim result As New List(Of CheckedListBoxItem)
                For Each item As CheckedListBoxItem In MyBase.Items
                    If item.CheckState = CheckState.Checked Then result.Add(item)
                Next
                Return result
            End Get
        End Property

        ' The item's state changes before the handlers run, so they read the new state.
        Protected Overrides Sub OnItemCheck(ice As System.Windows.Forms.ItemCheckEventArgs)
            MyBase.OnItemCheck(ice)
            Dim item As CheckedListBoxItem = _items(ice.Index)
            item.CheckState = ice.NewValue
            RaiseEvent ItemCheck(Me, New Controls.ItemCheckEventArgs(ice.Index, ice.NewValue))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A group of radio buttons, one for each item of Properties.Items.</summary>
    Public Class RadioGroup
        Inherits Panel
        Private _selectedIndex As Integer = -1
        Public ReadOnly Property Properties As RepositoryItemRadioGroup
        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            Properties = New RepositoryItemRadioGroup(Me)
        End Sub

        Public Property SelectedIndex As Integer
            Get
                Return _selectedIndex
            End Get
            Set(value As Integer)
                If value = _selectedIndex Then Exit Property
                _selectedIndex = value
                For i As Integer = 0 To Controls.Count - 1
                    CType(Controls(i), RadioButton).Checked = (i = value)
                Next
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public ReadOnly Property EditValue As Object
            Get
                If _selectedIndex < 0 OrElse _selectedIndex >= Properties.Items.Count Then Return Nothing
                Return Properties.Items(_selectedIndex).Value
            End Get
        End Property

        Friend Sub RebuildButtons()
            Controls.Clear()
            For i As Integer = 0 To Properties.Items.Count - 1
                Dim index As Integer = i
                Dim button As New RadioButton() With {.Text = Properties.Items(i).Description, .Top = i * 22, .Left = 4, .AutoSize = True, .Checked = (i = _selectedIndex)}
                AddHandler button.Click, Sub() SelectedIndex = index
                Controls.Add(button)
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Glyph
        Combo
        DropDown
        Ellipsis
        Delete
        OK
        Close
        Plus
        Minus
    End Enum

    Public Class EditorButton
        Public Sub New()
        End Sub
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        Public Property Kind As ButtonPredefines
    End Class

    Public Class EditorButtonCollection
        Inherits DevExpress.Utils.ItemCollection(Of EditorButton)
    End Class

    Public Class RadioGroupItem
        Public Sub New()
        End Sub
        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub
        Public Property Value As Object
        Public Property Description As String
    End Class

    ''' <summary>The items of a radio group; any change rebuilds the group's buttons.</summary>
    Public Class RadioGroupItemCollection
        Inherits DevExpress.Utils.ItemCollection(Of RadioGroupItem)
        Private ReadOnly _owner As RadioGroup
        Friend Sub New(owner As RadioGroup)
            _owner = owner
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As RadioGroupItem)
            MyBase.InsertItem(index, item)
            If _owner IsNot Nothing Then _owner.RebuildButtons()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If _owner IsNot Nothing Then _owner.RebuildButtons()
        End Sub
    End Class

    Public Class CheckedListBoxItem
        Public Sub New()
        End Sub
        Public Sub New(value As Object, description As String, checkState As CheckState)
            Me.Value = value
            Me.Description = description
            Me.CheckState = checkState
        End Sub
        Public Property Value As Object
        Public Property Description As String
        Public Property CheckState As CheckState
        Public Property Enabled As Boolean = True
        Public Overrides Function ToString() As String
            If String.IsNullOrEmpty(Description) Then Return CStr(Value)
            Return Description
        End Function
    End Class

    ''' <summary>The items of a checked list, kept in the list itself so that it shows them.</summary>
    Public Class CheckedListBoxItemCollection
        Private ReadOnly _owner As CheckedListBoxControl
        Friend Sub New(owner As CheckedListBoxControl)
            _owner = owner
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _owner.BaseItems.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As CheckedListBoxItem
            Get
                Return CType(_owner.BaseItems(index), CheckedListBoxItem)
            End Get
        End Property

        ''' <summary>The item holding this value, or Nothing.</summary>
        Default Public ReadOnly Property Item(itemValue As Object) As CheckedListBoxItem
            Get
                For Each candidate As CheckedListBoxItem In _owner.BaseItems
                    If Object.Equals(candidate.Value, itemValue) Then Return candidate
                Next
                Return Nothing
            End Get
        End Property

        Public Function Add(item As CheckedListBoxItem) As Integer
            Return _owner.BaseItems.Add(item, item.CheckState)
        End Function

        Public Function Add(value As Object, description As String, checkState As CheckState, enabled As Boolean) As Integer
            Return Add(New CheckedListBoxItem(value, description, checkState) With {.Enabled = enabled})
        End Function

        Public Sub AddRange(items As CheckedListBoxItem())
            For Each entry In items
                Add(entry)
            Next
        End Sub

        Public Sub Clear()
            _owner.BaseItems.Clear()
        End Sub
    End Class

    Public Class ItemCheckEventArgs
        Inherits EventArgs
        Public Sub New(index As Integer, state As CheckState)
            Me.Index = index
            Me.State = state
        End Sub
        Public ReadOnly Property Index As Integer
        Public ReadOnly Property State As CheckState
    End Class

    Public Delegate Sub ItemCheckEventHandler(sender As Object, e As ItemCheckEventArgs)

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String
        Public Property AutoHeight As Boolean = True
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property Buttons As New EditorButtonCollection()
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItem
        Public Property MinValue As Date = Date.MinValue
        Public Property MaxValue As Date = Date.MinValue
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItem()
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItem
        Public Property MinValue As Decimal
        Public Property MaxValue As Decimal
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Public ReadOnly Property Items As RadioGroupItemCollection
        Public Sub New()
            Me.New(Nothing)
        End Sub
        Friend Sub New(owner As RadioGroup)
            Items = New RadioGroupItemCollection(owner)
        End Sub
    End Class

End Namespace
