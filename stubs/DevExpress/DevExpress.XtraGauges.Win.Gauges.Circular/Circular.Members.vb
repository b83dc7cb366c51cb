' Plain stand-in for DevExpress (DevExpress.XtraGauges.Win.Gauges.Circular): members the program's designer code sets, not the vendor's product.
Namespace DevExpress.XtraGauges.Win.Gauges.Circular

    Partial Public Class ArcScaleComponent
        Inherits DevExpress.XtraGauges.Core.Model.ArcScale
        ''' <summary>
        ''' ArcScaleComponent keeps ArcScale's Object-typed members, so its angles, tick counts and
        ''' radii take any value unchecked, where DevExpress types them.
        ''' </summary>
        Public Property AppearanceMajorTickmark As New ArcScaleComponentAppearanceMajorTickmark()
        Public Property AppearanceMinorTickmark As New ArcScaleComponentAppearanceMinorTickmark()
        Public Property AppearanceTickmarkText As New ArcScaleComponentAppearanceTickmarkText()
    End Class

    Partial Public Class ArcScaleComponentAppearanceMajorTickmark
        Public Property BorderBrush As DevExpress.XtraGauges.Core.Drawing.SolidBrushObject
        Public Property ContentBrush As DevExpress.XtraGauges.Core.Drawing.SolidBrushObject
    End Class

    Partial Public Class ArcScaleComponentAppearanceMinorTickmark
        Public Property BorderBrush As DevExpress.XtraGauges.Core.Drawing.SolidBrushObject
        Public Property ContentBrush As DevExpress.XtraGauges.Core.Drawing.SolidBrushObject
    End Class

    Partial Public Class ArcScaleComponentAppearanceTickmarkText
        Public Property DXFont As DevExpress.Drawing.DXFont
        Public Property TextBrush As DevExpress.XtraGauges.Core.Drawing.SolidBrushObject
    End Class

    Partial Public Class CircularGauge
        Inherits DevExpress.XtraGauges.Win.Base.BaseGaugeWin
    End Class

    Partial Public Class ArcScaleBackgroundLayerComponent
        Inherits DevExpress.XtraGauges.Core.Model.ArcScaleBackgroundLayer
    End Class

    Partial Public Class ArcScaleNeedleComponent
        Inherits DevExpress.XtraGauges.Core.Model.ArcScaleNeedle
    End Class

    Partial Public Class ArcScaleSpindleCapComponent
        Inherits DevExpress.XtraGauges.Core.Model.ArcScaleSpindleCap
    End Class

End Namespace
