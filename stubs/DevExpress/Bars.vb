' Stand-in for DevExpress: the ribbon and bar items (DevExpress.XtraBars). DevExpress is not served anywhere
' reachable; pages, groups and items are plain components that keep what is set on them.
Namespace DevExpress.XtraBars

    Public Class BarItem
        Inherits Component
        Public Property Id As Integer
        Public Property Caption As String
        Public Property Name As String
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property Glyph As Image
        Public Property LargeGlyph As Image
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarStaticItem
        Inherits BarItem
    End Class

    Public Class RibbonGalleryBarItem
        Inherits BarItem
    End Class

    ''' <summary>An item that holds other items: a button group, or a drop-down of commands.</summary>
    Public Class BarButtonGroup
        Inherits BarItem
        Public ReadOnly Property ItemLinks As New BarItemCollection()
    End Class

    Public Class BarSubItem
        Inherits BarItem
        Public ReadOnly Property ItemLinks As New BarItemCollection()
    End Class

    ''' <summary>An item that shows an in-place editor set up by a repository item.</summary>
    Public Class BarEditItem
        Inherits BarItem
        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
    End Class

    Public Class PopupControlContainer
        Inherits Panel
    End Class

    Public Class BarItemCollection
        Inherits DevExpress.Utils.ItemCollection(Of BarItem)
    End Class

End Namespace

Namespace DevExpress.XtraBars.Ribbon

    Public Class RibbonForm
        Inherits DevExpress.XtraEditors.XtraForm
        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
    End Class

    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize
        Public Property BarAndDockingController As Object
        Public ReadOnly Property ExpandCollapseItem As New BarButtonItem()
        Public ReadOnly Property Items As New BarItemCollection()
        Public Property MaxItemId As Integer
        Public ReadOnly Property Pages As New RibbonPageCollection()
        Public ReadOnly Property PageCategories As New System.Collections.ObjectModel.Collection(Of RibbonPageCategory)()
        Public Property StatusBar As RibbonStatusBar

        Public Sub New()
            Dock = DockStyle.Top
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RibbonPageCollection
        Inherits DevExpress.Utils.ItemCollection(Of RibbonPage)
    End Class

    Public Class RibbonPage
        Inherits Component
        Public Property Name As String
        Public Property Text As String
        Public ReadOnly Property Groups As New RibbonPageGroupCollection()
    End Class

    Public Class RibbonPageGroupCollection
        Inherits DevExpress.Utils.ItemCollection(Of RibbonPageGroup)
    End Class

    Public Class RibbonPageGroup
        Inherits Component
        Public Property Name As String
        Public Property Text As String
        Public ReadOnly Property ItemLinks As New BarItemCollection()
    End Class

    ''' <summary>A set of contextual pages of the ribbon.</summary>
    Public Class RibbonPageCategory
        Inherits Component
        Public ReadOnly Property Pages As New RibbonPageCollection()
    End Class

    Public Class ApplicationMenu
        Inherits Component
        Public Property Ribbon As RibbonControl
        Public ReadOnly Property ItemLinks As New BarItemCollection()
    End Class

    Public Class RibbonStatusBar
        Inherits Control
        Public Property Ribbon As RibbonControl
        Public ReadOnly Property ItemLinks As New BarItemCollection()

        Public Sub New()
            Dock = DockStyle.Bottom
        End Sub
    End Class

End Namespace

Namespace DevExpress.Utils

    ''' <summary>The images of bar items; the stand-in keeps none.</summary>
    Public Class ImageCollection
        Inherits Component
    End Class

End Namespace

' Skins: the stand-in forms have no skins, so registering them and filling a gallery with them does nothing.
Namespace DevExpress.Skins
    Public NotInheritable Class SkinManager
        Public Shared Sub EnableFormSkins()
        End Sub
    End Class
End Namespace

Namespace DevExpress.UserSkins
    Public NotInheritable Class BonusSkins
        Public Shared Sub Register()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Helpers
    Public NotInheritable Class SkinHelper
        Public Shared Sub InitSkinGallery(ByVal galleryItem As Object, ByVal useDefaultCustomSkins As Boolean)
        End Sub
    End Class
End Namespace
