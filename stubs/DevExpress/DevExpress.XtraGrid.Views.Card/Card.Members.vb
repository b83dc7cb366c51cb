' Plain stand-in for DevExpress (DevExpress.XtraGrid.Views.Card): members the program's designer code sets, not the vendor's product.
Namespace DevExpress.XtraGrid.Views.Card

    Partial Public Class CardView
        Inherits DevExpress.XtraGrid.Views.Base.ColumnView
    End Class

End Namespace
