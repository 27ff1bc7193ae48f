Namespace App.Ui
    Partial Public NotInheritable Class GridViewForm
        Inherits BaseDialogForm

        ''' <summary>
        ''' WithEvents lets Handles clauses follow whatever instance the field holds.
        ''' InitializeComponent assigns every field before configuring any of them.
        ''' </summary>
        Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
        Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
        Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
        Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
        Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
        Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
        Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
        Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
        Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
        Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
        Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
        Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
        Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
        Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
        Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
        Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
        ''' <summary>
        ''' Registered with GridControl1 and passed along with GridColumn14, so replacing it means
        ''' updating both places.
        ''' </summary>
        Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
        Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
        Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
        Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
        Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
        Friend WithEvents ComboBoxEdit2 As DevExpress.XtraEditors.ComboBoxEdit
        Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
        ''' <summary>
        ''' The first eight entries reuse the strings set first on GridColumn2 through GridColumn9,
        ''' so renaming one of those columns means changing its entry here.
        ''' </summary>
        Friend WithEvents CheckedListBoxControl1 As DevExpress.XtraEditors.CheckedListBoxControl
        Friend WithEvents ComboBoxEdit3 As DevExpress.XtraEditors.ComboBoxEdit
        Friend WithEvents ComboBoxEdit4 As DevExpress.XtraEditors.ComboBoxEdit

        <System.Diagnostics.DebuggerStepThrough()>
        Private Sub InitializeComponent()
            Dim controlLocation As System.Drawing.Point
            Dim repositoryItems As DevExpress.XtraEditors.Repository.RepositoryItem()
            Dim controlSize As System.Drawing.Size
            Dim views As DevExpress.XtraGrid.Views.Base.BaseView()
            Dim columns As DevExpress.XtraGrid.Columns.GridColumn()
            Dim viewBounds As System.Drawing.Rectangle
            Dim summaryItems As DevExpress.XtraGrid.GridSummaryItem()
            Dim radioItems As DevExpress.XtraEditors.Controls.RadioGroupItem()
            Dim buttons As DevExpress.XtraEditors.Controls.EditorButton()
            Dim comboItems As Object()
            Dim listItems As DevExpress.XtraEditors.Controls.CheckedListBoxItem()
            Dim scaleDimensions As System.Drawing.SizeF
            Try
                Me.GridControl1 = GridControlFactory.Create()
                Me.GridView1 = GridViewFactory.Create()
                Me.GridColumn1 = GridColumnFactory.Create()
                Me.GridColumn2 = GridColumnFactory.Create()
                Me.GridColumn3 = GridColumnFactory.Create()
                Me.GridColumn4 = GridColumnFactory.Create()
                Me.GridColumn5 = GridColumnFactory.Create()
                Me.GridColumn6 = GridColumnFactory.Create()
                Me.GridColumn7 = GridColumnFactory.Create()
                Me.GridColumn8 = GridColumnFactory.Create()
                Me.GridColumn9 = GridColumnFactory.Create()
                Me.GridColumn10 = GridColumnFactory.Create()
                Me.GridColumn11 = GridColumnFactory.Create()
                Me.GridColumn12 = GridColumnFactory.Create()
                Me.GridColumn13 = GridColumnFactory.Create()
                Me.GridColumn14 = GridColumnFactory.Create()
                Me.RepositoryItemPictureEdit1 = PictureEditItemFactory.Create()
                Me.RadioGroup1 = RadioGroupFactory.Create()
                Me.SimpleButton1 = SimpleButtonFactory.Create()
                Me.LabelControl1 = LabelControlFactory.Create()
                Me.ComboBoxEdit1 = ComboBoxEditFactory.Create()
                Me.ComboBoxEdit2 = ComboBoxEditFactory.Create()
                Me.CheckEdit1 = CheckEditFactory.Create()
                Me.CheckedListBoxControl1 = CheckedListBoxControlFactory.Create()
                Me.ComboBoxEdit3 = ComboBoxEditFactory.Create()
                Me.ComboBoxEdit4 = ComboBoxEditFactory.Create()
                SupportInitializeBegin.Invoke(Me.GridControl1)
                SupportInitializeBegin.Invoke(Me.GridView1)
                SupportInitializeBegin.Invoke(Me.RepositoryItemPictureEdit1)
                SupportInitializeBegin.Invoke(RadioGroupProperties.Invoke(Me.RadioGroup1))
                SupportInitializeBegin.Invoke(ComboBoxEditProperties.Invoke(Me.ComboBoxEdit1))
                SupportInitializeBegin.Invoke(ComboBoxEditProperties.Invoke(Me.ComboBoxEdit2))
                SupportInitializeBegin.Invoke(CheckEditProperties.Invoke(Me.CheckEdit1))
                SupportInitializeBegin.Invoke(Me.CheckedListBoxControl1)
                SupportInitializeBegin.Invoke(ComboBoxEditProperties.Invoke(Me.ComboBoxEdit3))
                SupportInitializeBegin.Invoke(ComboBoxEditProperties.Invoke(Me.ComboBoxEdit4))
                ControlSuspendLayout.Invoke(Me)
                '
                'GridControl1
                '
                ControlAnchorSetter.Invoke(Me.GridControl1, CType(ResourceLookup.GetInt32(16412), System.Windows.Forms.AnchorStyles))
                ControlCursorSetter.Invoke(Me.GridControl1, CursorsDefault.Create())
                PointFactory.Create(controlLocation, ResourceLookup.GetInt32(16416), ResourceLookup.GetInt32(16420))
                ControlLocationSetter.Invoke(Me.GridControl1, controlLocation)
                GridMainViewSetter.Invoke(Me.GridControl1, Me.GridView1)
                ControlNameSetter.Invoke(Me.GridControl1, StringResources.GetString(74225))
                repositoryItems = RepositoryItemArrayFactory.CreateArray(ResourceLookup.GetInt32(16424))
                repositoryItems(ResourceLookup.GetInt32(16428)) = Me.RepositoryItemPictureEdit1
                RepositoryItemsAddRange.Invoke(GridRepositoryItems.Invoke(Me.GridControl1), repositoryItems)
                SizeFactory.Create(controlSize, ResourceLookup.GetInt32(16432), ResourceLookup.GetInt32(16436))
                ControlSizeSetter.Invoke(Me.GridControl1, controlSize)
                ControlTabIndexSetter.Invoke(Me.GridControl1, ResourceLookup.GetInt32(16440))
                views = BaseViewArrayFactory.Create(ResourceLookup.GetInt32(16444))
                views(ResourceLookup.GetInt32(16448)) = Me.GridView1
                ViewCollectionAddRange.Invoke(GridViewCollection.Invoke(Me.GridControl1), views)
                '
                'GridView1
                '
                UseTextOptionsSetter.Invoke(AppearanceObjectOptions.Invoke(HeaderPanelAppearance.Invoke(ViewAppearance.Invoke(Me.GridView1))), ResourceLookup.GetInt32(16452) <> 0)
                WordWrapSetter.Invoke(AppearanceTextOptions.Invoke(HeaderPanelAppearance.Invoke(ViewAppearance.Invoke(Me.GridView1))), CType(ResourceLookup.GetInt32(16456), DevExpress.Utils.WordWrap))
                UseFontSetter.Invoke(AppearanceObjectOptions.Invoke(RowAppearance.Invoke(ViewAppearance.Invoke(Me.GridView1))), ResourceLookup.GetInt32(16460) <> 0)
                UseFontSetter.Invoke(AppearanceObjectOptions.Invoke(ViewCaptionAppearance.Invoke(ViewAppearance.Invoke(Me.GridView1))), ResourceLookup.GetInt32(16464) <> 0)
                columns = GridColumnArrayFactory.Create(ResourceLookup.GetInt32(16468))
                columns(ResourceLookup.GetInt32(16472)) = Me.GridColumn1
                columns(ResourceLookup.GetInt32(16476)) = Me.GridColumn2
                columns(ResourceLookup.GetInt32(16480)) = Me.GridColumn3
                columns(ResourceLookup.GetInt32(16484)) = Me.GridColumn4
                columns(ResourceLookup.GetInt32(16488)) = Me.GridColumn5
                columns(ResourceLookup.GetInt32(16492)) = Me.GridColumn6
                columns(ResourceLookup.GetInt32(16496)) = Me.GridColumn7
                columns(ResourceLookup.GetInt32(16500)) = Me.GridColumn8
                columns(ResourceLookup.GetInt32(16504)) = Me.GridColumn9
                columns(ResourceLookup.GetInt32(16508)) = Me.GridColumn10
                columns(ResourceLookup.GetInt32(16512)) = Me.GridColumn11
                columns(ResourceLookup.GetInt32(16516)) = Me.GridColumn12
                columns(ResourceLookup.GetInt32(16520)) = Me.GridColumn13
                columns(ResourceLookup.GetInt32(16524)) = Me.GridColumn14
                ColumnsAddRange.Invoke(ViewColumns.Invoke(Me.GridView1), columns)
                RectangleFactory.Create(viewBounds, ResourceLookup.GetInt32(16528), ResourceLookup.GetInt32(16532), ResourceLookup.GetInt32(16536), ResourceLookup.GetInt32(16540))
                CustomizationFormBoundsSetter.Invoke(Me.GridView1, viewBounds)
                ViewGridControlSetter.Invoke(Me.GridView1, Me.GridControl1)
                ViewNameSetter.Invoke(Me.GridView1, StringResources.GetString(74250))
                AllowAddRowsSetter.Invoke(ViewOptionsBehavior.Invoke(Me.GridView1), CType(ResourceLookup.GetInt32(16544), DevExpress.Utils.DefaultBoolean))
                AllowDeleteRowsSetter.Invoke(ViewOptionsBehavior.Invoke(Me.GridView1), CType(ResourceLookup.GetInt32(16548), DevExpress.Utils.DefaultBoolean))
                EditableSetter.Invoke(ViewOptionsBehavior.Invoke(Me.GridView1), ResourceLookup.GetInt32(16552) <> 0)
                ReadOnlySetter.Invoke(ViewOptionsBehavior.Invoke(Me.GridView1), ResourceLookup.GetInt32(16556) <> 0)
                AllowGroupSetter.Invoke(ViewOptionsCustomization.Invoke(Me.GridView1), ResourceLookup.GetInt32(16560) <> 0)
                FindAlwaysVisibleSetter.Invoke(ViewOptionsFind.Invoke(Me.GridView1), ResourceLookup.GetInt32(16564) <> 0)
                FindModeSetter.Invoke(ViewOptionsFind.Invoke(Me.GridView1), CType(ResourceLookup.GetInt32(16568), DevExpress.XtraEditors.FindMode))
                PrintAutoWidthSetter.Invoke(ViewOptionsPrint.Invoke(Me.GridView1), ResourceLookup.GetInt32(16572) <> 0)
                AllowCellMergeSetter.Invoke(ViewOptionsView.Invoke(Me.GridView1), ResourceLookup.GetInt32(16576) <> 0)
                ColumnHeaderAutoHeightSetter.Invoke(ViewOptionsView.Invoke(Me.GridView1), CType(ResourceLookup.GetInt32(16580), DevExpress.Utils.DefaultBoolean))
                RowAutoHeightSetter.Invoke(ViewOptionsView.Invoke(Me.GridView1), ResourceLookup.GetInt32(16584) <> 0)
                ShowAutoFilterRowSetter.Invoke(ViewOptionsView.Invoke(Me.GridView1), ResourceLookup.GetInt32(16588) <> 0)
                ShowFooterSetter.Invoke(ViewOptionsView.Invoke(Me.GridView1), ResourceLookup.GetInt32(16592) <> 0)
                ShowGroupPanelSetter.Invoke(ViewOptionsView.Invoke(Me.GridView1), ResourceLookup.GetInt32(16596) <> 0)
                ShowViewCaptionSetter.Invoke(ViewOptionsView.Invoke(Me.GridView1), ResourceLookup.GetInt32(16600) <> 0)
                RowHeightSetter.Invoke(Me.GridView1, ResourceLookup.GetInt32(16604))
                ViewCaptionSetter.Invoke(Me.GridView1, StringResources.GetString(74269))
                '
                'GridColumn1
                '
                UseTextOptionsSetter.Invoke(AppearanceObjectOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn1)), ResourceLookup.GetInt32(16608) <> 0)
                HAlignmentSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn1)), CType(ResourceLookup.GetInt32(16612), DevExpress.Utils.HorzAlignment))
                VAlignmentSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn1)), CType(ResourceLookup.GetInt32(16616), DevExpress.Utils.VertAlignment))
                WordWrapSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn1)), CType(ResourceLookup.GetInt32(16620), DevExpress.Utils.WordWrap))
                UseTextOptionsSetter.Invoke(AppearanceObjectOptions.Invoke(ColumnAppearanceHeader.Invoke(Me.GridColumn1)), ResourceLookup.GetInt32(16624) <> 0)
                WordWrapSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceHeader.Invoke(Me.GridColumn1)), CType(ResourceLookup.GetInt32(16628), DevExpress.Utils.WordWrap))
                ColumnCaptionSetter.Invoke(Me.GridColumn1, StringResources.GetString(74344))
                ColumnFieldNameSetter.Invoke(Me.GridColumn1, StringResources.GetString(74353))
                ColumnNameSetter.Invoke(Me.GridColumn1, StringResources.GetString(74362))
                ColumnAllowMergeSetter.Invoke(ColumnOptions.Invoke(Me.GridColumn1), CType(ResourceLookup.GetInt32(16632), DevExpress.Utils.DefaultBoolean))
                summaryItems = GridSummaryItemArrayFactory.CreateArray(ResourceLookup.GetInt32(16636))
                summaryItems(ResourceLookup.GetInt32(16640)) = ColumnSummaryItemFactory.Create(CType(ResourceLookup.GetInt32(16644), DevExpress.Data.SummaryItemType))
                ColumnSummaryAddRange.Invoke(ColumnSummary.Invoke(Me.GridColumn1), summaryItems)
                ColumnVisibleSetter.Invoke(Me.GridColumn1, ResourceLookup.GetInt32(16648) <> 0)
                ColumnVisibleIndexSetter.Invoke(Me.GridColumn1, ResourceLookup.GetInt32(16652))
                ColumnWidthSetter.Invoke(Me.GridColumn1, ResourceLookup.GetInt32(16656))
                '
                'GridColumn2
                '
                UseTextOptionsSetter.Invoke(AppearanceObjectOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn2)), ResourceLookup.GetInt32(16660) <> 0)
                HAlignmentSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn2)), CType(ResourceLookup.GetInt32(16664), DevExpress.Utils.HorzAlignment))
                VAlignmentSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn2)), CType(ResourceLookup.GetInt32(16668), DevExpress.Utils.VertAlignment))
                WordWrapSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn2)), CType(ResourceLookup.GetInt32(16672), DevExpress.Utils.WordWrap))
                UseTextOptionsSetter.Invoke(AppearanceObjectOptions.Invoke(ColumnAppearanceHeader.Invoke(Me.GridColumn2)), ResourceLookup.GetInt32(16676) <> 0)
                WordWrapSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceHeader.Invoke(Me.GridColumn2)), CType(ResourceLookup.GetInt32(16680), DevExpress.Utils.WordWrap))
                ColumnCaptionSetter.Invoke(Me.GridColumn2, StringResources.GetString(74385))
                ColumnFieldNameSetter.Invoke(Me.GridColumn2, StringResources.GetString(74400))
                ColumnNameSetter.Invoke(Me.GridColumn2, StringResources.GetString(74413))
                ColumnAllowMergeSetter.Invoke(ColumnOptions.Invoke(Me.GridColumn2), CType(ResourceLookup.GetInt32(16684), DevExpress.Utils.DefaultBoolean))
                ColumnVisibleSetter.Invoke(Me.GridColumn2, ResourceLookup.GetInt32(16688) <> 0)
                ColumnVisibleIndexSetter.Invoke(Me.GridColumn2, ResourceLookup.GetInt32(16692))
                ColumnWidthSetter.Invoke(Me.GridColumn2, ResourceLookup.GetInt32(16696))
                '
                'GridColumn3
                '
                UseTextOptionsSetter.Invoke(AppearanceObjectOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn3)), ResourceLookup.GetInt32(16700) <> 0)
                HAlignmentSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn3)), CType(ResourceLookup.GetInt32(16704), DevExpress.Utils.HorzAlignment))
                VAlignmentSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn3)), CType(ResourceLookup.GetInt32(16708), DevExpress.Utils.VertAlignment))
                WordWrapSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn3)), CType(ResourceLookup.GetInt32(16712), DevExpress.Utils.WordWrap))
                UseTextOptionsSetter.Invoke(AppearanceObjectOptions.Invoke(ColumnAppearanceHeader.Invoke(Me.GridColumn3)), ResourceLookup.GetInt32(16716) <> 0)
                WordWrapSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceHeader.Invoke(Me.GridColumn3)), CType(ResourceLookup.GetInt32(16720), DevExpress.Utils.WordWrap))
                ColumnCaptionSetter.Invoke(Me.GridColumn3, StringResources.GetString(74436))
                ColumnFieldNameSetter.Invoke(Me.GridColumn3, StringResources.GetString(46482))
                ColumnNameSetter.Invoke(Me.GridColumn3, StringResources.GetString(74469))
                ColumnAllowMergeSetter.Invoke(ColumnOptions.Invoke(Me.GridColumn3), CType(ResourceLookup.GetInt32(16724), DevExpress.Utils.DefaultBoolean))
                ColumnVisibleSetter.Invoke(Me.GridColumn3, ResourceLookup.GetInt32(16728) <> 0)
                ColumnVisibleIndexSetter.Invoke(Me.GridColumn3, ResourceLookup.GetInt32(16732))
                ColumnWidthSetter.Invoke(Me.GridColumn3, ResourceLookup.GetInt32(16736))
                '
                'GridColumn4
                '
                ColumnCaptionSetter.Invoke(Me.GridColumn4, StringResources.GetString(74492))
                ColumnFieldNameSetter.Invoke(Me.GridColumn4, StringResources.GetString(53948))
                ColumnNameSetter.Invoke(Me.GridColumn4, StringResources.GetString(74515))
                ColumnAllowMergeSetter.Invoke(ColumnOptions.Invoke(Me.GridColumn4), CType(ResourceLookup.GetInt32(16740), DevExpress.Utils.DefaultBoolean))
                ColumnVisibleSetter.Invoke(Me.GridColumn4, ResourceLookup.GetInt32(16744) <> 0)
                ColumnVisibleIndexSetter.Invoke(Me.GridColumn4, ResourceLookup.GetInt32(16748))
                '
                'GridColumn5
                '
                ColumnCaptionSetter.Invoke(Me.GridColumn5, StringResources.GetString(74540))
                ColumnFieldNameSetter.Invoke(Me.GridColumn5, StringResources.GetString(74563))
                ColumnNameSetter.Invoke(Me.GridColumn5, StringResources.GetString(74584))
                ColumnVisibleSetter.Invoke(Me.GridColumn5, ResourceLookup.GetInt32(16752) <> 0)
                ColumnVisibleIndexSetter.Invoke(Me.GridColumn5, ResourceLookup.GetInt32(16756))
                '
                'GridColumn6
                '
                ColumnCaptionSetter.Invoke(Me.GridColumn6, StringResources.GetString(74609))
                ColumnFieldNameSetter.Invoke(Me.GridColumn6, StringResources.GetString(74628))
                ColumnNameSetter.Invoke(Me.GridColumn6, StringResources.GetString(74647))
                ColumnVisibleSetter.Invoke(Me.GridColumn6, ResourceLookup.GetInt32(16760) <> 0)
                ColumnVisibleIndexSetter.Invoke(Me.GridColumn6, ResourceLookup.GetInt32(16764))
                '
                'GridColumn7
                '
                ColumnCaptionSetter.Invoke(Me.GridColumn7, StringResources.GetString(74670))
                ColumnFieldNameSetter.Invoke(Me.GridColumn7, StringResources.GetString(46614))
                ColumnNameSetter.Invoke(Me.GridColumn7, StringResources.GetString(74695))
                ColumnVisibleSetter.Invoke(Me.GridColumn7, ResourceLookup.GetInt32(16768) <> 0)
                ColumnVisibleIndexSetter.Invoke(Me.GridColumn7, ResourceLookup.GetInt32(16772))
                '
                'GridColumn8
                '
                ColumnCaptionSetter.Invoke(Me.GridColumn8, StringResources.GetString(74720))
                ColumnFieldNameSetter.Invoke(Me.GridColumn8, StringResources.GetString(46435))
                ColumnNameSetter.Invoke(Me.GridColumn8, StringResources.GetString(74751))
                ColumnVisibleSetter.Invoke(Me.GridColumn8, ResourceLookup.GetInt32(16776) <> 0)
                ColumnVisibleIndexSetter.Invoke(Me.GridColumn8, ResourceLookup.GetInt32(16780))
                '
                'GridColumn9
                '
                UseTextOptionsSetter.Invoke(AppearanceObjectOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn9)), ResourceLookup.GetInt32(16784) <> 0)
                HAlignmentSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn9)), CType(ResourceLookup.GetInt32(16788), DevExpress.Utils.HorzAlignment))
                VAlignmentSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn9)), CType(ResourceLookup.GetInt32(16792), DevExpress.Utils.VertAlignment))
                WordWrapSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn9)), CType(ResourceLookup.GetInt32(16796), DevExpress.Utils.WordWrap))
                UseTextOptionsSetter.Invoke(AppearanceObjectOptions.Invoke(ColumnAppearanceHeader.Invoke(Me.GridColumn9)), ResourceLookup.GetInt32(16800) <> 0)
                WordWrapSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceHeader.Invoke(Me.GridColumn9)), CType(ResourceLookup.GetInt32(16804), DevExpress.Utils.WordWrap))
                ColumnCaptionSetter.Invoke(Me.GridColumn9, StringResources.GetString(74776))
                ColumnFieldNameSetter.Invoke(Me.GridColumn9, StringResources.GetString(74791))
                ColumnNameSetter.Invoke(Me.GridColumn9, StringResources.GetString(74808))
                ColumnAllowMergeSetter.Invoke(ColumnOptions.Invoke(Me.GridColumn9), CType(ResourceLookup.GetInt32(16808), DevExpress.Utils.DefaultBoolean))
                ColumnVisibleSetter.Invoke(Me.GridColumn9, ResourceLookup.GetInt32(16812) <> 0)
                ColumnVisibleIndexSetter.Invoke(Me.GridColumn9, ResourceLookup.GetInt32(16816))
                ColumnWidthSetter.Invoke(Me.GridColumn9, ResourceLookup.GetInt32(16820))
                '
                'GridColumn10
                '
                UseTextOptionsSetter.Invoke(AppearanceObjectOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn10)), ResourceLookup.GetInt32(16824) <> 0)
                HAlignmentSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn10)), CType(ResourceLookup.GetInt32(16828), DevExpress.Utils.HorzAlignment))
                VAlignmentSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn10)), CType(ResourceLookup.GetInt32(16832), DevExpress.Utils.VertAlignment))
                WordWrapSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn10)), CType(ResourceLookup.GetInt32(16836), DevExpress.Utils.WordWrap))
                UseTextOptionsSetter.Invoke(AppearanceObjectOptions.Invoke(ColumnAppearanceHeader.Invoke(Me.GridColumn10)), ResourceLookup.GetInt32(16840) <> 0)
                WordWrapSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceHeader.Invoke(Me.GridColumn10)), CType(ResourceLookup.GetInt32(16844), DevExpress.Utils.WordWrap))
                ColumnCaptionSetter.Invoke(Me.GridColumn10, StringResources.GetString(74831))
                ColumnFieldNameSetter.Invoke(Me.GridColumn10, StringResources.GetString(74878))
                ColumnNameSetter.Invoke(Me.GridColumn10, StringResources.GetString(74891))
                ColumnAllowMergeSetter.Invoke(ColumnOptions.Invoke(Me.GridColumn10), CType(ResourceLookup.GetInt32(16848), DevExpress.Utils.DefaultBoolean))
                ColumnVisibleSetter.Invoke(Me.GridColumn10, ResourceLookup.GetInt32(16852) <> 0)
                ColumnVisibleIndexSetter.Invoke(Me.GridColumn10, ResourceLookup.GetInt32(16856))
                ColumnWidthSetter.Invoke(Me.GridColumn10, ResourceLookup.GetInt32(16860))
                '
                'GridColumn11
                '
                UseTextOptionsSetter.Invoke(AppearanceObjectOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn11)), ResourceLookup.GetInt32(16864) <> 0)
                HAlignmentSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn11)), CType(ResourceLookup.GetInt32(16868), DevExpress.Utils.HorzAlignment))
                VAlignmentSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn11)), CType(ResourceLookup.GetInt32(16872), DevExpress.Utils.VertAlignment))
                WordWrapSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn11)), CType(ResourceLookup.GetInt32(16876), DevExpress.Utils.WordWrap))
                UseTextOptionsSetter.Invoke(AppearanceObjectOptions.Invoke(ColumnAppearanceHeader.Invoke(Me.GridColumn11)), ResourceLookup.GetInt32(16880) <> 0)
                WordWrapSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceHeader.Invoke(Me.GridColumn11)), CType(ResourceLookup.GetInt32(16884), DevExpress.Utils.WordWrap))
                ColumnCaptionSetter.Invoke(Me.GridColumn11, StringResources.GetString(74914))
                ColumnFieldNameSetter.Invoke(Me.GridColumn11, StringResources.GetString(75029))
                ColumnNameSetter.Invoke(Me.GridColumn11, StringResources.GetString(75046))
                ColumnAllowMergeSetter.Invoke(ColumnOptions.Invoke(Me.GridColumn11), CType(ResourceLookup.GetInt32(16888), DevExpress.Utils.DefaultBoolean))
                ColumnVisibleSetter.Invoke(Me.GridColumn11, ResourceLookup.GetInt32(16892) <> 0)
                ColumnVisibleIndexSetter.Invoke(Me.GridColumn11, ResourceLookup.GetInt32(16896))
                ColumnWidthSetter.Invoke(Me.GridColumn11, ResourceLookup.GetInt32(16900))
                '
                'GridColumn12
                '
                UseTextOptionsSetter.Invoke(AppearanceObjectOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn12)), ResourceLookup.GetInt32(16904) <> 0)
                HAlignmentSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn12)), CType(ResourceLookup.GetInt32(16908), DevExpress.Utils.HorzAlignment))
                VAlignmentSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn12)), CType(ResourceLookup.GetInt32(16912), DevExpress.Utils.VertAlignment))
                WordWrapSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn12)), CType(ResourceLookup.GetInt32(16916), DevExpress.Utils.WordWrap))
                UseTextOptionsSetter.Invoke(AppearanceObjectOptions.Invoke(ColumnAppearanceHeader.Invoke(Me.GridColumn12)), ResourceLookup.GetInt32(16920) <> 0)
                WordWrapSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceHeader.Invoke(Me.GridColumn12)), CType(ResourceLookup.GetInt32(16924), DevExpress.Utils.WordWrap))
                ColumnCaptionSetter.Invoke(Me.GridColumn12, StringResources.GetString(75069))
                ColumnFieldNameSetter.Invoke(Me.GridColumn12, StringResources.GetString(75090))
                ColumnNameSetter.Invoke(Me.GridColumn12, StringResources.GetString(75107))
                ColumnVisibleSetter.Invoke(Me.GridColumn12, ResourceLookup.GetInt32(16928) <> 0)
                ColumnVisibleIndexSetter.Invoke(Me.GridColumn12, ResourceLookup.GetInt32(16932))
                ColumnWidthSetter.Invoke(Me.GridColumn12, ResourceLookup.GetInt32(16936))
                '
                'GridColumn13
                '
                UseTextOptionsSetter.Invoke(AppearanceObjectOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn13)), ResourceLookup.GetInt32(16940) <> 0)
                HAlignmentSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn13)), CType(ResourceLookup.GetInt32(16944), DevExpress.Utils.HorzAlignment))
                VAlignmentSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn13)), CType(ResourceLookup.GetInt32(16948), DevExpress.Utils.VertAlignment))
                WordWrapSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn13)), CType(ResourceLookup.GetInt32(16952), DevExpress.Utils.WordWrap))
                UseTextOptionsSetter.Invoke(AppearanceObjectOptions.Invoke(ColumnAppearanceHeader.Invoke(Me.GridColumn13)), ResourceLookup.GetInt32(16956) <> 0)
                WordWrapSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceHeader.Invoke(Me.GridColumn13)), CType(ResourceLookup.GetInt32(16960), DevExpress.Utils.WordWrap))
                ColumnCaptionSetter.Invoke(Me.GridColumn13, StringResources.GetString(75132))
                ColumnFieldNameSetter.Invoke(Me.GridColumn13, StringResources.GetString(75143))
                ColumnNameSetter.Invoke(Me.GridColumn13, StringResources.GetString(75154))
                ColumnVisibleSetter.Invoke(Me.GridColumn13, ResourceLookup.GetInt32(16964) <> 0)
                ColumnVisibleIndexSetter.Invoke(Me.GridColumn13, ResourceLookup.GetInt32(16968))
                ColumnWidthSetter.Invoke(Me.GridColumn13, ResourceLookup.GetInt32(16972))
                '
                'GridColumn14
                '
                UseFontSetter.Invoke(AppearanceObjectOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn14)), ResourceLookup.GetInt32(16976) <> 0)
                UseTextOptionsSetter.Invoke(AppearanceObjectOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn14)), ResourceLookup.GetInt32(16980) <> 0)
                HAlignmentSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn14)), CType(ResourceLookup.GetInt32(16984), DevExpress.Utils.HorzAlignment))
                VAlignmentSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn14)), CType(ResourceLookup.GetInt32(16988), DevExpress.Utils.VertAlignment))
                WordWrapSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceCell.Invoke(Me.GridColumn14)), CType(ResourceLookup.GetInt32(16992), DevExpress.Utils.WordWrap))
                UseTextOptionsSetter.Invoke(AppearanceObjectOptions.Invoke(ColumnAppearanceHeader.Invoke(Me.GridColumn14)), ResourceLookup.GetInt32(16996) <> 0)
                WordWrapSetter.Invoke(AppearanceTextOptions.Invoke(ColumnAppearanceHeader.Invoke(Me.GridColumn14)), CType(ResourceLookup.GetInt32(17000), DevExpress.Utils.WordWrap))
                ColumnCaptionSetter.Invoke(Me.GridColumn14, StringResources.GetString(75177))
                ColumnEditSetter.Invoke(Me.GridColumn14, Me.RepositoryItemPictureEdit1)
                ColumnFieldNameSetter.Invoke(Me.GridColumn14, StringResources.GetString(75194))
                ColumnNameSetter.Invoke(Me.GridColumn14, StringResources.GetString(75211))
                ColumnAllowMergeSetter.Invoke(ColumnOptions.Invoke(Me.GridColumn14), CType(ResourceLookup.GetInt32(17004), DevExpress.Utils.DefaultBoolean))
                ColumnAllowMoveSetter.Invoke(ColumnOptions.Invoke(Me.GridColumn14), ResourceLookup.GetInt32(17008) <> 0)
                ColumnAllowSortSetter.Invoke(ColumnOptions.Invoke(Me.GridColumn14), CType(ResourceLookup.GetInt32(17012), DevExpress.Utils.DefaultBoolean))
                ColumnWidthSetter.Invoke(Me.GridColumn14, ResourceLookup.GetInt32(17016))
                '
                'RepositoryItemPictureEdit1
                '
                AllowFocusedSetter.Invoke(Me.RepositoryItemPictureEdit1, ResourceLookup.GetInt32(17020) <> 0)
                CustomHeightSetter.Invoke(Me.RepositoryItemPictureEdit1, ResourceLookup.GetInt32(17024))
                RepositoryItemNameSetter.Invoke(Me.RepositoryItemPictureEdit1, StringResources.GetString(75234))
                PictureInterpolationModeSetter.Invoke(Me.RepositoryItemPictureEdit1, CType(ResourceLookup.GetInt32(17028), System.Drawing.Drawing2D.InterpolationMode))
                PictureSizeModeSetter.Invoke(Me.RepositoryItemPictureEdit1, CType(ResourceLookup.GetInt32(17032), DevExpress.XtraEditors.Controls.PictureSizeMode))
                '
                'RadioGroup1
                '
                PointFactory.Create(controlLocation, ResourceLookup.GetInt32(17036), ResourceLookup.GetInt32(17040))
                ControlLocationSetter.Invoke(Me.RadioGroup1, controlLocation)
                ControlNameSetter.Invoke(Me.RadioGroup1, StringResources.GetString(75287))
                BackColorSetter.Invoke(RepositoryItemAppearance.Invoke(RadioGroupProperties.Invoke(Me.RadioGroup1)), ColorFromRgb.Create(ResourceLookup.GetInt32(17044), ResourceLookup.GetInt32(17048), ResourceLookup.GetInt32(17052)))
                UseBackColorSetter.Invoke(AppearanceObjectOptions.Invoke(RepositoryItemAppearance.Invoke(RadioGroupProperties.Invoke(Me.RadioGroup1))), ResourceLookup.GetInt32(17056) <> 0)
                BorderStyleSetter.Invoke(RadioGroupProperties.Invoke(Me.RadioGroup1), CType(ResourceLookup.GetInt32(17060), DevExpress.XtraEditors.Controls.BorderStyles))
                radioItems = RadioGroupItemArrayFactory.Create(ResourceLookup.GetInt32(17064))
                radioItems(ResourceLookup.GetInt32(17068)) = RadioGroupItemFactory.Create(StringResources.GetString(75310), StringResources.GetString(75325))
                radioItems(ResourceLookup.GetInt32(17072)) = RadioGroupItemFactory.Create(StringResources.GetString(75346), StringResources.GetString(75353))
                RadioGroupItemsAddRange.Invoke(RadioGroupItems.Invoke(RadioGroupProperties.Invoke(Me.RadioGroup1)), radioItems)
                SizeFactory.Create(controlSize, ResourceLookup.GetInt32(17076), ResourceLookup.GetInt32(17080))
                ControlSizeSetter.Invoke(Me.RadioGroup1, controlSize)
                ControlTabIndexSetter.Invoke(Me.RadioGroup1, ResourceLookup.GetInt32(17084))
                '
                'SimpleButton1
                '
                ControlAnchorSetter.Invoke(Me.SimpleButton1, CType(ResourceLookup.GetInt32(17088), System.Windows.Forms.AnchorStyles))
                PointFactory.Create(controlLocation, ResourceLookup.GetInt32(17092), ResourceLookup.GetInt32(17096))
                ControlLocationSetter.Invoke(Me.SimpleButton1, controlLocation)
                ControlNameSetter.Invoke(Me.SimpleButton1, StringResources.GetString(75380))
                SizeFactory.Create(controlSize, ResourceLookup.GetInt32(17100), ResourceLookup.GetInt32(17104))
                ControlSizeSetter.Invoke(Me.SimpleButton1, controlSize)
                ControlTabIndexSetter.Invoke(Me.SimpleButton1, ResourceLookup.GetInt32(17108))
                SimpleButtonTextSetter.Invoke(Me.SimpleButton1, StringResources.GetString(75407))
                '
                'LabelControl1
                '
                PointFactory.Create(controlLocation, ResourceLookup.GetInt32(17112), ResourceLookup.GetInt32(17116))
                ControlLocationSetter.Invoke(Me.LabelControl1, controlLocation)
                ControlNameSetter.Invoke(Me.LabelControl1, StringResources.GetString(75434))
                SizeFactory.Create(controlSize, ResourceLookup.GetInt32(17120), ResourceLookup.GetInt32(17124))
                ControlSizeSetter.Invoke(Me.LabelControl1, controlSize)
                ControlTabIndexSetter.Invoke(Me.LabelControl1, ResourceLookup.GetInt32(17128))
                LabelTextSetter.Invoke(Me.LabelControl1, StringResources.GetString(75461))
                '
                'ComboBoxEdit1
                '
                PointFactory.Create(controlLocation, ResourceLookup.GetInt32(17132), ResourceLookup.GetInt32(17136))
                ControlLocationSetter.Invoke(Me.ComboBoxEdit1, controlLocation)
                ControlNameSetter.Invoke(Me.ComboBoxEdit1, StringResources.GetString(73658))
                buttons = EditorButtonArrayFactory.Create(ResourceLookup.GetInt32(17140))
                buttons(ResourceLookup.GetInt32(17144)) = EditorButtonFactory.Create(CType(ResourceLookup.GetInt32(17148), DevExpress.XtraEditors.Controls.ButtonPredefines))
                EditorButtonsAddRange.Invoke(EditorButtons.Invoke(ComboBoxEditProperties.Invoke(Me.ComboBoxEdit1)), buttons)
                DropDownRowsSetter.Invoke(ComboBoxEditProperties.Invoke(Me.ComboBoxEdit1), ResourceLookup.GetInt32(17152))
                comboItems = ObjectArrayFactory.Create(ResourceLookup.GetInt32(17156))
                comboItems(ResourceLookup.GetInt32(17160)) = StringResources.GetString(75476)
                comboItems(ResourceLookup.GetInt32(17164)) = StringResources.GetString(75485)
                comboItems(ResourceLookup.GetInt32(17168)) = StringResources.GetString(75496)
                comboItems(ResourceLookup.GetInt32(17172)) = StringResources.GetString(75505)
                comboItems(ResourceLookup.GetInt32(17176)) = StringResources.GetString(75516)
                comboItems(ResourceLookup.GetInt32(17180)) = StringResources.GetString(75527)
                comboItems(ResourceLookup.GetInt32(17184)) = StringResources.GetString(75542)
                comboItems(ResourceLookup.GetInt32(17188)) = StringResources.GetString(75555)
                comboItems(ResourceLookup.GetInt32(17192)) = StringResources.GetString(75570)
                comboItems(ResourceLookup.GetInt32(17196)) = StringResources.GetString(75581)
                comboItems(ResourceLookup.GetInt32(17200)) = StringResources.GetString(75590)
                comboItems(ResourceLookup.GetInt32(17204)) = StringResources.GetString(75601)
                ComboBoxItemsAddRange.Invoke(ComboBoxItems.Invoke(ComboBoxEditProperties.Invoke(Me.ComboBoxEdit1)), comboItems)
                TextEditStyleSetter.Invoke(ComboBoxEditProperties.Invoke(Me.ComboBoxEdit1), CType(ResourceLookup.GetInt32(17208), DevExpress.XtraEditors.Controls.TextEditStyles))
                SizeFactory.Create(controlSize, ResourceLookup.GetInt32(17212), ResourceLookup.GetInt32(17216))
                ControlSizeSetter.Invoke(Me.ComboBoxEdit1, controlSize)
                ControlTabIndexSetter.Invoke(Me.ComboBoxEdit1, ResourceLookup.GetInt32(17220))
                '
                'ComboBoxEdit2
                '
                PointFactory.Create(controlLocation, ResourceLookup.GetInt32(17224), ResourceLookup.GetInt32(17228))
                ControlLocationSetter.Invoke(Me.ComboBoxEdit2, controlLocation)
                ControlNameSetter.Invoke(Me.ComboBoxEdit2, StringResources.GetString(75614))
                buttons = EditorButtonArrayFactory.Create(ResourceLookup.GetInt32(17232))
                buttons(ResourceLookup.GetInt32(17236)) = EditorButtonFactory.Create(CType(ResourceLookup.GetInt32(17240), DevExpress.XtraEditors.Controls.ButtonPredefines))
                EditorButtonsAddRange.Invoke(EditorButtons.Invoke(ComboBoxEditProperties.Invoke(Me.ComboBoxEdit2)), buttons)
                DropDownRowsSetter.Invoke(ComboBoxEditProperties.Invoke(Me.ComboBoxEdit2), ResourceLookup.GetInt32(17244))
                TextEditStyleSetter.Invoke(ComboBoxEditProperties.Invoke(Me.ComboBoxEdit2), CType(ResourceLookup.GetInt32(17248), DevExpress.XtraEditors.Controls.TextEditStyles))
                SizeFactory.Create(controlSize, ResourceLookup.GetInt32(17252), ResourceLookup.GetInt32(17256))
                ControlSizeSetter.Invoke(Me.ComboBoxEdit2, controlSize)
                ControlTabIndexSetter.Invoke(Me.ComboBoxEdit2, ResourceLookup.GetInt32(17260))
                '
                'CheckEdit1
                '
                PointFactory.Create(controlLocation, ResourceLookup.GetInt32(17264), ResourceLookup.GetInt32(17268))
                ControlLocationSetter.Invoke(Me.CheckEdit1, controlLocation)
                ControlNameSetter.Invoke(Me.CheckEdit1, StringResources.GetString(75641))
                CheckEditCaptionSetter.Invoke(CheckEditProperties.Invoke(Me.CheckEdit1), StringResources.GetString(75662))
                SizeFactory.Create(controlSize, ResourceLookup.GetInt32(17272), ResourceLookup.GetInt32(17276))
                ControlSizeSetter.Invoke(Me.CheckEdit1, controlSize)
                ControlTabIndexSetter.Invoke(Me.CheckEdit1, ResourceLookup.GetInt32(17280))
                Me.CheckEdit1.Visible = ResourceLookup.GetInt32(17284) <> 0
                '
                'CheckedListBoxControl1
                '
                ControlAnchorSetter.Invoke(Me.CheckedListBoxControl1, CType(ResourceLookup.GetInt32(17288), System.Windows.Forms.AnchorStyles))
                CheckOnClickSetter.Invoke(Me.CheckedListBoxControl1, ResourceLookup.GetInt32(17292) <> 0)
                listItems = CheckedListBoxItemArrayFactory.Create(ResourceLookup.GetInt32(17296))
                listItems(ResourceLookup.GetInt32(17300)) = CheckedListBoxItemFactory.Create(StringResources.GetString(46596), StringResources.GetString(74385), CType(ResourceLookup.GetInt32(17304), System.Windows.Forms.CheckState))
                listItems(ResourceLookup.GetInt32(17308)) = CheckedListBoxItemFactory.Create(StringResources.GetString(46482), StringResources.GetString(74436), CType(ResourceLookup.GetInt32(17312), System.Windows.Forms.CheckState))
                listItems(ResourceLookup.GetInt32(17316)) = CheckedListBoxItemFactory.Create(Nothing, StringResources.GetString(74492), CType(ResourceLookup.GetInt32(17320), System.Windows.Forms.CheckState))
                listItems(ResourceLookup.GetInt32(17324)) = CheckedListBoxItemFactory.Create(StringResources.GetString(46692), StringResources.GetString(74540), CType(ResourceLookup.GetInt32(17328), System.Windows.Forms.CheckState))
                listItems(ResourceLookup.GetInt32(17332)) = CheckedListBoxItemFactory.Create(StringResources.GetString(46861), StringResources.GetString(74609), CType(ResourceLookup.GetInt32(17336), System.Windows.Forms.CheckState))
                listItems(ResourceLookup.GetInt32(17340)) = CheckedListBoxItemFactory.Create(StringResources.GetString(75693), StringResources.GetString(74670), CType(ResourceLookup.GetInt32(17344), System.Windows.Forms.CheckState))
                listItems(ResourceLookup.GetInt32(17348)) = CheckedListBoxItemFactory.Create(StringResources.GetString(46435), StringResources.GetString(74720), CType(ResourceLookup.GetInt32(17352), System.Windows.Forms.CheckState))
                listItems(ResourceLookup.GetInt32(17356)) = CheckedListBoxItemFactory.Create(StringResources.GetString(74791), StringResources.GetString(74776), CType(ResourceLookup.GetInt32(17360), System.Windows.Forms.CheckState))
                listItems(ResourceLookup.GetInt32(17364)) = CheckedListBoxItemFactory.Create(Nothing, StringResources.GetString(75716), CType(ResourceLookup.GetInt32(17368), System.Windows.Forms.CheckState))
                listItems(ResourceLookup.GetInt32(17372)) = CheckedListBoxItemFactory.Create(Nothing, StringResources.GetString(53122), CType(ResourceLookup.GetInt32(17376), System.Windows.Forms.CheckState))
                listItems(ResourceLookup.GetInt32(17380)) = CheckedListBoxItemFactory.Create(Nothing, StringResources.GetString(75747), CType(ResourceLookup.GetInt32(17384), System.Windows.Forms.CheckState))
                listItems(ResourceLookup.GetInt32(17388)) = CheckedListBoxItemFactory.Create(Nothing, StringResources.GetString(75764), CType(ResourceLookup.GetInt32(17392), System.Windows.Forms.CheckState))
                CheckedListBoxItemsAddRange.Invoke(CheckedListBoxItems.Invoke(Me.CheckedListBoxControl1), listItems)
                PointFactory.Create(controlLocation, ResourceLookup.GetInt32(17396), ResourceLookup.GetInt32(17400))
                ControlLocationSetter.Invoke(Me.CheckedListBoxControl1, controlLocation)
                ControlNameSetter.Invoke(Me.CheckedListBoxControl1, StringResources.GetString(75775))
                SizeFactory.Create(controlSize, ResourceLookup.GetInt32(17404), ResourceLookup.GetInt32(17408))
                ControlSizeSetter.Invoke(Me.CheckedListBoxControl1, controlSize)
                ControlTabIndexSetter.Invoke(Me.CheckedListBoxControl1, ResourceLookup.GetInt32(17412))
                '
                'ComboBoxEdit3
                '
                EditValueSetter.Invoke(Me.ComboBoxEdit3, StringResources.GetString(75820))
                PointFactory.Create(controlLocation, ResourceLookup.GetInt32(17416), ResourceLookup.GetInt32(17420))
                ControlLocationSetter.Invoke(Me.ComboBoxEdit3, controlLocation)
                ControlNameSetter.Invoke(Me.ComboBoxEdit3, StringResources.GetString(75849))
                buttons = EditorButtonArrayFactory.Create(ResourceLookup.GetInt32(17424))
                buttons(ResourceLookup.GetInt32(17428)) = EditorButtonFactory.Create(CType(ResourceLookup.GetInt32(17432), DevExpress.XtraEditors.Controls.ButtonPredefines))
                EditorButtonsAddRange.Invoke(EditorButtons.Invoke(ComboBoxEditProperties.Invoke(Me.ComboBoxEdit3)), buttons)
                comboItems = ObjectArrayFactory.Create(ResourceLookup.GetInt32(17436))
                comboItems(ResourceLookup.GetInt32(17440)) = StringResources.GetString(75820)
                comboItems(ResourceLookup.GetInt32(17444)) = StringResources.GetString(75876)
                comboItems(ResourceLookup.GetInt32(17448)) = StringResources.GetString(75909)
                ComboBoxItemsAddRange.Invoke(ComboBoxItems.Invoke(ComboBoxEditProperties.Invoke(Me.ComboBoxEdit3)), comboItems)
                TextEditStyleSetter.Invoke(ComboBoxEditProperties.Invoke(Me.ComboBoxEdit3), CType(ResourceLookup.GetInt32(17452), DevExpress.XtraEditors.Controls.TextEditStyles))
                SizeFactory.Create(controlSize, ResourceLookup.GetInt32(17456), ResourceLookup.GetInt32(17460))
                ControlSizeSetter.Invoke(Me.ComboBoxEdit3, controlSize)
                ControlTabIndexSetter.Invoke(Me.ComboBoxEdit3, ResourceLookup.GetInt32(17464))
                '
                'ComboBoxEdit4
                '
                PointFactory.Create(controlLocation, ResourceLookup.GetInt32(17468), ResourceLookup.GetInt32(17472))
                ControlLocationSetter.Invoke(Me.ComboBoxEdit4, controlLocation)
                ControlNameSetter.Invoke(Me.ComboBoxEdit4, StringResources.GetString(75920))
                buttons = EditorButtonArrayFactory.Create(ResourceLookup.GetInt32(17476))
                buttons(ResourceLookup.GetInt32(17480)) = EditorButtonFactory.Create(CType(ResourceLookup.GetInt32(17484), DevExpress.XtraEditors.Controls.ButtonPredefines))
                EditorButtonsAddRange.Invoke(EditorButtons.Invoke(ComboBoxEditProperties.Invoke(Me.ComboBoxEdit4)), buttons)
                TextEditStyleSetter.Invoke(ComboBoxEditProperties.Invoke(Me.ComboBoxEdit4), CType(ResourceLookup.GetInt32(17488), DevExpress.XtraEditors.Controls.TextEditStyles))
                SizeFactory.Create(controlSize, ResourceLookup.GetInt32(17492), ResourceLookup.GetInt32(17496))
                ControlSizeSetter.Invoke(Me.ComboBoxEdit4, controlSize)
                ControlTabIndexSetter.Invoke(Me.ComboBoxEdit4, ResourceLookup.GetInt32(17500))
                '
                'GridViewForm
                '
                SizeFFactory.Create(scaleDimensions, ResourceLookup.GetSingle(17504), ResourceLookup.GetSingle(17508))
                AutoScaleDimensionsSetter.Invoke(Me, scaleDimensions)
                AutoScaleModeSetter.Invoke(Me, CType(ResourceLookup.GetInt32(17512), System.Windows.Forms.AutoScaleMode))
                SizeFactory.Create(controlSize, ResourceLookup.GetInt32(17516), ResourceLookup.GetInt32(17520))
                ClientSizeSetter.Invoke(Me, controlSize)
                ControlCollectionAdd.Invoke(ControlControls.Invoke(Me), Me.ComboBoxEdit4)
                ControlCollectionAdd.Invoke(ControlControls.Invoke(Me), Me.ComboBoxEdit3)
                ControlCollectionAdd.Invoke(ControlControls.Invoke(Me), Me.CheckedListBoxControl1)
                ControlCollectionAdd.Invoke(ControlControls.Invoke(Me), Me.CheckEdit1)
                ControlCollectionAdd.Invoke(ControlControls.Invoke(Me), Me.ComboBoxEdit2)
                ControlCollectionAdd.Invoke(ControlControls.Invoke(Me), Me.ComboBoxEdit1)
                ControlCollectionAdd.Invoke(ControlControls.Invoke(Me), Me.LabelControl1)
                ControlCollectionAdd.Invoke(ControlControls.Invoke(Me), Me.SimpleButton1)
                ControlCollectionAdd.Invoke(ControlControls.Invoke(Me), Me.RadioGroup1)
                ControlCollectionAdd.Invoke(ControlControls.Invoke(Me), Me.GridControl1)
                ControlNameSetter.Invoke(Me, StringResources.GetString(75947))
                StartPositionSetter.Invoke(Me, CType(ResourceLookup.GetInt32(17524), System.Windows.Forms.FormStartPosition))
                FormTextSetter.Invoke(Me, StringResources.GetString(75968))
                SupportInitializeEnd.Invoke(Me.GridControl1)
                SupportInitializeEnd.Invoke(Me.GridView1)
                SupportInitializeEnd.Invoke(Me.RepositoryItemPictureEdit1)
                SupportInitializeEnd.Invoke(RadioGroupProperties.Invoke(Me.RadioGroup1))
                SupportInitializeEnd.Invoke(ComboBoxEditProperties.Invoke(Me.ComboBoxEdit1))
                SupportInitializeEnd.Invoke(ComboBoxEditProperties.Invoke(Me.ComboBoxEdit2))
                SupportInitializeEnd.Invoke(CheckEditProperties.Invoke(Me.CheckEdit1))
                SupportInitializeEnd.Invoke(Me.CheckedListBoxControl1)
                SupportInitializeEnd.Invoke(ComboBoxEditProperties.Invoke(Me.ComboBoxEdit3))
                SupportInitializeEnd.Invoke(ComboBoxEditProperties.Invoke(Me.ComboBoxEdit4))
                ControlResumeLayout.Invoke(Me, ResourceLookup.GetInt32(17528) <> 0)
                ControlPerformLayout.Invoke(Me)
            Catch ex As Exception
                ExceptionLogger.Log(ex, Me)
                Throw
            End Try
        End Sub
    End Class
End Namespace
