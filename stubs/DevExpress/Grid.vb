' Stand-in for DevExpress: the data grid (DevExpress.XtraGrid). DevExpress is not served anywhere reachable.
' GridView does the real work on the bound DataTable (rows, focus, cell values, the new-item row, deleting,
' hit info and the editing events); GridControl shows the table through a DataGridView.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Namespace DevExpress.XtraGrid

    Public Class GridControl
        Inherits DataGridView

        ''' <summary>The handle of the new-item row.</summary>
        Public Const NewItemRowHandle As Integer = Integer.MinValue + 1
        Private _dataSource As Object
        Private _mainView As BaseView

        Public ReadOnly Property RepositoryItems As New List(Of RepositoryItem)
        Public ReadOnly Property ViewCollection As New List(Of BaseView)

        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                _mainView = value
                If value IsNot Nothing Then value.GridControl = Me
            End Set
        End Property

        Public Shadows Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                MyBase.DataSource = value
                Dim view = TryCast(_mainView, GridView)
                If view IsNot Nothing Then view.ResetData()
            End Set
        End Property

        ''' <summary>Print preview is printing, which the stand-in leaves out.</summary>
        Public Sub ShowPrintPreview()
        End Sub

        Protected Overrides Sub OnCellBeginEdit(e As DataGridViewCellCancelEventArgs)
            Dim view = TryCast(_mainView, GridView)
            If view IsNot Nothing Then
                view.FocusCell(e.RowIndex, e.ColumnIndex)
                e.Cancel = Not view.ShowEditor()
            End If
            MyBase.OnCellBeginEdit(e)
        End Sub

        Protected Overrides Sub OnCellValueChanged(e As DataGridViewCellEventArgs)
            MyBase.OnCellValueChanged(e)
            Dim view = TryCast(_mainView, GridView)
            If view IsNot Nothing AndAlso e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then view.OnGridCellChanged(e.RowIndex, e.ColumnIndex)
        End Sub

        ''' <summary>A click with either button focuses the cell under the mouse.</summary>
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Dim view = TryCast(_mainView, GridView)
            Dim hit = HitTest(e.X, e.Y)
            If view IsNot Nothing AndAlso hit.Type = DataGridViewHitTestType.Cell Then view.FocusCell(hit.RowIndex, hit.ColumnIndex)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            Dim view = TryCast(_mainView, GridView)
            If view IsNot Nothing AndAlso e.Button = MouseButtons.Right Then view.ShowPopupMenu(e.Location)
        End Sub

        Friend Function GridRowToHandle(rowIndex As Integer) As Integer
            If rowIndex >= 0 AndAlso rowIndex < Rows.Count AndAlso Rows(rowIndex).IsNewRow Then Return NewItemRowHandle
            Return rowIndex
        End Function
    End Class

    Public Enum FormatConditionEnum
        None
        Equal
        NotEqual
        Between
        Greater
        Less
        Expression
    End Enum

    Public Class StyleFormatCondition
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Property ApplyToRow As Boolean
        Public Property Column As GridColumn
        Public Property Condition As FormatConditionEnum
        Public Property Value1 As Object
        Public Property Value2 As Object
    End Class

    Public Class GridSummaryItem
        Public Property SummaryType As DevExpress.Data.SummaryItemType
        Public Property FieldName As String
        Public Property DisplayFormat As String
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As DevExpress.Data.SummaryItemType)
            Me.SummaryType = summaryType
        End Sub
        Public Sub New(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.DisplayFormat = displayFormat
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property ShowInCustomizationForm As Boolean = True
    End Class

    Public Class OptionsColumnEditForm
        Public Property Visible As DefaultBoolean
        Public Property StartNewRow As Boolean
    End Class

    Public Class GridColumn
        Inherits Component
        Public Property Caption As String
        Public Property FieldName As String = ""
        Public Property Name As String
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
        Public Property ColumnEdit As RepositoryItem
        Public Property UnboundExpression As String
        Public Property UnboundType As DevExpress.Data.UnboundColumnType
        Public ReadOnly Property OptionsColumn As New OptionsColumn()
        Public ReadOnly Property OptionsEditForm As New OptionsColumnEditForm()
        Public ReadOnly Property DisplayFormat As New FormatInfo()
        Public ReadOnly Property Summary As New List(Of GridSummaryItem)
    End Class

    Public Class GridColumnCollection
        Inherits DevExpress.Utils.ItemCollection(Of GridColumn)
        ''' <summary>The column bound to this field, or Nothing.</summary>
        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            For Each c In Me
                If c.FieldName = fieldName Then Return c
            Next
            Return Nothing
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String
        Public Property GridControl As GridControl
        Public Property ViewCaption As String
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Value = value
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
    End Class

    Public Delegate Sub CellValueChangedEventHandler(sender As Object, e As CellValueChangedEventArgs)

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum NewItemRowPosition
        None
        Top
        Bottom
    End Enum

    Public Class GridOptionsBehavior
        Public Property AllowAddRows As DefaultBoolean
        Public Property Editable As Boolean = True
    End Class

    Public Class GridOptionsView
        Public Property NewItemRowPosition As NewItemRowPosition
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowViewCaption As Boolean
        Public Property ShowFooter As Boolean
    End Class

    Public Class PopupMenuShowingEventArgs
        Inherits EventArgs
        Public Sub New(point As Point, hitInfo As GridHitInfo)
            Me.Point = point
            Me.HitInfo = hitInfo
        End Sub
        Public ReadOnly Property Point As Point
        Public ReadOnly Property HitInfo As GridHitInfo
    End Class

    Public Delegate Sub PopupMenuShowingEventHandler(sender As Object, e As PopupMenuShowingEventArgs)

    ''' <summary>
    ''' A view of the rows of the bound DataTable (or DataView). Row handles 0..n-1 are the rows in view
    ''' order; the new-item row, shown when NewItemRowPosition is not None, has GridControl.NewItemRowHandle
    ''' and is counted in RowCount. Its values go into a detached row that joins the table when the focus
    ''' leaves it.
    ''' </summary>
    Public Class GridView
        Inherits BaseView

        Private _focusedRowHandle As Integer
        Private _focusedColumn As GridColumn
        Private _newRow As DataRow

        Public ReadOnly Property Columns As New GridColumnCollection()
        Public ReadOnly Property FormatConditions As New List(Of StyleFormatCondition)
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior()
        Public ReadOnly Property OptionsView As New GridOptionsView()

        Public Event CellValueChanged As CellValueChangedEventHandler
        Public Event ShowingEditor As CancelEventHandler
        Public Event PopupMenuShowing As PopupMenuShowingEventHandler

        Private ReadOnly Property Rows As DataView
            Get
                If GridControl Is Nothing Then Return Nothing
                Dim source = GridControl.DataSource
                If TypeOf source Is DataView Then Return CType(source, DataView)
                If TypeOf source Is DataTable Then Return CType(source, DataTable).DefaultView
                Return Nothing
            End Get
        End Property

        Friend Sub ResetData()
            _newRow = Nothing
            _focusedRowHandle = 0
        End Sub

        Private ReadOnly Property ShowsNewItemRow As Boolean
            Get
                Return OptionsView.NewItemRowPosition <> NewItemRowPosition.None AndAlso Rows IsNot Nothing
            End Get
        End Property

        Public ReadOnly Property RowCount As Integer
            Get
                If Rows Is Nothing Then Return 0
                Return Rows.Count + If(ShowsNewItemRow, 1, 0)
            End Get
        End Property

        Public Function IsNewItemRow(rowHandle As Integer) As Boolean
            Return rowHandle = GridControl.NewItemRowHandle
        End Function

        ''' <summary>Moving the focus off the new-item row adds what was entered there to the table.</summary>
        Public Property FocusedRowHandle As Integer
            Get
                Return _focusedRowHandle
            End Get
            Set(value As Integer)
                If IsNewItemRow(_focusedRowHandle) AndAlso Not IsNewItemRow(value) Then CommitNewRow()
                _focusedRowHandle = value
            End Set
        End Property

        Public Property FocusedColumn As GridColumn
            Get
                Return _focusedColumn
            End Get
            Set(value As GridColumn)
                _focusedColumn = value
            End Set
        End Property

        Private Sub CommitNewRow()
            If _newRow Is Nothing Then Exit Sub
            Dim row = _newRow
            _newRow = Nothing
            row.Table.Rows.Add(row)
        End Sub

        ''' <summary>The data row behind a handle, or Nothing.</summary>
        Private Function DataRowOf(rowHandle As Integer) As DataRow
            Dim view = Rows
            If view Is Nothing Then Return Nothing
            If IsNewItemRow(rowHandle) Then
                If _newRow Is Nothing AndAlso ShowsNewItemRow Then _newRow = view.Table.NewRow()
                Return _newRow
            End If
            If rowHandle < 0 OrElse rowHandle >= view.Count Then Return Nothing
            Return view(rowHandle).Row
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Dim row = DataRowOf(rowHandle)
            If row Is Nothing OrElse Not row.Table.Columns.Contains(fieldName) Then Return Nothing
            Return row(fieldName)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            Return GetRowCellValue(rowHandle, column.FieldName)
        End Function

        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(_focusedRowHandle, fieldName)
        End Function

        Public Function GetFocusedRowCellValue(column As GridColumn) As Object
            Return GetRowCellValue(_focusedRowHandle, column)
        End Function

        ''' <summary>Writes the value into the row and raises CellValueChanged for the column.</summary>
        Public Sub SetRowCellValue(rowHandle As Integer, column As GridColumn, value As Object)
            Dim row = DataRowOf(rowHandle)
            If row Is Nothing OrElse column Is Nothing OrElse Not row.Table.Columns.Contains(column.FieldName) Then Exit Sub
            row(column.FieldName) = If(value, DBNull.Value)
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, column, value))
        End Sub

        ''' <summary>A field without a column is written with no event.</summary>
        Public Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            Dim column = Columns.ColumnByFieldName(fieldName)
            If column IsNot Nothing Then
                SetRowCellValue(rowHandle, column, value)
                Exit Sub
            End If
            Dim row = DataRowOf(rowHandle)
            If row IsNot Nothing AndAlso row.Table.Columns.Contains(fieldName) Then row(fieldName) = If(value, DBNull.Value)
        End Sub

        Public Sub SetFocusedRowCellValue(column As GridColumn, value As Object)
            SetRowCellValue(_focusedRowHandle, column, value)
        End Sub

        Public Sub SetFocusedRowCellValue(fieldName As String, value As Object)
            SetRowCellValue(_focusedRowHandle, fieldName, value)
        End Sub

        Public Sub DeleteRow(rowHandle As Integer)
            If IsNewItemRow(rowHandle) Then
                _newRow = Nothing
                Exit Sub
            End If
            Dim row = DataRowOf(rowHandle)
            If row Is Nothing Then Exit Sub
            row.Delete()
            If _focusedRowHandle >= Rows.Count Then _focusedRowHandle = Rows.Count - 1
        End Sub

        ''' <summary>Raises ShowingEditor for the focused cell; True when no handler cancelled the edit.</summary>
        Public Function ShowEditor() As Boolean
            Dim e As New CancelEventArgs()
            RaiseEvent ShowingEditor(Me, e)
            Return Not e.Cancel
        End Function

        Public Function CalcHitInfo(point As Point) As GridHitInfo
            Dim info As New GridHitInfo()
            If GridControl Is Nothing Then Return info
            Dim test = GridControl.HitTest(point.X, point.Y)
            If test.Type = DataGridViewHitTestType.Cell OrElse test.Type = DataGridViewHitTestType.RowHeader Then
                info.InRow = True
                info.RowHandle = GridControl.GridRowToHandle(test.RowIndex)
            End If
            Return info
        End Function

        Friend Sub ShowPopupMenu(point As Point)
            RaiseEvent PopupMenuShowing(Me, New PopupMenuShowingEventArgs(point, CalcHitInfo(point)))
        End Sub

        Friend Sub FocusCell(rowIndex As Integer, columnIndex As Integer)
            FocusedRowHandle = GridControl.GridRowToHandle(rowIndex)
            Dim fieldName = GridControl.Columns(columnIndex).DataPropertyName
            FocusedColumn = Columns.ColumnByFieldName(fieldName)
        End Sub

        ''' <summary>A value the user typed into the DataGridView is already in the row; report it.</summary>
        Friend Sub OnGridCellChanged(rowIndex As Integer, columnIndex As Integer)
            FocusCell(rowIndex, columnIndex)
            If _focusedColumn Is Nothing Then Exit Sub
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(_focusedRowHandle, _focusedColumn, GridControl.Rows(rowIndex).Cells(columnIndex).Value))
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo

    Public Class GridHitInfo
        Public Property InRow As Boolean
        Public Property RowHandle As Integer = -1
    End Class

End Namespace
