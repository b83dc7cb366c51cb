' Plain stand-in for DevExpress (DevExpress.XtraGauges.Win.Base): gauge bases, not the vendor's product.
Namespace DevExpress.XtraGauges.Win.Base
    Partial Public Class BaseGaugeWin
        Inherits DevExpress.XtraGauges.Core.Model.BaseGauge
    End Class

    Partial Public Class LabelComponent
        Inherits DevExpress.XtraGauges.Core.Primitive.BaseLeafPrimitive
    End Class
End Namespace
