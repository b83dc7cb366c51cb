' Plain stand-in for DevExpress (DevExpress.XtraGauges.Core.Model): members the program's designer code sets, not the vendor's product.
Namespace DevExpress.XtraGauges.Core.Model

    Partial Public Class ArcScale
        ''' <summary>
        ''' Every member here is typed Object, so the designer may set a value of any type and
        ''' nothing converts or checks it; in DevExpress these members are typed (StartAngle and
        ''' EndAngle are Single, MajorTickCount an Integer).
        ''' </summary>
        Public Property Center As Object
        Public Property EndAngle As Object
        Public Property MajorTickCount As Object
        Public Property MajorTickmark As New ArcScaleMajorTickmark()
        Public Property MinorTickCount As Object
        Public Property MinorTickmark As New ArcScaleMinorTickmark()
        Public Property RadiusX As Object
        Public Property RadiusY As Object
        Public Property StartAngle As Object
    End Class

    Partial Public Class ArcScaleBackgroundLayer
        Public Property ScaleCenterPos As Object
        Public Property ShapeType As Object
        Public Property Size As Object
    End Class

    Partial Public Class ArcScaleNeedle
        Public Property EndOffset As Object
        Public Property ShapeType As Object
        Public Property StartOffset As Object
    End Class

    Partial Public Class ArcScaleSpindleCap
        Public Property ShapeType As Object
        Public Property Size As Object
    End Class

    Partial Public Class BaseRange
        Public Property AppearanceRange As New BaseRangeAppearanceRange()
        Public Property EndThickness As Object
        Public Property EndValue As Object
        Public Property ShapeOffset As Object
        Public Property StartThickness As Object
        Public Property StartValue As Object
    End Class

    Partial Public Class BaseRangeBar
        Public Property EndOffset As Object
        Public Property StartOffset As Object
    End Class

    Partial Public Class DigitalBackgroundLayer
        Public Property BottomRight As Object
        Public Property ShapeType As Object
        Public Property TopLeft As Object
    End Class

    Partial Public Class LinearScale
        Public Property EndPoint As Object
        Public Property MajorTickCount As Object
        Public Property MajorTickmark As New LinearScaleMajorTickmark()
        Public Property MinorTickCount As Object
        Public Property MinorTickmark As New LinearScaleMinorTickmark()
        Public ReadOnly Property Ranges As New Global.DevExpress.Data.ItemCollection(Of DevExpress.XtraGauges.Core.Model.IRange)
        Public Property StartPoint As Object
    End Class

    Partial Public Class LinearScaleBackgroundLayer
        Public Property LinearScale As Object
        Public Property ScaleEndPos As Object
        Public Property ScaleStartPos As Object
        Public Property ShapeType As Object
    End Class

    Partial Public Class LinearScaleLevel
        Public Property LinearScale As Object
        Public Property ShapeType As Object
    End Class

    Partial Public Class LinearScaleRangeBar
        Public Property LinearScale As Object
    End Class

    Partial Public Class ArcScaleMajorTickmark
        Public Property AllowTickOverlap As Object
        Public Property FormatString As Object
        Public Property ShapeOffset As Object
        Public Property ShapeType As Object
        Public Property TextOffset As Object
        Public Property TextOrientation As Object
    End Class

    Partial Public Class ArcScaleMinorTickmark
        Public Property ShapeType As Object
    End Class

    Partial Public Class BaseRangeAppearanceRange
        Public Property ContentBrush As Object
    End Class

    Partial Public Class LinearScaleMajorTickmark
        Public Property AllowTickOverlap As Object
        Public Property FormatString As Object
        Public Property ShapeOffset As Object
        Public Property ShapeScale As Object
        Public Property ShapeType As Object
        Public Property TextOffset As Object
    End Class

    Partial Public Class LinearScaleMinorTickmark
        Public Property ShapeOffset As Object
        Public Property ShapeType As Object
    End Class

    ''' <summary>
    ''' Each of these enums has only the one member the program's designer code uses; the DevExpress
    ''' enums of the same names define more.
    ''' </summary>
    Public Enum TickmarkShapeType
        [None] = 1
    End Enum

    Public Enum LabelOrientation
        [LeftToRight] = 1
    End Enum

    Public Enum BackgroundLayerShapeType
        [None] = 1
    End Enum

    Public Enum NeedleShapeType
        [None] = 1
    End Enum

    Public Enum SpindleCapShapeType
        [None] = 1
    End Enum

    Public Enum DigitalBackgroundShapeSetType
        [None] = 1
    End Enum

    Public Enum LevelShapeSetType
        [None] = 1
    End Enum

    Public Enum MarkerPointerShapeType
        [None] = 1
    End Enum

End Namespace
