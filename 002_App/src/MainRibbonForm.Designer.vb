<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region " The ancestor dispose method "

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not components Is Nothing Then components.Dispose()
            End If
            MyBase.Dispose(disposing)
        Catch
            Throw
        End Try
    End Sub

#End Region

    Private components As System.ComponentModel.IContainer

#Region " The code created using the Form Designer "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Form Designer.  Do not modify it using the code editor.
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl
        Me.MainPage = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.MainPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.StatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.BarAndDockingController = Nothing
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 1
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.MainPage})
        Me.RibbonControl.Size = New System.Drawing.Size(572, 144)
        Me.RibbonControl.StatusBar = Me.StatusBar
        '
        'MainPage
        '
        Me.MainPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.MainPageGroup})
        Me.MainPage.Name = "RibbonPage1"
        Me.MainPage.Text = "RibbonPage1"
        '
        'MainPageGroup
        '
        Me.MainPageGroup.Name = "RibbonPageGroup1"
        Me.MainPageGroup.Text = "RibbonPageGroup1"
        '
        'StatusBar
        '
        Me.StatusBar.Location = New System.Drawing.Point(0, 418)
        Me.StatusBar.Name = "RibbonStatusBar"
        Me.StatusBar.Ribbon = Me.RibbonControl
        Me.StatusBar.Size = New System.Drawing.Size(572, 31)
        '
        'MainRibbonForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(572, 449)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "AnaFrm"
        Me.Ribbon = Me.RibbonControl
        MyBase.StatusBar = Me.StatusBar
        Me.Text = "LanroLia"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents MainPage As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents MainPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents StatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar

#End Region

End Class
