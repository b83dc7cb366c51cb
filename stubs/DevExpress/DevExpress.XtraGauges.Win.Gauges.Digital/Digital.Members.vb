' Plain stand-in for DevExpress (DevExpress.XtraGauges.Win.Gauges.Digital): members the program's designer code sets, not the vendor's product.
Namespace DevExpress.XtraGauges.Win.Gauges.Digital

    Partial Public Class DigitalGauge
        Inherits DevExpress.XtraGauges.Win.Base.BaseGaugeWin
        Public Property AppearanceOff As New DigitalGaugeAppearanceOff()
        Public Property AppearanceOn As New DigitalGaugeAppearanceOn()
        Public Property DigitCount As Integer
        Public Property [Text] As String
    End Class

    Partial Public Class DigitalGaugeAppearanceOff
        Public Property ContentBrush As DevExpress.XtraGauges.Core.Drawing.SolidBrushObject
    End Class

    Partial Public Class DigitalGaugeAppearanceOn
        Public Property ContentBrush As DevExpress.XtraGauges.Core.Drawing.SolidBrushObject
    End Class

    Partial Public Class DigitalBackgroundLayerComponent
        Inherits DevExpress.XtraGauges.Core.Model.DigitalBackgroundLayer
    End Class

End Namespace
