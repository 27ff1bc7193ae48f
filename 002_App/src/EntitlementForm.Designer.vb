<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EntitlementForm
    Inherits ChildForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = CType(New DevExpress.XtraGrid.StyleFormatCondition(), DevExpress.XtraGrid.StyleFormatCondition)
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = CType(New DevExpress.XtraGrid.StyleFormatCondition(), DevExpress.XtraGrid.StyleFormatCondition)
        Dim Pie3DSeriesView1 As DevExpress.XtraCharts.Pie3DSeriesView = CType(New DevExpress.XtraCharts.Pie3DSeriesView(), DevExpress.XtraCharts.Pie3DSeriesView)
        Me.StatusColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ParcelCaptionLabel = New DevExpress.XtraEditors.LabelControl()
        Me.DetailsGroup = New DevExpress.XtraEditors.GroupControl()
        Me.OwnerCaptionLabel = New DevExpress.XtraEditors.LabelControl()
        Me.AddressCaptionLabel = New DevExpress.XtraEditors.LabelControl()
        Me.BuildingNoCaptionLabel = New DevExpress.XtraEditors.LabelControl()
        Me.ContractorCaptionLabel = New DevExpress.XtraEditors.LabelControl()
        Me.AddressLabel = New DevExpress.XtraEditors.LabelControl()
        Me.BuildingNoLabel = New DevExpress.XtraEditors.LabelControl()
        Me.ContractorLabel = New DevExpress.XtraEditors.LabelControl()
        Me.OwnerLabel = New DevExpress.XtraEditors.LabelControl()
        Me.ParcelLabel = New DevExpress.XtraEditors.LabelControl()
        Me.EntitlementGrid = New DevExpress.XtraGrid.GridControl()
        Me.EntitlementView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DetailColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.EntitlementNoColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.EntitlementDateColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DateEditor = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.CompletionRateColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CompletionRateEditor = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.EntitlementValueColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NotesColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteRowMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgressChart = New DevExpress.XtraCharts.ChartControl()
        CType(Me.DetailsGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DetailsGroup.SuspendLayout()
        CType(Me.EntitlementGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EntitlementView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditor.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompletionRateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridContextMenu.SuspendLayout()
        CType(Me.ProgressChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Pie3DSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusColumn
        '
        Me.StatusColumn.Caption = "DURUM"
        Me.StatusColumn.FieldName = "DURUM"
        Me.StatusColumn.Name = "StatusColumn"
        Me.StatusColumn.OptionsColumn.AllowEdit = False
        '
        'ParcelCaptionLabel
        '
        Me.ParcelCaptionLabel.Appearance.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ParcelCaptionLabel.Location = New System.Drawing.Point(23, 34)
        Me.ParcelCaptionLabel.Name = "ParcelCaptionLabel"
        Me.ParcelCaptionLabel.Size = New System.Drawing.Size(99, 13)
        Me.ParcelCaptionLabel.TabIndex = 0
        Me.ParcelCaptionLabel.Text = "150-GÜN ŞARTI NO"
        '
        'DetailsGroup
        '
        Me.DetailsGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DetailsGroup.Controls.Add(Me.OwnerCaptionLabel)
        Me.DetailsGroup.Controls.Add(Me.AddressCaptionLabel)
        Me.DetailsGroup.Controls.Add(Me.BuildingNoCaptionLabel)
        Me.DetailsGroup.Controls.Add(Me.ContractorCaptionLabel)
        Me.DetailsGroup.Controls.Add(Me.AddressLabel)
        Me.DetailsGroup.Controls.Add(Me.BuildingNoLabel)
        Me.DetailsGroup.Controls.Add(Me.ContractorLabel)
        Me.DetailsGroup.Controls.Add(Me.OwnerLabel)
        Me.DetailsGroup.Controls.Add(Me.ParcelLabel)
        Me.DetailsGroup.Controls.Add(Me.ParcelCaptionLabel)
        Me.DetailsGroup.Location = New System.Drawing.Point(12, 12)
        Me.DetailsGroup.Name = "DetailsGroup"
        Me.DetailsGroup.Size = New System.Drawing.Size(874, 137)
        Me.DetailsGroup.TabIndex = 1
        Me.DetailsGroup.Text = "YAPI TANIM BİLGİLERİ"
        '
        'OwnerCaptionLabel
        '
        Me.OwnerCaptionLabel.Appearance.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold)
        Me.OwnerCaptionLabel.Location = New System.Drawing.Point(23, 62)
        Me.OwnerCaptionLabel.Name = "OwnerCaptionLabel"
        Me.OwnerCaptionLabel.Size = New System.Drawing.Size(61, 13)
        Me.OwnerCaptionLabel.TabIndex = 0
        Me.OwnerCaptionLabel.Text = ""
        '
        'AddressCaptionLabel
        '
        Me.AddressCaptionLabel.Appearance.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AddressCaptionLabel.Location = New System.Drawing.Point(490, 62)
        Me.AddressCaptionLabel.Name = "AddressCaptionLabel"
        Me.AddressCaptionLabel.Size = New System.Drawing.Size(33, 13)
        Me.AddressCaptionLabel.TabIndex = 0
        Me.AddressCaptionLabel.Text = ""
        '
        'BuildingNoCaptionLabel
        '
        Me.BuildingNoCaptionLabel.Appearance.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BuildingNoCaptionLabel.Location = New System.Drawing.Point(490, 34)
        Me.BuildingNoCaptionLabel.Name = "BuildingNoCaptionLabel"
        Me.BuildingNoCaptionLabel.Size = New System.Drawing.Size(42, 13)
        Me.BuildingNoCaptionLabel.TabIndex = 0
        Me.BuildingNoCaptionLabel.Text = ""
        '
        'ContractorCaptionLabel
        '
        Me.ContractorCaptionLabel.Appearance.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ContractorCaptionLabel.Location = New System.Drawing.Point(23, 91)
        Me.ContractorCaptionLabel.Name = "ContractorCaptionLabel"
        Me.ContractorCaptionLabel.Size = New System.Drawing.Size(58, 13)
        Me.ContractorCaptionLabel.TabIndex = 0
        Me.ContractorCaptionLabel.Text = ""
        '
        'AddressLabel
        '
        Me.AddressLabel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.AddressLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.AddressLabel.Location = New System.Drawing.Point(554, 62)
        Me.AddressLabel.Name = "AddressLabel"
        Me.AddressLabel.Size = New System.Drawing.Size(302, 66)
        Me.AddressLabel.TabIndex = 0
        '
        'BuildingNoLabel
        '
        Me.BuildingNoLabel.Location = New System.Drawing.Point(554, 34)
        Me.BuildingNoLabel.Name = "BuildingNoLabel"
        Me.BuildingNoLabel.Size = New System.Drawing.Size(0, 13)
        Me.BuildingNoLabel.TabIndex = 0
        '
        'ContractorLabel
        '
        Me.ContractorLabel.Location = New System.Drawing.Point(132, 91)
        Me.ContractorLabel.Name = "ContractorLabel"
        Me.ContractorLabel.Size = New System.Drawing.Size(0, 13)
        Me.ContractorLabel.TabIndex = 0
        '
        'OwnerLabel
        '
        Me.OwnerLabel.Location = New System.Drawing.Point(132, 62)
        Me.OwnerLabel.Name = "OwnerLabel"
        Me.OwnerLabel.Size = New System.Drawing.Size(0, 13)
        Me.OwnerLabel.TabIndex = 0
        '
        'ParcelLabel
        '
        Me.ParcelLabel.Location = New System.Drawing.Point(132, 34)
        Me.ParcelLabel.Name = "ParcelLabel"
        Me.ParcelLabel.Size = New System.Drawing.Size(0, 13)
        Me.ParcelLabel.TabIndex = 0
        '
        'EntitlementGrid
        '
        Me.EntitlementGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EntitlementGrid.Cursor = System.Windows.Forms.Cursors.Default
        Me.EntitlementGrid.Location = New System.Drawing.Point(12, 176)
        Me.EntitlementGrid.MainView = Me.EntitlementView
        Me.EntitlementGrid.Name = "EntitlementGrid"
        Me.EntitlementGrid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.CompletionRateEditor, Me.DateEditor})
        Me.EntitlementGrid.Size = New System.Drawing.Size(874, 201)
        Me.EntitlementGrid.TabIndex = 2
        Me.EntitlementGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.EntitlementView})
        '
        'EntitlementView
        '
        Me.EntitlementView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.DetailColumn, Me.EntitlementNoColumn, Me.EntitlementDateColumn, Me.CompletionRateColumn, Me.EntitlementValueColumn, Me.NotesColumn, Me.StatusColumn})
        StyleFormatCondition1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        StyleFormatCondition1.Appearance.Options.UseBackColor = True
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.StatusColumn
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = "ÖDEME ALINDI"
        StyleFormatCondition2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        StyleFormatCondition2.Appearance.Options.UseBackColor = True
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Column = Me.StatusColumn
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Value1 = "ÖDEME İPTAL EDİLDİ"
        Me.EntitlementView.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition2})
        Me.EntitlementView.GridControl = Me.EntitlementGrid
        Me.EntitlementView.Name = "EntitlementView"
        Me.EntitlementView.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.EntitlementView.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.EntitlementView.OptionsView.ShowAutoFilterRow = True
        Me.EntitlementView.OptionsView.ShowGroupPanel = False
        Me.EntitlementView.OptionsView.ShowViewCaption = True
        Me.EntitlementView.ViewCaption = "İŞLENEN HAKLAR ŞABLON RAPORU"
        '
        'DetailColumn
        '
        Me.DetailColumn.FieldName = ""
        Me.DetailColumn.Name = "DetailColumn"
        Me.DetailColumn.OptionsColumn.AllowEdit = False
        Me.DetailColumn.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        '
        'EntitlementNoColumn
        '
        Me.EntitlementNoColumn.Caption = "H.NO"
        Me.EntitlementNoColumn.FieldName = "HAKNO"
        Me.EntitlementNoColumn.Name = "EntitlementNoColumn"
        Me.EntitlementNoColumn.OptionsColumn.AllowEdit = False
        Me.EntitlementNoColumn.Visible = True
        Me.EntitlementNoColumn.VisibleIndex = 0
        '
        'EntitlementDateColumn
        '
        Me.EntitlementDateColumn.Caption = "HAK TARİHİ"
        Me.EntitlementDateColumn.ColumnEdit = Me.DateEditor
        Me.EntitlementDateColumn.FieldName = "HAKTARIH"
        Me.EntitlementDateColumn.Name = "EntitlementDateColumn"
        Me.EntitlementDateColumn.OptionsEditForm.StartNewRow = True
        Me.EntitlementDateColumn.Visible = True
        Me.EntitlementDateColumn.VisibleIndex = 1
        '
        'DateEditor
        '
        Me.DateEditor.AutoHeight = False
        Me.DateEditor.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEditor.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEditor.Name = "DateEditor"
        '
        'CompletionRateColumn
        '
        Me.CompletionRateColumn.Caption = "HAK %"
        Me.CompletionRateColumn.ColumnEdit = Me.CompletionRateEditor
        Me.CompletionRateColumn.FieldName = "GERCEKLESME_ORANI"
        Me.CompletionRateColumn.Name = "CompletionRateColumn"
        Me.CompletionRateColumn.OptionsEditForm.StartNewRow = True
        Me.CompletionRateColumn.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.CompletionRateColumn.Visible = True
        Me.CompletionRateColumn.VisibleIndex = 2
        '
        'CompletionRateEditor
        '
        Me.CompletionRateEditor.AutoHeight = False
        Me.CompletionRateEditor.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CompletionRateEditor.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.CompletionRateEditor.Name = "CompletionRateEditor"
        '
        'EntitlementValueColumn
        '
        Me.EntitlementValueColumn.Caption = "HAK %"
        Me.EntitlementValueColumn.FieldName = "HAK_OLUSAN_FARK_BEDELI"
        Me.EntitlementValueColumn.Name = "EntitlementValueColumn"
        Me.EntitlementValueColumn.OptionsColumn.AllowEdit = False
        Me.EntitlementValueColumn.OptionsEditForm.StartNewRow = True
        Me.EntitlementValueColumn.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.EntitlementValueColumn.Visible = True
        Me.EntitlementValueColumn.VisibleIndex = 3
        '
        'NotesColumn
        '
        Me.NotesColumn.Caption = "AÇIKLAMA"
        Me.NotesColumn.FieldName = "NOTLAR"
        Me.NotesColumn.Name = "NotesColumn"
        Me.NotesColumn.Visible = True
        Me.NotesColumn.VisibleIndex = 4
        '
        'GridContextMenu
        '
        Me.GridContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteRowMenuItem})
        Me.GridContextMenu.Name = "GridContextMenu"
        Me.GridContextMenu.Size = New System.Drawing.Size(116, 26)
        '
        'DeleteRowMenuItem
        '
        Me.DeleteRowMenuItem.Name = "DeleteRowMenuItem"
        Me.DeleteRowMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.DeleteRowMenuItem.Text = "Satırı Sil"
        '
        'ProgressChart
        '
        Me.ProgressChart.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressChart.Location = New System.Drawing.Point(16, 390)
        Me.ProgressChart.Name = "ProgressChart"
        Me.ProgressChart.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Pie3DSeriesView1.SizeAsPercentage = 100.0R
        Pie3DSeriesView1.SweepDirection = DevExpress.XtraCharts.PieSweepDirection.Clockwise
        Me.ProgressChart.SeriesTemplate.View = Pie3DSeriesView1
        Me.ProgressChart.Size = New System.Drawing.Size(870, 242)
        Me.ProgressChart.TabIndex = 3
        '
        'EntitlementForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(898, 644)
        Me.Controls.Add(Me.ProgressChart)
        Me.Controls.Add(Me.EntitlementGrid)
        Me.Controls.Add(Me.DetailsGroup)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EntitlementForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ONAYLANAN MIKTAR RAPORU"
        CType(Me.DetailsGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DetailsGroup.ResumeLayout(False)
        Me.DetailsGroup.PerformLayout()
        CType(Me.EntitlementGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EntitlementView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditor.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompletionRateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridContextMenu.ResumeLayout(False)
        CType(Pie3DSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ParcelCaptionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DetailsGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents OwnerCaptionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents AddressCaptionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BuildingNoCaptionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ContractorCaptionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EntitlementGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents EntitlementView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents AddressLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BuildingNoLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ContractorLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OwnerLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ParcelLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EntitlementNoColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EntitlementDateColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CompletionRateColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EntitlementValueColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NotesColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StatusColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DetailColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CompletionRateEditor As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents DateEditor As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteRowMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgressChart As DevExpress.XtraCharts.ChartControl
End Class
