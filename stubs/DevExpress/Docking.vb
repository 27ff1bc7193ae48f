' Stand-in for DevExpress: dock panels (DevExpress.XtraBars.Docking). DevExpress is not served anywhere
' reachable; a dock panel is a plain Panel docked to its form, shown or hidden by its Visibility.
Namespace DevExpress.XtraBars.Docking

    Public Enum DockVisibility
        Visible
        Hidden
        AutoHide
    End Enum

    ''' <summary>Keeps the form whose dock panels it manages; the panels dock themselves.</summary>
    Public Class DockManager
        Inherits Component
        Public Property Form As ContainerControl
    End Class

    Public Class DockPanel
        Inherits Panel
        Private _visibility As DockVisibility

        ''' <summary>Visible shows the panel. Hidden hides it, and so does AutoHide: a plain panel has no
        ''' auto-hide strip to slide out from.</summary>
        Public Property Visibility As DockVisibility
            Get
                Return _visibility
            End Get
            Set(value As DockVisibility)
                _visibility = value
                Visible = (value = DockVisibility.Visible)
            End Set
        End Property
    End Class

    ''' <summary>The client area of a dock panel, holding the panel's controls.</summary>
    Public Class ControlContainer
        Inherits Panel
    End Class

End Namespace
