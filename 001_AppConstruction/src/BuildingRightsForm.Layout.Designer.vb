Partial Public NotInheritable Class BuildingRightsForm
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim clGridStil1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim clGridStil2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim clChartYF As DevExpress.XtraCharts.Pie3DSeriesView = New DevExpress.XtraCharts.Pie3DSeriesView()
        Me.clGridColYF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cllblToplamKayit = New DevExpress.XtraEditors.LabelControl()
        Me.clountKontrol = New DevExpress.XtraEditors.GroupControl()
        Me.cllblMamulKod = New DevExpress.XtraEditors.LabelControl()
        Me.cllblMamulAdi = New DevExpress.XtraEditors.LabelControl()
        Me.cllblBirim = New DevExpress.XtraEditors.LabelControl()
        Me.cllblMalYeriKod = New DevExpress.XtraEditors.LabelControl()
        Me.cllblHareketKod = New DevExpress.XtraEditors.LabelControl()
        Me.cllblSeriNo = New DevExpress.XtraEditors.LabelControl()
        Me.cllblMiktar = New DevExpress.XtraEditors.LabelControl()
        Me.cllblYFTip = New DevExpress.XtraEditors.LabelControl()
        Me.cllblAciklama = New DevExpress.XtraEditors.LabelControl()
        Me.clgridYF = New DevExpress.XtraGrid.GridControl()
        Me.clGridViewYF = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.clGridColHareketSirano = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.clGridColYFSince = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.clGridColYFSaat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.clBtnYFRepoTarihi = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.clGridColYFUretimTipi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.clBtnYFUretimTip = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.clGridColYFHareketTipi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.clGridColYFSeriNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.clsSagMenuTool = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.cltoolStripParametre = New System.Windows.Forms.ToolStripMenuItem()
        Me.clChartYFMiktarDagilim = New DevExpress.XtraCharts.ChartControl()
        CType(Me.clountKontrol, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.clountKontrol.SuspendLayout()
        CType(Me.clgridYF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clGridViewYF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clBtnYFRepoTarihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clBtnYFRepoTarihi.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clBtnYFUretimTip, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.clsSagMenuTool.SuspendLayout()
        CType(Me.clChartYFMiktarDagilim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(clChartYF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'clGridColYF
        '
        Me.clGridColYF.Caption = "YF"
        Me.clGridColYF.FieldName = "YF"
        Me.clGridColYF.Name = "clGridColYF"
        Me.clGridColYF.OptionsColumn.AllowEdit = False
        '
        'cllblToplamKayit
        '
        Me.cllblToplamKayit.Appearance.Font = New System.Drawing.Font("Times New Roman", 16.0!, System.Drawing.FontStyle.Bold)
        Me.cllblToplamKayit.Location = New System.Drawing.Point(1030, 22)
        Me.cllblToplamKayit.Name = "cllblToplamKayit"
        Me.cllblToplamKayit.Size = New System.Drawing.Size(18, 23)
        Me.cllblToplamKayit.TabIndex = 29
        Me.cllblToplamKayit.Text = "..."
        '
        'clountKontrol
        '
        Me.clountKontrol.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.clountKontrol.Controls.Add(Me.cllblMamulKod)
        Me.clountKontrol.Controls.Add(Me.cllblMamulAdi)
        Me.clountKontrol.Controls.Add(Me.cllblBirim)
        Me.clountKontrol.Controls.Add(Me.cllblMalYeriKod)
        Me.clountKontrol.Controls.Add(Me.cllblHareketKod)
        Me.clountKontrol.Controls.Add(Me.cllblSeriNo)
        Me.clountKontrol.Controls.Add(Me.cllblMiktar)
        Me.clountKontrol.Controls.Add(Me.cllblYFTip)
        Me.clountKontrol.Controls.Add(Me.cllblAciklama)
        Me.Controls.Add(Me.cllblToplamKayit)
        Me.clountKontrol.Location = New System.Drawing.Point(980, 55)
        Me.clountKontrol.Name = "clountKontrol"
        Me.clountKontrol.Size = New System.Drawing.Size(325, 200)
        Me.clountKontrol.TabIndex = 1
        Me.clountKontrol.Text = "Kayıt Detayları"
        '
        'cllblMamulKod
        '
        Me.cllblMamulKod.Appearance.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.cllblMamulKod.Location = New System.Drawing.Point(92, 27)
        Me.cllblMamulKod.Name = "cllblMamulKod"
        Me.cllblMamulKod.Size = New System.Drawing.Size(21, 16)
        Me.cllblMamulKod.TabIndex = 11
        Me.cllblMamulKod.Text = "..."
        '
        'cllblMamulAdi
        '
        Me.cllblMamulAdi.Appearance.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.cllblMamulAdi.Location = New System.Drawing.Point(92, 54)
        Me.cllblMamulAdi.Name = "cllblMamulAdi"
        Me.cllblMamulAdi.Size = New System.Drawing.Size(21, 16)
        Me.cllblMamulAdi.TabIndex = 13
        Me.cllblMamulAdi.Text = "..."
        '
        'cllblBirim
        '
        Me.cllblBirim.Appearance.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.cllblBirim.Location = New System.Drawing.Point(92, 82)
        Me.cllblBirim.Name = "cllblBirim"
        Me.cllblBirim.Size = New System.Drawing.Size(21, 16)
        Me.cllblBirim.TabIndex = 15
        Me.cllblBirim.Text = "..."
        '
        'cllblMalYeriKod
        '
        Me.cllblMalYeriKod.Appearance.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.cllblMalYeriKod.Location = New System.Drawing.Point(305, 27)
        Me.cllblMalYeriKod.Name = "cllblMalYeriKod"
        Me.cllblMalYeriKod.Size = New System.Drawing.Size(21, 16)
        Me.cllblMalYeriKod.TabIndex = 17
        Me.cllblMalYeriKod.Text = "..."
        '
        'cllblHareketKod
        '
        Me.cllblHareketKod.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cllblHareketKod.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.cllblHareketKod.Location = New System.Drawing.Point(305, 54)
        Me.cllblHareketKod.Name = "cllblHareketKod"
        Me.cllblHareketKod.Size = New System.Drawing.Size(21, 16)
        Me.cllblHareketKod.TabIndex = 19
        '
        'cllblSeriNo
        '
        Me.cllblSeriNo.Location = New System.Drawing.Point(305, 82)
        Me.cllblSeriNo.Name = "cllblSeriNo"
        Me.cllblSeriNo.Size = New System.Drawing.Size(21, 16)
        Me.cllblSeriNo.TabIndex = 21
        '
        'cllblMiktar
        '
        Me.cllblMiktar.Location = New System.Drawing.Point(305, 110)
        Me.cllblMiktar.Name = "cllblMiktar"
        Me.cllblMiktar.Size = New System.Drawing.Size(21, 16)
        Me.cllblMiktar.TabIndex = 23
        '
        'cllblYFTip
        '
        Me.cllblYFTip.Location = New System.Drawing.Point(305, 137)
        Me.cllblYFTip.Name = "cllblYFTip"
        Me.cllblYFTip.Size = New System.Drawing.Size(21, 16)
        Me.cllblYFTip.TabIndex = 25
        '
        'cllblAciklama
        '
        Me.cllblAciklama.Location = New System.Drawing.Point(305, 165)
        Me.cllblAciklama.Name = "cllblAciklama"
        Me.cllblAciklama.Size = New System.Drawing.Size(21, 16)
        Me.cllblAciklama.TabIndex = 27
        '
        'clgridYF
        '
        Me.clgridYF.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.clgridYF.Cursor = System.Windows.Forms.Cursors.Default
        Me.clgridYF.Location = New System.Drawing.Point(7, 3)
        Me.clgridYF.MainView = Me.clGridViewYF
        Me.clgridYF.Name = "clgridYF"
        Me.clgridYF.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.clBtnYFUretimTip, Me.clBtnYFRepoTarihi})
        Me.clgridYF.Size = New System.Drawing.Size(967, 549)
        Me.clgridYF.TabIndex = 0
        Me.clgridYF.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.clGridViewYF})
        '
        'clGridViewYF
        '
        Me.clGridViewYF.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.clGridColHareketSirano, Me.clGridColYFSince, Me.clGridColYFSaat, Me.clGridColYFUretimTipi, Me.clGridColYFHareketTipi, Me.clGridColYFSeriNo, Me.clGridColYF})
        clGridStil1.Appearance.BackColor = System.Drawing.Color.FromArgb(255, 255, 0)
        clGridStil1.Appearance.Options.UseBackColor = True
        clGridStil1.ApplyToRow = True
        clGridStil1.Column = Me.clGridColYF
        clGridStil1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        clGridStil1.Value1 = "1"
        clGridStil2.Appearance.BackColor = System.Drawing.Color.FromArgb(255, 255, 0)
        clGridStil2.Appearance.Options.UseBackColor = True
        clGridStil2.ApplyToRow = True
        clGridStil2.Column = Me.clGridColYF
        clGridStil2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        clGridStil2.Value1 = "2"
        Me.clGridViewYF.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {clGridStil1, clGridStil2})
        Me.clGridViewYF.GridControl = Me.clgridYF
        Me.clGridViewYF.Name = "clGridViewYF"
        Me.clGridViewYF.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.True
        Me.clGridViewYF.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.clGridViewYF.OptionsView.ShowAutoFilterRow = True
        Me.clGridViewYF.OptionsView.ShowFooter = True
        Me.clGridViewYF.OptionsView.ShowGroupPanel = False
        Me.clGridViewYF.ViewCaption = ""
        '
        'clGridColHareketSirano
        '
        Me.clGridColHareketSirano.FieldName = "SIRANO"
        Me.clGridColHareketSirano.Name = "clGridColHareketSirano"
        Me.clGridColHareketSirano.OptionsColumn.AllowEdit = False
        Me.clGridColHareketSirano.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.False
        '
        'clGridColYFSince
        '
        Me.clGridColYFSince.Caption = "Tarih"
        Me.clGridColYFSince.FieldName = "SINCETARIH"
        Me.clGridColYFSince.Name = "clGridColYFSince"
        Me.clGridColYFSince.OptionsColumn.AllowEdit = False
        Me.clGridColYFSince.Visible = True
        Me.clGridColYFSince.VisibleIndex = 2
        '
        'clGridColYFSaat
        '
        Me.clGridColYFSaat.Caption = "Zaman"
        Me.clGridColYFSaat.ColumnEdit = Me.clBtnYFRepoTarihi
        Me.clGridColYFSaat.FieldName = "SINCESAAT"
        Me.clGridColYFSaat.Name = "clGridColYFSaat"
        Me.clGridColYFSaat.OptionsEditForm.StartNewRow = True
        Me.clGridColYFSaat.Visible = True
        Me.clGridColYFSaat.VisibleIndex = 3
        '
        'clBtnYFRepoTarihi
        '
        Me.clBtnYFRepoTarihi.AutoHeight = False
        Me.clBtnYFRepoTarihi.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.clBtnYFRepoTarihi.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.clBtnYFRepoTarihi.Name = "clBtnYFRepoTarihi"
        '
        'clGridColYFUretimTipi
        '
        Me.clGridColYFUretimTipi.Caption = "Üretim Tip"
        Me.clGridColYFUretimTipi.ColumnEdit = Me.clBtnYFUretimTip
        Me.clGridColYFUretimTipi.FieldName = "URETIMTIPI"
        Me.clGridColYFUretimTipi.Name = "clGridColYFUretimTipi"
        Me.clGridColYFUretimTipi.OptionsEditForm.StartNewRow = True
        Me.clGridColYFUretimTipi.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.True
        Me.clGridColYFUretimTipi.Visible = True
        Me.clGridColYFUretimTipi.VisibleIndex = 5
        '
        'clBtnYFUretimTip
        '
        Me.clBtnYFUretimTip.AutoHeight = False
        Me.clBtnYFUretimTip.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.clBtnYFUretimTip.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.clBtnYFUretimTip.Name = "clBtnYFUretimTip"
        '
        'clGridColYFHareketTipi
        '
        Me.clGridColYFHareketTipi.Caption = "Hareket T."
        Me.clGridColYFHareketTipi.FieldName = "TIP"
        Me.clGridColYFHareketTipi.Name = "clGridColYFHareketTipi"
        Me.clGridColYFHareketTipi.OptionsColumn.AllowEdit = False
        Me.clGridColYFHareketTipi.OptionsEditForm.StartNewRow = True
        Me.clGridColYFHareketTipi.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count)})
        Me.clGridColYFHareketTipi.Visible = True
        Me.clGridColYFHareketTipi.VisibleIndex = 6
        '
        'clGridColYFSeriNo
        '
        Me.clGridColYFSeriNo.Caption = "Sipariş No"
        Me.clGridColYFSeriNo.FieldName = "SERINO"
        Me.clGridColYFSeriNo.Name = "clGridColYFSeriNo"
        Me.clGridColYFSeriNo.Visible = True
        Me.clGridColYFSeriNo.VisibleIndex = 7
        '
        'clsSagMenuTool
        '
        Me.clsSagMenuTool.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cltoolStripParametre})
        Me.clsSagMenuTool.Name = "clsSagMenuTool"
        Me.clsSagMenuTool.Size = New System.Drawing.Size(121, 26)
        '
        'cltoolStripParametre
        '
        Me.cltoolStripParametre.Name = "cltoolStripParametre"
        Me.cltoolStripParametre.Size = New System.Drawing.Size(120, 22)
        Me.cltoolStripParametre.Text = "Parametre"
        '
        'clChartYFMiktarDagilim
        '
        Me.clChartYFMiktarDagilim.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.clChartYFMiktarDagilim.Location = New System.Drawing.Point(980, 261)
        Me.clChartYFMiktarDagilim.Name = "clChartYFMiktarDagilim"
        Me.clChartYFMiktarDagilim.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        clChartYF.SizeAsPercentage = 100.0R
        clChartYF.SweepDirection = DevExpress.XtraCharts.PieSweepDirection.Clockwise
        Me.clChartYFMiktarDagilim.SeriesTemplate.View = clChartYF
        Me.clChartYFMiktarDagilim.Size = New System.Drawing.Size(325, 291)
        Me.clChartYFMiktarDagilim.TabIndex = 2
        '
        'BuildingRightsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1319, 561)
        Me.Controls.Add(Me.clChartYFMiktarDagilim)
        Me.Controls.Add(Me.clgridYF)
        Me.Controls.Add(Me.clountKontrol)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPlanlamaTakip"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Planlama Takip"
        CType(Me.clountKontrol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.clountKontrol.ResumeLayout(False)
        Me.clountKontrol.PerformLayout()
        CType(Me.clgridYF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clGridViewYF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clBtnYFRepoTarihi.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clBtnYFRepoTarihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clBtnYFUretimTip, System.ComponentModel.ISupportInitialize).EndInit()
        Me.clsSagMenuTool.ResumeLayout(False)
        CType(clChartYF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clChartYFMiktarDagilim, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
