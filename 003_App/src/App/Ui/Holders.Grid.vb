' Each class here stands for one WinForms or DevExpress member that the grid dialog (GridViewForm) calls
' through it: constructors, layout and the grid's, editors' and appearances' properties.
Namespace App.Ui

    ''' <summary>New array of BaseView of the given length.</summary>
    Friend NotInheritable Class BaseViewArrayFactory
        Public Shared Function Create(length As Integer) As DevExpress.XtraGrid.Views.Base.BaseView()
            Return New DevExpress.XtraGrid.Views.Base.BaseView(length - 1) {}
        End Function
    End Class

    ''' <summary>New array of Controls.CheckedListBoxItem of the given length.</summary>
    Friend NotInheritable Class CheckedListBoxItemArrayFactory
        Public Shared Function Create(length As Integer) As DevExpress.XtraEditors.Controls.CheckedListBoxItem()
            Return New DevExpress.XtraEditors.Controls.CheckedListBoxItem(length - 1) {}
        End Function
    End Class

    ''' <summary>New array of Controls.EditorButton of the given length.</summary>
    Friend NotInheritable Class EditorButtonArrayFactory
        Public Shared Function Create(length As Integer) As DevExpress.XtraEditors.Controls.EditorButton()
            Return New DevExpress.XtraEditors.Controls.EditorButton(length - 1) {}
        End Function
    End Class

    ''' <summary>New array of GridColumn of the given length.</summary>
    Friend NotInheritable Class GridColumnArrayFactory
        Public Shared Function Create(length As Integer) As DevExpress.XtraGrid.Columns.GridColumn()
            Return New DevExpress.XtraGrid.Columns.GridColumn(length - 1) {}
        End Function
    End Class

    ''' <summary>New array of DevExpress.XtraGrid.GridSummaryItem of the given length.</summary>
    Friend NotInheritable Class GridSummaryItemArrayFactory
        Public Shared Function CreateArray(length As Integer) As DevExpress.XtraGrid.GridSummaryItem()
            Return New DevExpress.XtraGrid.GridSummaryItem(length - 1) {}
        End Function
    End Class

    ''' <summary>New array of Object of the given length.</summary>
    Friend NotInheritable Class ObjectArrayFactory
        Public Shared Function Create(length As Integer) As Object()
            Return New Object(length - 1) {}
        End Function
    End Class

    ''' <summary>New array of Controls.RadioGroupItem of the given length.</summary>
    Friend NotInheritable Class RadioGroupItemArrayFactory
        Public Shared Function Create(length As Integer) As DevExpress.XtraEditors.Controls.RadioGroupItem()
            Return New DevExpress.XtraEditors.Controls.RadioGroupItem(length - 1) {}
        End Function
    End Class

    ''' <summary>New array of RepositoryItem of the given length.</summary>
    Friend NotInheritable Class RepositoryItemArrayFactory
        Public Shared Function CreateArray(length As Integer) As DevExpress.XtraEditors.Repository.RepositoryItem()
            Return New DevExpress.XtraEditors.Repository.RepositoryItem(length - 1) {}
        End Function
    End Class

    ''' <summary>New GridControl().</summary>
    Friend NotInheritable Class GridControlFactory
        Public Shared Function Create() As DevExpress.XtraGrid.GridControl
            Return New DevExpress.XtraGrid.GridControl()
        End Function
    End Class

    ''' <summary>New GridView().</summary>
    Friend NotInheritable Class GridViewFactory
        Public Shared Function Create() As DevExpress.XtraGrid.Views.Grid.GridView
            Return New DevExpress.XtraGrid.Views.Grid.GridView()
        End Function
    End Class

    ''' <summary>New GridColumn().</summary>
    Friend NotInheritable Class GridColumnFactory
        Public Shared Function Create() As DevExpress.XtraGrid.Columns.GridColumn
            Return New DevExpress.XtraGrid.Columns.GridColumn()
        End Function
    End Class

    ''' <summary>New RepositoryItemPictureEdit().</summary>
    Friend NotInheritable Class PictureEditItemFactory
        Public Shared Function Create() As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
            Return New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        End Function
    End Class

    ''' <summary>New RadioGroup().</summary>
    Friend NotInheritable Class RadioGroupFactory
        Public Shared Function Create() As DevExpress.XtraEditors.RadioGroup
            Return New DevExpress.XtraEditors.RadioGroup()
        End Function
    End Class

    ''' <summary>New DevExpress.XtraEditors.SimpleButton().</summary>
    Friend NotInheritable Class SimpleButtonFactory
        Public Shared Function Create() As DevExpress.XtraEditors.SimpleButton
            Return New DevExpress.XtraEditors.SimpleButton()
        End Function
    End Class

    ''' <summary>New DevExpress.XtraEditors.LabelControl().</summary>
    Friend NotInheritable Class LabelControlFactory
        Public Shared Function Create() As DevExpress.XtraEditors.LabelControl
            Return New DevExpress.XtraEditors.LabelControl()
        End Function
    End Class

    ''' <summary>New ComboBoxEdit().</summary>
    Friend NotInheritable Class ComboBoxEditFactory
        Public Shared Function Create() As DevExpress.XtraEditors.ComboBoxEdit
            Return New DevExpress.XtraEditors.ComboBoxEdit()
        End Function
    End Class

    ''' <summary>New CheckEdit().</summary>
    Friend NotInheritable Class CheckEditFactory
        Public Shared Function Create() As DevExpress.XtraEditors.CheckEdit
            Return New DevExpress.XtraEditors.CheckEdit()
        End Function
    End Class

    ''' <summary>New CheckedListBoxControl().</summary>
    Friend NotInheritable Class CheckedListBoxControlFactory
        Public Shared Function Create() As DevExpress.XtraEditors.CheckedListBoxControl
            Return New DevExpress.XtraEditors.CheckedListBoxControl()
        End Function
    End Class

    ''' <summary>Cursors.Default.</summary>
    Friend NotInheritable Class CursorsDefault
        Public Shared Function Create() As Cursor
            Return Cursors.Default
        End Function
    End Class

    ''' <summary>New DevExpress.XtraGrid.GridColumnSummaryItem(summaryType).</summary>
    Friend NotInheritable Class ColumnSummaryItemFactory
        Public Shared Function Create(summaryType As DevExpress.Data.SummaryItemType) As DevExpress.XtraGrid.GridColumnSummaryItem
            Return New DevExpress.XtraGrid.GridColumnSummaryItem(summaryType)
        End Function
    End Class

    ''' <summary>New Controls.RadioGroupItem(value, description).</summary>
    Friend NotInheritable Class RadioGroupItemFactory
        Public Shared Function Create(value As Object, description As String) As DevExpress.XtraEditors.Controls.RadioGroupItem
            Return New DevExpress.XtraEditors.Controls.RadioGroupItem(value, description)
        End Function
    End Class

    ''' <summary>New Controls.EditorButton(kind).</summary>
    Friend NotInheritable Class EditorButtonFactory
        Public Shared Function Create(kind As DevExpress.XtraEditors.Controls.ButtonPredefines) As DevExpress.XtraEditors.Controls.EditorButton
            Return New DevExpress.XtraEditors.Controls.EditorButton(kind)
        End Function
    End Class

    ''' <summary>New Controls.CheckedListBoxItem(value, description, state).</summary>
    Friend NotInheritable Class CheckedListBoxItemFactory
        Public Shared Function Create(value As Object, description As String, state As CheckState) As DevExpress.XtraEditors.Controls.CheckedListBoxItem
            Return New DevExpress.XtraEditors.Controls.CheckedListBoxItem(value, description, state)
        End Function
    End Class

    ''' <summary>Color.FromArgb(red, green, blue).</summary>
    Friend NotInheritable Class ColorFromRgb
        Public Shared Function Create(red As Integer, green As Integer, blue As Integer) As Color
            Return Color.FromArgb(red, green, blue)
        End Function
    End Class

    ''' <summary>New Point(x, y) into the given variable.</summary>
    Friend NotInheritable Class PointFactory
        Public Shared Sub Create(ByRef target As Point, x As Integer, y As Integer)
            target = New Point(x, y)
        End Sub
    End Class

    ''' <summary>New Size(width, height) into the given variable.</summary>
    Friend NotInheritable Class SizeFactory
        Public Shared Sub Create(ByRef target As Size, width As Integer, height As Integer)
            target = New Size(width, height)
        End Sub
    End Class

    ''' <summary>New SizeF(width, height) into the given variable.</summary>
    Friend NotInheritable Class SizeFFactory
        Public Shared Sub Create(ByRef target As SizeF, width As Single, height As Single)
            target = New SizeF(width, height)
        End Sub
    End Class

    ''' <summary>New Rectangle(x, y, width, height) into the given variable.</summary>
    Friend NotInheritable Class RectangleFactory
        Public Shared Sub Create(ByRef target As Rectangle, x As Integer, y As Integer, width As Integer, height As Integer)
            target = New Rectangle(x, y, width, height)
        End Sub
    End Class

    ''' <summary>ISupportInitialize.BeginInit.</summary>
    Friend NotInheritable Class SupportInitializeBegin
        Public Shared Sub Invoke(target As System.ComponentModel.ISupportInitialize)
            target.BeginInit()
        End Sub
    End Class

    ''' <summary>ISupportInitialize.EndInit.</summary>
    Friend NotInheritable Class SupportInitializeEnd
        Public Shared Sub Invoke(target As System.ComponentModel.ISupportInitialize)
            target.EndInit()
        End Sub
    End Class

    ''' <summary>Control.SuspendLayout.</summary>
    Friend NotInheritable Class ControlSuspendLayout
        Public Shared Sub Invoke(target As Control)
            target.SuspendLayout()
        End Sub
    End Class

    ''' <summary>Control.ResumeLayout(performLayout).</summary>
    Friend NotInheritable Class ControlResumeLayout
        Public Shared Sub Invoke(target As Control, performLayout As Boolean)
            target.ResumeLayout(performLayout)
        End Sub
    End Class

    ''' <summary>Control.PerformLayout.</summary>
    Friend NotInheritable Class ControlPerformLayout
        Public Shared Sub Invoke(target As Control)
            target.PerformLayout()
        End Sub
    End Class

    ''' <summary>Control.Anchor = value.</summary>
    Friend NotInheritable Class ControlAnchorSetter
        Public Shared Sub Invoke(target As Control, value As AnchorStyles)
            target.Anchor = value
        End Sub
    End Class

    ''' <summary>Control.Cursor = value.</summary>
    Friend NotInheritable Class ControlCursorSetter
        Public Shared Sub Invoke(target As Control, value As Cursor)
            target.Cursor = value
        End Sub
    End Class

    ''' <summary>Control.Location = value.</summary>
    Friend NotInheritable Class ControlLocationSetter
        Public Shared Sub Invoke(target As Control, value As Point)
            target.Location = value
        End Sub
    End Class

    ''' <summary>Control.Name = value.</summary>
    Friend NotInheritable Class ControlNameSetter
        Public Shared Sub Invoke(target As Control, value As String)
            target.Name = value
        End Sub
    End Class

    ''' <summary>Control.Size = value.</summary>
    Friend NotInheritable Class ControlSizeSetter
        Public Shared Sub Invoke(target As Control, value As Size)
            target.Size = value
        End Sub
    End Class

    ''' <summary>Control.TabIndex = value.</summary>
    Friend NotInheritable Class ControlTabIndexSetter
        Public Shared Sub Invoke(target As Control, value As Integer)
            target.TabIndex = value
        End Sub
    End Class

    ''' <summary>Control.Controls.</summary>
    Friend NotInheritable Class ControlControls
        Public Shared Function Invoke(target As Control) As Control.ControlCollection
            Return target.Controls
        End Function
    End Class

    ''' <summary>Control.ControlCollection.Add.</summary>
    Friend NotInheritable Class ControlCollectionAdd
        Public Shared Sub Invoke(target As Control.ControlCollection, value As Control)
            target.Add(value)
        End Sub
    End Class

    ''' <summary>ContainerControl.AutoScaleDimensions = value.</summary>
    Friend NotInheritable Class AutoScaleDimensionsSetter
        Public Shared Sub Invoke(target As ContainerControl, value As SizeF)
            target.AutoScaleDimensions = value
        End Sub
    End Class

    ''' <summary>ContainerControl.AutoScaleMode = value.</summary>
    Friend NotInheritable Class AutoScaleModeSetter
        Public Shared Sub Invoke(target As ContainerControl, value As AutoScaleMode)
            target.AutoScaleMode = value
        End Sub
    End Class

    ''' <summary>Form.ClientSize = value.</summary>
    Friend NotInheritable Class ClientSizeSetter
        Public Shared Sub Invoke(target As Form, value As Size)
            target.ClientSize = value
        End Sub
    End Class

    ''' <summary>Form.StartPosition = value.</summary>
    Friend NotInheritable Class StartPositionSetter
        Public Shared Sub Invoke(target As Form, value As FormStartPosition)
            target.StartPosition = value
        End Sub
    End Class

    ''' <summary>Form.Text = value.</summary>
    Friend NotInheritable Class FormTextSetter
        Public Shared Sub Invoke(target As Form, value As String)
            target.Text = value
        End Sub
    End Class

    ''' <summary>GridControl.MainView = value.</summary>
    Friend NotInheritable Class GridMainViewSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.GridControl, value As DevExpress.XtraGrid.Views.Base.BaseView)
            target.MainView = value
        End Sub
    End Class

    ''' <summary>GridControl.RepositoryItems.</summary>
    Friend NotInheritable Class GridRepositoryItems
        Public Shared Function Invoke(target As DevExpress.XtraGrid.GridControl) As List(Of DevExpress.XtraEditors.Repository.RepositoryItem)
            Return target.RepositoryItems
        End Function
    End Class

    ''' <summary>GridControl.RepositoryItems.AddRange.</summary>
    Friend NotInheritable Class RepositoryItemsAddRange
        Public Shared Sub Invoke(target As List(Of DevExpress.XtraEditors.Repository.RepositoryItem), items As DevExpress.XtraEditors.Repository.RepositoryItem())
            target.AddRange(items)
        End Sub
    End Class

    ''' <summary>GridControl.ViewCollection.</summary>
    Friend NotInheritable Class GridViewCollection
        Public Shared Function Invoke(target As DevExpress.XtraGrid.GridControl) As List(Of DevExpress.XtraGrid.Views.Base.BaseView)
            Return target.ViewCollection
        End Function
    End Class

    ''' <summary>GridControl.ViewCollection.AddRange.</summary>
    Friend NotInheritable Class ViewCollectionAddRange
        Public Shared Sub Invoke(target As List(Of DevExpress.XtraGrid.Views.Base.BaseView), views As DevExpress.XtraGrid.Views.Base.BaseView())
            target.AddRange(views)
        End Sub
    End Class

    ''' <summary>GridView.Appearance.</summary>
    Friend NotInheritable Class ViewAppearance
        Public Shared Function Invoke(target As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraGrid.Views.Grid.GridViewAppearances
            Return target.Appearance
        End Function
    End Class

    ''' <summary>GridViewAppearances.HeaderPanel.</summary>
    Friend NotInheritable Class HeaderPanelAppearance
        Public Shared Function Invoke(target As DevExpress.XtraGrid.Views.Grid.GridViewAppearances) As DevExpress.Utils.AppearanceObject
            Return target.HeaderPanel
        End Function
    End Class

    ''' <summary>GridViewAppearances.Row.</summary>
    Friend NotInheritable Class RowAppearance
        Public Shared Function Invoke(target As DevExpress.XtraGrid.Views.Grid.GridViewAppearances) As DevExpress.Utils.AppearanceObject
            Return target.Row
        End Function
    End Class

    ''' <summary>GridViewAppearances.ViewCaption.</summary>
    Friend NotInheritable Class ViewCaptionAppearance
        Public Shared Function Invoke(target As DevExpress.XtraGrid.Views.Grid.GridViewAppearances) As DevExpress.Utils.AppearanceObject
            Return target.ViewCaption
        End Function
    End Class

    ''' <summary>GridView.Columns.</summary>
    Friend NotInheritable Class ViewColumns
        Public Shared Function Invoke(target As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraGrid.Columns.GridColumnCollection
            Return target.Columns
        End Function
    End Class

    ''' <summary>GridColumnCollection.AddRange.</summary>
    Friend NotInheritable Class ColumnsAddRange
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Columns.GridColumnCollection, columns As DevExpress.XtraGrid.Columns.GridColumn())
            target.AddRange(columns)
        End Sub
    End Class

    ''' <summary>GridView.CustomizationFormBounds = value.</summary>
    Friend NotInheritable Class CustomizationFormBoundsSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Views.Grid.GridView, value As Rectangle)
            target.CustomizationFormBounds = value
        End Sub
    End Class

    ''' <summary>BaseView.GridControl = value.</summary>
    Friend NotInheritable Class ViewGridControlSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Views.Base.BaseView, value As DevExpress.XtraGrid.GridControl)
            target.GridControl = value
        End Sub
    End Class

    ''' <summary>BaseView.Name = value.</summary>
    Friend NotInheritable Class ViewNameSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Views.Base.BaseView, value As String)
            target.Name = value
        End Sub
    End Class

    ''' <summary>GridView.OptionsBehavior.</summary>
    Friend NotInheritable Class ViewOptionsBehavior
        Public Shared Function Invoke(target As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraGrid.Views.Grid.GridOptionsBehavior
            Return target.OptionsBehavior
        End Function
    End Class

    ''' <summary>GridOptionsBehavior.AllowAddRows = value.</summary>
    Friend NotInheritable Class AllowAddRowsSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Views.Grid.GridOptionsBehavior, value As DevExpress.Utils.DefaultBoolean)
            target.AllowAddRows = value
        End Sub
    End Class

    ''' <summary>GridOptionsBehavior.AllowDeleteRows = value.</summary>
    Friend NotInheritable Class AllowDeleteRowsSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Views.Grid.GridOptionsBehavior, value As DevExpress.Utils.DefaultBoolean)
            target.AllowDeleteRows = value
        End Sub
    End Class

    ''' <summary>GridOptionsBehavior.Editable = value.</summary>
    Friend NotInheritable Class EditableSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Views.Grid.GridOptionsBehavior, value As Boolean)
            target.Editable = value
        End Sub
    End Class

    ''' <summary>GridOptionsBehavior.ReadOnly = value.</summary>
    Friend NotInheritable Class ReadOnlySetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Views.Grid.GridOptionsBehavior, value As Boolean)
            target.ReadOnly = value
        End Sub
    End Class

    ''' <summary>GridView.OptionsCustomization.</summary>
    Friend NotInheritable Class ViewOptionsCustomization
        Public Shared Function Invoke(target As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraGrid.Views.Grid.GridOptionsCustomization
            Return target.OptionsCustomization
        End Function
    End Class

    ''' <summary>GridOptionsCustomization.AllowGroup = value.</summary>
    Friend NotInheritable Class AllowGroupSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Views.Grid.GridOptionsCustomization, value As Boolean)
            target.AllowGroup = value
        End Sub
    End Class

    ''' <summary>GridView.OptionsFind.</summary>
    Friend NotInheritable Class ViewOptionsFind
        Public Shared Function Invoke(target As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraGrid.Views.Grid.ColumnViewOptionsFind
            Return target.OptionsFind
        End Function
    End Class

    ''' <summary>ColumnViewOptionsFind.AlwaysVisible = value.</summary>
    Friend NotInheritable Class FindAlwaysVisibleSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Views.Grid.ColumnViewOptionsFind, value As Boolean)
            target.AlwaysVisible = value
        End Sub
    End Class

    ''' <summary>ColumnViewOptionsFind.FindMode = value.</summary>
    Friend NotInheritable Class FindModeSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Views.Grid.ColumnViewOptionsFind, value As DevExpress.XtraEditors.FindMode)
            target.FindMode = value
        End Sub
    End Class

    ''' <summary>GridView.OptionsPrint.</summary>
    Friend NotInheritable Class ViewOptionsPrint
        Public Shared Function Invoke(target As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraGrid.Views.Grid.GridOptionsPrint
            Return target.OptionsPrint
        End Function
    End Class

    ''' <summary>GridOptionsPrint.AutoWidth = value.</summary>
    Friend NotInheritable Class PrintAutoWidthSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Views.Grid.GridOptionsPrint, value As Boolean)
            target.AutoWidth = value
        End Sub
    End Class

    ''' <summary>GridView.OptionsView.</summary>
    Friend NotInheritable Class ViewOptionsView
        Public Shared Function Invoke(target As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraGrid.Views.Grid.GridOptionsView
            Return target.OptionsView
        End Function
    End Class

    ''' <summary>GridOptionsView.AllowCellMerge = value.</summary>
    Friend NotInheritable Class AllowCellMergeSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Views.Grid.GridOptionsView, value As Boolean)
            target.AllowCellMerge = value
        End Sub
    End Class

    ''' <summary>GridOptionsView.ColumnHeaderAutoHeight = value.</summary>
    Friend NotInheritable Class ColumnHeaderAutoHeightSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Views.Grid.GridOptionsView, value As DevExpress.Utils.DefaultBoolean)
            target.ColumnHeaderAutoHeight = value
        End Sub
    End Class

    ''' <summary>GridOptionsView.RowAutoHeight = value.</summary>
    Friend NotInheritable Class RowAutoHeightSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Views.Grid.GridOptionsView, value As Boolean)
            target.RowAutoHeight = value
        End Sub
    End Class

    ''' <summary>GridOptionsView.ShowAutoFilterRow = value.</summary>
    Friend NotInheritable Class ShowAutoFilterRowSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Views.Grid.GridOptionsView, value As Boolean)
            target.ShowAutoFilterRow = value
        End Sub
    End Class

    ''' <summary>GridOptionsView.ShowFooter = value.</summary>
    Friend NotInheritable Class ShowFooterSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Views.Grid.GridOptionsView, value As Boolean)
            target.ShowFooter = value
        End Sub
    End Class

    ''' <summary>GridOptionsView.ShowGroupPanel = value.</summary>
    Friend NotInheritable Class ShowGroupPanelSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Views.Grid.GridOptionsView, value As Boolean)
            target.ShowGroupPanel = value
        End Sub
    End Class

    ''' <summary>GridOptionsView.ShowViewCaption = value.</summary>
    Friend NotInheritable Class ShowViewCaptionSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Views.Grid.GridOptionsView, value As Boolean)
            target.ShowViewCaption = value
        End Sub
    End Class

    ''' <summary>GridView.RowHeight = value.</summary>
    Friend NotInheritable Class RowHeightSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Views.Grid.GridView, value As Integer)
            target.RowHeight = value
        End Sub
    End Class

    ''' <summary>BaseView.ViewCaption = value.</summary>
    Friend NotInheritable Class ViewCaptionSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Views.Base.BaseView, value As String)
            target.ViewCaption = value
        End Sub
    End Class

    ''' <summary>GridColumn.AppearanceCell.</summary>
    Friend NotInheritable Class ColumnAppearanceCell
        Public Shared Function Invoke(target As DevExpress.XtraGrid.Columns.GridColumn) As DevExpress.Utils.AppearanceObject
            Return target.AppearanceCell
        End Function
    End Class

    ''' <summary>GridColumn.AppearanceHeader.</summary>
    Friend NotInheritable Class ColumnAppearanceHeader
        Public Shared Function Invoke(target As DevExpress.XtraGrid.Columns.GridColumn) As DevExpress.Utils.AppearanceObject
            Return target.AppearanceHeader
        End Function
    End Class

    ''' <summary>GridColumn.Caption = value.</summary>
    Friend NotInheritable Class ColumnCaptionSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Columns.GridColumn, value As String)
            target.Caption = value
        End Sub
    End Class

    ''' <summary>GridColumn.ColumnEdit = value.</summary>
    Friend NotInheritable Class ColumnEditSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Columns.GridColumn, value As DevExpress.XtraEditors.Repository.RepositoryItem)
            target.ColumnEdit = value
        End Sub
    End Class

    ''' <summary>GridColumn.FieldName = value.</summary>
    Friend NotInheritable Class ColumnFieldNameSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Columns.GridColumn, value As String)
            target.FieldName = value
        End Sub
    End Class

    ''' <summary>GridColumn.Name = value.</summary>
    Friend NotInheritable Class ColumnNameSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Columns.GridColumn, value As String)
            target.Name = value
        End Sub
    End Class

    ''' <summary>GridColumn.OptionsColumn.</summary>
    Friend NotInheritable Class ColumnOptions
        Public Shared Function Invoke(target As DevExpress.XtraGrid.Columns.GridColumn) As DevExpress.XtraGrid.Columns.OptionsColumn
            Return target.OptionsColumn
        End Function
    End Class

    ''' <summary>OptionsColumn.AllowMerge = value.</summary>
    Friend NotInheritable Class ColumnAllowMergeSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Columns.OptionsColumn, value As DevExpress.Utils.DefaultBoolean)
            target.AllowMerge = value
        End Sub
    End Class

    ''' <summary>OptionsColumn.AllowMove = value.</summary>
    Friend NotInheritable Class ColumnAllowMoveSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Columns.OptionsColumn, value As Boolean)
            target.AllowMove = value
        End Sub
    End Class

    ''' <summary>OptionsColumn.AllowSort = value.</summary>
    Friend NotInheritable Class ColumnAllowSortSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Columns.OptionsColumn, value As DevExpress.Utils.DefaultBoolean)
            target.AllowSort = value
        End Sub
    End Class

    ''' <summary>GridColumn.Summary.</summary>
    Friend NotInheritable Class ColumnSummary
        Public Shared Function Invoke(target As DevExpress.XtraGrid.Columns.GridColumn) As List(Of DevExpress.XtraGrid.GridSummaryItem)
            Return target.Summary
        End Function
    End Class

    ''' <summary>GridColumn.Summary.AddRange.</summary>
    Friend NotInheritable Class ColumnSummaryAddRange
        Public Shared Sub Invoke(target As List(Of DevExpress.XtraGrid.GridSummaryItem), items As DevExpress.XtraGrid.GridSummaryItem())
            target.AddRange(items)
        End Sub
    End Class

    ''' <summary>GridColumn.Visible = value.</summary>
    Friend NotInheritable Class ColumnVisibleSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Columns.GridColumn, value As Boolean)
            target.Visible = value
        End Sub
    End Class

    ''' <summary>GridColumn.VisibleIndex = value.</summary>
    Friend NotInheritable Class ColumnVisibleIndexSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Columns.GridColumn, value As Integer)
            target.VisibleIndex = value
        End Sub
    End Class

    ''' <summary>GridColumn.Width = value.</summary>
    Friend NotInheritable Class ColumnWidthSetter
        Public Shared Sub Invoke(target As DevExpress.XtraGrid.Columns.GridColumn, value As Integer)
            target.Width = value
        End Sub
    End Class

    ''' <summary>AppearanceObject.Options.</summary>
    Friend NotInheritable Class AppearanceObjectOptions
        Public Shared Function Invoke(target As DevExpress.Utils.AppearanceObject) As DevExpress.Utils.AppearanceOptions
            Return target.Options
        End Function
    End Class

    ''' <summary>AppearanceOptions.UseTextOptions = value.</summary>
    Friend NotInheritable Class UseTextOptionsSetter
        Public Shared Sub Invoke(target As DevExpress.Utils.AppearanceOptions, value As Boolean)
            target.UseTextOptions = value
        End Sub
    End Class

    ''' <summary>AppearanceOptions.UseBackColor = value.</summary>
    Friend NotInheritable Class UseBackColorSetter
        Public Shared Sub Invoke(target As DevExpress.Utils.AppearanceOptions, value As Boolean)
            target.UseBackColor = value
        End Sub
    End Class

    ''' <summary>AppearanceOptions.UseFont = value.</summary>
    Friend NotInheritable Class UseFontSetter
        Public Shared Sub Invoke(target As DevExpress.Utils.AppearanceOptions, value As Boolean)
            target.UseFont = value
        End Sub
    End Class

    ''' <summary>AppearanceObject.TextOptions.</summary>
    Friend NotInheritable Class AppearanceTextOptions
        Public Shared Function Invoke(target As DevExpress.Utils.AppearanceObject) As DevExpress.Utils.TextOptions
            Return target.TextOptions
        End Function
    End Class

    ''' <summary>TextOptions.HAlignment = value.</summary>
    Friend NotInheritable Class HAlignmentSetter
        Public Shared Sub Invoke(target As DevExpress.Utils.TextOptions, value As DevExpress.Utils.HorzAlignment)
            target.HAlignment = value
        End Sub
    End Class

    ''' <summary>TextOptions.VAlignment = value.</summary>
    Friend NotInheritable Class VAlignmentSetter
        Public Shared Sub Invoke(target As DevExpress.Utils.TextOptions, value As DevExpress.Utils.VertAlignment)
            target.VAlignment = value
        End Sub
    End Class

    ''' <summary>TextOptions.WordWrap = value.</summary>
    Friend NotInheritable Class WordWrapSetter
        Public Shared Sub Invoke(target As DevExpress.Utils.TextOptions, value As DevExpress.Utils.WordWrap)
            target.WordWrap = value
        End Sub
    End Class

    ''' <summary>AppearanceObject.BackColor = value.</summary>
    Friend NotInheritable Class BackColorSetter
        Public Shared Sub Invoke(target As DevExpress.Utils.AppearanceObject, value As Color)
            target.BackColor = value
        End Sub
    End Class

    ''' <summary>RadioGroup.Properties.</summary>
    Friend NotInheritable Class RadioGroupProperties
        Public Shared Function Invoke(target As DevExpress.XtraEditors.RadioGroup) As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
            Return target.Properties
        End Function
    End Class

    ''' <summary>RepositoryItemRadioGroup.Items.</summary>
    Friend NotInheritable Class RadioGroupItems
        Public Shared Function Invoke(target As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup) As DevExpress.XtraEditors.Controls.RadioGroupItemCollection
            Return target.Items
        End Function
    End Class

    ''' <summary>RadioGroupItemCollection.AddRange.</summary>
    Friend NotInheritable Class RadioGroupItemsAddRange
        Public Shared Sub Invoke(target As DevExpress.XtraEditors.Controls.RadioGroupItemCollection, items As DevExpress.XtraEditors.Controls.RadioGroupItem())
            target.AddRange(items)
        End Sub
    End Class

    ''' <summary>RepositoryItem.Appearance.</summary>
    Friend NotInheritable Class RepositoryItemAppearance
        Public Shared Function Invoke(target As DevExpress.XtraEditors.Repository.RepositoryItem) As DevExpress.Utils.AppearanceObject
            Return target.Appearance
        End Function
    End Class

    ''' <summary>RepositoryItem.BorderStyle = value.</summary>
    Friend NotInheritable Class BorderStyleSetter
        Public Shared Sub Invoke(target As DevExpress.XtraEditors.Repository.RepositoryItem, value As DevExpress.XtraEditors.Controls.BorderStyles)
            target.BorderStyle = value
        End Sub
    End Class

    ''' <summary>RepositoryItem.Name = value.</summary>
    Friend NotInheritable Class RepositoryItemNameSetter
        Public Shared Sub Invoke(target As DevExpress.XtraEditors.Repository.RepositoryItem, value As String)
            target.Name = value
        End Sub
    End Class

    ''' <summary>RepositoryItemPictureEdit.AllowFocused = value.</summary>
    Friend NotInheritable Class AllowFocusedSetter
        Public Shared Sub Invoke(target As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit, value As Boolean)
            target.AllowFocused = value
        End Sub
    End Class

    ''' <summary>RepositoryItemPictureEdit.CustomHeight = value.</summary>
    Friend NotInheritable Class CustomHeightSetter
        Public Shared Sub Invoke(target As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit, value As Integer)
            target.CustomHeight = value
        End Sub
    End Class

    ''' <summary>RepositoryItemPictureEdit.PictureInterpolationMode = value.</summary>
    Friend NotInheritable Class PictureInterpolationModeSetter
        Public Shared Sub Invoke(target As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit, value As Drawing2D.InterpolationMode)
            target.PictureInterpolationMode = value
        End Sub
    End Class

    ''' <summary>RepositoryItemPictureEdit.SizeMode = value.</summary>
    Friend NotInheritable Class PictureSizeModeSetter
        Public Shared Sub Invoke(target As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit, value As DevExpress.XtraEditors.Controls.PictureSizeMode)
            target.SizeMode = value
        End Sub
    End Class

    ''' <summary>SimpleButton.Text = value.</summary>
    Friend NotInheritable Class SimpleButtonTextSetter
        Public Shared Sub Invoke(target As DevExpress.XtraEditors.SimpleButton, value As String)
            target.Text = value
        End Sub
    End Class

    ''' <summary>LabelControl.Text = value.</summary>
    Friend NotInheritable Class LabelTextSetter
        Public Shared Sub Invoke(target As DevExpress.XtraEditors.LabelControl, value As String)
            target.Text = value
        End Sub
    End Class

    ''' <summary>ComboBoxEdit.Properties.</summary>
    Friend NotInheritable Class ComboBoxEditProperties
        Public Shared Function Invoke(target As DevExpress.XtraEditors.ComboBoxEdit) As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
            Return target.Properties
        End Function
    End Class

    ''' <summary>RepositoryItem.Buttons (of a button editor).</summary>
    Friend NotInheritable Class EditorButtons
        Public Shared Function Invoke(target As DevExpress.XtraEditors.Repository.RepositoryItem) As DevExpress.XtraEditors.Controls.EditorButtonCollection
            Return target.Buttons
        End Function
    End Class

    ''' <summary>EditorButtonCollection.AddRange.</summary>
    Friend NotInheritable Class EditorButtonsAddRange
        Public Shared Sub Invoke(target As DevExpress.XtraEditors.Controls.EditorButtonCollection, buttons As DevExpress.XtraEditors.Controls.EditorButton())
            target.AddRange(buttons)
        End Sub
    End Class

    ''' <summary>RepositoryItemComboBox.DropDownRows = value.</summary>
    Friend NotInheritable Class DropDownRowsSetter
        Public Shared Sub Invoke(target As DevExpress.XtraEditors.Repository.RepositoryItemComboBox, value As Integer)
            target.DropDownRows = value
        End Sub
    End Class

    ''' <summary>RepositoryItemComboBox.Items.</summary>
    Friend NotInheritable Class ComboBoxItems
        Public Shared Function Invoke(target As DevExpress.XtraEditors.Repository.RepositoryItemComboBox) As ComboBox.ObjectCollection
            Return target.Items
        End Function
    End Class

    ''' <summary>ComboBox items: AddRange.</summary>
    Friend NotInheritable Class ComboBoxItemsAddRange
        Public Shared Sub Invoke(target As ComboBox.ObjectCollection, items As Object())
            target.AddRange(items)
        End Sub
    End Class

    ''' <summary>RepositoryItemComboBox.TextEditStyle = value.</summary>
    Friend NotInheritable Class TextEditStyleSetter
        Public Shared Sub Invoke(target As DevExpress.XtraEditors.Repository.RepositoryItemComboBox, value As DevExpress.XtraEditors.Controls.TextEditStyles)
            target.TextEditStyle = value
        End Sub
    End Class

    ''' <summary>ComboBoxEdit.EditValue = value.</summary>
    Friend NotInheritable Class EditValueSetter
        Public Shared Sub Invoke(target As DevExpress.XtraEditors.ComboBoxEdit, value As Object)
            target.EditValue = value
        End Sub
    End Class

    ''' <summary>CheckEdit.Properties.</summary>
    Friend NotInheritable Class CheckEditProperties
        Public Shared Function Invoke(target As DevExpress.XtraEditors.CheckEdit) As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
            Return target.Properties
        End Function
    End Class

    ''' <summary>RepositoryItemCheckEdit.Caption = value.</summary>
    Friend NotInheritable Class CheckEditCaptionSetter
        Public Shared Sub Invoke(target As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit, value As String)
            target.Caption = value
        End Sub
    End Class

    ''' <summary>CheckedListBoxControl.CheckOnClick = value.</summary>
    Friend NotInheritable Class CheckOnClickSetter
        Public Shared Sub Invoke(target As DevExpress.XtraEditors.CheckedListBoxControl, value As Boolean)
            target.CheckOnClick = value
        End Sub
    End Class

    ''' <summary>CheckedListBoxControl.Items.</summary>
    Friend NotInheritable Class CheckedListBoxItems
        Public Shared Function Invoke(target As DevExpress.XtraEditors.CheckedListBoxControl) As DevExpress.XtraEditors.Controls.CheckedListBoxItemCollection
            Return target.Items
        End Function
    End Class

    ''' <summary>CheckedListBoxItemCollection.AddRange.</summary>
    Friend NotInheritable Class CheckedListBoxItemsAddRange
        Public Shared Sub Invoke(target As DevExpress.XtraEditors.Controls.CheckedListBoxItemCollection, items As DevExpress.XtraEditors.Controls.CheckedListBoxItem())
            target.AddRange(items)
        End Sub
    End Class

End Namespace
