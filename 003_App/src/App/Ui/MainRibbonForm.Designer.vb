Namespace App.Ui
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class MainRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If components IsNot Nothing Then
                    components.Dispose()
                End If
            End If
            MyBase.Dispose(disposing)
        Catch ex As Exception
            ExceptionLogger.clsValneLixErrLogEkle(ex, Me, disposing)
            Throw
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = Nothing
        Try
            resources = New System.ComponentModel.ComponentResourceManager(GetType(MainRibbonForm))
            Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
            Me.RibbonPage = New DevExpress.XtraBars.Ribbon.RibbonPage()
            Me.RibbonPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
            Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
            Me.BarButtonItem = New DevExpress.XtraBars.BarButtonItem()
            CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'RibbonControl
            '
            Me.RibbonControl.ExpandCollapseItem.Id = 0
            Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.BarButtonItem})
            Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
            Me.RibbonControl.MaxItemId = 27
            Me.RibbonControl.Name = "RibbonControl"
            Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage})
            Me.RibbonControl.Size = New System.Drawing.Size(793, 190)
            Me.RibbonControl.StatusBar = Me.RibbonStatusBar
            '
            'RibbonPage
            '
            Me.RibbonPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup})
            Me.RibbonPage.Name = "RibbonPage1"
            Me.RibbonPage.Text = "RibbonPage1"
            '
            'RibbonPageGroup
            '
            Me.RibbonPageGroup.ItemLinks.Add(Me.BarButtonItem)
            Me.RibbonPageGroup.Name = "RibbonPageGroup1"
            Me.RibbonPageGroup.Text = "RibbonPageGroup1"
            '
            'RibbonStatusBar
            '
            Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 597)
            Me.RibbonStatusBar.Name = "RibbonStatusBar"
            Me.RibbonStatusBar.Ribbon = Me.RibbonControl
            Me.RibbonStatusBar.Size = New System.Drawing.Size(793, 31)
            '
            'BarButtonItem
            '
            Me.BarButtonItem.Caption = "BarButtonItem1"
            Me.BarButtonItem.Glyph = CType(resources.GetObject("BarButtonItem1.Glyph"), System.Drawing.Image)
            Me.BarButtonItem.Id = 26
            Me.BarButtonItem.LargeGlyph = CType(resources.GetObject("BarButtonItem1.LargeGlyph"), System.Drawing.Image)
            Me.BarButtonItem.Name = "BarButtonItem1"
            '
            'MainRibbonForm
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
            Me.ClientSize = New System.Drawing.Size(793, 628)
            Me.Controls.Add(Me.RibbonStatusBar)
            Me.Controls.Add(Me.RibbonControl)
            Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
            Me.IsMdiContainer = True
            Me.Name = "AcilanKutuphaneManager"
            Me.Ribbon = Me.RibbonControl
            Me.StatusBar = Me.RibbonStatusBar
            Me.Text = "AcilanKutuphaneManager"
            CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)
            Me.PerformLayout()

        Catch ex As Exception
            ExceptionLogger.clsValneLixErrLogEkle(ex, Me, resources)
            Throw
        End Try
    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
