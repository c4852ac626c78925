' Stands in for the DevExpress.XtraGrid grid control, grid view and columns of the DevExpress WinForms suite (shown as a DataGridView).

Namespace DevExpress.XtraGrid

    ''' <summary>Shows its MainView; a new DataSource is handed to that view.</summary>
    Public Class GridControl
        Inherits Panel
        Implements ISupportInitialize

        Private _mainView As Views.Base.BaseView
        Private _dataSource As Object

        Public ReadOnly Property ViewCollection As New List(Of Views.Base.BaseView)

        Public Property MainView As Views.Base.BaseView
            Get
                Return _mainView
            End Get
            Set(value As Views.Base.BaseView)
                If _mainView Is value Then Return
                _mainView = value
                Controls.Clear()
                If value Is Nothing Then Return
                Controls.Add(value.ViewControl)
                value.GridControl = Me
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                _mainView?.DataChanged()
            End Set
        End Property

        ''' <summary>
        ''' Empty in this stub, so the GridControl does nothing between BeginInit and EndInit,
        ''' whereas the DevExpress GridControl holds back its layout and data updates until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Public MustInherit Class BaseView
        Inherits Component

        Private _gridControl As DevExpress.XtraGrid.GridControl

        Public Property Name As String

        Public Property GridControl As DevExpress.XtraGrid.GridControl
            Get
                Return _gridControl
            End Get
            Set(value As DevExpress.XtraGrid.GridControl)
                If _gridControl Is value Then Return
                _gridControl = value
                If value IsNot Nothing AndAlso value.MainView Is Nothing Then value.MainView = Me
                DataChanged()
            End Set
        End Property

        ''' <summary>The control that shows this view inside the GridControl.</summary>
        Friend MustOverride ReadOnly Property ViewControl As Control

        Friend MustOverride Sub DataChanged()
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum GridMultiSelectMode
        RowSelect
        CellSelect
        CheckBoxRowSelect
    End Enum

    Public Class GridOptionsSelection
        Public Property MultiSelect As Boolean
        Public Property MultiSelectMode As GridMultiSelectMode
    End Class

    Public Class GridOptionsView
        ''' <summary>
        ''' Stored but never read here, so no group panel appears whatever its value, unlike
        ''' DevExpress, which shows the group panel above the grid while this is True.
        ''' </summary>
        Public Property ShowGroupPanel As Boolean = True
    End Class

    Public Class GridOptionsDetail
        ''' <summary>
        ''' Stored but never read, so this stub never opens detail views, unlike DevExpress, where
        ''' master rows that have detail data can be expanded while this is True.
        ''' </summary>
        Public Property EnableMasterViewMode As Boolean = True
    End Class

    ''' <summary>
    ''' Rows of the GridControl's DataSource list in a DataGridView, one column per visible GridColumn in
    ''' VisibleIndex order. The selection is the check boxes of the leading column that MultiSelect with
    ''' CheckBoxRowSelect adds (no selection without it); row handles are the DataGridView row indexes.
    ''' </summary>
    Public Class GridView
        Inherits Base.BaseView
        Implements ISupportInitialize

        Private ReadOnly Grid As New DataGridView With {
            .Dock = DockStyle.Fill, .AutoGenerateColumns = False, .AllowUserToAddRows = False,
            .AllowUserToDeleteRows = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect}
        Private ReadOnly CheckColumn As New DataGridViewCheckBoxColumn With {
            .Name = "CheckBoxSelector", .HeaderText = "", .Width = 30, .SortMode = DataGridViewColumnSortMode.NotSortable, .ReadOnly = True}
        Private initializing As Boolean

        Public Event SelectionChanged As EventHandler(Of DevExpress.Data.SelectionChangedEventArgs)

        Public Sub New()
            Columns = New DevExpress.XtraGrid.Columns.GridColumnCollection(Me)
            AddHandler Grid.CellMouseClick, AddressOf CheckClicked
            AddHandler Grid.KeyDown, AddressOf CheckKeyDown
        End Sub

        Public ReadOnly Property Columns As DevExpress.XtraGrid.Columns.GridColumnCollection
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property OptionsDetail As New GridOptionsDetail

        Friend Overrides ReadOnly Property ViewControl As Control
            Get
                Return Grid
            End Get
        End Property

        Private ReadOnly Property CheckBoxMode As Boolean
            Get
                Return OptionsSelection.MultiSelect AndAlso OptionsSelection.MultiSelectMode = GridMultiSelectMode.CheckBoxRowSelect
            End Get
        End Property

        Public ReadOnly Property RowCount As Integer
            Get
                Return Grid.Rows.Count
            End Get
        End Property

        Public ReadOnly Property SelectedRowsCount As Integer
            Get
                Return GetSelectedRows().Length
            End Get
        End Property

        ''' <summary>
        ''' Only rows checked in CheckBoxRowSelect mode count here, so without that mode the result
        ''' is always empty; in DevExpress, rows selected in RowSelect mode count too, and with
        ''' MultiSelect off the focused row is returned.
        ''' </summary>
        Public Function GetSelectedRows() As Integer()
            Return Enumerable.Range(0, Grid.Rows.Count).Where(AddressOf IsChecked).ToArray()
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            If rowHandle < 0 OrElse rowHandle >= Grid.Rows.Count Then Return Nothing
            Dim item = Grid.Rows(rowHandle).DataBoundItem
            Dim prop = TypeDescriptor.GetProperties(item).Find(fieldName, False)
            Return prop?.GetValue(item)
        End Function

        ''' <summary>
        ''' Does nothing unless the check column is shown, whereas DevExpress also selects rows in
        ''' RowSelect mode.
        ''' </summary>
        Public Sub SelectRow(rowHandle As Integer)
            SetCheck(rowHandle, True)
        End Sub

        Public Sub UnselectRow(rowHandle As Integer)
            SetCheck(rowHandle, False)
        End Sub

        Private Function IsChecked(rowHandle As Integer) As Boolean
            Return Grid.Columns.Contains(CheckColumn) AndAlso CBool(If(Grid.Rows(rowHandle).Cells(CheckColumn.Index).Value, False))
        End Function

        Private Sub SetCheck(rowHandle As Integer, value As Boolean)
            If Not Grid.Columns.Contains(CheckColumn) OrElse IsChecked(rowHandle) = value Then Return
            Grid.Rows(rowHandle).Cells(CheckColumn.Index).Value = value
            RaiseSelectionChanged(If(value, CollectionChangeAction.Add, CollectionChangeAction.Remove), rowHandle)
        End Sub

        Private Sub RaiseSelectionChanged(action As CollectionChangeAction, rowHandle As Integer)
            RaiseEvent SelectionChanged(Me, New DevExpress.Data.SelectionChangedEventArgs(action, rowHandle))
        End Sub

        ' The check column is read-only to the grid's own editing: a click or Space on it toggles the check here, at once.
        Private Sub CheckClicked(sender As Object, e As DataGridViewCellMouseEventArgs)
            If e.Button = MouseButtons.Left AndAlso e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso Grid.Columns(e.ColumnIndex) Is CheckColumn Then
                SetCheck(e.RowIndex, Not IsChecked(e.RowIndex))
            End If
        End Sub

        Private Sub CheckKeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyCode = Keys.Space AndAlso Grid.CurrentRow IsNot Nothing AndAlso Grid.Columns.Contains(CheckColumn) Then
                SetCheck(Grid.CurrentRow.Index, Not IsChecked(Grid.CurrentRow.Index))
                e.Handled = True
            End If
        End Sub

        ''' <summary>
        ''' Makes the column visible at the given position (after the others if beyond them), or hides it when
        ''' negative. While the view initializes (BeginInit/EndInit) the index is kept as given and sorted at EndInit.
        ''' </summary>
        Friend Sub MoveColumn(column As DevExpress.XtraGrid.Columns.GridColumn, index As Integer)
            If initializing Then
                column.VisibleIndexValue = Math.Max(index, -1)
                Return
            End If
            Dim order = VisibleColumns().Where(Function(c) c IsNot column).ToList()
            column.VisibleIndexValue = -1
            If index >= 0 Then order.Insert(Math.Min(index, order.Count), column)
            For i = 0 To order.Count - 1
                order(i).VisibleIndexValue = i
            Next
            Rebuild()
        End Sub

        Private Function VisibleColumns() As List(Of DevExpress.XtraGrid.Columns.GridColumn)
            Return Columns.Where(Function(c) c.VisibleIndexValue >= 0).OrderBy(Function(c) c.VisibleIndexValue).ToList()
        End Function

        Friend Overrides Sub DataChanged()
            Rebuild()
        End Sub

        ''' <summary>Lays the columns out again and rebinds the data source; checks are cleared (SelectionChanged if there were any).</summary>
        Friend Sub Rebuild()
            If initializing Then Return
            Dim hadChecks = SelectedRowsCount > 0
            Grid.DataSource = Nothing
            Grid.Columns.Clear()
            Grid.MultiSelect = OptionsSelection.MultiSelect
            If CheckBoxMode Then Grid.Columns.Add(CheckColumn)
            Dim order = VisibleColumns()
            For i = 0 To order.Count - 1
                order(i).VisibleIndexValue = i
                Grid.Columns.Add(order(i).Col)
            Next
            Grid.DataSource = GridControl?.DataSource
            If hadChecks Then RaiseSelectionChanged(CollectionChangeAction.Refresh, -1)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            Rebuild()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Class OptionsColumn
        Private ReadOnly _col As DataGridViewColumn

        Friend Sub New(col As DataGridViewColumn)
            _col = col
        End Sub

        Public Property AllowEdit As Boolean
            Get
                Return Not _col.ReadOnly
            End Get
            Set(value As Boolean)
                _col.ReadOnly = Not value
            End Set
        End Property
    End Class

    ''' <summary>A view column; Visible is VisibleIndex &gt;= 0, and the view keeps visible indexes 0, 1, 2, ... in order.</summary>
    Public Class GridColumn
        Inherits Component

        Friend View As Views.Grid.GridView
        Friend VisibleIndexValue As Integer = -1
        ''' <summary>
        ''' With NotSortable a header click never sorts here, while DevExpress columns sort on a
        ''' header click unless OptionsColumn.AllowSort is turned off.
        ''' </summary>
        Friend ReadOnly Col As New DataGridViewTextBoxColumn With {.SortMode = DataGridViewColumnSortMode.NotSortable}

        Public Sub New()
            OptionsColumn = New OptionsColumn(Col)
        End Sub

        Public ReadOnly Property OptionsColumn As OptionsColumn

        Public Property Name As String
            Get
                Return Col.Name
            End Get
            Set(value As String)
                Col.Name = value
            End Set
        End Property

        Public Property Caption As String
            Get
                Return Col.HeaderText
            End Get
            Set(value As String)
                Col.HeaderText = value
            End Set
        End Property

        Public Property FieldName As String
            Get
                Return Col.DataPropertyName
            End Get
            Set(value As String)
                Col.DataPropertyName = value
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return Col.Width
            End Get
            Set(value As Integer)
                Col.Width = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return VisibleIndexValue >= 0
            End Get
            Set(value As Boolean)
                If value <> Visible Then VisibleIndex = If(value, Integer.MaxValue, -1)
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return VisibleIndexValue
            End Get
            Set(value As Integer)
                If View Is Nothing Then
                    VisibleIndexValue = Math.Max(value, -1)
                Else
                    View.MoveColumn(Me, value)
                End If
            End Set
        End Property
    End Class

    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)

        Private ReadOnly _view As Views.Grid.GridView

        Friend Sub New(view As Views.Grid.GridView)
            _view = view
        End Sub

        Public Sub AddRange(columns As GridColumn())
            For Each column In columns
                Add(column)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            item.View = _view
            MyBase.InsertItem(index, item)
            _view.Rebuild()
        End Sub
    End Class

End Namespace
