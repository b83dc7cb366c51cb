' Plain stand-in for DevExpress (DevExpress.Data): summary, sort and unbound-column types, not the vendor's product.
Imports System.Collections.ObjectModel

Namespace DevExpress.Data

    Public Enum ColumnSortOrder
        None = 0
        Ascending = 1
        Descending = 2
    End Enum

    Public Enum SummaryItemType
        Sum = 0
        Min = 1
        Max = 2
        Count = 3
        Average = 4
        Custom = 5
        None = 6
    End Enum

    Public Enum UnboundColumnType
        Bound = 0
        [Integer] = 1
        [Decimal] = 2
        [DateTime] = 3
        [String] = 4
        [Boolean] = 5
        [Object] = 6
    End Enum

    Public Enum CustomSummaryProcess
        Start = 0
        Calculate = 1
        Finalize = 2
    End Enum

    ''' <summary>A list of the items a designer adds (columns, fields, rules ...), by position; Changed tells of additions and removals.</summary>
    Public Class ItemCollection(Of T)
        Inherits Collection(Of T)
        Friend Event Changed As EventHandler

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Sub AddRange(items As IEnumerable(Of T))
            If items Is Nothing Then Return
            For Each i In items
                Add(i)
            Next
        End Sub

        Public Sub AddRange(items As IEnumerable)
            If items Is Nothing Then Return
            For Each i In items
                Add(CType(i, T))
            Next
        End Sub
    End Class

    ''' <summary>
    ''' Every property here has a public setter and starts at its type's default. In DevExpress the
    ''' control fills these values before raising the event, and of these properties a handler can
    ''' set only TotalValue and TotalValueReady.
    ''' </summary>
    Public Class CustomSummaryEventArgs
        Inherits EventArgs
        Public Property Item As Object
        Public Property SummaryProcess As CustomSummaryProcess
        Public Property FieldValue As Object
        Public Property TotalValue As Object
        Public Property TotalValueReady As Boolean
        Public Property IsGroupSummary As Boolean
        Public Property IsTotalSummary As Boolean
        Public Property RowHandle As Integer
        Public Property GroupRowHandle As Integer
        Public Property GroupLevel As Integer
    End Class

End Namespace
