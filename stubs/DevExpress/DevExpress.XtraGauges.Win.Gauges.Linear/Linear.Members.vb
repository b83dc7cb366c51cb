' Plain stand-in for DevExpress (DevExpress.XtraGauges.Win.Gauges.Linear): members the program's designer code sets, not the vendor's product.
Namespace DevExpress.XtraGauges.Win.Gauges.Linear

    Partial Public Class LinearGauge
        Inherits DevExpress.XtraGauges.Win.Base.BaseGaugeWin
        Public ReadOnly Property BackgroundLayers As New Global.DevExpress.Data.ItemCollection(Of DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleBackgroundLayerComponent)
        Public ReadOnly Property Levels As New Global.DevExpress.Data.ItemCollection(Of DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleLevelComponent)
        Public ReadOnly Property Scales As New Global.DevExpress.Data.ItemCollection(Of DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleComponent)
    End Class

    Partial Public Class LinearScaleBackgroundLayerComponent
        Inherits DevExpress.XtraGauges.Core.Model.LinearScaleBackgroundLayer
        ''' <summary>
        ''' These typed members hide the Object members of the same names in the base layer class,
        ''' as in LinearScaleComponent below.
        ''' </summary>
        Public Property LinearScale As DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleComponent
        Public Property ScaleEndPos As DevExpress.XtraGauges.Core.Base.PointF2D
        Public Property ScaleStartPos As DevExpress.XtraGauges.Core.Base.PointF2D
        Public Property ShapeType As DevExpress.XtraGauges.Core.Model.BackgroundLayerShapeType
    End Class

    Partial Public Class LinearScaleComponent
        Inherits DevExpress.XtraGauges.Core.Model.LinearScale
        Public Property AppearanceMajorTickmark As New LinearScaleComponentAppearanceMajorTickmark()
        Public Property AppearanceMinorTickmark As New LinearScaleComponentAppearanceMinorTickmark()
        Public Property AppearanceTickmarkText As New LinearScaleComponentAppearanceTickmarkText()
        ''' <summary>
        ''' These typed members re-declare LinearScale's Object members of the same names by name,
        ''' so they hide them: a value set through a LinearScale reference lands in the hidden base
        ''' property and is not seen here, while in DevExpress both references reach one property.
        ''' </summary>
        Public Property EndPoint As DevExpress.XtraGauges.Core.Base.PointF2D
        Public Property MajorTickCount As Integer
        Public Property MajorTickmark As New LinearScaleComponentMajorTickmark()
        Public Property MinorTickCount As Integer
        Public Property MinorTickmark As New LinearScaleComponentMinorTickmark()
        Public ReadOnly Property Ranges As New Global.DevExpress.Data.ItemCollection(Of DevExpress.XtraGauges.Core.Model.IRange)
        Public Property StartPoint As DevExpress.XtraGauges.Core.Base.PointF2D
    End Class

    Partial Public Class LinearScaleLevelComponent
        Inherits DevExpress.XtraGauges.Core.Model.LinearScaleLevel
        Public Property LinearScale As DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleComponent
        Public Property ShapeType As DevExpress.XtraGauges.Core.Model.LevelShapeSetType
    End Class

    Partial Public Class LinearScaleMarkerComponent
        Inherits DevExpress.XtraGauges.Core.Model.LinearScaleMarker
        Public Property LinearScale As DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleComponent
        Public Property Shader As DevExpress.XtraGauges.Core.Drawing.StyleShader
        Public Property ShapeScale As DevExpress.XtraGauges.Core.Base.FactorF2D
        Public Property ShapeType As DevExpress.XtraGauges.Core.Model.MarkerPointerShapeType
    End Class

    Partial Public Class LinearScaleRangeBarComponent
        Inherits DevExpress.XtraGauges.Core.Model.LinearScaleRangeBar
        Public Property AppearanceRangeBar As Object = New DevExpress.XtraGauges.Core.Drawing.BaseShapeAppearance()
    End Class

    Partial Public Class LinearScaleComponentAppearanceMajorTickmark
        Public Property BorderBrush As DevExpress.XtraGauges.Core.Drawing.SolidBrushObject
        Public Property ContentBrush As DevExpress.XtraGauges.Core.Drawing.SolidBrushObject
    End Class

    Partial Public Class LinearScaleComponentAppearanceMinorTickmark
        Public Property BorderBrush As DevExpress.XtraGauges.Core.Drawing.SolidBrushObject
        Public Property ContentBrush As DevExpress.XtraGauges.Core.Drawing.SolidBrushObject
    End Class

    Partial Public Class LinearScaleComponentAppearanceTickmarkText
        Public Property DXFont As DevExpress.Drawing.DXFont
        Public Property TextBrush As DevExpress.XtraGauges.Core.Drawing.SolidBrushObject
    End Class

    Partial Public Class LinearScaleComponentMajorTickmark
        Public Property AllowTickOverlap As Boolean
        Public Property FormatString As String
        Public Property ShapeOffset As Single
        Public Property ShapeType As DevExpress.XtraGauges.Core.Model.TickmarkShapeType
        Public Property ShowText As Boolean
        Public Property TextOffset As Single
    End Class

    Partial Public Class LinearScaleComponentMinorTickmark
        Public Property ShapeOffset As Single
        Public Property ShapeType As DevExpress.XtraGauges.Core.Model.TickmarkShapeType
    End Class

End Namespace
