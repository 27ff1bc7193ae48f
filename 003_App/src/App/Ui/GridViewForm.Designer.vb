Namespace App.Ui
Partial Public NotInheritable Class GridViewForm
    Inherits BaseDialogForm

    Friend WithEvents MainGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents MainGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FirstColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirdColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FourthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FifthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SixthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SeventhColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EighthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ModeRadioGroup As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents ActionButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents StatusLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FirstComboBox As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SecondComboBox As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents NinthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents OptionCheckBox As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PicturePreview As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents ItemsCheckedList As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents TenthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EleventhColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TwelfthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirteenthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirdComboBox As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents FourthComboBox As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents FourteenthColumn As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
