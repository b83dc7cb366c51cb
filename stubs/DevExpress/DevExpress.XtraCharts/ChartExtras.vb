' Plain stand-in for DevExpress (DevExpress.XtraCharts): series views, diagram, crosshair parts the program reads and sets; not the vendor's product.
Imports System.Drawing

Namespace DevExpress.XtraCharts
    Public Class XYDiagramSeriesViewBase
        Inherits SeriesView
        ''' <summary>The pane the series is drawn in: the diagram's default pane until another is given.</summary>
        Public Property Pane As XYDiagramPane = New XYDiagramDefaultPane()
    End Class

    Public Enum CrosshairLabelMode
        ShowForEachSeries = 0
        ShowForNearestSeries = 1
        ShowCommonForAllSeries = 2
    End Enum

    Public Enum ChartTitleDockStyle
        Top = 0
        Bottom = 1
        Left = 2
        Right = 3
    End Enum

    Partial Public Class Series
        Public Property ToolTipPointPattern As String = ""
        Public Property ToolTipSeriesPattern As String = ""

        Public Function Clone() As Object
            ' The copy has its own filters, points and view, so changing it leaves the original as it was.
            Dim s = DirectCast(MemberwiseClone(), Series)
            s._DataFilters = New Global.DevExpress.Data.ItemCollection(Of DataFilter)()
            s._DataFilters.AddRange(DataFilters.ToArray())
            s._Points = New List(Of SeriesPoint)(Points)
            If View IsNot Nothing Then s.View = View.Copia()
            Return s
        End Function
    End Class

    Public Class CrosshairElementPart
        Public Property Text As String = ""
        Public Property Font As Font
        Public Property TextColor As Color
        Public Property Visible As Boolean = True
        Public Property BackColor As Color
    End Class

    Partial Public Class CrosshairElement
        Public Property AxisLabelElement As New CrosshairElementPart()
        Public Property LabelElement As New CrosshairElementPart()
    End Class

    Partial Public Class CrosshairElementGroup
        Public Property HeaderElement As New CrosshairElementPart()
    End Class

    Partial Public Class XYDiagramPane
        Public Sub New()
        End Sub
        Public Sub New(name As String)
            Me.Name = name
        End Sub
        Public Property Name As String = ""
        Public Property Title As New ChartTitle()
        Public Property SizeMode As Object
        Public Property Visible As Boolean = True
        Public Property ScrollBarOptions As New ScrollBarOptions()
    End Class

    Partial Public Class XYDiagram
        ''' <summary>
        ''' Panes are only kept here. The stub's ChartControl draws all series in one area and
        ''' ignores panes, their titles and scroll bars, while DevExpress lays out a separate area
        ''' for each pane.
        ''' </summary>
        Public ReadOnly Property Panes As New DevExpress.Data.ItemCollection(Of XYDiagramPane)
    End Class

    Public Class ScrollBarOptions
        Public Property BackColor As Color
        Public Property BarColor As Color
        Public Property BorderColor As Color
        Public Property BarThickness As Integer
        Public Property XAxisScrollBarVisible As Boolean = True
        Public Property YAxisScrollBarVisible As Boolean = True
        Public Property XAxisScrollBarAlignment As Object
        Public Property YAxisScrollBarAlignment As Object
    End Class

    ''' <summary>
    ''' These ranges are only stored and never read when drawing. DevExpress limits an axis to a
    ''' range that is set, while this stub always scales to the data.
    ''' </summary>
    Public Class Axis2D
        Public ReadOnly Property Range As New AxisRange()
        Public ReadOnly Property VisualRange As New AxisRange()
        Public ReadOnly Property WholeRange As New AxisRange()
    End Class

    Public Class AxisRange
        Public Property MinValue As Object
        Public Property MaxValue As Object
        Public Property MinValueInternal As Double
        Public Property MaxValueInternal As Double
        Public Property Auto As Boolean = True
        Public Property MinValueSerializable As String
        Public Property MaxValueSerializable As String
    End Class
End Namespace

Namespace DevExpress.XtraCharts
    Public Enum ConjunctionTypes
        [And] = 0
        [Or] = 1
    End Enum

    Public Enum DataFilterCondition
        Equal = 0
        NotEqual = 1
        GreaterThan = 2
        LessThan = 3
    End Enum

    Public Enum PaneSizeMode
        UseWeight = 0
        UseSizeInPixels = 1
    End Enum

    Public Enum ScrollBarAlignment
        Near = 0
        Far = 1
    End Enum

    Public Enum CrosshairSnapMode
        NearestArgument = 0
        NearestValue = 1
    End Enum

    ''' <summary>Keeps a series' rows whose column equals (or not) a value.</summary>
    Partial Public Class DataFilter
        Public Sub New()
        End Sub
        Public Sub New(columnName As String, dataType As String, condition As DataFilterCondition, value As Object)
            Me.ColumnName = columnName
            Me.DataType = dataType
            Me.Condition = condition
            Me.Value = value
        End Sub
        Public Property ColumnName As String = ""
        Public Property DataType As String = ""
        Public Property Condition As DataFilterCondition
        Public Property Value As Object
    End Class
End Namespace
