<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class BuildingRightsForm
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If _components IsNot Nothing Then
                _components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lbl_adres As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_yibfno As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_muteahhit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_yapi_sahibi As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_ada As DevExpress.XtraEditors.LabelControl
    Friend WithEvents x_hakno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents x_haktarih As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents x_gerceklesme_orani As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents x_hak_bedeli As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents x_notlar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents x_durum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents a_gerceklesme_orani As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents a_tarih As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SatırıSilToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChartControl1 As DevExpress.XtraCharts.ChartControl
End Class
