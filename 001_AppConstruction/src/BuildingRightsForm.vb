Partial Public NotInheritable Class BuildingRightsForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents HeaderLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DetailsGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents InfoLabelThree As DevExpress.XtraEditors.LabelControl
    Friend WithEvents InfoLabelFive As DevExpress.XtraEditors.LabelControl
    Friend WithEvents InfoLabelFour As DevExpress.XtraEditors.LabelControl
    Friend WithEvents InfoLabelTwo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RecordsGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents RecordsGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents AddressLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BuildingNoLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ContractorLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OwnerLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ParcelLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RightNumberColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RightDateColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AchievementRateColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RightFeeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NotesColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StatusColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ExtraColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AchievementRateEditor As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents DateEditor As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteRowMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SummaryChart As DevExpress.XtraCharts.ChartControl

    ''' <summary>
    ''' Runs both queries on the UI thread before the window first paints. The labels are filled
    ''' first, then the grid is bound, and only after that is the chart built.
    ''' </summary>
    Private Sub HandleFormLoad(sender As Object, e As EventArgs)
        Me.Text = EmbeddedStringReader.ReadString(2517)
        Dim table As DataTable
        ' Both queries insert Program.DatabaseName between two embedded fragments and share the
        ' same closing fragment.
        Dim query As String = EmbeddedStringReader.ReadString(2522) & Program.DatabaseName & EmbeddedStringReader.ReadString(1124)
        table = Program.QueryTable(query, "")
        ' Each label takes a row index from embedded data and a column name from an embedded
        ' string. If the result has fewer rows than that index, this throws. A DBNull field shows
        ' as an empty label.
        ParcelLabel.Text = table.Rows(EmbeddedDataReader.ReadInt32(916))(EmbeddedStringReader.ReadString(2660)).ToString()
        AddressLabel.Text = table.Rows(EmbeddedDataReader.ReadInt32(920))(EmbeddedStringReader.ReadString(2667)).ToString()
        OwnerLabel.Text = table.Rows(EmbeddedDataReader.ReadInt32(924))(EmbeddedStringReader.ReadString(2678)).ToString()
        ContractorLabel.Text = table.Rows(EmbeddedDataReader.ReadInt32(928))(EmbeddedStringReader.ReadString(2699)).ToString()
        BuildingNoLabel.Text = table.Rows(EmbeddedDataReader.ReadInt32(932))(EmbeddedStringReader.ReadString(2718)).ToString()
        query = EmbeddedStringReader.ReadString(2731) & Program.DatabaseName & EmbeddedStringReader.ReadString(1124)
        table = Program.QueryTable(query, "")
        RecordsGrid.DataSource = table
        ' The caption set at the start lasts only while the queries run.
        Me.Text = ""
        BuildChart()
        ' Forces an immediate repaint so the labels, grid and chart show together.
        Me.Refresh()
    End Sub
End Class
