' Plain stand-in for DevExpress (DevExpress.XtraGrid.Views.Grid.ViewInfo): hit information, not the vendor's product.
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo
    Public Class GridHitInfo
        Public Property RowHandle As Integer = DevExpress.XtraGrid.Views.Base.ColumnView.InvalidRowHandle
        Public Property Column As GridColumn
        Public Property InRowCell As Boolean
        Public Property InRow As Boolean
        Public Property InColumnPanel As Boolean
        Public Property HitTest As GridHitTest
    End Class

    ''' <summary>
    ''' DevExpress's own GridHitTest has many more members than these five.
    ''' </summary>
    Public Enum GridHitTest
        None = 0
        RowCell = 1
        Row = 2
        Column = 3
        RowIndicator = 4
    End Enum
End Namespace

