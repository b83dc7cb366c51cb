' Plain stand-in for DevExpress (DevExpress.XtraGrid.Views.BandedGrid): members the program's designer code sets, not the vendor's product.
Namespace DevExpress.XtraGrid.Views.BandedGrid

    Partial Public Class BandedGridColumn
        Inherits DevExpress.XtraGrid.Columns.GridColumn
    End Class

    Partial Public Class BandedGridView
        Inherits DevExpress.XtraGrid.Views.Grid.GridView
    End Class

    Partial Public Class GridBand
        Public Property Caption As String
        Public Property Name As String
        Public Property VisibleIndex As Integer
    End Class

End Namespace
