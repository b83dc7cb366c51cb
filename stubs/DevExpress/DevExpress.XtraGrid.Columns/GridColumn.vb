' Plain stand-in for DevExpress (DevExpress.XtraGrid.Columns): grid columns, not the vendor's product.
Imports System.ComponentModel
Imports DevExpress.Data

Namespace DevExpress.XtraGrid.Columns

    ''' <summary>A column of a grid view: which data field it shows, its caption, order and format.</summary>
    Partial Public Class GridColumn
        Inherits Component

        Private _visible As Boolean
        Private _visibleIndex As Integer = -1

        Public Property Name As String = ""
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 75
        Public Property Tag As Object
        Public Property View As DevExpress.XtraGrid.Views.Base.ColumnView
        Public Property ColumnEdit As Object
        Public Property UnboundType As UnboundColumnType = UnboundColumnType.Bound
        ''' <summary>
        ''' SortOrder and GroupIndex are only stored: the view sorts and groups by its SortInfo and
        ''' GroupCount, while in DevExpress setting them on a column sorts or groups the view.
        ''' </summary>
        Public Property SortOrder As ColumnSortOrder = ColumnSortOrder.None
        Public Property GroupIndex As Integer = -1
        Public Property DisplayFormat As New DevExpress.Utils.FormatInfo()
        Public Property AppearanceCell As New DevExpress.Utils.AppearanceObject()
        Public Property AppearanceHeader As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property Summary As New GridColumnSummaryItemCollection()

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                ' A column shown this way reports VisibleIndex Integer.MaxValue, which only orders
                ' it after the others in VisibleColumnsInOrder; DevExpress renumbers the shown
                ' columns, so the same column would read as their count minus one.
                If value AndAlso _visibleIndex < 0 Then _visibleIndex = Integer.MaxValue
                If Not value Then _visibleIndex = -1
                If View IsNot Nothing Then View.LayoutChanged()
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                _visibleIndex = value
                _visible = value >= 0
                If View IsNot Nothing Then View.LayoutChanged()
            End Set
        End Property

        Public ReadOnly Property AbsoluteIndex As Integer
            Get
                If View Is Nothing Then Return -1
                Return View.Columns.IndexOf(Me)
            End Get
        End Property

        Public Function GetCaption() As String
            Return If(String.IsNullOrEmpty(Caption), FieldName, Caption)
        End Function

        Public Sub BestFit()
            ' Fits every column of the view, not only this one as DevExpress's GridColumn.BestFit
            ' does.
            If View IsNot Nothing Then View.BestFitColumns()
        End Sub

        Public Overrides Function ToString() As String
            Return GetCaption()
        End Function
    End Class

    Public Class GridColumnSummaryItemCollection
        Inherits ItemCollection(Of DevExpress.XtraGrid.GridSummaryItem)
    End Class

    ''' <summary>The columns of a view, reachable by position, field name or name.</summary>
    Public Class GridColumnCollection
        Inherits ItemCollection(Of GridColumn)

        Private ReadOnly _view As DevExpress.XtraGrid.Views.Base.ColumnView

        Public Sub New(view As DevExpress.XtraGrid.Views.Base.ColumnView)
            _view = view
        End Sub

        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property

        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            For Each c In Me
                If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Public Function ColumnByName(name As String) As GridColumn
            For Each c In Me
                If String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Public Overloads Function Add() As GridColumn
            Dim c As New GridColumn()
            Add(c)
            Return c
        End Function

        Public Function AddField(fieldName As String) As GridColumn
            Dim c As New GridColumn() With {.FieldName = fieldName, .Caption = fieldName, .Name = "col" & fieldName}
            Add(c)
            Return c
        End Function

        Public Function AddVisible(fieldName As String, Optional caption As String = Nothing) As GridColumn
            Dim c = AddField(fieldName)
            If caption IsNot Nothing Then c.Caption = caption
            c.Visible = True
            Return c
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item)
            item.View = _view
            If _view IsNot Nothing Then _view.LayoutChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            If _view IsNot Nothing Then _view.LayoutChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If _view IsNot Nothing Then _view.LayoutChanged()
        End Sub
    End Class

    Public Class GridColumnSortInfo
        Public Sub New()
        End Sub

        Public Sub New(column As GridColumn, sortOrder As ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub

        Public Property Column As GridColumn
        Public Property SortOrder As ColumnSortOrder
    End Class

    Public Class LayoutViewColumn
        Inherits GridColumn
    End Class

    Public Class TileViewColumn
        Inherits GridColumn
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns
    Partial Public Class GridColumn
        Public Property OptionsColumn As New GridColumnOptionsColumn(Me)
    End Class

    ''' <summary>A column's options; ReadOnly and AllowEdit reach the grid's cells when set while it shows.</summary>
    Public Class GridColumnOptionsColumn
        Private ReadOnly _column As GridColumn
        Private _allowEdit As Boolean = True
        Private _readOnly As Boolean

        Friend Sub New(column As GridColumn)
            _column = column
        End Sub

        Public Property AllowEdit As Boolean
            Get
                Return _allowEdit
            End Get
            Set(value As Boolean)
                _allowEdit = value
                If _column.View IsNot Nothing Then _column.View.ColumnOptionsChanged(_column)
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                If _column.View IsNot Nothing Then _column.View.ColumnOptionsChanged(_column)
            End Set
        End Property
        Public Property AllowFocus As Boolean = True
    End Class
End Namespace
