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

    Friend WithEvents cllblToplamKayit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents clountKontrol As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cllblMamulKod As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cllblMamulAdi As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cllblBirim As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cllblMalYeriKod As DevExpress.XtraEditors.LabelControl
    Friend WithEvents clgridYF As DevExpress.XtraGrid.GridControl
    Friend WithEvents clGridViewYF As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cllblHareketKod As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cllblSeriNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cllblMiktar As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cllblYFTip As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cllblAciklama As DevExpress.XtraEditors.LabelControl
    Friend WithEvents clGridColYFSince As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents clGridColYFSaat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents clGridColYFUretimTipi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents clGridColYFHareketTipi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents clGridColYFSeriNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents clGridColYF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents clGridColHareketSirano As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents clBtnYFUretimTip As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents clBtnYFRepoTarihi As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents clsSagMenuTool As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cltoolStripParametre As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents clChartYFMiktarDagilim As DevExpress.XtraCharts.ChartControl
End Class
