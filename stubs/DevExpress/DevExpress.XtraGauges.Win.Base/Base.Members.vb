' Plain stand-in for DevExpress (DevExpress.XtraGauges.Win.Base): members the program's designer code sets, not the vendor's product.
Namespace DevExpress.XtraGauges.Win.Base

    Partial Public Class LabelComponent
        Public Property AppearanceText As New LabelComponentAppearanceText()
        Public Property Position As DevExpress.XtraGauges.Core.Base.PointF2D
        Public Property Size As System.Drawing.SizeF
        Public Property [Text] As String
    End Class

    Partial Public Class LabelComponentAppearanceText
        Public Property DXFont As DevExpress.Drawing.DXFont
        Public Property TextBrush As DevExpress.XtraGauges.Core.Drawing.SolidBrushObject
    End Class

End Namespace
