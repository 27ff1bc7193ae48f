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
                Me.GridControl1 = InstanceHolder1492.Create()
                Me.GridView1 = SharedHolder72.Create()
                Me.GridColumn1 = InstanceHolder1072.Create()
                Me.GridColumn2 = InstanceHolder1072.Create()
                Me.GridColumn3 = InstanceHolder1072.Create()
                Me.GridColumn4 = InstanceHolder1072.Create()
                Me.GridColumn5 = InstanceHolder1072.Create()
                Me.GridColumn6 = InstanceHolder1072.Create()
                Me.GridColumn7 = InstanceHolder1072.Create()
                Me.GridColumn8 = InstanceHolder1072.Create()
                Me.GridColumn9 = InstanceHolder1072.Create()
                Me.GridColumn10 = InstanceHolder1072.Create()
                Me.GridColumn11 = InstanceHolder1072.Create()
                Me.GridColumn12 = InstanceHolder1072.Create()
                Me.GridColumn13 = InstanceHolder1072.Create()
                Me.GridColumn14 = InstanceHolder1072.Create()
                Me.RepositoryItemPictureEdit1 = InstanceHolder27.Create()
                Me.RadioGroup1 = StaticHolder072.Create()
                Me.SimpleButton1 = SingletonHolder14.Create()
                Me.LabelControl1 = SingletonHolder075.Create()
                Me.ComboBoxEdit1 = StaticHolder073.Create()
                Me.ComboBoxEdit2 = StaticHolder073.Create()
                Me.CheckEdit1 = InstanceHolder103.Create()
                Me.CheckedListBoxControl1 = StaticHolder027.Create()
                Me.ComboBoxEdit3 = StaticHolder073.Create()
                Me.ComboBoxEdit4 = StaticHolder073.Create()
                InstanceHolder047.Invoke(Me.GridControl1)
                InstanceHolder047.Invoke(Me.GridView1)
                InstanceHolder047.Invoke(Me.RepositoryItemPictureEdit1)
                InstanceHolder047.Invoke(InstanceHolder104.Invoke(Me.RadioGroup1))
                InstanceHolder047.Invoke(ValueHolder082.Invoke(Me.ComboBoxEdit1))
                InstanceHolder047.Invoke(ValueHolder082.Invoke(Me.ComboBoxEdit2))
                InstanceHolder047.Invoke(InstanceHolder192.Invoke(Me.CheckEdit1))
                InstanceHolder047.Invoke(Me.CheckedListBoxControl1)
                InstanceHolder047.Invoke(ValueHolder082.Invoke(Me.ComboBoxEdit3))
                InstanceHolder047.Invoke(ValueHolder082.Invoke(Me.ComboBoxEdit4))
                InstanceHolder0793.Invoke(Me)
                '
                'GridControl1
                '
                ValueHolder109.Invoke(Me.GridControl1, CType(ResourceLookup.GetInt32(16412), System.Windows.Forms.AnchorStyles))
                InstanceHolder137.Invoke(Me.GridControl1, InstanceHolder125.Create())
                StaticHolder045.Create(controlLocation, ResourceLookup.GetInt32(16416), ResourceLookup.GetInt32(16420))
                InstanceHolder1422.Invoke(Me.GridControl1, controlLocation)
                StaticHolder147.Invoke(Me.GridControl1, Me.GridView1)
                SingletonHolder145.Invoke(Me.GridControl1, StringResources.GetString(74225))
                repositoryItems = RepositoryItemArrayFactory.CreateArray(ResourceLookup.GetInt32(16424))
                repositoryItems(ResourceLookup.GetInt32(16428)) = Me.RepositoryItemPictureEdit1
                SingletonHolder34.Invoke(ValueHolder095.Invoke(Me.GridControl1), repositoryItems)
                SingletonHolder36.Create(controlSize, ResourceLookup.GetInt32(16432), ResourceLookup.GetInt32(16436))
                InstanceHolder115.Invoke(Me.GridControl1, controlSize)
                InstanceHolder0824.Invoke(Me.GridControl1, ResourceLookup.GetInt32(16440))
                views = BaseViewArrayFactory.Create(ResourceLookup.GetInt32(16444))
                views(ResourceLookup.GetInt32(16448)) = Me.GridView1
                StaticHolder089.Invoke(InstanceHolder1042.Invoke(Me.GridControl1), views)
                '
                'GridView1
                '
                SingletonHolder028.Invoke(ValueHolder108.Invoke(StaticHolder128.Invoke(InstanceHolder031.Invoke(Me.GridView1))), ResourceLookup.GetInt32(16452) <> 0)
                ValueHolder077.Invoke(InstanceHolder212.Invoke(StaticHolder128.Invoke(InstanceHolder031.Invoke(Me.GridView1))), CType(ResourceLookup.GetInt32(16456), DevExpress.Utils.WordWrap))
                InstanceHolder0433.Invoke(ValueHolder108.Invoke(InstanceHolder1123.Invoke(InstanceHolder031.Invoke(Me.GridView1))), ResourceLookup.GetInt32(16460) <> 0)
                InstanceHolder0433.Invoke(ValueHolder108.Invoke(ValueHolder141.Invoke(InstanceHolder031.Invoke(Me.GridView1))), ResourceLookup.GetInt32(16464) <> 0)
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
                ValueHolder039.Invoke(StaticHolder007.Invoke(Me.GridView1), columns)
                StaticHolder042.Create(viewBounds, ResourceLookup.GetInt32(16528), ResourceLookup.GetInt32(16532), ResourceLookup.GetInt32(16536), ResourceLookup.GetInt32(16540))
                SingletonHolder081.Invoke(Me.GridView1, viewBounds)
                InstanceHolder1052.Invoke(Me.GridView1, Me.GridControl1)
                InstanceHolder1342.Invoke(Me.GridView1, StringResources.GetString(74250))
                InstanceHolder142.Invoke(InstanceHolder024.Invoke(Me.GridView1), CType(ResourceLookup.GetInt32(16544), DevExpress.Utils.DefaultBoolean))
                SingletonHolder026.Invoke(InstanceHolder024.Invoke(Me.GridView1), CType(ResourceLookup.GetInt32(16548), DevExpress.Utils.DefaultBoolean))
                SingletonHolder098.Invoke(InstanceHolder024.Invoke(Me.GridView1), ResourceLookup.GetInt32(16552) <> 0)
                ValueHolder002.Invoke(InstanceHolder024.Invoke(Me.GridView1), ResourceLookup.GetInt32(16556) <> 0)
                SingletonHolder020.Invoke(InstanceHolder39.Invoke(Me.GridView1), ResourceLookup.GetInt32(16560) <> 0)
                ProtectedInstanceHolder23.Invoke(StaticHolder144.Invoke(Me.GridView1), ResourceLookup.GetInt32(16564) <> 0)
                SingletonHolder069.Invoke(StaticHolder144.Invoke(Me.GridView1), CType(ResourceLookup.GetInt32(16568), DevExpress.XtraEditors.FindMode))
                SingletonHolder117.Invoke(InstanceHolder0972.Invoke(Me.GridView1), ResourceLookup.GetInt32(16572) <> 0)
                ValueHolder086.Invoke(InstanceHolder097.Invoke(Me.GridView1), ResourceLookup.GetInt32(16576) <> 0)
                InstanceHolder55.Invoke(InstanceHolder097.Invoke(Me.GridView1), CType(ResourceLookup.GetInt32(16580), DevExpress.Utils.DefaultBoolean))
                InstanceHolder232.Invoke(InstanceHolder097.Invoke(Me.GridView1), ResourceLookup.GetInt32(16584) <> 0)
                InstanceHolder0373.Invoke(InstanceHolder097.Invoke(Me.GridView1), ResourceLookup.GetInt32(16588) <> 0)
                InstanceHolder40.Invoke(InstanceHolder097.Invoke(Me.GridView1), ResourceLookup.GetInt32(16592) <> 0)
                ValueHolder084.Invoke(InstanceHolder097.Invoke(Me.GridView1), ResourceLookup.GetInt32(16596) <> 0)
                ValueHolder008.Invoke(InstanceHolder097.Invoke(Me.GridView1), ResourceLookup.GetInt32(16600) <> 0)
                StaticHolder001.Invoke(Me.GridView1, ResourceLookup.GetInt32(16604))
                InstanceHolder0693.Invoke(Me.GridView1, StringResources.GetString(74269))
                '
                'GridColumn1
                '
                SingletonHolder028.Invoke(StaticHolder137.Invoke(ValueHolder025.Invoke(Me.GridColumn1)), ResourceLookup.GetInt32(16608) <> 0)
                InstanceHolder0392.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn1)), CType(ResourceLookup.GetInt32(16612), DevExpress.Utils.HorzAlignment))
                InstanceHolder060.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn1)), CType(ResourceLookup.GetInt32(16616), DevExpress.Utils.VertAlignment))
                ValueHolder077.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn1)), CType(ResourceLookup.GetInt32(16620), DevExpress.Utils.WordWrap))
                SingletonHolder028.Invoke(ValueHolder108.Invoke(StaticHolder040.Invoke(Me.GridColumn1)), ResourceLookup.GetInt32(16624) <> 0)
                ValueHolder077.Invoke(InstanceHolder212.Invoke(StaticHolder040.Invoke(Me.GridColumn1)), CType(ResourceLookup.GetInt32(16628), DevExpress.Utils.WordWrap))
                InstanceHolder1192.Invoke(Me.GridColumn1, StringResources.GetString(74344))
                InstanceHolder0403.Invoke(Me.GridColumn1, StringResources.GetString(74353))
                InstanceHolder37.Invoke(Me.GridColumn1, StringResources.GetString(74362))
                InstanceHolder45.Invoke(StaticHolder084.Invoke(Me.GridColumn1), CType(ResourceLookup.GetInt32(16632), DevExpress.Utils.DefaultBoolean))
                summaryItems = GridSummaryItemArrayFactory.CreateArray(ResourceLookup.GetInt32(16636))
                summaryItems(ResourceLookup.GetInt32(16640)) = ValueHolder015.Create(CType(ResourceLookup.GetInt32(16644), DevExpress.Data.SummaryItemType))
                InstanceHolder272.Invoke(StaticHolder133.Invoke(Me.GridColumn1), summaryItems)
                ValueHolder069.Invoke(Me.GridColumn1, ResourceLookup.GetInt32(16648) <> 0)
                InstanceHolder0862.Invoke(Me.GridColumn1, ResourceLookup.GetInt32(16652))
                InstanceHolder332.Invoke(Me.GridColumn1, ResourceLookup.GetInt32(16656))
                '
                'GridColumn2
                '
                SingletonHolder028.Invoke(StaticHolder137.Invoke(ValueHolder025.Invoke(Me.GridColumn2)), ResourceLookup.GetInt32(16660) <> 0)
                InstanceHolder0392.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn2)), CType(ResourceLookup.GetInt32(16664), DevExpress.Utils.HorzAlignment))
                InstanceHolder060.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn2)), CType(ResourceLookup.GetInt32(16668), DevExpress.Utils.VertAlignment))
                ValueHolder077.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn2)), CType(ResourceLookup.GetInt32(16672), DevExpress.Utils.WordWrap))
                SingletonHolder028.Invoke(ValueHolder108.Invoke(StaticHolder040.Invoke(Me.GridColumn2)), ResourceLookup.GetInt32(16676) <> 0)
                ValueHolder077.Invoke(InstanceHolder212.Invoke(StaticHolder040.Invoke(Me.GridColumn2)), CType(ResourceLookup.GetInt32(16680), DevExpress.Utils.WordWrap))
                InstanceHolder1192.Invoke(Me.GridColumn2, StringResources.GetString(74385))
                InstanceHolder0403.Invoke(Me.GridColumn2, StringResources.GetString(74400))
                InstanceHolder37.Invoke(Me.GridColumn2, StringResources.GetString(74413))
                InstanceHolder45.Invoke(StaticHolder084.Invoke(Me.GridColumn2), CType(ResourceLookup.GetInt32(16684), DevExpress.Utils.DefaultBoolean))
                ValueHolder069.Invoke(Me.GridColumn2, ResourceLookup.GetInt32(16688) <> 0)
                InstanceHolder0862.Invoke(Me.GridColumn2, ResourceLookup.GetInt32(16692))
                InstanceHolder332.Invoke(Me.GridColumn2, ResourceLookup.GetInt32(16696))
                '
                'GridColumn3
                '
                SingletonHolder028.Invoke(StaticHolder137.Invoke(ValueHolder025.Invoke(Me.GridColumn3)), ResourceLookup.GetInt32(16700) <> 0)
                InstanceHolder0392.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn3)), CType(ResourceLookup.GetInt32(16704), DevExpress.Utils.HorzAlignment))
                InstanceHolder060.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn3)), CType(ResourceLookup.GetInt32(16708), DevExpress.Utils.VertAlignment))
                ValueHolder077.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn3)), CType(ResourceLookup.GetInt32(16712), DevExpress.Utils.WordWrap))
                SingletonHolder028.Invoke(ValueHolder108.Invoke(StaticHolder040.Invoke(Me.GridColumn3)), ResourceLookup.GetInt32(16716) <> 0)
                ValueHolder077.Invoke(InstanceHolder212.Invoke(StaticHolder040.Invoke(Me.GridColumn3)), CType(ResourceLookup.GetInt32(16720), DevExpress.Utils.WordWrap))
                InstanceHolder1192.Invoke(Me.GridColumn3, StringResources.GetString(74436))
                InstanceHolder0403.Invoke(Me.GridColumn3, StringResources.GetString(46482))
                InstanceHolder37.Invoke(Me.GridColumn3, StringResources.GetString(74469))
                InstanceHolder45.Invoke(StaticHolder084.Invoke(Me.GridColumn3), CType(ResourceLookup.GetInt32(16724), DevExpress.Utils.DefaultBoolean))
                ValueHolder069.Invoke(Me.GridColumn3, ResourceLookup.GetInt32(16728) <> 0)
                InstanceHolder0862.Invoke(Me.GridColumn3, ResourceLookup.GetInt32(16732))
                InstanceHolder332.Invoke(Me.GridColumn3, ResourceLookup.GetInt32(16736))
                '
                'GridColumn4
                '
                InstanceHolder1192.Invoke(Me.GridColumn4, StringResources.GetString(74492))
                InstanceHolder0403.Invoke(Me.GridColumn4, StringResources.GetString(53948))
                InstanceHolder37.Invoke(Me.GridColumn4, StringResources.GetString(74515))
                InstanceHolder45.Invoke(StaticHolder084.Invoke(Me.GridColumn4), CType(ResourceLookup.GetInt32(16740), DevExpress.Utils.DefaultBoolean))
                ValueHolder069.Invoke(Me.GridColumn4, ResourceLookup.GetInt32(16744) <> 0)
                InstanceHolder0862.Invoke(Me.GridColumn4, ResourceLookup.GetInt32(16748))
                '
                'GridColumn5
                '
                InstanceHolder1192.Invoke(Me.GridColumn5, StringResources.GetString(74540))
                InstanceHolder0403.Invoke(Me.GridColumn5, StringResources.GetString(74563))
                InstanceHolder37.Invoke(Me.GridColumn5, StringResources.GetString(74584))
                ValueHolder069.Invoke(Me.GridColumn5, ResourceLookup.GetInt32(16752) <> 0)
                InstanceHolder0862.Invoke(Me.GridColumn5, ResourceLookup.GetInt32(16756))
                '
                'GridColumn6
                '
                InstanceHolder1192.Invoke(Me.GridColumn6, StringResources.GetString(74609))
                InstanceHolder0403.Invoke(Me.GridColumn6, StringResources.GetString(74628))
                InstanceHolder37.Invoke(Me.GridColumn6, StringResources.GetString(74647))
                ValueHolder069.Invoke(Me.GridColumn6, ResourceLookup.GetInt32(16760) <> 0)
                InstanceHolder0862.Invoke(Me.GridColumn6, ResourceLookup.GetInt32(16764))
                '
                'GridColumn7
                '
                InstanceHolder1192.Invoke(Me.GridColumn7, StringResources.GetString(74670))
                InstanceHolder0403.Invoke(Me.GridColumn7, StringResources.GetString(46614))
                InstanceHolder37.Invoke(Me.GridColumn7, StringResources.GetString(74695))
                ValueHolder069.Invoke(Me.GridColumn7, ResourceLookup.GetInt32(16768) <> 0)
                InstanceHolder0862.Invoke(Me.GridColumn7, ResourceLookup.GetInt32(16772))
                '
                'GridColumn8
                '
                InstanceHolder1192.Invoke(Me.GridColumn8, StringResources.GetString(74720))
                InstanceHolder0403.Invoke(Me.GridColumn8, StringResources.GetString(46435))
                InstanceHolder37.Invoke(Me.GridColumn8, StringResources.GetString(74751))
                ValueHolder069.Invoke(Me.GridColumn8, ResourceLookup.GetInt32(16776) <> 0)
                InstanceHolder0862.Invoke(Me.GridColumn8, ResourceLookup.GetInt32(16780))
                '
                'GridColumn9
                '
                SingletonHolder028.Invoke(StaticHolder137.Invoke(ValueHolder025.Invoke(Me.GridColumn9)), ResourceLookup.GetInt32(16784) <> 0)
                InstanceHolder0392.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn9)), CType(ResourceLookup.GetInt32(16788), DevExpress.Utils.HorzAlignment))
                InstanceHolder060.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn9)), CType(ResourceLookup.GetInt32(16792), DevExpress.Utils.VertAlignment))
                ValueHolder077.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn9)), CType(ResourceLookup.GetInt32(16796), DevExpress.Utils.WordWrap))
                SingletonHolder028.Invoke(ValueHolder108.Invoke(StaticHolder040.Invoke(Me.GridColumn9)), ResourceLookup.GetInt32(16800) <> 0)
                ValueHolder077.Invoke(InstanceHolder212.Invoke(StaticHolder040.Invoke(Me.GridColumn9)), CType(ResourceLookup.GetInt32(16804), DevExpress.Utils.WordWrap))
                InstanceHolder1192.Invoke(Me.GridColumn9, StringResources.GetString(74776))
                InstanceHolder0403.Invoke(Me.GridColumn9, StringResources.GetString(74791))
                InstanceHolder37.Invoke(Me.GridColumn9, StringResources.GetString(74808))
                InstanceHolder45.Invoke(StaticHolder084.Invoke(Me.GridColumn9), CType(ResourceLookup.GetInt32(16808), DevExpress.Utils.DefaultBoolean))
                ValueHolder069.Invoke(Me.GridColumn9, ResourceLookup.GetInt32(16812) <> 0)
                InstanceHolder0862.Invoke(Me.GridColumn9, ResourceLookup.GetInt32(16816))
                InstanceHolder332.Invoke(Me.GridColumn9, ResourceLookup.GetInt32(16820))
                '
                'GridColumn10
                '
                SingletonHolder028.Invoke(StaticHolder137.Invoke(ValueHolder025.Invoke(Me.GridColumn10)), ResourceLookup.GetInt32(16824) <> 0)
                InstanceHolder0392.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn10)), CType(ResourceLookup.GetInt32(16828), DevExpress.Utils.HorzAlignment))
                InstanceHolder060.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn10)), CType(ResourceLookup.GetInt32(16832), DevExpress.Utils.VertAlignment))
                ValueHolder077.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn10)), CType(ResourceLookup.GetInt32(16836), DevExpress.Utils.WordWrap))
                SingletonHolder028.Invoke(ValueHolder108.Invoke(StaticHolder040.Invoke(Me.GridColumn10)), ResourceLookup.GetInt32(16840) <> 0)
                ValueHolder077.Invoke(InstanceHolder212.Invoke(StaticHolder040.Invoke(Me.GridColumn10)), CType(ResourceLookup.GetInt32(16844), DevExpress.Utils.WordWrap))
                InstanceHolder1192.Invoke(Me.GridColumn10, StringResources.GetString(74831))
                InstanceHolder0403.Invoke(Me.GridColumn10, StringResources.GetString(74878))
                InstanceHolder37.Invoke(Me.GridColumn10, StringResources.GetString(74891))
                InstanceHolder45.Invoke(StaticHolder084.Invoke(Me.GridColumn10), CType(ResourceLookup.GetInt32(16848), DevExpress.Utils.DefaultBoolean))
                ValueHolder069.Invoke(Me.GridColumn10, ResourceLookup.GetInt32(16852) <> 0)
                InstanceHolder0862.Invoke(Me.GridColumn10, ResourceLookup.GetInt32(16856))
                InstanceHolder332.Invoke(Me.GridColumn10, ResourceLookup.GetInt32(16860))
                '
                'GridColumn11
                '
                SingletonHolder028.Invoke(StaticHolder137.Invoke(ValueHolder025.Invoke(Me.GridColumn11)), ResourceLookup.GetInt32(16864) <> 0)
                InstanceHolder0392.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn11)), CType(ResourceLookup.GetInt32(16868), DevExpress.Utils.HorzAlignment))
                InstanceHolder060.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn11)), CType(ResourceLookup.GetInt32(16872), DevExpress.Utils.VertAlignment))
                ValueHolder077.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn11)), CType(ResourceLookup.GetInt32(16876), DevExpress.Utils.WordWrap))
                SingletonHolder028.Invoke(ValueHolder108.Invoke(StaticHolder040.Invoke(Me.GridColumn11)), ResourceLookup.GetInt32(16880) <> 0)
                ValueHolder077.Invoke(InstanceHolder212.Invoke(StaticHolder040.Invoke(Me.GridColumn11)), CType(ResourceLookup.GetInt32(16884), DevExpress.Utils.WordWrap))
                InstanceHolder1192.Invoke(Me.GridColumn11, StringResources.GetString(74914))
                InstanceHolder0403.Invoke(Me.GridColumn11, StringResources.GetString(75029))
                InstanceHolder37.Invoke(Me.GridColumn11, StringResources.GetString(75046))
                InstanceHolder45.Invoke(StaticHolder084.Invoke(Me.GridColumn11), CType(ResourceLookup.GetInt32(16888), DevExpress.Utils.DefaultBoolean))
                ValueHolder069.Invoke(Me.GridColumn11, ResourceLookup.GetInt32(16892) <> 0)
                InstanceHolder0862.Invoke(Me.GridColumn11, ResourceLookup.GetInt32(16896))
                InstanceHolder332.Invoke(Me.GridColumn11, ResourceLookup.GetInt32(16900))
                '
                'GridColumn12
                '
                SingletonHolder028.Invoke(StaticHolder137.Invoke(ValueHolder025.Invoke(Me.GridColumn12)), ResourceLookup.GetInt32(16904) <> 0)
                InstanceHolder0392.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn12)), CType(ResourceLookup.GetInt32(16908), DevExpress.Utils.HorzAlignment))
                InstanceHolder060.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn12)), CType(ResourceLookup.GetInt32(16912), DevExpress.Utils.VertAlignment))
                ValueHolder077.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn12)), CType(ResourceLookup.GetInt32(16916), DevExpress.Utils.WordWrap))
                SingletonHolder028.Invoke(ValueHolder108.Invoke(StaticHolder040.Invoke(Me.GridColumn12)), ResourceLookup.GetInt32(16920) <> 0)
                ValueHolder077.Invoke(InstanceHolder212.Invoke(StaticHolder040.Invoke(Me.GridColumn12)), CType(ResourceLookup.GetInt32(16924), DevExpress.Utils.WordWrap))
                InstanceHolder1192.Invoke(Me.GridColumn12, StringResources.GetString(75069))
                InstanceHolder0403.Invoke(Me.GridColumn12, StringResources.GetString(75090))
                InstanceHolder37.Invoke(Me.GridColumn12, StringResources.GetString(75107))
                ValueHolder069.Invoke(Me.GridColumn12, ResourceLookup.GetInt32(16928) <> 0)
                InstanceHolder0862.Invoke(Me.GridColumn12, ResourceLookup.GetInt32(16932))
                InstanceHolder332.Invoke(Me.GridColumn12, ResourceLookup.GetInt32(16936))
                '
                'GridColumn13
                '
                SingletonHolder028.Invoke(StaticHolder137.Invoke(ValueHolder025.Invoke(Me.GridColumn13)), ResourceLookup.GetInt32(16940) <> 0)
                InstanceHolder0392.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn13)), CType(ResourceLookup.GetInt32(16944), DevExpress.Utils.HorzAlignment))
                InstanceHolder060.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn13)), CType(ResourceLookup.GetInt32(16948), DevExpress.Utils.VertAlignment))
                ValueHolder077.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn13)), CType(ResourceLookup.GetInt32(16952), DevExpress.Utils.WordWrap))
                SingletonHolder028.Invoke(ValueHolder108.Invoke(StaticHolder040.Invoke(Me.GridColumn13)), ResourceLookup.GetInt32(16956) <> 0)
                ValueHolder077.Invoke(InstanceHolder212.Invoke(StaticHolder040.Invoke(Me.GridColumn13)), CType(ResourceLookup.GetInt32(16960), DevExpress.Utils.WordWrap))
                InstanceHolder1192.Invoke(Me.GridColumn13, StringResources.GetString(75132))
                InstanceHolder0403.Invoke(Me.GridColumn13, StringResources.GetString(75143))
                InstanceHolder37.Invoke(Me.GridColumn13, StringResources.GetString(75154))
                ValueHolder069.Invoke(Me.GridColumn13, ResourceLookup.GetInt32(16964) <> 0)
                InstanceHolder0862.Invoke(Me.GridColumn13, ResourceLookup.GetInt32(16968))
                InstanceHolder332.Invoke(Me.GridColumn13, ResourceLookup.GetInt32(16972))
                '
                'GridColumn14
                '
                InstanceHolder0433.Invoke(StaticHolder137.Invoke(ValueHolder025.Invoke(Me.GridColumn14)), ResourceLookup.GetInt32(16976) <> 0)
                SingletonHolder028.Invoke(StaticHolder137.Invoke(ValueHolder025.Invoke(Me.GridColumn14)), ResourceLookup.GetInt32(16980) <> 0)
                InstanceHolder0392.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn14)), CType(ResourceLookup.GetInt32(16984), DevExpress.Utils.HorzAlignment))
                InstanceHolder060.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn14)), CType(ResourceLookup.GetInt32(16988), DevExpress.Utils.VertAlignment))
                ValueHolder077.Invoke(InstanceHolder212.Invoke(ValueHolder025.Invoke(Me.GridColumn14)), CType(ResourceLookup.GetInt32(16992), DevExpress.Utils.WordWrap))
                SingletonHolder028.Invoke(ValueHolder108.Invoke(StaticHolder040.Invoke(Me.GridColumn14)), ResourceLookup.GetInt32(16996) <> 0)
                ValueHolder077.Invoke(InstanceHolder212.Invoke(StaticHolder040.Invoke(Me.GridColumn14)), CType(ResourceLookup.GetInt32(17000), DevExpress.Utils.WordWrap))
                InstanceHolder1192.Invoke(Me.GridColumn14, StringResources.GetString(75177))
                StaticHolder033.Invoke(Me.GridColumn14, Me.RepositoryItemPictureEdit1)
                InstanceHolder0403.Invoke(Me.GridColumn14, StringResources.GetString(75194))
                InstanceHolder37.Invoke(Me.GridColumn14, StringResources.GetString(75211))
                InstanceHolder45.Invoke(StaticHolder084.Invoke(Me.GridColumn14), CType(ResourceLookup.GetInt32(17004), DevExpress.Utils.DefaultBoolean))
                ProtectedInstanceHolder11.Invoke(StaticHolder084.Invoke(Me.GridColumn14), ResourceLookup.GetInt32(17008) <> 0)
                SingletonHolder116.Invoke(StaticHolder084.Invoke(Me.GridColumn14), CType(ResourceLookup.GetInt32(17012), DevExpress.Utils.DefaultBoolean))
                InstanceHolder332.Invoke(Me.GridColumn14, ResourceLookup.GetInt32(17016))
                '
                'RepositoryItemPictureEdit1
                '
                InstanceHolder041.Invoke(Me.RepositoryItemPictureEdit1, ResourceLookup.GetInt32(17020) <> 0)
                SingletonHolder104.Invoke(Me.RepositoryItemPictureEdit1, ResourceLookup.GetInt32(17024))
                StaticHolder097.Invoke(Me.RepositoryItemPictureEdit1, StringResources.GetString(75234))
                InstanceHolder0983.Invoke(Me.RepositoryItemPictureEdit1, CType(ResourceLookup.GetInt32(17028), System.Drawing.Drawing2D.InterpolationMode))
                InstanceHolder0313.Invoke(Me.RepositoryItemPictureEdit1, CType(ResourceLookup.GetInt32(17032), DevExpress.XtraEditors.Controls.PictureSizeMode))
                '
                'RadioGroup1
                '
                StaticHolder045.Create(controlLocation, ResourceLookup.GetInt32(17036), ResourceLookup.GetInt32(17040))
                InstanceHolder1422.Invoke(Me.RadioGroup1, controlLocation)
                SingletonHolder145.Invoke(Me.RadioGroup1, StringResources.GetString(75287))
                StaticHolder036.Invoke(StaticHolder032.Invoke(InstanceHolder104.Invoke(Me.RadioGroup1)), StaticHolder014.Create(ResourceLookup.GetInt32(17044), ResourceLookup.GetInt32(17048), ResourceLookup.GetInt32(17052)))
                ValueHolder126.Invoke(ValueHolder108.Invoke(StaticHolder032.Invoke(InstanceHolder104.Invoke(Me.RadioGroup1))), ResourceLookup.GetInt32(17056) <> 0)
                SingletonHolder090.Invoke(InstanceHolder104.Invoke(Me.RadioGroup1), CType(ResourceLookup.GetInt32(17060), DevExpress.XtraEditors.Controls.BorderStyles))
                radioItems = RadioGroupItemArrayFactory.Create(ResourceLookup.GetInt32(17064))
                radioItems(ResourceLookup.GetInt32(17068)) = InstanceHolder0122.Create(StringResources.GetString(75310), StringResources.GetString(75325))
                radioItems(ResourceLookup.GetInt32(17072)) = InstanceHolder0122.Create(StringResources.GetString(75346), StringResources.GetString(75353))
                ProtectedInstanceHolder02.Invoke(ValueHolder052.Invoke(InstanceHolder104.Invoke(Me.RadioGroup1)), radioItems)
                SingletonHolder36.Create(controlSize, ResourceLookup.GetInt32(17076), ResourceLookup.GetInt32(17080))
                InstanceHolder115.Invoke(Me.RadioGroup1, controlSize)
                InstanceHolder0824.Invoke(Me.RadioGroup1, ResourceLookup.GetInt32(17084))
                '
                'SimpleButton1
                '
                ValueHolder109.Invoke(Me.SimpleButton1, CType(ResourceLookup.GetInt32(17088), System.Windows.Forms.AnchorStyles))
                StaticHolder045.Create(controlLocation, ResourceLookup.GetInt32(17092), ResourceLookup.GetInt32(17096))
                InstanceHolder1422.Invoke(Me.SimpleButton1, controlLocation)
                SingletonHolder145.Invoke(Me.SimpleButton1, StringResources.GetString(75380))
                SingletonHolder36.Create(controlSize, ResourceLookup.GetInt32(17100), ResourceLookup.GetInt32(17104))
                InstanceHolder115.Invoke(Me.SimpleButton1, controlSize)
                InstanceHolder0824.Invoke(Me.SimpleButton1, ResourceLookup.GetInt32(17108))
                InstanceHolder0532.Invoke(Me.SimpleButton1, StringResources.GetString(75407))
                '
                'LabelControl1
                '
                StaticHolder045.Create(controlLocation, ResourceLookup.GetInt32(17112), ResourceLookup.GetInt32(17116))
                InstanceHolder1422.Invoke(Me.LabelControl1, controlLocation)
                SingletonHolder145.Invoke(Me.LabelControl1, StringResources.GetString(75434))
                SingletonHolder36.Create(controlSize, ResourceLookup.GetInt32(17120), ResourceLookup.GetInt32(17124))
                InstanceHolder115.Invoke(Me.LabelControl1, controlSize)
                InstanceHolder0824.Invoke(Me.LabelControl1, ResourceLookup.GetInt32(17128))
                InstanceHolder0622.Invoke(Me.LabelControl1, StringResources.GetString(75461))
                '
                'ComboBoxEdit1
                '
                StaticHolder045.Create(controlLocation, ResourceLookup.GetInt32(17132), ResourceLookup.GetInt32(17136))
                InstanceHolder1422.Invoke(Me.ComboBoxEdit1, controlLocation)
                SingletonHolder145.Invoke(Me.ComboBoxEdit1, StringResources.GetString(73658))
                buttons = EditorButtonArrayFactory.Create(ResourceLookup.GetInt32(17140))
                buttons(ResourceLookup.GetInt32(17144)) = InstanceHolder1323.Create(CType(ResourceLookup.GetInt32(17148), DevExpress.XtraEditors.Controls.ButtonPredefines))
                ValueHolder010.Invoke(InstanceHolder0382.Invoke(ValueHolder082.Invoke(Me.ComboBoxEdit1)), buttons)
                InstanceHolder61.Invoke(ValueHolder082.Invoke(Me.ComboBoxEdit1), ResourceLookup.GetInt32(17152))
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
                SingletonHolder120.Invoke(SingletonHolder17.Invoke(ValueHolder082.Invoke(Me.ComboBoxEdit1)), comboItems)
                StaticHolder035.Invoke(ValueHolder082.Invoke(Me.ComboBoxEdit1), CType(ResourceLookup.GetInt32(17208), DevExpress.XtraEditors.Controls.TextEditStyles))
                SingletonHolder36.Create(controlSize, ResourceLookup.GetInt32(17212), ResourceLookup.GetInt32(17216))
                InstanceHolder115.Invoke(Me.ComboBoxEdit1, controlSize)
                InstanceHolder0824.Invoke(Me.ComboBoxEdit1, ResourceLookup.GetInt32(17220))
                '
                'ComboBoxEdit2
                '
                StaticHolder045.Create(controlLocation, ResourceLookup.GetInt32(17224), ResourceLookup.GetInt32(17228))
                InstanceHolder1422.Invoke(Me.ComboBoxEdit2, controlLocation)
                SingletonHolder145.Invoke(Me.ComboBoxEdit2, StringResources.GetString(75614))
                buttons = EditorButtonArrayFactory.Create(ResourceLookup.GetInt32(17232))
                buttons(ResourceLookup.GetInt32(17236)) = InstanceHolder1323.Create(CType(ResourceLookup.GetInt32(17240), DevExpress.XtraEditors.Controls.ButtonPredefines))
                ValueHolder010.Invoke(InstanceHolder0382.Invoke(ValueHolder082.Invoke(Me.ComboBoxEdit2)), buttons)
                InstanceHolder61.Invoke(ValueHolder082.Invoke(Me.ComboBoxEdit2), ResourceLookup.GetInt32(17244))
                StaticHolder035.Invoke(ValueHolder082.Invoke(Me.ComboBoxEdit2), CType(ResourceLookup.GetInt32(17248), DevExpress.XtraEditors.Controls.TextEditStyles))
                SingletonHolder36.Create(controlSize, ResourceLookup.GetInt32(17252), ResourceLookup.GetInt32(17256))
                InstanceHolder115.Invoke(Me.ComboBoxEdit2, controlSize)
                InstanceHolder0824.Invoke(Me.ComboBoxEdit2, ResourceLookup.GetInt32(17260))
                '
                'CheckEdit1
                '
                StaticHolder045.Create(controlLocation, ResourceLookup.GetInt32(17264), ResourceLookup.GetInt32(17268))
                InstanceHolder1422.Invoke(Me.CheckEdit1, controlLocation)
                SingletonHolder145.Invoke(Me.CheckEdit1, StringResources.GetString(75641))
                ValueHolder057.Invoke(InstanceHolder192.Invoke(Me.CheckEdit1), StringResources.GetString(75662))
                SingletonHolder36.Create(controlSize, ResourceLookup.GetInt32(17272), ResourceLookup.GetInt32(17276))
                InstanceHolder115.Invoke(Me.CheckEdit1, controlSize)
                InstanceHolder0824.Invoke(Me.CheckEdit1, ResourceLookup.GetInt32(17280))
                InstanceHolder013.Invoke(Me.CheckEdit1, ResourceLookup.GetInt32(17284) <> 0)
                '
                'CheckedListBoxControl1
                '
                ValueHolder109.Invoke(Me.CheckedListBoxControl1, CType(ResourceLookup.GetInt32(17288), System.Windows.Forms.AnchorStyles))
                InstanceHolder1533.Invoke(Me.CheckedListBoxControl1, ResourceLookup.GetInt32(17292) <> 0)
                listItems = CheckedListBoxItemArrayFactory.Create(ResourceLookup.GetInt32(17296))
                listItems(ResourceLookup.GetInt32(17300)) = ValueHolder085.Create(StringResources.GetString(46596), StringResources.GetString(74385), CType(ResourceLookup.GetInt32(17304), System.Windows.Forms.CheckState))
                listItems(ResourceLookup.GetInt32(17308)) = ValueHolder085.Create(StringResources.GetString(46482), StringResources.GetString(74436), CType(ResourceLookup.GetInt32(17312), System.Windows.Forms.CheckState))
                listItems(ResourceLookup.GetInt32(17316)) = ValueHolder085.Create(Nothing, StringResources.GetString(74492), CType(ResourceLookup.GetInt32(17320), System.Windows.Forms.CheckState))
                listItems(ResourceLookup.GetInt32(17324)) = ValueHolder085.Create(StringResources.GetString(46692), StringResources.GetString(74540), CType(ResourceLookup.GetInt32(17328), System.Windows.Forms.CheckState))
                listItems(ResourceLookup.GetInt32(17332)) = ValueHolder085.Create(StringResources.GetString(46861), StringResources.GetString(74609), CType(ResourceLookup.GetInt32(17336), System.Windows.Forms.CheckState))
                listItems(ResourceLookup.GetInt32(17340)) = ValueHolder085.Create(StringResources.GetString(75693), StringResources.GetString(74670), CType(ResourceLookup.GetInt32(17344), System.Windows.Forms.CheckState))
                listItems(ResourceLookup.GetInt32(17348)) = ValueHolder085.Create(StringResources.GetString(46435), StringResources.GetString(74720), CType(ResourceLookup.GetInt32(17352), System.Windows.Forms.CheckState))
                listItems(ResourceLookup.GetInt32(17356)) = ValueHolder085.Create(StringResources.GetString(74791), StringResources.GetString(74776), CType(ResourceLookup.GetInt32(17360), System.Windows.Forms.CheckState))
                listItems(ResourceLookup.GetInt32(17364)) = ValueHolder085.Create(Nothing, StringResources.GetString(75716), CType(ResourceLookup.GetInt32(17368), System.Windows.Forms.CheckState))
                listItems(ResourceLookup.GetInt32(17372)) = ValueHolder085.Create(Nothing, StringResources.GetString(53122), CType(ResourceLookup.GetInt32(17376), System.Windows.Forms.CheckState))
                listItems(ResourceLookup.GetInt32(17380)) = ValueHolder085.Create(Nothing, StringResources.GetString(75747), CType(ResourceLookup.GetInt32(17384), System.Windows.Forms.CheckState))
                listItems(ResourceLookup.GetInt32(17388)) = ValueHolder085.Create(Nothing, StringResources.GetString(75764), CType(ResourceLookup.GetInt32(17392), System.Windows.Forms.CheckState))
                SingletonHolder23.Invoke(StaticHolder019.Invoke(Me.CheckedListBoxControl1), listItems)
                StaticHolder045.Create(controlLocation, ResourceLookup.GetInt32(17396), ResourceLookup.GetInt32(17400))
                InstanceHolder1422.Invoke(Me.CheckedListBoxControl1, controlLocation)
                SingletonHolder145.Invoke(Me.CheckedListBoxControl1, StringResources.GetString(75775))
                SingletonHolder36.Create(controlSize, ResourceLookup.GetInt32(17404), ResourceLookup.GetInt32(17408))
                InstanceHolder115.Invoke(Me.CheckedListBoxControl1, controlSize)
                InstanceHolder0824.Invoke(Me.CheckedListBoxControl1, ResourceLookup.GetInt32(17412))
                '
                'ComboBoxEdit3
                '
                InstanceHolder072.Invoke(Me.ComboBoxEdit3, StringResources.GetString(75820))
                StaticHolder045.Create(controlLocation, ResourceLookup.GetInt32(17416), ResourceLookup.GetInt32(17420))
                InstanceHolder1422.Invoke(Me.ComboBoxEdit3, controlLocation)
                SingletonHolder145.Invoke(Me.ComboBoxEdit3, StringResources.GetString(75849))
                buttons = EditorButtonArrayFactory.Create(ResourceLookup.GetInt32(17424))
                buttons(ResourceLookup.GetInt32(17428)) = InstanceHolder1323.Create(CType(ResourceLookup.GetInt32(17432), DevExpress.XtraEditors.Controls.ButtonPredefines))
                ValueHolder010.Invoke(InstanceHolder0382.Invoke(ValueHolder082.Invoke(Me.ComboBoxEdit3)), buttons)
                comboItems = ObjectArrayFactory.Create(ResourceLookup.GetInt32(17436))
                comboItems(ResourceLookup.GetInt32(17440)) = StringResources.GetString(75820)
                comboItems(ResourceLookup.GetInt32(17444)) = StringResources.GetString(75876)
                comboItems(ResourceLookup.GetInt32(17448)) = StringResources.GetString(75909)
                SingletonHolder120.Invoke(SingletonHolder17.Invoke(ValueHolder082.Invoke(Me.ComboBoxEdit3)), comboItems)
                StaticHolder035.Invoke(ValueHolder082.Invoke(Me.ComboBoxEdit3), CType(ResourceLookup.GetInt32(17452), DevExpress.XtraEditors.Controls.TextEditStyles))
                SingletonHolder36.Create(controlSize, ResourceLookup.GetInt32(17456), ResourceLookup.GetInt32(17460))
                InstanceHolder115.Invoke(Me.ComboBoxEdit3, controlSize)
                InstanceHolder0824.Invoke(Me.ComboBoxEdit3, ResourceLookup.GetInt32(17464))
                '
                'ComboBoxEdit4
                '
                StaticHolder045.Create(controlLocation, ResourceLookup.GetInt32(17468), ResourceLookup.GetInt32(17472))
                InstanceHolder1422.Invoke(Me.ComboBoxEdit4, controlLocation)
                SingletonHolder145.Invoke(Me.ComboBoxEdit4, StringResources.GetString(75920))
                buttons = EditorButtonArrayFactory.Create(ResourceLookup.GetInt32(17476))
                buttons(ResourceLookup.GetInt32(17480)) = InstanceHolder1323.Create(CType(ResourceLookup.GetInt32(17484), DevExpress.XtraEditors.Controls.ButtonPredefines))
                ValueHolder010.Invoke(InstanceHolder0382.Invoke(ValueHolder082.Invoke(Me.ComboBoxEdit4)), buttons)
                StaticHolder035.Invoke(ValueHolder082.Invoke(Me.ComboBoxEdit4), CType(ResourceLookup.GetInt32(17488), DevExpress.XtraEditors.Controls.TextEditStyles))
                SingletonHolder36.Create(controlSize, ResourceLookup.GetInt32(17492), ResourceLookup.GetInt32(17496))
                InstanceHolder115.Invoke(Me.ComboBoxEdit4, controlSize)
                InstanceHolder0824.Invoke(Me.ComboBoxEdit4, ResourceLookup.GetInt32(17500))
                '
                'GridViewForm
                '
                InstanceHolder068.Create(scaleDimensions, ResourceLookup.GetSingle(17504), ResourceLookup.GetSingle(17508))
                InstanceHolder0763.Invoke(Me, scaleDimensions)
                StaticHolder012.Invoke(Me, CType(ResourceLookup.GetInt32(17512), System.Windows.Forms.AutoScaleMode))
                SingletonHolder36.Create(controlSize, ResourceLookup.GetInt32(17516), ResourceLookup.GetInt32(17520))
                ProtectedInstanceHolder06.Invoke(Me, controlSize)
                SingletonHolder11.Invoke(StaticHolder105.Invoke(Me), Me.ComboBoxEdit4)
                SingletonHolder11.Invoke(StaticHolder105.Invoke(Me), Me.ComboBoxEdit3)
                SingletonHolder11.Invoke(StaticHolder105.Invoke(Me), Me.CheckedListBoxControl1)
                SingletonHolder11.Invoke(StaticHolder105.Invoke(Me), Me.CheckEdit1)
                SingletonHolder11.Invoke(StaticHolder105.Invoke(Me), Me.ComboBoxEdit2)
                SingletonHolder11.Invoke(StaticHolder105.Invoke(Me), Me.ComboBoxEdit1)
                SingletonHolder11.Invoke(StaticHolder105.Invoke(Me), Me.LabelControl1)
                SingletonHolder11.Invoke(StaticHolder105.Invoke(Me), Me.SimpleButton1)
                SingletonHolder11.Invoke(StaticHolder105.Invoke(Me), Me.RadioGroup1)
                SingletonHolder11.Invoke(StaticHolder105.Invoke(Me), Me.GridControl1)
                SingletonHolder145.Invoke(Me, StringResources.GetString(75947))
                SingletonHolder138.Invoke(Me, CType(ResourceLookup.GetInt32(17524), System.Windows.Forms.FormStartPosition))
                ValueHolder053.Invoke(Me, StringResources.GetString(75968))
                ProtectedInstanceHolder04.Invoke(Me.GridControl1)
                ProtectedInstanceHolder04.Invoke(Me.GridView1)
                ProtectedInstanceHolder04.Invoke(Me.RepositoryItemPictureEdit1)
                ProtectedInstanceHolder04.Invoke(InstanceHolder104.Invoke(Me.RadioGroup1))
                ProtectedInstanceHolder04.Invoke(ValueHolder082.Invoke(Me.ComboBoxEdit1))
                ProtectedInstanceHolder04.Invoke(ValueHolder082.Invoke(Me.ComboBoxEdit2))
                ProtectedInstanceHolder04.Invoke(InstanceHolder192.Invoke(Me.CheckEdit1))
                ProtectedInstanceHolder04.Invoke(Me.CheckedListBoxControl1)
                ProtectedInstanceHolder04.Invoke(ValueHolder082.Invoke(Me.ComboBoxEdit3))
                ProtectedInstanceHolder04.Invoke(ValueHolder082.Invoke(Me.ComboBoxEdit4))
                InstanceHolder60.Invoke(Me, ResourceLookup.GetInt32(17528) <> 0)
                SingletonHolder045.Invoke(Me)
            Catch ex As Exception
                ExceptionLogger.Log(ex, Me)
                Throw
            End Try
        End Sub
    End Class
End Namespace
