' Plain stand-in for DevExpress (DevExpress.XtraPivotGrid): pivot fields, bindings and drill-down rows, not the vendor's product.
Imports System.ComponentModel
Imports DevExpress.Data.PivotGrid
Imports DevExpress.Utils

Namespace DevExpress.XtraPivotGrid

    Public Enum PivotArea
        RowArea = 0
        ColumnArea = 1
        FilterArea = 2
        DataArea = 3
    End Enum

    ''' <summary>A field of a pivot grid: the data column it reads, the area it is in and how it sums.</summary>
    Public Class PivotGridFieldBase
        Inherits Component
        Public Property UnboundType As DevExpress.Data.UnboundColumnType = DevExpress.Data.UnboundColumnType.Bound
    End Class

    Partial Public Class PivotGridField
        Inherits PivotGridFieldBase
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private _area As PivotArea = PivotArea.FilterArea

        Public Sub New()
        End Sub

        Public Sub New(fieldName As String, area As PivotArea)
            Me.FieldName = fieldName
            Me.Area = area
        End Sub

        Public Property Name As String = ""
        Public Property FieldName As String = ""
        Public Property UnboundFieldName As String = ""
        Private _caption As String = ""
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                If PivotGrid IsNot Nothing Then PivotGrid.ScheduleRefresh()
            End Set
        End Property
        Private _visible As Boolean = True
        ''' <summary>Whether the field shows in its area; hiding or showing it is redrawn.</summary>
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If PivotGrid IsNot Nothing Then PivotGrid.ScheduleRefresh()
            End Set
        End Property
        Private _areaIndex As Integer = -1
        ''' <summary>The field's place in its area; placing a hidden field shows it.</summary>
        Public Property AreaIndex As Integer
            Get
                Return _areaIndex
            End Get
            Set(value As Integer)
                _areaIndex = value
                If value >= 0 Then Visible = True
            End Set
        End Property
        Public Property SummaryType As PivotSummaryType = PivotSummaryType.Sum
        Public Property SortOrder As PivotSortOrder = PivotSortOrder.Ascending
        Public Property GroupInterval As PivotGroupInterval = PivotGroupInterval.Default
        Public Property UnboundExpression As String = ""
        Public Property DataBinding As DataBindingBase
        Public Property Tag As Object
        Public Property Width As Integer = 100
        Public Property CellFormat As New FormatInfo()
        Public Property ValueFormat As New FormatInfo()
        Public Property TotalCellFormat As New FormatInfo()
        Public Property GrandTotalCellFormat As New FormatInfo()
        Public Property TotalValueFormat As New FormatInfo()
        Public Property Options As New PivotGridFieldOptions()
        Public Property PivotGrid As PivotGridControl

        Public Property Area As PivotArea
            Get
                Return _area
            End Get
            Set(value As PivotArea)
                _area = value
                If PivotGrid IsNot Nothing Then PivotGrid.ScheduleRefresh()
            End Set
        End Property

        ''' <summary>
        ''' This hands the call to the grid's own BestFit instead of sizing only this field's column
        ''' as DevExpress's PivotGridField.BestFit does, and it does nothing while the field belongs
        ''' to no grid.
        ''' </summary>
        Public Sub BestFit()
            If PivotGrid IsNot Nothing Then PivotGrid.BestFit()
        End Sub

        Public Sub SetAreaPosition(area As PivotArea, areaIndex As Integer)
            Me.Area = area
            Me.AreaIndex = areaIndex
        End Sub

        ''' <summary>The data column this field reads.</summary>
        Public ReadOnly Property DataColumnName As String
            Get
                Dim b = TryCast(DataBinding, DataSourceColumnBinding)
                If b IsNot Nothing AndAlso Not String.IsNullOrEmpty(b.ColumnName) Then Return b.ColumnName
                If Not String.IsNullOrEmpty(FieldName) Then Return FieldName
                Return If(String.IsNullOrEmpty(UnboundFieldName), Name, UnboundFieldName)
            End Get
        End Property

        Public ReadOnly Property ExpressionText As String
            Get
                Dim b = TryCast(DataBinding, ExpressionDataBinding)
                If b IsNot Nothing Then Return b.Expression
                If UnboundType <> DevExpress.Data.UnboundColumnType.Bound Then Return UnboundExpression
                Return ""
            End Get
        End Property

        Public Function GetCaption() As String
            Return If(String.IsNullOrEmpty(Caption), DataColumnName, Caption)
        End Function

        Public ReadOnly Property HeaderDisplayText As String
            Get
                Return GetCaption()
            End Get
        End Property

        Public Overrides Function ToString() As String
            Return GetCaption()
        End Function
    End Class

    Public Class PivotGridFieldOptions
        Public Property AllowFilter As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowSort As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowEdit As Boolean
    End Class

    Public MustInherit Class DataBindingBase
        Implements System.ComponentModel.ISupportInitialize
        Private Sub BeginInitX() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Private Sub EndInitX() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class DataSourceColumnBinding
        Inherits DataBindingBase
        Public Sub New()
        End Sub
        Public Sub New(columnName As String)
            Me.ColumnName = columnName
        End Sub
        Public Sub New(columnName As String, groupInterval As PivotGroupInterval)
            Me.ColumnName = columnName
            Me.GroupInterval = groupInterval
        End Sub
        Public Property ColumnName As String = ""
        Public Property GroupInterval As PivotGroupInterval = PivotGroupInterval.Default
        Public Property GroupIntervalNumericRange As Integer
    End Class

    Public Class ExpressionDataBinding
        Inherits DataBindingBase
        Public Sub New()
        End Sub
        Public Sub New(expression As String)
            Me.Expression = expression
        End Sub
        Public Property Expression As String = ""
    End Class

    Public Class PercentOfTotalBinding
        Inherits DataBindingBase
        Public Sub New()
        End Sub
        Public Sub New(source As DataBindingBase, criteria As CalculationPartitioningCriteria)
            Me.Source = source
            PartitioningCriteria = criteria
        End Sub
        Public Property Source As DataBindingBase
        Public Property PartitioningCriteria As CalculationPartitioningCriteria
    End Class

    Public Enum CalculationPartitioningCriteria
        RowValue = 0
        ColumnValue = 1
        TopLevel = 2
    End Enum

    Public Class PivotGridFieldCollection
        Inherits DevExpress.Data.ItemCollection(Of PivotGridField)

        Private ReadOnly _owner As PivotGridControl

        Public Sub New(owner As PivotGridControl)
            _owner = owner
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As PivotGridField
            Get
                Return GetFieldByName(name)
            End Get
        End Property

        Public Function GetFieldByName(name As String) As PivotGridField
            For Each f In Me
                If String.Equals(f.Name, name, StringComparison.OrdinalIgnoreCase) Then Return f
            Next
            For Each f In Me
                If String.Equals(f.FieldName, name, StringComparison.OrdinalIgnoreCase) OrElse String.Equals(f.DataColumnName, name, StringComparison.OrdinalIgnoreCase) Then Return f
            Next
            Return Nothing
        End Function

        Public Overloads Function Add(fieldName As String, area As PivotArea) As PivotGridField
            Dim f As New PivotGridField(fieldName, area)
            Add(f)
            Return f
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As PivotGridField)
            MyBase.InsertItem(index, item)
            item.PivotGrid = _owner
            If _owner IsNot Nothing Then _owner.ScheduleRefresh()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            If _owner IsNot Nothing Then _owner.ScheduleRefresh()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If _owner IsNot Nothing Then _owner.ScheduleRefresh()
        End Sub
    End Class

    ''' <summary>One source row under a pivot cell.</summary>
    Public Class PivotDrillDownDataRow
        Private ReadOnly _row As DataRowView
        Private ReadOnly _index As Integer

        Public Sub New(row As DataRowView, index As Integer)
            _row = row
            _index = index
        End Sub

        Default Public ReadOnly Property Item(field As Object) As Object
            Get
                If TypeOf field Is PivotGridField Then
                    Dim f = DirectCast(field, PivotGridField)
                    Return Data.PivotEngine.FieldValue(_row, f)
                End If
                If TypeOf field Is Integer Then Return _row(CInt(field))
                Dim name = Convert.ToString(field)
                If _row.DataView.Table.Columns.Contains(name) Then Return _row(name)
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ListSourceRowIndex As Integer
            Get
                Return _index
            End Get
        End Property

        Public ReadOnly Property Row As DataRowView
            Get
                Return _row
            End Get
        End Property
    End Class

    ''' <summary>The source rows under a pivot cell.</summary>
    Public Class PivotDrillDownDataSource
        Implements IEnumerable

        Private ReadOnly _rows As List(Of DataRowView)

        Public Sub New(rows As IEnumerable(Of DataRowView))
            _rows = rows.ToList()
        End Sub

        Public ReadOnly Property RowCount As Integer
            Get
                Return _rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As PivotDrillDownDataRow
            Get
                Return New PivotDrillDownDataRow(_rows(index), index)
            End Get
        End Property

        Public Function GetValue(rowIndex As Integer, field As Object) As Object
            Return Item(rowIndex)(field)
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Enumerable.Range(0, _rows.Count).Select(Function(i) Item(i)).GetEnumerator()
        End Function
    End Class

End Namespace
