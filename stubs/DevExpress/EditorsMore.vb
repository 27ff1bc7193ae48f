' Stand-in for DevExpress: the combo, check, picture and split editors and the enums the grid and dialog
' screens set (DevExpress.XtraEditors, its Controls and Repository namespaces, DevExpress.Utils), each built on
' the WinForms control it resembles. DevExpress is not served anywhere reachable.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Enum FindMode
        [Default]
        Always
        FindClick
    End Enum

    ''' <summary>A combo box whose items and text style are set through Properties.</summary>
    Public Class ComboBoxEdit
        Inherits ComboBox
        Public Sub New()
            Properties = New RepositoryItemComboBox(Me)
        End Sub
        Public ReadOnly Property Properties As RepositoryItemComboBox
        ''' <summary>The selected item, or the text when no item is selected.</summary>
        Public Property EditValue As Object
            Get
                Return If(SelectedItem, CObj(Text))
            End Get
            Set(value As Object)
                Text = Convert.ToString(value)
            End Set
        End Property
    End Class

    ''' <summary>A check box whose caption is set through Properties.</summary>
    Public Class CheckEdit
        Inherits CheckBox
        Public Sub New()
            Properties = New RepositoryItemCheckEdit(Me)
        End Sub
        Public ReadOnly Property Properties As RepositoryItemCheckEdit
    End Class

    Public Class SplitContainerControl : Inherits SplitContainer : End Class
    Public Class SplitterControl : Inherits Splitter : End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
    End Enum

    Public Enum PictureSizeMode
        Clip
        Stretch
        Zoom
        StretchHorizontal
        StretchVertical
        Squeeze
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Partial Public Class RepositoryItem
        Public Property BorderStyle As BorderStyles
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItem
        Private ReadOnly _owner As ComboBoxEdit
        Friend Sub New(owner As ComboBoxEdit)
            _owner = owner
        End Sub
        ''' <summary>The combo box's own items.</summary>
        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                Return _owner.Items
            End Get
        End Property
        Public Property DropDownRows As Integer
        ''' <summary>Any style but Standard lets the user only pick from the list.</summary>
        Public Property TextEditStyle As TextEditStyles
            Get
                Return If(_owner.DropDownStyle = ComboBoxStyle.DropDown, TextEditStyles.Standard, TextEditStyles.DisableTextEditor)
            End Get
            Set(value As TextEditStyles)
                _owner.DropDownStyle = If(value = TextEditStyles.Standard, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
            End Set
        End Property
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private ReadOnly _owner As CheckEdit
        Friend Sub New(owner As CheckEdit)
            _owner = owner
        End Sub
        Public Property Caption As String
            Get
                Return _owner.Text
            End Get
            Set(value As String)
                _owner.Text = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Public Property AllowFocused As Boolean = True
        Public Property CustomHeight As Integer
        Public Property PictureInterpolationMode As Drawing2D.InterpolationMode
        Public Property SizeMode As PictureSizeMode
    End Class

End Namespace

Namespace DevExpress.Utils

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Partial Public Class TextOptions
        Public Property WordWrap As WordWrap
    End Class

End Namespace
