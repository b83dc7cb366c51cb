' Plain stand-in for DevExpress (DevExpress.XtraCharts): members the program's designer code sets, not the vendor's product.
Namespace DevExpress.XtraCharts

    Partial Public Class ChartControl
        Public Property AppearanceNameSerializable As String
        ''' <summary>
        ''' CrosshairEnabled is typed Object in this stub, so it stores any value without checking
        ''' it, unlike DevExpress, where the property is a DefaultBoolean.
        ''' </summary>
        Public Property CrosshairEnabled As Object
        Public Property CrosshairOptions As New ChartControlCrosshairOptions()
        ''' <summary>
        ''' Diagram is a plain Object slot in this stub that keeps whatever is assigned and draws
        ''' nothing from it, unlike DevExpress, where the property is typed Diagram.
        ''' </summary>
        Public Property Diagram As Object
        Public Property EmptyChartText As New ChartControlEmptyChartText()
        Public Property FillStyle As New ChartControlFillStyle()
        Public Property Legend As New ChartControlLegend()
        Public Property PaletteBaseColorNumber As Integer
        Public Property PaletteName As String
        Public Property SeriesDataMember As String
        Public Property SeriesSorting As DevExpress.XtraCharts.SortingMode
        Public Property SeriesTemplate As New ChartControlSeriesTemplate()
        ''' <summary>
        ''' Titles is a generic ItemCollection of ChartTitle in this stub, not the
        ''' ChartTitleCollection that DevExpress exposes.
        ''' </summary>
        Public ReadOnly Property Titles As New Global.DevExpress.Data.ItemCollection(Of DevExpress.XtraCharts.ChartTitle)
        Public Property ToolTipController As Object
        Public Property ToolTipEnabled As Object
    End Class

    Partial Public Class ChartTitle
        Public Property Alignment As Object
        Public Property Dock As Object
        Public Property Font As System.Drawing.Font
        Public Property Indent As Integer
        ''' <summary>
        ''' Text is typed Object in this stub, unlike DevExpress, where ChartTitle.Text is a String.
        ''' </summary>
        Public Property [Text] As Object
        Public Property TextColor As System.Drawing.Color
        Public Property Visibility As DevExpress.Utils.DefaultBoolean
        Public Property Visible As Boolean
    End Class

    Partial Public Class ConstantLine
        Public Property AxisValueSerializable As String
        Public Property Color As System.Drawing.Color
        Public Property LineStyle As New ConstantLineLineStyle()
        Public Property Name As String
        Public Property Title As New ConstantLineTitle()
    End Class

    Partial Public Class DataSourceValues
        Public Property Length As Object
    End Class

    Partial Public Class FullStackedBarSeriesLabel
        Public Property BackColor As System.Drawing.Color
        Public Property Border As New FullStackedBarSeriesLabelBorder()
        Public Property EnableAntialiasing As DevExpress.Utils.DefaultBoolean
        Public Property FillStyle As New FullStackedBarSeriesLabelFillStyle()
        Public Property Font As System.Drawing.Font
        Public Property LineVisibility As DevExpress.Utils.DefaultBoolean
        Public Property ResolveOverlappingMode As DevExpress.XtraCharts.ResolveOverlappingMode
        Public Property Shadow As New FullStackedBarSeriesLabelShadow()
        Public Property TextColor As System.Drawing.Color
        Public Property TextPattern As String
    End Class

    Partial Public Class FullStackedBarSeriesView
        Inherits DevExpress.XtraCharts.SeriesView
        Public Property BarWidth As Double
        Public Property Border As New FullStackedBarSeriesViewBorder()
        Public Property ColorEach As Boolean
        Public Property FillStyle As New FullStackedBarSeriesViewFillStyle()
        Public Property Shadow As New FullStackedBarSeriesViewShadow()
        Public Property Transparency As Integer
    End Class

    Partial Public Class PointSeriesLabel
        Public Property Border As New PointSeriesLabelBorder()
        Public Property LineStyle As New PointSeriesLabelLineStyle()
        Public Property LineVisibility As DevExpress.Utils.DefaultBoolean
        Public Property TextPattern As String
    End Class

    Partial Public Class QuinticEasingFunction
        Public Property EasingMode As DevExpress.XtraCharts.EasingMode
    End Class

    Partial Public Class RectangleGradientFillOptions
        Public Property Color2 As System.Drawing.Color
        Public Property GradientMode As DevExpress.XtraCharts.RectangleGradientMode
    End Class

    Partial Public Class Series
        Public Property ArgumentScaleType As DevExpress.XtraCharts.ScaleType
        Public Property CrosshairLabelPattern As String
        ''' <summary>
        ''' DataFilters is a generic ItemCollection in this stub, not the DataFilterCollection that
        ''' DevExpress uses.
        ''' </summary>
        Public ReadOnly Property DataFilters As New Global.DevExpress.Data.ItemCollection(Of DataFilter)
        Public Property DataFiltersConjunctionMode As Object
        Public Property DateTimeSummaryOptions As New SeriesDateTimeSummaryOptions()
        ''' <summary>
        ''' Label is a bare Object slot in this stub, where DevExpress types the series label as
        ''' SeriesLabelBase.
        ''' </summary>
        Public Property Label As Object
        Public Property LabelsVisibility As DevExpress.Utils.DefaultBoolean
        Public Property SeriesID As Integer
        Public Property ToolTipEnabled As DevExpress.Utils.DefaultBoolean
    End Class

    Partial Public Class SideBySideBarSeriesView
        Inherits DevExpress.XtraCharts.SeriesView
        Public Property EmptyPointOptions As New SideBySideBarSeriesViewEmptyPointOptions()
    End Class

    Partial Public Class SplineSeriesView
        Inherits DevExpress.XtraCharts.SeriesView
        Public Property EmptyPointOptions As New SplineSeriesViewEmptyPointOptions()
        Public Property LineMarkerOptions As New SplineSeriesViewLineMarkerOptions()
        Public Property LineStyle As New SplineSeriesViewLineStyle()
        Public Property MarkerVisibility As DevExpress.Utils.DefaultBoolean
        Public Property SeriesAnimation As Object
        Public Property SeriesPointAnimation As Object
    End Class

    Partial Public Class XYDiagram
        Public Property AxisX As New XYDiagramAxisX()
        Public Property AxisY As New XYDiagramAxisY()
        Public Property DefaultPane As New XYDiagramDefaultPane()
        Public Property EnableAxisXScrolling As Boolean
        Public Property EnableAxisXZooming As Boolean
        Public Property EnableAxisYScrolling As Boolean
        Public Property EnableAxisYZooming As Boolean
        Public Property LabelsResolveOverlappingMinIndent As Integer
    End Class

    Partial Public Class XYMarkerWidenAnimation
        ''' <summary>
        ''' Duration is typed Object in this stub, so any value is stored, unlike DevExpress, where
        ''' animation durations are TimeSpan values.
        ''' </summary>
        Public Property Duration As Object
    End Class

    Partial Public Class XYSeriesUnwindAnimation
        Public Property Duration As Object
        Public Property EasingFunction As Object
    End Class

    Partial Public Class ChartControlCrosshairOptions
        Public Property ArgumentLineColor As Object
        Public Property ArgumentLineStyle As New ChartControlCrosshairOptionsArgumentLineStyle()
        Public Property CrosshairLabelMode As Object
        Public Property GroupHeaderPattern As String
        Public Property HighlightPoints As Boolean
        Public Property ShowArgumentLabels As Boolean
        Public Property ShowArgumentLine As Boolean
        Public Property ShowGroupHeaders As Boolean
        Public Property ShowOnlyInFocusedPane As Boolean
        Public Property ShowValueLabels As Boolean
        Public Property ShowValueLine As Boolean
        Public Property SnapMode As Object
        Public Property ValueLineColor As Object
    End Class

    Partial Public Class ChartControlEmptyChartText
        Public Property [Text] As String
    End Class

    Partial Public Class ChartControlFillStyle
        Public Property FillMode As DevExpress.XtraCharts.FillMode
        Public Property Options As Object
    End Class

    Partial Public Class ChartControlLegend
        Public Property AlignmentHorizontal As DevExpress.XtraCharts.LegendAlignmentHorizontal
        Public Property AlignmentVertical As DevExpress.XtraCharts.LegendAlignmentVertical
        Public Property Direction As DevExpress.XtraCharts.LegendDirection
        Public Property EquallySpacedItems As Boolean
        Public Property HorizontalIndent As Integer
        Public Property MarkerSize As System.Drawing.Size
        Public Property Name As String
        Public Property Visibility As DevExpress.Utils.DefaultBoolean
    End Class

    Partial Public Class ChartControlSeriesTemplate
        Public Property ArgumentDataMember As String
        Public Property ColorDataMember As String
        Public Property DataSorted As Boolean
        Public Property DateTimeSummaryOptions As New ChartControlSeriesTemplateDateTimeSummaryOptions()
        Public Property Label As Object
        Public Property LabelsVisibility As DevExpress.Utils.DefaultBoolean
        Public Property LegendName As String
        Public Property NumericSummaryOptions As New ChartControlSeriesTemplateNumericSummaryOptions()
        Public Property QualitativeSummaryOptions As New ChartControlSeriesTemplateQualitativeSummaryOptions()
        Public Property SeriesColorizer As Object
        Public Property SeriesDataMember As String
        Public Property SeriesPointsSorting As DevExpress.XtraCharts.SortingMode
        Public Property SeriesPointsSortingKey As DevExpress.XtraCharts.SeriesPointKey
        Public Property ToolTipEnabled As DevExpress.Utils.DefaultBoolean
        Public Property ToolTipPointPattern As String
        Public Property ToolTipSeriesPattern As String
        ''' <summary>
        ''' View accepts any Object in this stub, where DevExpress types the template view as
        ''' SeriesViewBase.
        ''' </summary>
        Public Property View As Object
    End Class

    Partial Public Class ConstantLineLineStyle
        Public Property DashStyle As DevExpress.XtraCharts.DashStyle
        Public Property Thickness As Integer
    End Class

    Partial Public Class ConstantLineTitle
        Public Property Alignment As DevExpress.XtraCharts.ConstantLineTitleAlignment
        Public Property EnableAntialiasing As DevExpress.Utils.DefaultBoolean
    End Class

    Partial Public Class FullStackedBarSeriesLabelBorder
        Public Property Visibility As DevExpress.Utils.DefaultBoolean
    End Class

    Partial Public Class FullStackedBarSeriesLabelFillStyle
        Public Property FillMode As DevExpress.XtraCharts.FillMode
    End Class

    Partial Public Class FullStackedBarSeriesLabelShadow
        Public Property Color As System.Drawing.Color
    End Class

    Partial Public Class FullStackedBarSeriesViewBorder
        Public Property Color As System.Drawing.Color
    End Class

    Partial Public Class FullStackedBarSeriesViewFillStyle
        Public Property FillMode As DevExpress.XtraCharts.FillMode
        Public Property Options As Object
    End Class

    Partial Public Class FullStackedBarSeriesViewShadow
        Public Property Color As System.Drawing.Color
        Public Property Size As Integer
        Public Property Visible As Boolean
    End Class

    Partial Public Class PointSeriesLabelBorder
        Public Property Color As System.Drawing.Color
        Public Property Visibility As DevExpress.Utils.DefaultBoolean
    End Class

    Partial Public Class PointSeriesLabelLineStyle
        Public Property DashStyle As DevExpress.XtraCharts.DashStyle
    End Class

    Partial Public Class SeriesDateTimeSummaryOptions
        Public Property MeasureUnit As DevExpress.XtraCharts.DateTimeMeasureUnit
        Public Property MeasureUnitMultiplier As Integer
        Public Property SummaryFunction As String
    End Class

    Partial Public Class SideBySideBarSeriesViewEmptyPointOptions
        Public Property ProcessPoints As DevExpress.XtraCharts.ProcessEmptyPointsMode
    End Class

    Partial Public Class SplineSeriesViewEmptyPointOptions
        Public Property LineStyle As New SplineSeriesViewEmptyPointOptionsLineStyle()
        Public Property ProcessPoints As DevExpress.XtraCharts.ProcessEmptyPointsMode
    End Class

    Partial Public Class SplineSeriesViewLineMarkerOptions
        Public Property Kind As DevExpress.XtraCharts.MarkerKind
        Public Property Size As Integer
    End Class

    Partial Public Class SplineSeriesViewLineStyle
        Public Property DashStyle As DevExpress.XtraCharts.DashStyle
        Public Property Thickness As Integer
    End Class

    Partial Public Class XYDiagramAxisX
        Inherits DevExpress.XtraCharts.Axis2D
        Public Property Color As System.Drawing.Color
        Public Property DateTimeScaleOptions As New XYDiagramAxisXDateTimeScaleOptions()
        Public Property GridLines As New XYDiagramAxisXGridLines()
        Public Property Label As New XYDiagramAxisXLabel()
        Public Property Reverse As Boolean
        Public Property Tickmarks As New XYDiagramAxisXTickmarks()
        Public Property Title As New XYDiagramAxisXTitle()
        Public Property Visibility As DevExpress.Utils.DefaultBoolean
        Public Property VisibleInPanesSerializable As String
    End Class

    Partial Public Class XYDiagramAxisY
        Inherits DevExpress.XtraCharts.Axis2D
        Public Property Color As System.Drawing.Color
        Public ReadOnly Property ConstantLines As New Global.DevExpress.Data.ItemCollection(Of DevExpress.XtraCharts.ConstantLine)
        Public Property Interlaced As Boolean
        Public Property Label As New XYDiagramAxisYLabel()
        Public Property VisibleInPanesSerializable As String
    End Class

    Partial Public Class XYDiagramDefaultPane
        Inherits DevExpress.XtraCharts.XYDiagramPane
        Public Property EnableAxisXScrolling As DevExpress.Utils.DefaultBoolean
        Public Property EnableAxisXZooming As DevExpress.Utils.DefaultBoolean
        Public Property StackedBarTotalLabel As New XYDiagramDefaultPaneStackedBarTotalLabel()
    End Class

    Partial Public Class ChartControlCrosshairOptionsArgumentLineStyle
        Public Property DashStyle As Object
    End Class

    Partial Public Class ChartControlSeriesTemplateDateTimeSummaryOptions
        Public Property SummaryFunction As String
    End Class

    Partial Public Class ChartControlSeriesTemplateNumericSummaryOptions
        Public Property SummaryFunction As String
    End Class

    Partial Public Class ChartControlSeriesTemplateQualitativeSummaryOptions
        Public Property SummaryFunction As String
    End Class

    Partial Public Class SplineSeriesViewEmptyPointOptionsLineStyle
        Public Property DashStyle As DevExpress.XtraCharts.DashStyle
    End Class

    Partial Public Class XYDiagramAxisXDateTimeScaleOptions
        Public Property MeasureUnit As DevExpress.XtraCharts.DateTimeMeasureUnit
    End Class

    Partial Public Class XYDiagramAxisXGridLines
        Public Property Visible As Boolean
    End Class

    Partial Public Class XYDiagramAxisXLabel
        Public Property EnableAntialiasing As DevExpress.Utils.DefaultBoolean
        Public Property Font As System.Drawing.Font
        Public Property Staggered As Boolean
    End Class

    Partial Public Class XYDiagramAxisXTickmarks
        Public Property CrossAxis As Boolean
        Public Property Length As Integer
    End Class

    Partial Public Class XYDiagramAxisXTitle
        Public Property Font As System.Drawing.Font
        Public Property [Text] As String
        Public Property Visibility As DevExpress.Utils.DefaultBoolean
    End Class

    Partial Public Class XYDiagramAxisYLabel
        Public Property Font As System.Drawing.Font
        Public Property TextPattern As String
    End Class

    Partial Public Class XYDiagramDefaultPaneStackedBarTotalLabel
        Public Property TextColor As System.Drawing.Color
    End Class

    ''' <summary>
    ''' Only DateTime and Numerical are defined in this stub, while DevExpress ScaleType also has
    ''' Qualitative and Auto.
    ''' </summary>
    Public Enum ScaleType
        [DateTime] = 1
        [Numerical] = 2
    End Enum

    Partial Public Class SeriesDataSourceColorizer
    End Class

    ''' <summary>
    ''' This stub's DashStyle has no Empty member, unlike the DevExpress enum.
    ''' </summary>
    Public Enum DashStyle
        [Dash] = 1
        [DashDot] = 2
        [DashDotDot] = 4
        [Dot] = 8
        [Solid] = 16
    End Enum

    Public Enum ConstantLineTitleAlignment
        [Far] = 1
    End Enum

    ''' <summary>
    ''' Only Empty and Gradient are defined in this stub, while DevExpress FillMode also has Solid
    ''' and Hatch.
    ''' </summary>
    Public Enum FillMode
        [Empty] = 1
        [Gradient] = 2
    End Enum

    Public Enum RectangleGradientMode
        [BottomToTop] = 1
    End Enum

    Public Enum LegendAlignmentHorizontal
        [Center] = 1
        [Left] = 2
    End Enum

    Public Enum SortingMode
        [Ascending] = 1
    End Enum

    Public Enum ResolveOverlappingMode
        [HideOverlapped] = 1
    End Enum

    Public Enum SeriesPointKey
        [Value_1] = 1
    End Enum

    Public Enum DateTimeMeasureUnit
        [Month] = 1
    End Enum

    Public Enum LegendAlignmentVertical
        [BottomOutside] = 1
    End Enum

    Public Enum LegendDirection
        [LeftToRight] = 1
    End Enum

    Public Enum ProcessEmptyPointsMode
        [Interpolate] = 1
    End Enum

    Public Enum MarkerKind
        [Diamond] = 1
        [Square] = 2
        [Star] = 4
        [Triangle] = 8
    End Enum

    Public Enum EasingMode
        [EaseInOut] = 1
    End Enum

    Partial Public Class Diagram
    End Class

End Namespace
