' Stand-in for DevExpress: the data grid's appearance, options and cell merging (DevExpress.XtraGrid) beyond
' Grid.vb. DevExpress is not served anywhere reachable. Options and appearances keep what is set on them; cell
' merging is done: with AllowCellMerge on, a cell that merges with the one above it shows no text.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    Partial Public Class GridControl
        Protected Overrides Sub OnCellFormatting(e As DataGridViewCellFormattingEventArgs)
            MyBase.OnCellFormatting(e)
            Dim view = TryCast(MainView, GridView)
            If view IsNot Nothing AndAlso e.RowIndex > 0 AndAlso e.ColumnIndex >= 0 AndAlso
                    view.MergesWithAbove(GridRowToHandle(e.RowIndex), Columns(e.ColumnIndex).DataPropertyName) Then
                e.Value = Nothing
                e.FormattingApplied = True
            End If
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Partial Public Class GridColumn
        Public ReadOnly Property AppearanceCell As New AppearanceObject()
        Public ReadOnly Property AppearanceHeader As New AppearanceObject()
        Public Property Width As Integer
    End Class

    Partial Public Class OptionsColumn
        Public Property AllowMerge As DefaultBoolean
        Public Property AllowMove As Boolean = True
        Public Property AllowSort As DefaultBoolean
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class GridViewAppearances
        Public ReadOnly Property HeaderPanel As New AppearanceObject()
        Public ReadOnly Property Row As New AppearanceObject()
        Public ReadOnly Property ViewCaption As New AppearanceObject()
    End Class

    Partial Public Class GridOptionsBehavior
        Public Property AllowDeleteRows As DefaultBoolean
        Public Property [ReadOnly] As Boolean
    End Class

    Partial Public Class GridOptionsView
        Public Property AllowCellMerge As Boolean
        Public Property ColumnHeaderAutoHeight As DefaultBoolean
        Public Property RowAutoHeight As Boolean
    End Class

    Public Class GridOptionsCustomization
        Public Property AllowGroup As Boolean = True
    End Class

    Public Class GridOptionsPrint
        Public Property AutoWidth As Boolean = True
    End Class

    Public Class ColumnViewOptionsFind
        Public Property AlwaysVisible As Boolean
        Public Property FindMode As DevExpress.XtraEditors.FindMode
    End Class

    Public Class CellMergeEventArgs
        Inherits EventArgs
        Public Sub New(column As GridColumn, rowHandle1 As Integer, rowHandle2 As Integer)
            Me.Column = column
            Me.RowHandle1 = rowHandle1
            Me.RowHandle2 = rowHandle2
        End Sub
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property RowHandle1 As Integer
        Public ReadOnly Property RowHandle2 As Integer
        Public Property Merge As Boolean
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub CellMergeEventHandler(sender As Object, e As CellMergeEventArgs)

    Partial Public Class GridView
        Public ReadOnly Property Appearance As New GridViewAppearances()
        Public Property CustomizationFormBounds As Rectangle
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization()
        Public ReadOnly Property OptionsFind As New ColumnViewOptionsFind()
        Public ReadOnly Property OptionsPrint As New GridOptionsPrint()
        Public Property RowHeight As Integer = -1

        Public Event CellMerge As CellMergeEventHandler

        ''' <summary>
        ''' Whether the cell merges with the one above: never unless AllowCellMerge is on and the column allows it;
        ''' a CellMerge handler that sets Handled decides, else equal values merge.
        ''' </summary>
        Friend Function MergesWithAbove(rowHandle As Integer, fieldName As String) As Boolean
            Dim column = Columns.ColumnByFieldName(fieldName)
            If Not OptionsView.AllowCellMerge OrElse column Is Nothing OrElse rowHandle < 1 OrElse column.OptionsColumn.AllowMerge = DefaultBoolean.False Then Return False
            Dim e As New CellMergeEventArgs(column, rowHandle - 1, rowHandle)
            RaiseEvent CellMerge(Me, e)
            If e.Handled Then Return e.Merge
            Return Object.Equals(GetRowCellValue(rowHandle - 1, column), GetRowCellValue(rowHandle, column))
        End Function
    End Class

End Namespace
