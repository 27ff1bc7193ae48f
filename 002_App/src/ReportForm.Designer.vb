<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportForm
    Inherits ChildForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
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
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim XyDiagram3D1 As DevExpress.XtraCharts.XYDiagram3D = New DevExpress.XtraCharts.XYDiagram3D()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim StackedBar3DSeriesLabel1 As DevExpress.XtraCharts.StackedBar3DSeriesLabel = New DevExpress.XtraCharts.StackedBar3DSeriesLabel()
        Dim StackedBar3DSeriesView1 As DevExpress.XtraCharts.StackedBar3DSeriesView = New DevExpress.XtraCharts.StackedBar3DSeriesView()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim StackedBar3DSeriesView2 As DevExpress.XtraCharts.StackedBar3DSeriesView = New DevExpress.XtraCharts.StackedBar3DSeriesView()
        Dim StackedBar3DSeriesView3 As DevExpress.XtraCharts.StackedBar3DSeriesView = New DevExpress.XtraCharts.StackedBar3DSeriesView()
        Me.MeterNoColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FilterGroup = New DevExpress.XtraEditors.GroupControl()
        Me.ToDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.SectionList = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.FromDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.RunButton = New DevExpress.XtraEditors.SimpleButton()
        Me.DateRangeLabel = New DevExpress.XtraEditors.LabelControl()
        Me.ReportGrid = New DevExpress.XtraGrid.GridControl()
        Me.ReportGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.MeterTypeColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SectionColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CountColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SupplyDateColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LifetimeColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ResultTabs = New DevExpress.XtraTab.XtraTabControl()
        Me.GridTab = New DevExpress.XtraTab.XtraTabPage()
        Me.ExportButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ChartTab = New DevExpress.XtraTab.XtraTabPage()
        Me.OptionsGroup = New DevExpress.XtraEditors.GroupControl()
        Me.SeriesList = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.ChartTypeRadio = New DevExpress.XtraEditors.RadioGroup()
        Me.ChartExportButton = New DevExpress.XtraEditors.SimpleButton()
        Me.TrendChart = New DevExpress.XtraCharts.ChartControl()
        CType(Me.FilterGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FilterGroup.SuspendLayout()
        CType(Me.ToDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SectionList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ResultTabs.SuspendLayout()
        Me.GridTab.SuspendLayout()
        Me.ChartTab.SuspendLayout()
        CType(Me.OptionsGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionsGroup.SuspendLayout()
        CType(Me.SeriesList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartTypeRadio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrendChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram3D1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(StackedBar3DSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(StackedBar3DSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(StackedBar3DSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(StackedBar3DSeriesView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MeterNoColumn
        '
        Me.MeterNoColumn.Caption = "Sayaç Tipi"
        Me.MeterNoColumn.FieldName = "SAYAC_NO"
        Me.MeterNoColumn.Name = "MeterNoColumn"
        Me.MeterNoColumn.OptionsColumn.ShowInCustomizationForm = False
        '
        'FilterGroup
        '
        Me.FilterGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FilterGroup.AutoSize = True
        Me.FilterGroup.Controls.Add(Me.ToDateEdit)
        Me.FilterGroup.Controls.Add(Me.SectionList)
        Me.FilterGroup.Controls.Add(Me.FromDateEdit)
        Me.FilterGroup.Controls.Add(Me.RunButton)
        Me.FilterGroup.Controls.Add(Me.DateRangeLabel)
        Me.FilterGroup.Location = New System.Drawing.Point(7, 12)
        Me.FilterGroup.Name = "FilterGroup"
        Me.FilterGroup.Size = New System.Drawing.Size(192, 503)
        Me.FilterGroup.TabIndex = 0
        Me.FilterGroup.Text = ""
        '
        'ToDateEdit
        '
        Me.ToDateEdit.EditValue = Nothing
        Me.ToDateEdit.Location = New System.Drawing.Point(103, 63)
        Me.ToDateEdit.Name = "ToDateEdit"
        Me.ToDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ToDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ToDateEdit.Size = New System.Drawing.Size(82, 20)
        Me.ToDateEdit.TabIndex = 3
        Me.ToDateEdit.Visible = False
        '
        'SectionList
        '
        Me.SectionList.CheckOnClick = True
        Me.SectionList.Location = New System.Drawing.Point(15, 105)
        Me.SectionList.MultiColumn = True
        Me.SectionList.Name = "SectionList"
        Me.SectionList.Size = New System.Drawing.Size(170, 137)
        Me.SectionList.TabIndex = 3
        Me.SectionList.Visible = False
        '
        'FromDateEdit
        '
        Me.FromDateEdit.EditValue = Nothing
        Me.FromDateEdit.Location = New System.Drawing.Point(15, 63)
        Me.FromDateEdit.Name = "FromDateEdit"
        Me.FromDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.FromDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.FromDateEdit.Size = New System.Drawing.Size(82, 20)
        Me.FromDateEdit.TabIndex = 3
        Me.FromDateEdit.Visible = False
        '
        'RunButton
        '
        Me.RunButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RunButton.Location = New System.Drawing.Point(15, 461)
        Me.RunButton.Name = "RunButton"
        Me.RunButton.Size = New System.Drawing.Size(164, 22)
        Me.RunButton.TabIndex = 2
        Me.RunButton.Text = "Sayaçları Getir"
        '
        'DateRangeLabel
        '
        Me.DateRangeLabel.Location = New System.Drawing.Point(15, 39)
        Me.DateRangeLabel.Name = "DateRangeLabel"
        Me.DateRangeLabel.Size = New System.Drawing.Size(56, 13)
        Me.DateRangeLabel.TabIndex = 0
        Me.DateRangeLabel.Text = ""
        Me.DateRangeLabel.Visible = False
        '
        'ReportGrid
        '
        Me.ReportGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportGrid.Cursor = System.Windows.Forms.Cursors.Cross
        Me.ReportGrid.Location = New System.Drawing.Point(19, 17)
        Me.ReportGrid.MainView = Me.ReportGridView
        Me.ReportGrid.Name = "ReportGrid"
        Me.ReportGrid.Size = New System.Drawing.Size(611, 383)
        Me.ReportGrid.TabIndex = 1
        Me.ReportGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ReportGridView})
        '
        'ReportGridView
        '
        Me.ReportGridView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.MeterTypeColumn, Me.MeterNoColumn, Me.SectionColumn, Me.CountColumn, Me.SupplyDateColumn, Me.LifetimeColumn})
        StyleFormatCondition1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        StyleFormatCondition1.Appearance.Options.UseBackColor = True
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.MeterNoColumn
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = "5"
        Me.ReportGridView.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1})
        Me.ReportGridView.GridControl = Me.ReportGrid
        Me.ReportGridView.Name = "ReportGridView"
        Me.ReportGridView.OptionsBehavior.Editable = False
        Me.ReportGridView.OptionsView.ShowFooter = True
        Me.ReportGridView.OptionsView.ShowGroupPanel = False
        Me.ReportGridView.OptionsView.ShowViewCaption = True
        Me.ReportGridView.ViewCaption = ""
        '
        'MeterTypeColumn
        '
        Me.MeterTypeColumn.Caption = "Sayaç Tipi"
        Me.MeterTypeColumn.FieldName = "PageColumn"
        Me.MeterTypeColumn.Name = "MeterTypeColumn"
        Me.MeterTypeColumn.UnboundExpression = ""
        Me.MeterTypeColumn.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.MeterTypeColumn.Visible = True
        Me.MeterTypeColumn.VisibleIndex = 0
        '
        'SectionColumn
        '
        Me.SectionColumn.Caption = "Kısım"
        Me.SectionColumn.FieldName = "KISIM_NAME"
        Me.SectionColumn.Name = "SectionColumn"
        Me.SectionColumn.Visible = True
        Me.SectionColumn.VisibleIndex = 1
        '
        'CountColumn
        '
        Me.CountColumn.Caption = "Döküman/Seri"
        Me.CountColumn.DisplayFormat.FormatString = ""
        Me.CountColumn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CountColumn.FieldName = "DOC_BASLIK"
        Me.CountColumn.Name = "CountColumn"
        Me.CountColumn.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DOC_BASLIK", "")})
        Me.CountColumn.Visible = True
        Me.CountColumn.VisibleIndex = 2
        '
        'SupplyDateColumn
        '
        Me.SupplyDateColumn.Caption = "Tedarik Tarihi"
        Me.SupplyDateColumn.DisplayFormat.FormatString = ""
        Me.SupplyDateColumn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SupplyDateColumn.FieldName = "SAYAC_TEDARIK_TARIH"
        Me.SupplyDateColumn.Name = "SupplyDateColumn"
        Me.SupplyDateColumn.Visible = True
        Me.SupplyDateColumn.VisibleIndex = 3
        '
        'LifetimeColumn
        '
        Me.LifetimeColumn.Caption = "Ömür"
        Me.LifetimeColumn.DisplayFormat.FormatString = ""
        Me.LifetimeColumn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.LifetimeColumn.FieldName = "OMUR_YIL"
        Me.LifetimeColumn.Name = "LifetimeColumn"
        Me.LifetimeColumn.Visible = True
        Me.LifetimeColumn.VisibleIndex = 4
        '
        'ResultTabs
        '
        Me.ResultTabs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ResultTabs.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.ResultTabs.Appearance.Options.UseBackColor = True
        Me.ResultTabs.Location = New System.Drawing.Point(205, 6)
        Me.ResultTabs.Name = "ResultTabs"
        Me.ResultTabs.SelectedTabPage = Me.GridTab
        Me.ResultTabs.Size = New System.Drawing.Size(691, 474)
        Me.ResultTabs.TabIndex = 2
        Me.ResultTabs.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.GridTab, Me.ChartTab})
        '
        'GridTab
        '
        Me.GridTab.Appearance.PageClient.BackColor = System.Drawing.Color.Empty
        Me.GridTab.Appearance.PageClient.Options.UseBackColor = True
        Me.GridTab.Controls.Add(Me.ExportButton)
        Me.GridTab.Controls.Add(Me.ReportGrid)
        Me.GridTab.Name = "GridTab"
        Me.GridTab.Size = New System.Drawing.Size(685, 446)
        Me.GridTab.Text = "Grid"
        '
        'ExportButton
        '
        Me.ExportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExportButton.Location = New System.Drawing.Point(539, 406)
        Me.ExportButton.Name = "ExportButton"
        Me.ExportButton.Size = New System.Drawing.Size(91, 23)
        Me.ExportButton.TabIndex = 2
        Me.ExportButton.Text = "Excele Aktar"
        '
        'ChartTab
        '
        Me.ChartTab.Controls.Add(Me.OptionsGroup)
        Me.ChartTab.Controls.Add(Me.TrendChart)
        Me.ChartTab.Name = "ChartTab"
        Me.ChartTab.Size = New System.Drawing.Size(685, 446)
        Me.ChartTab.Text = "Grafikler"
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OptionsGroup.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.OptionsGroup.Appearance.Options.UseBackColor = True
        Me.OptionsGroup.Controls.Add(Me.SeriesList)
        Me.OptionsGroup.Controls.Add(Me.ChartTypeRadio)
        Me.OptionsGroup.Controls.Add(Me.ChartExportButton)
        Me.OptionsGroup.Location = New System.Drawing.Point(14, 26)
        Me.OptionsGroup.Name = "OptionsGroup"
        Me.OptionsGroup.Size = New System.Drawing.Size(163, 412)
        Me.OptionsGroup.TabIndex = 1
        Me.OptionsGroup.Text = ""
        '
        'SeriesList
        '
        Me.SeriesList.CheckOnClick = True
        Me.SeriesList.Location = New System.Drawing.Point(5, 91)
        Me.SeriesList.Name = "SeriesList"
        Me.SeriesList.Size = New System.Drawing.Size(153, 116)
        Me.SeriesList.TabIndex = 2
        Me.SeriesList.Visible = False
        '
        'ChartTypeRadio
        '
        Me.ChartTypeRadio.Location = New System.Drawing.Point(5, 35)
        Me.ChartTypeRadio.Name = "ChartTypeRadio"
        Me.ChartTypeRadio.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ChartTypeRadio.Properties.Appearance.Options.UseBackColor = True
        Me.ChartTypeRadio.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("Yıl", "Yıl"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Ay", "Ay")})
        Me.ChartTypeRadio.Size = New System.Drawing.Size(153, 50)
        Me.ChartTypeRadio.TabIndex = 1
        '
        'ChartExportButton
        '
        Me.ChartExportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ChartExportButton.Location = New System.Drawing.Point(26, 372)
        Me.ChartExportButton.Name = "ChartExportButton"
        Me.ChartExportButton.Size = New System.Drawing.Size(99, 25)
        Me.ChartExportButton.TabIndex = 0
        Me.ChartExportButton.Text = "Excele Aktar"
        '
        'TrendChart
        '
        Me.TrendChart.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        XyDiagram3D1.RotationMatrixSerializable = "1;0;0;0;0;1;0;0;0;0;1;0;0;0;0;1"
        Me.TrendChart.Diagram = XyDiagram3D1
        Me.TrendChart.Location = New System.Drawing.Point(183, 26)
        Me.TrendChart.Name = "TrendChart"
        Me.TrendChart.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        StackedBar3DSeriesLabel1.TextPattern = "{V}"
        Series1.Label = StackedBar3DSeriesLabel1
        Series1.Name = "Yıllık Sayaç Ömrü"
        Series1.View = StackedBar3DSeriesView1
        Series2.Name = "Sayaç Sayısı"
        Series2.View = StackedBar3DSeriesView2
        Me.TrendChart.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1, Series2}
        Me.TrendChart.SeriesTemplate.View = StackedBar3DSeriesView3
        Me.TrendChart.Size = New System.Drawing.Size(493, 409)
        Me.TrendChart.TabIndex = 0
        '
        'ReportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(908, 492)
        Me.Controls.Add(Me.FilterGroup)
        Me.Controls.Add(Me.ResultTabs)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ReportForm"
        Me.Text = ""
        CType(Me.FilterGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FilterGroup.ResumeLayout(False)
        Me.FilterGroup.PerformLayout()
        CType(Me.ToDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SectionList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResultTabs.ResumeLayout(False)
        Me.GridTab.ResumeLayout(False)
        Me.ChartTab.ResumeLayout(False)
        CType(Me.OptionsGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionsGroup.ResumeLayout(False)
        CType(Me.SeriesList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartTypeRadio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram3D1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(StackedBar3DSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(StackedBar3DSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(StackedBar3DSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(StackedBar3DSeriesView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrendChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FilterGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DateRangeLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RunButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ReportGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents ReportGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FromDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ResultTabs As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents GridTab As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ChartTab As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TrendChart As DevExpress.XtraCharts.ChartControl
    Friend WithEvents MeterNoColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SectionColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CountColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ToDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents SupplyDateColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LifetimeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ExportButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OptionsGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ChartExportButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ChartTypeRadio As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents SeriesList As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents MeterTypeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SectionList As DevExpress.XtraEditors.CheckedListBoxControl
End Class
