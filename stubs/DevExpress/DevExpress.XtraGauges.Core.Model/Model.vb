' Plain stand-in for DevExpress (DevExpress.XtraGauges.Core.Model): scales, ranges and layers that keep their values; not the vendor's product.
Imports DevExpress.XtraGauges.Core.Primitive

Namespace DevExpress.XtraGauges.Core.Model
    Public Interface IRange
    End Interface

    Public Class BaseGauge
        Inherits DevExpress.XtraGauges.Core.Base.BaseElement(Of IRenderableElement)
        Implements System.ComponentModel.ISupportInitialize
        Public Property Bounds As System.Drawing.Rectangle
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A scale: its value between MinValue and MaxValue.</summary>
    Partial Public Class ScaleBase
        Inherits BaseLeafPrimitive
        Public Property Value As Single
        Public Property MinValue As Single
        Public Property MaxValue As Single = 100
    End Class

    Partial Public Class LinearScale
        Inherits ScaleBase
    End Class

    Partial Public Class ArcScale
        Inherits ScaleBase
    End Class

    Partial Public Class BaseRange
        Inherits DevExpress.XtraGauges.Core.Base.BaseElement(Of IRenderableElement)
        Implements IRange
    End Class

    Partial Public Class LinearScaleRange
        Inherits BaseRange
    End Class

    Partial Public Class ArcScaleRange
        Inherits BaseRange
    End Class

    Partial Public Class BaseRangeBar
        Inherits BaseLeafPrimitive
    End Class

    Partial Public Class LinearScaleRangeBar
        Inherits BaseRangeBar
    End Class

    Partial Public Class LinearScaleBackgroundLayer
        Inherits BaseLeafPrimitive
    End Class

    Partial Public Class LinearScaleLevel
        Inherits BaseLeafPrimitive
    End Class

    Partial Public Class LinearScaleMarker
        Inherits BaseLeafPrimitive
    End Class

    Partial Public Class ArcScaleBackgroundLayer
        Inherits BaseLeafPrimitive
    End Class

    Partial Public Class ArcScaleNeedle
        Inherits BaseLeafPrimitive
    End Class

    Partial Public Class ArcScaleSpindleCap
        Inherits BaseLeafPrimitive
    End Class

    Partial Public Class DigitalBackgroundLayer
        Inherits BaseLeafPrimitive
    End Class
End Namespace
