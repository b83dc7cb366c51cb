' Plain stand-in for DevExpress (DevExpress.XtraGauges.Core.Drawing): members the program's designer code sets, not the vendor's product.
Namespace DevExpress.XtraGauges.Core.Drawing

    Partial Public Class BaseShapeAppearance
        Public Property ContentBrush As Object
    End Class

End Namespace
