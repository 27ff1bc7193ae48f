' Holds the fields of a ribbon form that pair a rich-edit bar controller and extra ribbon items
' with docking controls for a side panel.
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.Keyboard
Imports DevExpress.XtraRichEdit.Commands
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraRichEdit.Services
Imports DevExpress.XtraRichEdit.UI

Namespace App.Ui
Partial Public NotInheritable Class RichEditRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region " Variables Declaration "
    ''' <summary>
    ''' WithEvents lets handler methods bind to this controller's events through Handles clauses.
    ''' </summary>
    Friend WithEvents BarController As RichEditBarController
    Private WithEvents SupportPage As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents PageBreakItem2 As InsertPageBreakItem2
    ''' <summary>
    ''' In DevExpress docking, panels belong to a dock manager, and a ControlContainer is a panel's
    ''' client area where its controls go.
    ''' </summary>
    Friend WithEvents DockingManager As DockManager
    Friend WithEvents SidePanel As DockPanel
    Friend WithEvents PanelContent As ControlContainer
#End Region  '/ Variables Declaration 
End Class
End Namespace
