' Plain stand-in for DevExpress (DevExpress.XtraGrid.Views.Base): grid views over a data source, not the vendor's product.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Base

    ''' <summary>A view of a GridControl: common part.</summary>
    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private _grid As GridControl

        Public Property Name As String = ""
        Public Property ViewCaption As String = ""
        Public Property Tag As Object
        Public Property LevelName As String = ""

        Public Property GridControl As GridControl
            Get
                Return _grid
            End Get
            Set(value As GridControl)
                _grid = value
            End Set
        End Property

        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event MouseUp As MouseEventHandler
        Public Event MouseDown As MouseEventHandler

        Friend Sub OnClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub
        Friend Sub OnDoubleClick(e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
        End Sub
        Friend Sub OnKeyDown(e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
        End Sub
        Friend Sub OnMouseUp(e As MouseEventArgs)
            RaiseEvent MouseUp(Me, e)
        End Sub
        Friend Sub OnMouseDown(e As MouseEventArgs)
            RaiseEvent MouseDown(Me, e)
        End Sub

        Public Overridable ReadOnly Property DataRowCount As Integer
            Get
                Return 0
            End Get
        End Property
        Public Overridable Sub BeginUpdate()
        End Sub
        Public Overridable Sub EndUpdate()
        End Sub
        Public Overridable Sub LayoutChanged()
        End Sub
        Public Overridable Sub RefreshData()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A view with columns: reads and writes rows of the grid's data source and raises the row events.</summary>
    Public MustInherit Class ColumnView
        Inherits BaseView

        Public Const InvalidRowHandle As Integer = Integer.MinValue
        Public Const NewItemRowHandle As Integer = Integer.MinValue + 1

        Private ReadOnly _columns As GridColumnCollection
        Private _bs As BindingSource
        Private _dgv As DataGridView
        Private _updating As Integer
        Private _lastFocused As Integer = InvalidRowHandle
        Private _building As Boolean
        Private _dirtyRow As Integer = -1
        Private _filter As String = ""

        Public Sub New()
            _columns = New GridColumnCollection(Me)
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection
            Get
                Return _columns
            End Get
        End Property

        Public ReadOnly Property SortInfo As New ItemCollection(Of GridColumnSortInfo)
        ''' <summary>How many of the first SortInfo columns group the rows.</summary>
        Public Property GroupCount As Integer
        Public ReadOnly Property FormatConditions As New ItemCollection(Of DevExpress.XtraGrid.StyleFormatCondition)
        Public ReadOnly Property FormatRules As New ItemCollection(Of DevExpress.XtraGrid.GridFormatRule)
        Private _focusedColumn As GridColumn

        ''' <summary>The focused column; setting it moves the focused row's focused cell to it.</summary>
        Public Property FocusedColumn As GridColumn
            Get
                Return _focusedColumn
            End Get
            Set(value As GridColumn)
                _focusedColumn = value
                If _dgv Is Nothing OrElse _dgv.CurrentRow Is Nothing Then Return
                For Each c As DataGridViewColumn In _dgv.Columns
                    If c.Tag Is value AndAlso c.Visible Then
                        Try
                            _dgv.CurrentCell = _dgv.CurrentRow.Cells(c.Index)
                        Catch ex As InvalidOperationException
                        End Try
                        ' A move the grid refused (a value its cell can't take) leaves the focus where it was.
                        If _dgv.CurrentCell IsNot Nothing AndAlso _dgv.CurrentCell.ColumnIndex <> c.Index Then _focusedColumn = ColumnOf(_dgv.CurrentCell.ColumnIndex)
                    End If
                Next
            End Set
        End Property

        Public Event FocusedRowChanged As EventHandler(Of FocusedRowChangedEventArgs)
        Public Event CellValueChanged As EventHandler(Of CellValueChangedEventArgs)
        ''' <summary>
        ''' CellValueChanging is declared but never raised in this class, and a derived class cannot
        ''' raise it, so its handlers never run; DevExpress raises it while the user changes an
        ''' editor's value.
        ''' </summary>
        Public Event CellValueChanging As EventHandler(Of CellValueChangedEventArgs)
        Public Event InitNewRow As EventHandler(Of DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs)
        Public Event ValidateRow As EventHandler(Of ValidateRowEventArgs)
        Public Event RowUpdated As EventHandler(Of RowObjectEventArgs)
        Public Event CustomColumnDisplayText As EventHandler(Of CustomColumnDisplayTextEventArgs)
        Public Event CustomUnboundColumnData As EventHandler(Of CustomColumnDataEventArgs)
        Public Event ShowingEditor As CancelEventHandler
        Public Event ValidatingEditor As EventHandler(Of DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs)
        Public Event SelectionChanged As EventHandler
        Public Event CustomSummaryCalculate As EventHandler(Of CustomSummaryEventArgs)
        Friend Event LayoutRebuilt As EventHandler

        ' ---- data ----
        Friend Sub SetDataSource(dataSource As Object, dataMember As String)
            If _bs IsNot Nothing Then RemoveHandler _bs.ListChanged, AddressOf Bs_ListChanged
            If dataSource Is Nothing Then
                _bs = Nothing
            ElseIf TypeOf dataSource Is BindingSource AndAlso String.IsNullOrEmpty(dataMember) Then
                _bs = DirectCast(dataSource, BindingSource)
            Else
                _bs = New BindingSource(dataSource, If(dataMember, ""))
            End If
            If _bs IsNot Nothing Then AddHandler _bs.ListChanged, AddressOf Bs_ListChanged
            FindTable()
            ApplyFilter()
            Rebuild()
        End Sub

        Private _missingProps As Boolean
        Private _table As DataTable

        ' The table is about to be cleared (a reload): an open cell editor closes first, as under DevExpress; under Mono
        ' the inner grid that keeps it open through the clear shows none of the rows loaded after.
        Private Sub Table_Clearing(sender As Object, e As DataTableClearEventArgs)
            If _dgv IsNot Nothing AndAlso _dgv.IsCurrentCellInEditMode Then _dgv.CancelEdit() : _dgv.EndEdit()
        End Sub

        ' The table the guard watches is found again whenever the binding's list changes (a BindingSource the designer binds
        ' before it gets its DataMember has no DataView yet).
        Private Sub FindTable()
            If _table IsNot Nothing Then RemoveHandler _table.TableClearing, AddressOf Table_Clearing
            _table = If(_bs Is Nothing OrElse Not TypeOf _bs.List Is DataView, Nothing, DirectCast(_bs.List, DataView).Table)
            If _table IsNot Nothing Then AddHandler _table.TableClearing, AddressOf Table_Clearing
            SortRows()
        End Sub

        ' The grouped columns (the first GroupCount of SortInfo) group the rows (the stand-in draws no group rows).
        Private Function GroupColumns() As List(Of GridColumn)
            Return SortInfo.Take(GroupCount).Select(Function(s) s.Column).ToList()
        End Function

        ' The rows are sorted by every SortInfo column, the grouped ones first, each in its SortOrder, as DevExpress sorts
        ' them; by those whose fields the list already has.
        Private Sub SortRows()
            If _bs Is Nothing OrElse Not _bs.SupportsSorting Then Return
            Dim orden = String.Join(", ", SortInfo.TakeWhile(Function(s) Props().Find(s.Column.FieldName, True) IsNot Nothing).Select(Function(s) s.Column.FieldName & If(s.SortOrder = ColumnSortOrder.Descending, " DESC", "")))
            If orden <> "" AndAlso _bs.Sort <> orden Then _bs.Sort = orden
        End Sub

        Private Sub Bs_ListChanged(sender As Object, e As ListChangedEventArgs)
            RaiseEvent LayoutRebuilt(Me, EventArgs.Empty)
            If e.ListChangedType = ListChangedType.ItemAdded Then DropExtraRow()
            ' A new row that others add to the data source (a navigator's "Add new", BindingSource.AddNew) is focused (under
            ' .NET AddNew makes it the current item; Mono's BindingSource leaves the position), then initialized and, when left,
            ' validated and written (or refused), as AddNewRow does.
            If e.ListChangedType = ListChangedType.ItemAdded AndAlso Not _addingOwn AndAlso e.NewIndex >= 0 AndAlso e.NewIndex < _bs.Count AndAlso IsPendingNew(_bs(e.NewIndex)) AndAlso Not (_dgv IsNot Nothing AndAlso _dgv.AllowUserToAddRows) Then
                FocusedRowHandle = e.NewIndex
                RaiseEvent InitNewRow(Me, New DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs(e.NewIndex))
                _dirtyRow = e.NewIndex
            End If
            Select Case e.ListChangedType
                Case ListChangedType.PropertyDescriptorAdded, ListChangedType.PropertyDescriptorChanged, ListChangedType.PropertyDescriptorDeleted, ListChangedType.Reset
                    FindTable()
                    If e.ListChangedType = ListChangedType.Reset AndAlso Not _missingProps AndAlso _columns.Count > 0 Then Return
                    Rebuild()
            End Select
        End Sub

        ' A new row committed into an empty table is reported as added twice, and Mono's grid (unlike .NET's) then shows a
        ' blank row more than the list holds until the next reload: that last row goes.
        Private Sub DropExtraRow()
            If _dgv Is Nothing OrElse _dgv.Rows.Count = 0 Then Return
            Dim n = _dgv.Rows.Count - If(_dgv.Rows(_dgv.Rows.Count - 1).IsNewRow, 1, 0)
            If n > _bs.Count Then _dgv.Rows.RemoveAt(n - 1)
        End Sub

        ''' <summary>
        ''' Returns the BindingSource the view made around the grid's data source (a new one unless
        ''' a BindingSource came without a data member), not the assigned object; DevExpress returns
        ''' the bound list itself (a DataView for a DataTable), so a DirectCast to DataView fails
        ''' here.
        ''' </summary>
        Public ReadOnly Property DataSource As Object
            Get
                Return _bs
            End Get
        End Property

        Private Function Props() As PropertyDescriptorCollection
            If _bs Is Nothing Then Return New PropertyDescriptorCollection(Nothing)
            Return _bs.GetItemProperties(Nothing)
        End Function

        Public Sub PopulateColumns()
            If _bs Is Nothing Then Return
            _columns.Clear()
            Dim i As Integer = 0
            For Each p As PropertyDescriptor In Props()
                If GetType(IList).IsAssignableFrom(p.PropertyType) Then Continue For
                Dim c As New GridColumn() With {.FieldName = p.Name, .Caption = p.DisplayName, .Name = "col" & p.Name}
                _columns.Add(c)
                c.VisibleIndex = i
                i += 1
            Next
        End Sub

        Private _ownNew As Object
        Private _addingOwn As Boolean

        ''' <summary>The rows: the data source's items, without a pending new item the grid opened but nobody filled.</summary>
        Public ReadOnly Property RowCount As Integer
            Get
                If _bs Is Nothing Then Return 0
                Dim n = _bs.Count
                If n > 0 AndAlso IsPhantom(_bs(n - 1)) Then n -= 1
                Return n
            End Get
        End Property

        Private Function IsPhantom(item As Object) As Boolean
            Return IsPendingNew(item) AndAlso _dgv IsNot Nothing AndAlso _dgv.AllowUserToAddRows
        End Function

        ' A pending new row of the data source that the view did not add itself.
        Private Function IsPendingNew(item As Object) As Boolean
            Dim rv = TryCast(item, DataRowView)
            Return rv IsNot Nothing AndAlso rv.IsNew AndAlso item IsNot _ownNew AndAlso (_ownNew Is Nothing OrElse Not rv.Equals(_ownNew))
        End Function

        ' The row AddNewRow added has the new-item row handle until its edit ends, as under DevExpress.
        Private Function IsNewItem(item As Object) As Boolean
            Dim rv = TryCast(item, DataRowView)
            Return _ownNew IsNot Nothing AndAlso item IsNot Nothing AndAlso (item Is _ownNew OrElse item.Equals(_ownNew)) AndAlso (rv Is Nothing OrElse rv.IsNew)
        End Function

        Private Function NewItemIndex() As Integer
            If _bs Is Nothing OrElse _ownNew Is Nothing Then Return -1
            Dim i = _bs.IndexOf(_ownNew)
            Return If(i >= 0 AndAlso IsNewItem(_bs(i)), i, -1)
        End Function

        Private Function HandleOf(index As Integer) As Integer
            If _bs IsNot Nothing AndAlso index >= 0 AndAlso index < _bs.Count AndAlso IsNewItem(_bs(index)) Then Return NewItemRowHandle
            Return index
        End Function

        ' Ends the edit of this row, not of the data source's current item (which may be another new row), and tells RowUpdated.
        ' A row the data source refuses (a NOT NULL column left blank) is not written: as under DevExpress (InvalidRowException,
        ' DisplayError), the error is shown asking whether to correct the value; Yes keeps the row as typed (False), No cancels its edit.
        Private Function EndRowEdit(h As Integer, item As Object) As Boolean
            Dim nuevo = _ownNew, ed = TryCast(item, IEditableObject)
            If IsNewItem(item) Then _ownNew = Nothing
            Try
                If ed IsNot Nothing Then ed.EndEdit()
            Catch ex As Exception
                If MessageBox.Show(ex.Message & vbCrLf & vbCrLf & "Do you want to correct the value?", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = DialogResult.Yes Then _ownNew = nuevo : Return False
                ed.CancelEdit()
                Return True
            End Try
            RaiseEvent RowUpdated(Me, New RowObjectEventArgs(h, item))
            Return True
        End Function

        Public Overrides ReadOnly Property DataRowCount As Integer
            Get
                Return RowCount
            End Get
        End Property

        ''' <summary>
        ''' Row handles here are positions in the binding source's sorted and filtered list, and
        ''' there are no group rows, so visible index and row handle are the same number; DevExpress
        ''' maps between them, and they differ once group rows show.
        ''' </summary>
        Public Function GetVisibleRowHandle(rowVisibleIndex As Integer) As Integer
            Return rowVisibleIndex
        End Function

        Public Function GetVisibleIndex(rowHandle As Integer) As Integer
            Return rowHandle
        End Function

        Public Sub MoveFirst()
            FocusedRowHandle = 0
        End Sub

        Public Sub MoveLast()
            FocusedRowHandle = RowCount - 1
        End Sub

        Public Sub MoveNext()
            FocusedRowHandle = FocusedRowHandle + 1
        End Sub

        Public Sub MovePrev()
            FocusedRowHandle = FocusedRowHandle - 1
        End Sub

        Public Function IsValidRowHandle(rowHandle As Integer) As Boolean
            Return rowHandle >= 0 AndAlso rowHandle < RowCount
        End Function

        Public Function IsNewItemRow(rowHandle As Integer) As Boolean
            Return rowHandle = NewItemRowHandle
        End Function

        Public Function IsDataRow(rowHandle As Integer) As Boolean
            Return IsValidRowHandle(rowHandle)
        End Function

        ''' <summary>
        ''' Always False, as this view builds no group rows; under DevExpress a group row's negative
        ''' handle gives True.
        ''' </summary>
        Public Function IsGroupRow(rowHandle As Integer) As Boolean
            Return False
        End Function

        Public Function GetRow(rowHandle As Integer) As Object
            If rowHandle = NewItemRowHandle AndAlso NewItemIndex() >= 0 Then rowHandle = NewItemIndex()
            If rowHandle = NewItemRowHandle AndAlso _dgv IsNot Nothing AndAlso _dgv.CurrentRow IsNot Nothing Then rowHandle = _dgv.CurrentRow.Index
            If _bs Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= _bs.Count Then Return Nothing
            Return _bs(rowHandle)
        End Function

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Dim rv = TryCast(GetRow(rowHandle), DataRowView)
            Return If(rv Is Nothing, Nothing, rv.Row)
        End Function

        Public Function GetFocusedRow() As Object
            Return GetRow(FocusedRowHandle)
        End Function

        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(FocusedRowHandle)
        End Function

        ''' <summary>
        ''' These two return their argument, a position in the sorted and filtered binding source;
        ''' DevExpress returns the row's index in the unsorted data source, which differs after
        ''' sorting (the first row shown after a descending sort gives 0 here).
        ''' </summary>
        Public Function GetDataSourceRowIndex(rowHandle As Integer) As Integer
            Return rowHandle
        End Function

        Public Function GetRowHandle(dataSourceIndex As Integer) As Integer
            Return dataSourceIndex
        End Function

        Public Function GetListSourceRowCellValue(listSourceRowIndex As Integer, column As Object) As Object
            Return GetRowCellValue(GetRowHandle(listSourceRowIndex), column)
        End Function

        Private Function FieldOf(column As Object) As String
            If TypeOf column Is GridColumn Then Return DirectCast(column, GridColumn).FieldName
            Return Convert.ToString(column)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As Object) As Object
            Dim item = GetRow(rowHandle)
            If item Is Nothing Then Return Nothing
            Dim field As String = FieldOf(column)
            Dim p = Props().Find(field, True)
            If p Is Nothing Then
                Dim col = If(TypeOf column Is GridColumn, DirectCast(column, GridColumn), _columns.ColumnByFieldName(field))
                If col IsNot Nothing Then Return GetUnboundValue(rowHandle, col)
                Return Nothing
            End If
            Return p.GetValue(item)
        End Function

        ''' <summary>
        ''' Uses only the column's DisplayFormat: neither a look-up editor's display member nor
        ''' CustomColumnDisplayText applies, unlike the text the cells show through DisplayText and
        ''' unlike DevExpress's GetRowCellDisplayText, which returns the text as shown.
        ''' </summary>
        Public Function GetRowCellDisplayText(rowHandle As Integer, column As Object) As String
            Dim v = GetRowCellValue(rowHandle, column)
            Dim col = If(TypeOf column Is GridColumn, DirectCast(column, GridColumn), _columns.ColumnByFieldName(FieldOf(column)))
            If col IsNot Nothing Then Return col.DisplayFormat.GetDisplayText(v)
            Return If(v Is Nothing OrElse v Is DBNull.Value, "", v.ToString())
        End Function

        Public Sub SetRowCellValue(rowHandle As Integer, column As Object, value As Object)
            Dim item = GetRow(rowHandle)
            If item Is Nothing Then Return
            Dim p = Props().Find(FieldOf(column), True)
            If p Is Nothing OrElse p.IsReadOnly Then Return
            If value Is Nothing Then value = DBNull.Value
            If value IsNot DBNull.Value AndAlso TypeOf item Is DataRowView Then
                Dim t = Nullable.GetUnderlyingType(p.PropertyType)
                If t Is Nothing Then t = p.PropertyType
                If t IsNot GetType(Object) AndAlso Not t.IsInstanceOfType(value) Then value = Convert.ChangeType(value, t)
            End If
            p.SetValue(item, value)
            If _dgv IsNot Nothing Then _dgv.Invalidate()
            Dim col = If(TypeOf column Is GridColumn, DirectCast(column, GridColumn), _columns.ColumnByFieldName(FieldOf(column)))
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, col, value))
        End Sub

        Public Function GetFocusedRowCellValue(column As Object) As Object
            Return GetRowCellValue(FocusedRowHandle, column)
        End Function

        Public Function GetFocusedRowCellDisplayText(column As Object) As String
            Return GetRowCellDisplayText(FocusedRowHandle, column)
        End Function

        Public Sub SetFocusedRowCellValue(column As Object, value As Object)
            SetRowCellValue(FocusedRowHandle, column, value)
        End Sub

        Public Property FocusedValue As Object
            Get
                If FocusedColumn Is Nothing Then Return Nothing
                Return GetFocusedRowCellValue(FocusedColumn)
            End Get
            Set(value As Object)
                If FocusedColumn IsNot Nothing Then SetFocusedRowCellValue(FocusedColumn, value)
            End Set
        End Property

        Public Property FocusedRowHandle As Integer
            Get
                If _dgv IsNot Nothing AndAlso _dgv.CurrentRow IsNot Nothing Then
                    If _dgv.CurrentRow.IsNewRow Then Return NewItemRowHandle
                    Return HandleOf(_dgv.CurrentRow.Index)
                End If
                If _bs Is Nothing OrElse _bs.Count = 0 Then Return InvalidRowHandle
                Return HandleOf(_bs.Position)
            End Get
            Set(value As Integer)
                If value = NewItemRowHandle AndAlso NewItemIndex() >= 0 Then value = NewItemIndex()
                If value = NewItemRowHandle Then
                    If _dgv IsNot Nothing AndAlso _dgv.AllowUserToAddRows AndAlso _dgv.Rows.Count > 0 Then
                        Dim r = _dgv.Rows(_dgv.Rows.Count - 1)
                        If r.Cells.Count > 0 Then
                            Try
                                _dgv.CurrentCell = r.Cells(FirstVisibleCell())
                            Catch ex As InvalidOperationException
                            End Try
                        End If
                    End If
                    Return
                End If
                If value < 0 OrElse _bs Is Nothing OrElse value >= _bs.Count Then Return
                If _dgv IsNot Nothing AndAlso _dgv.Columns.Count > 0 AndAlso value < _dgv.Rows.Count Then
                    Try
                        _dgv.CurrentCell = _dgv.Rows(value).Cells(FirstVisibleCell())
                    Catch ex As InvalidOperationException
                    End Try
                Else
                    _bs.Position = value
                End If
                CheckFocusedRow()
            End Set
        End Property

        Private Function FirstVisibleCell() As Integer
            If _dgv.CurrentCell IsNot Nothing Then Return _dgv.CurrentCell.ColumnIndex
            For Each c As DataGridViewColumn In _dgv.Columns
                If c.Visible Then Return c.Index
            Next
            Return 0
        End Function

        Public Function GetSelectedRows() As Integer()
            If _dgv IsNot Nothing Then
                Dim l As New List(Of Integer)
                For Each r As DataGridViewRow In _dgv.SelectedRows
                    If Not r.IsNewRow Then l.Add(r.Index)
                Next
                If l.Count = 0 Then
                    For Each c As DataGridViewCell In _dgv.SelectedCells
                        If Not l.Contains(c.RowIndex) AndAlso Not _dgv.Rows(c.RowIndex).IsNewRow Then l.Add(c.RowIndex)
                    Next
                End If
                l.Sort()
                Return l.ToArray()
            End If
            If IsValidRowHandle(FocusedRowHandle) Then Return {FocusedRowHandle}
            Return New Integer() {}
        End Function

        Public ReadOnly Property SelectedRowsCount As Integer
            Get
                Return GetSelectedRows().Length
            End Get
        End Property

        Public Sub SelectRow(rowHandle As Integer)
            If _dgv IsNot Nothing AndAlso rowHandle >= 0 AndAlso rowHandle < _dgv.Rows.Count Then _dgv.Rows(rowHandle).Selected = True
        End Sub

        Public Sub UnselectRow(rowHandle As Integer)
            If _dgv IsNot Nothing AndAlso rowHandle >= 0 AndAlso rowHandle < _dgv.Rows.Count Then _dgv.Rows(rowHandle).Selected = False
        End Sub

        Public Sub ClearSelection()
            If _dgv IsNot Nothing Then _dgv.ClearSelection()
        End Sub

        Public Sub SelectAll()
            If _dgv IsNot Nothing Then _dgv.SelectAll()
        End Sub

        Public Sub AddNewRow()
            If _bs Is Nothing Then Return
            EndEditing()
            Dim n = _bs.Count
            If n > 0 AndAlso IsPhantom(_bs(n - 1)) Then
                _ownNew = _bs(n - 1)
            Else
                _addingOwn = True
                Try
                    _ownNew = _bs.AddNew()
                Finally
                    _addingOwn = False
                End Try
            End If
            Dim h = _bs.IndexOf(_ownNew)
            If h >= 0 Then FocusedRowHandle = h
            RaiseEvent InitNewRow(Me, New DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs(NewItemRowHandle))
            _dirtyRow = h
            If _dgv IsNot Nothing Then _dgv.Refresh()
        End Sub

        Public Sub DeleteRow(rowHandle As Integer)
            If Not IsValidRowHandle(rowHandle) Then Return
            _bs.RemoveAt(rowHandle)
        End Sub

        Public Sub DeleteSelectedRows()
            For Each h In GetSelectedRows().OrderByDescending(Function(x) x)
                DeleteRow(h)
            Next
        End Sub

        Private Sub EndEditing()
            TryCast(_dgv, DevExpress.XtraGrid.InnerGrid)?.ParseEditedText()
            If _dgv IsNot Nothing AndAlso _dgv.IsCurrentCellInEditMode Then _dgv.EndEdit()
        End Sub

        ''' <summary>
        ''' Returns True even when no grid is attached or CommitEdit fails; DevExpress's PostEditor
        ''' returns False when the editor's value could not be saved.
        ''' </summary>
        Public Function PostEditor() As Boolean
            TryCast(_dgv, DevExpress.XtraGrid.InnerGrid)?.ParseEditedText()
            If _dgv IsNot Nothing AndAlso _dgv.IsCurrentCellDirty Then _dgv.CommitEdit(DataGridViewDataErrorContexts.Commit)
            Return True
        End Function

        Public Sub CloseEditor()
            PostEditor()
            EndEditing()
        End Sub

        Public Sub HideEditor()
            If _dgv IsNot Nothing Then _dgv.CancelEdit()
        End Sub

        Public Sub ShowEditor()
            If _dgv IsNot Nothing Then _dgv.BeginEdit(True)
        End Sub

        ''' <summary>
        ''' Typed Control, not a DevExpress editor as in DevExpress: it is the inner grid's editing
        ''' control, or Nothing when no cell is in edit.
        ''' </summary>
        Public ReadOnly Property ActiveEditor As Control
            Get
                If _dgv Is Nothing Then Return Nothing
                Return _dgv.EditingControl
            End Get
        End Property

        Public ReadOnly Property IsEditing As Boolean
            Get
                Return _dgv IsNot Nothing AndAlso _dgv.IsCurrentCellInEditMode
            End Get
        End Property

        ''' <summary>Ends the edit of the focused row: validates it (ValidateRow) and writes it to the data source; True when no row is focused.</summary>
        Public Function UpdateCurrentRow() As Boolean
            CloseEditor()
            Dim h = FocusedRowHandle
            If h = InvalidRowHandle Then Return True
            If Not ValidateRowCore(h) OrElse Not EndRowEdit(h, GetRow(h)) Then Return False
            _dirtyRow = -1
            Return True
        End Function

        ''' <summary>The form's Validate: the open editor is closed and the focused row, if modified, is written (UpdateCurrentRow);
        ''' False when the row is kept to be corrected.</summary>
        Friend Function PostFocusedRow() As Boolean
            CloseEditor()
            Return _dgv Is Nothing OrElse _dgv.CurrentCell Is Nothing OrElse _dirtyRow <> _dgv.CurrentCell.RowIndex OrElse UpdateCurrentRow()
        End Function

        ' Mono's BindingNavigator adds its row without validating first (.NET's calls Validate, where the grid writes its row),
        ' so its "Add new" ended the edit of a row the data source refuses, unhandled: the grid's edited row is written first,
        ' as when it is left; a row kept to be corrected adds none (the navigator is without its source during that click).
        Private ReadOnly _navigators As New List(Of BindingNavigator)

        Friend Sub WatchNavigators(parent As Control)
            For Each c As Control In parent.Controls
                Dim nav = TryCast(c, BindingNavigator), bs = _bs
                If nav IsNot Nothing AndAlso bs IsNot Nothing AndAlso nav.BindingSource Is bs AndAlso nav.AddNewItem IsNot Nothing AndAlso Not _navigators.Contains(nav) Then
                    _navigators.Add(nav)
                    Dim item = nav.AddNewItem
                    AddHandler item.Click, Sub() If Not PostFocusedRow() Then nav.BindingSource = Nothing
                    nav.AddNewItem = item ' the navigator's own handler now comes after this one
                    AddHandler item.Click, Sub() If nav.BindingSource Is Nothing Then nav.BindingSource = bs
                End If
                WatchNavigators(c)
            Next
        End Sub

        Private Function ValidateRowCore(h As Integer) As Boolean
            Dim e As New ValidateRowEventArgs(h, GetRow(h))
            RaiseEvent ValidateRow(Me, e)
            If h = NewItemRowHandle Then h = NewItemIndex()
            If Not e.Valid AndAlso _dgv IsNot Nothing AndAlso h >= 0 AndAlso h < _dgv.Rows.Count Then _dgv.Rows(h).ErrorText = e.ErrorText
            Return e.Valid
        End Function

        Public Sub SetColumnError(column As GridColumn, errorText As String)
            If _dgv Is Nothing OrElse _dgv.CurrentRow Is Nothing Then Return
            If column Is Nothing Then
                _dgv.CurrentRow.ErrorText = errorText
                Return
            End If
            For Each c As DataGridViewColumn In _dgv.Columns
                If c.Tag Is column Then _dgv.CurrentRow.Cells(c.Index).ErrorText = errorText
            Next
        End Sub

        Public Sub ClearColumnErrors()
            If _dgv Is Nothing OrElse _dgv.CurrentRow Is Nothing Then Return
            _dgv.CurrentRow.ErrorText = ""
            For Each c As DataGridViewCell In _dgv.CurrentRow.Cells
                c.ErrorText = ""
            Next
        End Sub

        Public ReadOnly Property HasColumnErrors As Boolean
            Get
                If _dgv Is Nothing OrElse _dgv.CurrentRow Is Nothing Then Return False
                Return _dgv.CurrentRow.ErrorText <> "" OrElse _dgv.CurrentRow.Cells.Cast(Of DataGridViewCell).Any(Function(c) c.ErrorText <> "")
            End Get
        End Property

        ' ---- filter ----
        Public Property ActiveFilterString As String
            Get
                Return _filter
            End Get
            Set(value As String)
                ' The string goes to BindingSource.Filter as is, so it must be in the data
                ' source's own filter syntax (a DataView's RowFilter expression), and a string
                ' that syntax rejects removes the filtering rather than raising; DevExpress parses
                ' its own criteria language here.
                _filter = If(value, "")
                ApplyFilter()
            End Set
        End Property

        ''' <summary>
        ''' Read-only here and True whenever a filter string is kept, even one the binding source
        ''' refused and ApplyFilter dropped; DevExpress's ActiveFilterEnabled is settable and turns
        ''' the kept filter off and on.
        ''' </summary>
        Public ReadOnly Property ActiveFilterEnabled As Boolean
            Get
                Return _filter <> ""
            End Get
        End Property

        Public Sub ClearColumnsFilter()
            ActiveFilterString = ""
        End Sub

        Private Sub ApplyFilter()
            If _bs Is Nothing OrElse Not _bs.SupportsFiltering Then Return
            Try
                _bs.Filter = If(_filter = "", Nothing, _filter)
            Catch ex As Exception
                _bs.Filter = Nothing
            End Try
        End Sub

        ''' <summary>
        ''' Removes the binding source's sort but leaves SortInfo, so the next SortRows (on a list
        ''' reset or a new data source) sorts again; DevExpress's ClearSorting clears every column's
        ''' sort order.
        ''' </summary>
        Public Sub ClearSorting()
            If _bs IsNot Nothing AndAlso _bs.SupportsSorting Then _bs.RemoveSort()
        End Sub

        ' ---- layout ----
        Public Overrides Sub BeginUpdate()
            _updating += 1
        End Sub

        Public Overrides Sub EndUpdate()
            If _updating > 0 Then _updating -= 1
            If _updating = 0 Then Rebuild()
        End Sub

        Public Sub BeginDataUpdate()
            BeginUpdate()
        End Sub

        Public Sub EndDataUpdate()
            EndUpdate()
        End Sub

        Public Sub BeginSort()
            BeginUpdate()
        End Sub

        Public Sub EndSort()
            EndUpdate()
        End Sub

        Public Overrides Sub LayoutChanged()
            If _updating = 0 AndAlso Not _building Then Rebuild()
        End Sub

        ' The rows are read again, so the focused row's edit is over, as under DevExpress: a row its ValidateRow refused stayed
        ' the one being edited, and Mono's grid, dropping its cell on the reset, validated it again, was refused and then left the
        ' cell of a row already gone (ArgumentOutOfRangeException in OnCellLeave; the grid unusable after).
        Public Overrides Sub RefreshData()
            _dirtyRow = -1
            If _bs IsNot Nothing Then _bs.ResetBindings(False)
            If _dgv IsNot Nothing Then _dgv.Refresh()
        End Sub

        Public Sub RefreshRow(rowHandle As Integer)
            If _dgv IsNot Nothing AndAlso rowHandle >= 0 AndAlso rowHandle < _dgv.Rows.Count Then _dgv.InvalidateRow(rowHandle)
        End Sub

        Public Sub BestFitColumns()
            If _dgv IsNot Nothing Then _dgv.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
        End Sub

        ''' <summary>
        ''' applyAutoWidth is ignored; the columns fit the displayed cells as in BestFitColumns().
        ''' </summary>
        Public Sub BestFitColumns(applyAutoWidth As Boolean)
            BestFitColumns()
        End Sub

        ''' <summary>The shown columns: the grouped ones first, in group order (they stay on screen, the stand-in draws no group
        ''' rows), then the visible ones by VisibleIndex; a view whose columns carry no visibility (card layouts) shows them all.</summary>
        Public Function VisibleColumnsInOrder() As List(Of GridColumn)
            If Not _columns.Any(Function(c) c.Visible) Then Return _columns.ToList()
            Dim grupos = GroupColumns()
            Return grupos.Concat(_columns.Where(Function(c) c.Visible AndAlso Not grupos.Contains(c)).Select(Function(c, i) New With {c, i}).OrderBy(Function(x) x.c.VisibleIndex).ThenBy(Function(x) x.i).Select(Function(x) x.c)).ToList()
        End Function

        Public ReadOnly Property VisibleColumns As List(Of GridColumn)
            Get
                Return VisibleColumnsInOrder()
            End Get
        End Property

        Protected Overridable ReadOnly Property IsEditable As Boolean
            Get
                Return True
            End Get
        End Property

        Protected Overridable ReadOnly Property CanAddRows As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Overridable ReadOnly Property CanDeleteRows As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Overridable ReadOnly Property MultiSelectRows As Boolean
            Get
                Return False
            End Get
        End Property

        Friend Sub Attach(dgv As DataGridView)
            If _dgv Is dgv Then Return
            If _dgv IsNot Nothing Then Detach()
            _dgv = dgv
            AddHandler _dgv.CurrentCellChanged, AddressOf Dgv_CurrentCellChanged
            AddHandler _dgv.CellValueChanged, AddressOf Dgv_CellValueChanged
            AddHandler _dgv.UserAddedRow, AddressOf Dgv_UserAddedRow
            AddHandler _dgv.RowValidating, AddressOf Dgv_RowValidating
            AddHandler _dgv.CellFormatting, AddressOf Dgv_CellFormatting
            AddHandler _dgv.CellParsing, AddressOf Dgv_CellParsing
            AddHandler _dgv.CellBeginEdit, AddressOf Dgv_CellBeginEdit
            AddHandler _dgv.CellValidating, AddressOf Dgv_CellValidating
            AddHandler _dgv.DataError, AddressOf Dgv_DataError
            AddHandler _dgv.SelectionChanged, AddressOf Dgv_SelectionChanged
            AddHandler _dgv.MouseUp, AddressOf Dgv_MouseUp
            AddHandler _dgv.MouseDown, AddressOf Dgv_MouseDown
            AddHandler _dgv.DoubleClick, AddressOf Dgv_DoubleClick
            AddHandler _dgv.Click, AddressOf Dgv_Click
            AddHandler _dgv.KeyDown, AddressOf Dgv_KeyDown
            AddHandler _dgv.CellEnter, AddressOf Dgv_CellEnter
            AddHandler _dgv.CellPainting, AddressOf Dgv_CellPainting
            Rebuild()
        End Sub

        Friend Sub Detach()
            If _dgv Is Nothing Then Return
            RemoveHandler _dgv.CurrentCellChanged, AddressOf Dgv_CurrentCellChanged
            RemoveHandler _dgv.CellValueChanged, AddressOf Dgv_CellValueChanged
            RemoveHandler _dgv.UserAddedRow, AddressOf Dgv_UserAddedRow
            RemoveHandler _dgv.RowValidating, AddressOf Dgv_RowValidating
            RemoveHandler _dgv.CellFormatting, AddressOf Dgv_CellFormatting
            RemoveHandler _dgv.CellParsing, AddressOf Dgv_CellParsing
            RemoveHandler _dgv.CellBeginEdit, AddressOf Dgv_CellBeginEdit
            RemoveHandler _dgv.CellValidating, AddressOf Dgv_CellValidating
            RemoveHandler _dgv.DataError, AddressOf Dgv_DataError
            RemoveHandler _dgv.SelectionChanged, AddressOf Dgv_SelectionChanged
            RemoveHandler _dgv.MouseUp, AddressOf Dgv_MouseUp
            RemoveHandler _dgv.MouseDown, AddressOf Dgv_MouseDown
            RemoveHandler _dgv.DoubleClick, AddressOf Dgv_DoubleClick
            RemoveHandler _dgv.Click, AddressOf Dgv_Click
            RemoveHandler _dgv.KeyDown, AddressOf Dgv_KeyDown
            RemoveHandler _dgv.CellEnter, AddressOf Dgv_CellEnter
            _dgv = Nothing
        End Sub

        Friend ReadOnly Property Grid As DataGridView
            Get
                Return _dgv
            End Get
        End Property

        ''' <summary>Builds the Windows Forms grid columns from the visible columns and binds the data.</summary>
        Friend Sub Rebuild()
            If _dgv Is Nothing OrElse _building Then Return
            If _columns.Count = 0 AndAlso _bs IsNot Nothing AndAlso (_dgv.IsHandleCreated OrElse (_dgv.Parent IsNot Nothing AndAlso _dgv.Parent.IsHandleCreated)) Then
                _building = True
                Try
                    PopulateColumns()
                Finally
                    _building = False
                End Try
            End If
            _building = True
            Try
                Dim pdc = Props()
                _missingProps = False
                _dgv.AutoGenerateColumns = False
                _dgv.DataSource = Nothing
                _dgv.Columns.Clear()
                For Each gc In VisibleColumnsInOrder()
                    Dim p = pdc.Find(gc.FieldName, True)
                    If p Is Nothing Then _missingProps = True
                    Dim bound = gc.UnboundType = UnboundColumnType.Bound AndAlso (p IsNot Nothing OrElse pdc.Count = 0)
                    Dim t = If(p Is Nothing, GetType(Object), If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType))
                    Dim dc As DataGridViewColumn
                    If t Is GetType(Boolean) Then
                        dc = New DataGridViewCheckBoxColumn()
                    Else
                        dc = New DataGridViewTextBoxColumn()
                        If TryCast(gc.ColumnEdit, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit)?.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric Then dc.CellTemplate = New DevExpress.XtraGrid.MaskedTextCell()
                    End If
                    dc.Name = If(String.IsNullOrEmpty(gc.Name), gc.FieldName, gc.Name)
                    dc.HeaderText = gc.GetCaption()
                    If bound Then dc.DataPropertyName = gc.FieldName
                    dc.Width = Math.Max(20, gc.Width)
                    dc.Tag = gc
                    dc.ReadOnly = Not bound OrElse Not IsEditable OrElse Not ColumnEditable(gc)
                    ' Header clicks sort through the binding source without updating SortInfo or
                    ' any column's SortOrder, which DevExpress keeps in step with the sort shown;
                    ' a later SortRows puts SortInfo's order back when SortInfo is not empty.
                    dc.SortMode = DataGridViewColumnSortMode.Automatic
                    If gc.AppearanceCell.Options.UseForeColor Then dc.DefaultCellStyle.ForeColor = gc.AppearanceCell.ForeColor
                    If gc.AppearanceCell.Options.UseBackColor AndAlso gc.AppearanceCell.BackColor.A = 255 Then dc.DefaultCellStyle.BackColor = gc.AppearanceCell.BackColor
                    _dgv.Columns.Add(dc)
                Next
                _dgv.ReadOnly = Not IsEditable
                _dgv.AllowUserToAddRows = CanAddRows AndAlso IsEditable AndAlso _bs IsNot Nothing AndAlso _bs.AllowNew
                _dgv.AllowUserToDeleteRows = CanDeleteRows
                _dgv.MultiSelect = MultiSelectRows
                If _bs IsNot Nothing Then _dgv.DataSource = _bs
                RaiseEvent LayoutRebuilt(Me, EventArgs.Empty)
            Finally
                _building = False
            End Try
        End Sub

        Protected Overridable Function ColumnEditable(c As GridColumn) As Boolean
            Return True
        End Function

        Private Function ColumnOf(index As Integer) As GridColumn
            If _dgv Is Nothing OrElse index < 0 OrElse index >= _dgv.Columns.Count Then Return Nothing
            Return TryCast(_dgv.Columns(index).Tag, GridColumn)
        End Function

        ''' <summary>
        ''' Unbound columns are always read-only here (Rebuild and ColumnOptionsChanged), and
        ''' CustomUnboundColumnData is raised only to get a value (IsGetData True); DevExpress lets
        ''' unbound cells be edited and raises the event with IsSetData to store them.
        ''' </summary>
        Private Function GetUnboundValue(rowHandle As Integer, col As GridColumn) As Object
            Dim rv = TryCast(GetRow(rowHandle), DataRowView)
            If rv IsNot Nothing AndAlso Not String.IsNullOrEmpty(col.UnboundExpression) Then Return DevExpress.XtraPivotGrid.Data.PivotEngine.EvalExpression(rv, col.UnboundExpression)
            Dim e As New CustomColumnDataEventArgs(col, rowHandle, Nothing, True)
            RaiseEvent CustomUnboundColumnData(Me, e)
            Return e.Value
        End Function

        Private Sub CheckFocusedRow()
            Dim h = FocusedRowHandle
            If h <> _lastFocused Then
                Dim prev = _lastFocused
                _lastFocused = h
                RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prev, h))
            End If
        End Sub

        Private _lastRowIndex As Integer = -1

        Private Sub Dgv_CurrentCellChanged(sender As Object, e As EventArgs)
            If _building Then Return
            If _dgv.CurrentCell IsNot Nothing Then _focusedColumn = ColumnOf(_dgv.CurrentCell.ColumnIndex)
            Dim cur = If(_dgv.CurrentCell Is Nothing, -1, _dgv.CurrentCell.RowIndex)
            Dim prev = _lastRowIndex
            _lastRowIndex = cur
            If prev >= 0 AndAlso prev <> cur AndAlso _dirtyRow = prev AndAlso prev < _dgv.Rows.Count Then
                ' The row that was edited is left: validate it (ValidateRow) and write it, or go back to it.
                If ValidateRowCore(HandleOf(prev)) AndAlso EndRowEdit(prev, GetRow(prev)) Then
                    _dirtyRow = -1
                    If prev < _dgv.Rows.Count Then _dgv.Rows(prev).ErrorText = ""
                Else
                    Dim col = If(_dgv.CurrentCell Is Nothing, 0, _dgv.CurrentCell.ColumnIndex)
                    _dgv.BeginInvoke(New MethodInvoker(Sub()
                                                            Try
                                                                _dgv.CurrentCell = _dgv.Rows(prev).Cells(col)
                                                            Catch ex As Exception
                                                            End Try
                                                        End Sub))
                End If
            End If
            CheckFocusedRow()
        End Sub

        Private Sub Dgv_CellEnter(sender As Object, e As DataGridViewCellEventArgs)
            If _building Then Return
            _focusedColumn = ColumnOf(e.ColumnIndex)
        End Sub

        Private Sub Dgv_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs)
            If _building OrElse e.RowIndex < 0 Then Return
            RaiseEvent LayoutRebuilt(Me, EventArgs.Empty)
            _dirtyRow = e.RowIndex
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(e.RowIndex, ColumnOf(e.ColumnIndex), _dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value))
        End Sub

        Private Sub Dgv_UserAddedRow(sender As Object, e As DataGridViewRowEventArgs)
            Dim h = e.Row.Index - 1
            If h < 0 OrElse _bs Is Nothing OrElse h >= _bs.Count Then Return
            If _bs(h) Is _ownNew Then Return
            _ownNew = _bs(h)
            _dirtyRow = h
            RaiseEvent InitNewRow(Me, New DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs(NewItemRowHandle))
        End Sub

        Private Sub Dgv_RowValidating(sender As Object, e As DataGridViewCellCancelEventArgs)
            If _building OrElse e.RowIndex < 0 Then Return
            If e.RowIndex >= _dgv.Rows.Count OrElse _dgv.Rows(e.RowIndex).IsNewRow Then Return
            If _dirtyRow <> e.RowIndex Then Return
            If _dirtyRow <> e.RowIndex AndAlso Not _dgv.IsCurrentRowDirty Then Return
            If _dgv.IsCurrentCellDirty Then _dgv.CommitEdit(DataGridViewDataErrorContexts.Commit)
            If Not ValidateRowCore(HandleOf(e.RowIndex)) Then
                e.Cancel = True
                Return
            End If
            _dgv.Rows(e.RowIndex).ErrorText = ""
            ' The row is written before the grid moves on (the binding source would end its edit then, failing unhandled).
            If EndRowEdit(e.RowIndex, GetRow(e.RowIndex)) Then _dirtyRow = -1 Else e.Cancel = True
        End Sub

        Public Event CustomDrawCell As EventHandler(Of RowCellCustomDrawEventArgs)

        ' Lets the program paint a cell itself; Handled skips the default painting.
        Private Sub Dgv_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim gc = ColumnOf(e.ColumnIndex)
            If gc Is Nothing Then Return
            Dim v = If(String.IsNullOrEmpty(_dgv.Columns(e.ColumnIndex).DataPropertyName) AndAlso Not _dgv.Rows(e.RowIndex).IsNewRow, GetUnboundValue(e.RowIndex, gc), e.Value)
            Dim ev As New RowCellCustomDrawEventArgs With {.RowHandle = e.RowIndex, .Column = gc, .CellValue = v, .DisplayText = Convert.ToString(e.FormattedValue), .Bounds = e.CellBounds, .Graphics = e.Graphics}
            ' Everything but the text (Mono's PaintBackground leaves out the selected row's colour, whose white text then vanishes).
            e.Paint(e.CellBounds, DataGridViewPaintParts.All And Not DataGridViewPaintParts.ContentForeground)
            RaiseEvent CustomDrawCell(Me, ev)
            If Not ev.Handled Then e.PaintContent(e.CellBounds) : DrawPicture(e.Graphics, e.CellBounds, gc, v)
            e.Handled = True
        End Sub

        ' An image cell (an image, or the bytes of a picture editor's column) shows its picture fitted in the cell, not as text.
        Private Shared Function IsPictureCell(gc As GridColumn, v As Object) As Boolean
            Return TypeOf v Is Image OrElse TypeOf gc.ColumnEdit Is DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
        End Function

        Private Shared Sub DrawPicture(g As Graphics, r As Rectangle, gc As GridColumn, v As Object)
            Dim img = TryCast(v, Image), b = TryCast(v, Byte())
            If Not IsPictureCell(gc, v) OrElse (img Is Nothing AndAlso (b Is Nothing OrElse b.Length = 0)) Then Return
            Try
                If img Is Nothing Then img = Image.FromStream(New IO.MemoryStream(b))
            Catch ex As ArgumentException
                Return
            End Try
            Dim k = Math.Min(1.0, Math.Min((r.Width - 2) / img.Width, (r.Height - 2) / img.Height))
            Dim w = CInt(img.Width * k), h = CInt(img.Height * k)
            g.DrawImage(img, r.X + (r.Width - w) \ 2, r.Y + (r.Height - h) \ 2, w, h)
            If b IsNot Nothing Then img.Dispose()
        End Sub

        Private Sub Dgv_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex < 0 Then Return
            Dim gc = ColumnOf(e.ColumnIndex)
            If gc Is Nothing Then Return
            If String.IsNullOrEmpty(_dgv.Columns(e.ColumnIndex).DataPropertyName) AndAlso Not _dgv.Rows(e.RowIndex).IsNewRow Then
                e.Value = GetUnboundValue(e.RowIndex, gc)
            End If
            If TypeOf _dgv.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then Return
            e.Value = DisplayText(e.RowIndex, gc, e.Value)
            e.FormattingApplied = True
            OnCellStyle(e.RowIndex, gc, e.CellStyle)
        End Sub

        ' The text a cell shows: its look-up's display member or its column's format, as CustomColumnDisplayText leaves it.
        Private Function DisplayText(rowHandle As Integer, gc As GridColumn, v As Object) As String
            Dim ev As New CustomColumnDisplayTextEventArgs(gc, v, If(IsPictureCell(gc, v), "", If(LookUpMember(gc, v, False), gc.DisplayFormat.GetDisplayText(v))), rowHandle)
            RaiseEvent CustomColumnDisplayText(Me, ev)
            Return ev.DisplayText
        End Function

        ''' <summary>Computes a column summary over all rows (Custom ones through CustomSummaryCalculate).</summary>
        Public Function CalcSummary(item As DevExpress.XtraGrid.GridSummaryItem, Optional column As GridColumn = Nothing) As Object
            Dim field = If(String.IsNullOrEmpty(item.FieldName) AndAlso column IsNot Nothing, column.FieldName, item.FieldName)
            Dim vals As New List(Of Object)
            For h = 0 To RowCount - 1
                vals.Add(GetRowCellValue(h, field))
            Next
            Select Case item.SummaryType
                Case SummaryItemType.None
                    Return Nothing
                Case SummaryItemType.Count
                    Return vals.Count
                Case SummaryItemType.Custom
                    Dim e As New CustomSummaryEventArgs() With {.Item = item, .SummaryProcess = CustomSummaryProcess.Start, .IsTotalSummary = True}
                    RaiseEvent CustomSummaryCalculate(Me, e)
                    For h = 0 To vals.Count - 1
                        e.SummaryProcess = CustomSummaryProcess.Calculate
                        e.FieldValue = vals(h)
                        e.RowHandle = h
                        RaiseEvent CustomSummaryCalculate(Me, e)
                    Next
                    e.SummaryProcess = CustomSummaryProcess.Finalize
                    RaiseEvent CustomSummaryCalculate(Me, e)
                    Return e.TotalValue
            End Select
            Dim nums = vals.Where(Function(v) v IsNot Nothing AndAlso v IsNot DBNull.Value AndAlso IsNumeric(v)).Select(Function(v) Convert.ToDecimal(v)).ToList()
            If nums.Count = 0 Then Return If(item.SummaryType = SummaryItemType.Sum, CObj(0D), Nothing)
            Select Case item.SummaryType
                Case SummaryItemType.Average : Return nums.Average()
                Case SummaryItemType.Min : Return nums.Min()
                Case SummaryItemType.Max : Return nums.Max()
            End Select
            Return nums.Sum()
        End Function

        ''' <summary>The footer text: each visible column's summaries with their display formats.</summary>
        Public Function FooterText() As String
            Dim parts As New List(Of String)
            For Each c In VisibleColumnsInOrder()
                For Each it In c.Summary
                    If it.SummaryType = SummaryItemType.None Then Continue For
                    Dim v = CalcSummary(it, c)
                    Dim fmt = If(String.IsNullOrEmpty(it.DisplayFormat), "{0}", it.DisplayFormat)
                    Dim txt As String
                    Try
                        txt = String.Format(fmt, v)
                    Catch ex As FormatException
                        txt = Convert.ToString(v)
                    End Try
                    parts.Add(c.GetCaption() & ": " & txt)
                Next
            Next
            Return String.Join("    ", parts)
        End Function

        ''' <summary>
        ''' In a look-up column (a look-up editor in ColumnEdit), the display member of the editor's row whose value member is
        ''' the given value (toValue False), or the value member of the row whose display member is the given text (toValue True).
        ''' In a checked-combo column bound to a list, the same for each of its ticked values (split by its SeparatorChar).
        ''' </summary>
        Private Shared Function LookUpMember(gc As GridColumn, v As Object, toValue As Boolean) As String
            Dim ri = TryCast(gc.ColumnEdit, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase)
            Dim cc = TryCast(gc.ColumnEdit, DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit)
            If v Is Nothing OrElse v Is DBNull.Value Then Return Nothing
            If cc IsNot Nothing Then
                Dim m = Convert.ToString(v).Split(cc.SeparatorChar).Select(Function(x) ListMember(cc.DataSource, If(toValue, cc.DisplayMember, cc.ValueMember), x.Trim(), If(toValue, cc.ValueMember, cc.DisplayMember))).ToList()
                Return If(m.Contains(Nothing), Nothing, String.Join(cc.SeparatorChar & " ", m))
            End If
            Return If(ri Is Nothing, Nothing, ListMember(ri.DataSource, If(toValue, ri.DisplayMember, ri.ValueMember), v, If(toValue, ri.ValueMember, ri.DisplayMember)))
        End Function

        ' The member "hacia" of the list's first row whose member "desde" is the value; Nothing if none.
        Private Shared Function ListMember(dataSource As Object, desde As String, v As Object, hacia As String) As String
            Dim rows = DevExpress.XtraEditors.Repository.ListHelper.AsList(dataSource)
            Dim i = If(rows Is Nothing, -1, DevExpress.XtraEditors.Repository.ListHelper.IndexOf(rows, desde, v))
            If i < 0 Then Return Nothing
            Return Convert.ToString(DevExpress.XtraEditors.Repository.ListHelper.GetMemberValue(rows(i), hacia))
        End Function

        ' A name typed in a look-up column is stored as its value.
        Private Sub Dgv_CellParsing(sender As Object, e As DataGridViewCellParsingEventArgs)
            Dim gc = ColumnOf(e.ColumnIndex)
            Dim value = If(gc Is Nothing, Nothing, LookUpMember(gc, e.Value, True))
            If value Is Nothing Then Return
            e.Value = Convert.ChangeType(value, If(Nullable.GetUnderlyingType(e.DesiredType), e.DesiredType))
            e.ParsingApplied = True
        End Sub

        ''' <summary>Column options changed while the grid shows: the column's cells follow its ReadOnly / AllowEdit.</summary>
        Friend Sub ColumnOptionsChanged(gc As GridColumn)
            If _dgv Is Nothing Then Return
            For Each dc As DataGridViewColumn In _dgv.Columns
                If dc.Tag Is gc Then dc.ReadOnly = String.IsNullOrEmpty(dc.DataPropertyName) OrElse Not IsEditable OrElse Not ColumnEditable(gc)
            Next
        End Sub

        Protected Overridable Sub OnCellStyle(rowHandle As Integer, column As GridColumn, style As DataGridViewCellStyle)
        End Sub

        Private Sub Dgv_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs)
            Dim c As New CancelEventArgs()
            RaiseEvent ShowingEditor(Me, c)
            e.Cancel = c.Cancel
            ' The row is edited until it is left, as under DevExpress: a sorted list moves it only then (Mono's grid moved it
            ' under its open cell, and failed).
            If Not e.Cancel Then TryCast(GetRow(e.RowIndex), IEditableObject)?.BeginEdit()
        End Sub

        Private Sub Dgv_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs)
            If Not _dgv.IsCurrentCellInEditMode Then Return
            Dim v As New DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs(e.FormattedValue)
            RaiseEvent ValidatingEditor(Me, v)
            If Not v.Valid Then
                _dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = v.ErrorText
                e.Cancel = True
            ElseIf Not Equals(v.Value, e.FormattedValue) AndAlso _dgv.EditingControl IsNot Nothing Then
                _dgv.EditingControl.Text = Convert.ToString(v.Value)
            End If
        End Sub

        Private Sub Dgv_DataError(sender As Object, e As DataGridViewDataErrorEventArgs)
            If e.RowIndex >= 0 AndAlso e.RowIndex < _dgv.Rows.Count Then _dgv.Rows(e.RowIndex).ErrorText = e.Exception.Message
            e.ThrowException = False
        End Sub

        Private Sub Dgv_SelectionChanged(sender As Object, e As EventArgs)
            If _building Then Return
            RaiseEvent SelectionChanged(Me, e)
        End Sub

        Private Sub Dgv_MouseUp(sender As Object, e As MouseEventArgs)
            OnMouseUp(e)
            If e.Button = MouseButtons.Right Then OnRightClick(e.Location)
        End Sub

        Private Sub Dgv_MouseDown(sender As Object, e As MouseEventArgs)
            If e.Button = MouseButtons.Right Then
                Dim hit = _dgv.HitTest(e.X, e.Y)
                If hit.RowIndex >= 0 AndAlso hit.ColumnIndex >= 0 Then
                    Try
                        _dgv.CurrentCell = _dgv.Rows(hit.RowIndex).Cells(hit.ColumnIndex)
                    Catch ex As InvalidOperationException
                    End Try
                End If
            End If
            OnMouseDown(e)
        End Sub

        Protected Overridable Sub OnRightClick(pt As Point)
        End Sub

        Private Sub Dgv_DoubleClick(sender As Object, e As EventArgs)
            OnDoubleClick(e)
        End Sub

        Private Sub Dgv_Click(sender As Object, e As EventArgs)
            OnClick(e)
        End Sub

        Private Sub Dgv_KeyDown(sender As Object, e As KeyEventArgs)
            OnKeyDown(e)
        End Sub

        ' ---- export ----
        Friend Function ToDocument() As DevExpress.XtraPrinting.PlainDocument
            Dim doc As New DevExpress.XtraPrinting.PlainDocument()
            doc.Title = ViewCaption
            AddToDocument(doc)
            Return doc
        End Function

        Friend Sub AddToDocument(doc As DevExpress.XtraPrinting.PlainDocument)
            Dim cols = VisibleColumnsInOrder()
            Dim t = doc.AddTable(cols.Select(Function(c) c.GetCaption()))
            For h = 0 To RowCount - 1
                Dim r = h
                t.Rows.Add(cols.Select(Function(c) CObj(New DevExpress.XtraPrinting.PlainCell With {.Value = GetRowCellValue(r, c), .Text = DisplayText(r, c, GetRowCellValue(r, c))})).ToArray())
            Next
        End Sub

        ''' <summary>
        ''' options is ignored here and in each export below; DevExpress applies the export options
        ''' passed.
        ''' </summary>
        Public Sub ExportToXlsx(filePath As String, Optional options As Object = Nothing)
            ToDocument().WriteXlsx(filePath)
        End Sub

        ''' <summary>
        ''' Writes XLSX content, not the binary XLS format DevExpress writes for this call, whatever
        ''' the file's extension.
        ''' </summary>
        Public Sub ExportToXls(filePath As String, Optional options As Object = Nothing)
            ToDocument().WriteXlsx(filePath)
        End Sub

        Public Sub ExportToPdf(filePath As String, Optional options As Object = Nothing)
            ToDocument().WritePdf(filePath)
        End Sub

        Public Sub ExportToCsv(filePath As String, Optional options As Object = Nothing)
            Using s As New IO.FileStream(filePath, IO.FileMode.Create)
                ToDocument().WriteText(s, ";")
            End Using
        End Sub

        Public Sub ExportToText(filePath As String, Optional options As Object = Nothing)
            Using s As New IO.FileStream(filePath, IO.FileMode.Create)
                ToDocument().WriteText(s, vbTab)
            End Using
        End Sub

        Public Sub ExportToHtml(filePath As String, Optional options As Object = Nothing)
            Dim doc = ToDocument()
            Dim sb As New System.Text.StringBuilder("<html><body><table border=""1"">")
            For Each b In doc.Blocks.Where(Function(x) x.IsTable)
                sb.Append("<tr>").Append(String.Concat(b.Headers.Select(Function(x) "<th>" & Net.WebUtility.HtmlEncode(x) & "</th>"))).Append("</tr>")
                For Each r In b.Rows
                    sb.Append("<tr>").Append(String.Concat(r.Select(Function(x) "<td>" & Net.WebUtility.HtmlEncode(DevExpress.XtraPrinting.PlainDocument.Format(x)) & "</td>"))).Append("</tr>")
                Next
            Next
            sb.Append("</table></body></html>")
            IO.File.WriteAllText(filePath, sb.ToString())
        End Sub
    End Class

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
        Public Sub New(prevFocusedRowHandle As Integer, focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle
            Me.FocusedRowHandle = focusedRowHandle
        End Sub
        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
    End Class

    Public Class RowObjectEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, row As Object)
            Me.RowHandle = rowHandle
            Me.Row = row
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object
    End Class

    Public Class ValidateRowEventArgs
        Inherits RowObjectEventArgs
        Public Sub New(rowHandle As Integer, row As Object)
            MyBase.New(rowHandle, row)
        End Sub
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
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

    Public Class CustomColumnDisplayTextEventArgs
        Inherits EventArgs
        Public Sub New(column As GridColumn, value As Object, displayText As String, rowHandle As Integer)
            Me.Column = column
            Me.Value = value
            Me.DisplayText = displayText
            Me.ListSourceRowIndex = rowHandle
        End Sub
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
        Public Property DisplayText As String
        Public ReadOnly Property ListSourceRowIndex As Integer
        Public ReadOnly Property GroupRowHandle As Integer
        Public ReadOnly Property IsForGroupRow As Boolean
    End Class

    Public Class CustomColumnDataEventArgs
        Inherits EventArgs
        Public Sub New(column As GridColumn, listSourceRowIndex As Integer, value As Object, isGetData As Boolean)
            Me.Column = column
            Me.ListSourceRowIndex = listSourceRowIndex
            Me.Value = value
            Me.IsGetData = isGetData
        End Sub
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property ListSourceRowIndex As Integer
        Public Property Value As Object
        Public ReadOnly Property IsGetData As Boolean
        Public ReadOnly Property IsSetData As Boolean
            Get
                Return Not IsGetData
            End Get
        End Property
    End Class

    Public Class RowCellCustomDrawEventArgs
        Inherits EventArgs
        Public Property RowHandle As Integer
        Public Property Column As GridColumn
        Public Property CellValue As Object
        Public Property DisplayText As String
        Public Property Handled As Boolean
        Public Property Bounds As Rectangle
        Public Property Graphics As Graphics
        Public Property Cache As Object
        Public Property Appearance As New DevExpress.Utils.AppearanceObject()
    End Class

End Namespace
