' Plain stand-in for DevExpress (DevExpress.XtraCharts): a chart that draws its series' points plainly; not the vendor's product.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevExpress.XtraCharts

    Public Class SeriesPoint
        Public Sub New()
        End Sub
        Public Sub New(argument As Object, ParamArray values() As Object)
            Me.Argument = argument
            If values IsNot Nothing AndAlso values.Length = 1 AndAlso TypeOf values(0) Is Object() Then values = DirectCast(values(0), Object())
            Me.Values = If(values, New Object() {}).Select(Function(v) If(v Is Nothing OrElse v Is DBNull.Value OrElse Not IsNumeric(v), 0.0, Convert.ToDouble(v))).ToArray()
        End Sub
        Public Property Argument As Object
        Public Property Values As Double() = New Double() {}
        Public Property Tag As Object
        Public Property Color As Color = Color.Empty
    End Class

    Public Class DataSourceValues
        Inherits Dictionary(Of String, Object)
    End Class

    Public Delegate Function SummaryFunction(series As Series, argument As Object, functionArguments As String(), values As DataSourceValues(), colors As Object()) As SeriesPoint()

    Public Class SummaryFunctionArgumentDescription
        Public Sub New(name As String, scaleType As ScaleType)
            Me.Name = name
            Me.ScaleType = scaleType
        End Sub
        Public Property Name As String
        Public Property ScaleType As ScaleType
    End Class

    Public Class SeriesView
        Public Property Color As Color = Color.Empty
        Friend Function Copia() As SeriesView
            Return DirectCast(MemberwiseClone(), SeriesView)
        End Function
    End Class

    Public Class SeriesBase
        Public Property Name As String = ""
        Public Property LegendText As String = ""
        Public Property ArgumentDataMember As String = ""
        Public Property ValueDataMembersSerializable As String = ""
        Public Property View As SeriesView
        Public Property Visible As Boolean = True
    End Class

    ''' <summary>A series: its own points, or points read from the chart's data source.</summary>
    Partial Public Class Series
        Inherits SeriesBase
        Public Sub New()
        End Sub
        ''' <summary>A series of a view type has that type's view: an XY view, or a plain one for a pie.</summary>
        Public Sub New(name As String, viewType As ViewType)
            Me.Name = name
            Me.ViewType = viewType
            Me.View = If(viewType = ViewType.Pie, New SeriesView(), New XYDiagramSeriesViewBase())
        End Sub
        Public Property ViewType As ViewType
        Public Property DataSource As Object
        Public ReadOnly Property Points As New List(Of SeriesPoint)

        Private Function PassesFilters(rv As DataRowView) As Boolean
            If DataFilters.Count = 0 Then Return True
            Dim results = DataFilters.Select(Function(f)
                                                 Dim eq = rv.DataView.Table.Columns.Contains(f.ColumnName) AndAlso Object.Equals(Convert.ToString(rv(f.ColumnName)), Convert.ToString(f.Value))
                                                 ' Only Equal and NotEqual are told apart here, and
                                                 ' values are compared as text. GreaterThan and
                                                 ' LessThan fall through to the Equal test, unlike
                                                 ' DevExpress, which keeps rows above or below the
                                                 ' value for those conditions.
                                                 Return If(f.Condition = DataFilterCondition.NotEqual, Not eq, eq)
                                             End Function).ToList()
            If Object.Equals(DataFiltersConjunctionMode, ConjunctionTypes.Or) Then Return results.Any(Function(x) x)
            Return results.All(Function(x) x)
        End Function

        ''' <summary>Points to draw: the data source's rows (argument member, first value member) or the own points.</summary>
        Public Function GetPoints(chartSource As Object) As List(Of SeriesPoint)
            Dim src = If(DataSource, chartSource)
            Dim view = DevExpress.XtraPrinting.PlainDocument.ToDataView(src)
            If view Is Nothing OrElse String.IsNullOrEmpty(ArgumentDataMember) Then Return Points
            Dim valueMember = ValueDataMembersSerializable.Split(";"c)(0)
            Dim r As New List(Of SeriesPoint)
            For Each rv As DataRowView In view
                If Not PassesFilters(rv) Then Continue For
                Dim v As Object = If(view.Table.Columns.Contains(valueMember), rv(valueMember), 0)
                r.Add(New SeriesPoint(rv(ArgumentDataMember), v))
            Next
            Return r
        End Function
    End Class

    Public Enum ViewType
        Bar = 0
        Line = 1
        Spline = 2
        Pie = 3
        Area = 4
        Point = 5
    End Enum

    Public Class SeriesCollection
        Inherits DevExpress.Data.ItemCollection(Of Series)
        Default Public Overloads ReadOnly Property Item(name As String) As Series
            Get
                Return Me.FirstOrDefault(Function(s) s.Name = name)
            End Get
        End Property
    End Class

    ''' <summary>Draws each series as a plain line of its points with a legend.</summary>
    Partial Public Class ChartControl
        Inherits Control
        Implements ISupportInitialize

        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.White
        End Sub

        Public ReadOnly Property Series As New SeriesCollection()
        Public Property DataSource As Object

        Public Property SeriesSerializable As Series()
            Get
                Return Series.ToArray()
            End Get
            Set(value As Series())
                Series.Clear()
                Series.AddRange(value)
            End Set
        End Property

        ''' <summary>
        ''' Neither event is raised anywhere in this stub, so handlers never run, while DevExpress
        ''' raises them as it draws points and the crosshair.
        ''' </summary>
        Public Event CustomDrawSeriesPoint As EventHandler(Of CustomDrawSeriesPointEventArgs)
        Public Event CustomDrawCrosshair As EventHandler(Of CustomDrawCrosshairEventArgs)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Public Sub RefreshData()
            Invalidate()
        End Sub

        ''' <summary>
        ''' Every series is drawn as a line of dots whatever its ViewType, pies and bars included,
        ''' on one axis from the lower of zero and the smallest value to the higher of zero and the
        ''' largest. DevExpress draws each view type in its own way.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            Dim all = Series.Where(Function(s) s.Visible).Select(Function(s) Tuple.Create(s, s.GetPoints(DataSource))).ToList()
            Dim vals = all.SelectMany(Function(t) t.Item2.Where(Function(p) p.Values.Length > 0).Select(Function(p) p.Values(0))).ToList()
            Dim area As New Rectangle(50, 20, Math.Max(10, Width - 70), Math.Max(10, Height - 60))
            g.DrawRectangle(Pens.Gray, area)
            If vals.Count = 0 Then Return
            Dim mx = Math.Max(vals.Max(), 0), mn = Math.Min(vals.Min(), 0)
            If mx = mn Then mx = mn + 1
            g.DrawString(mx.ToString("#,##0.##"), Font, Brushes.Black, 2, area.Top - 6)
            g.DrawString(mn.ToString("#,##0.##"), Font, Brushes.Black, 2, area.Bottom - 6)
            Dim colors = {Color.SteelBlue, Color.OrangeRed, Color.SeaGreen, Color.Goldenrod, Color.MediumPurple, Color.Brown}
            For si = 0 To all.Count - 1
                Dim pts = all(si).Item2
                If pts.Count = 0 Then Continue For
                Dim c = If(all(si).Item1.View IsNot Nothing AndAlso Not all(si).Item1.View.Color.IsEmpty, all(si).Item1.View.Color, colors(si Mod colors.Length))
                Dim step1 = area.Width / Math.Max(1, pts.Count)
                Dim prev As PointF? = Nothing
                For i = 0 To pts.Count - 1
                    Dim v = If(pts(i).Values.Length > 0, pts(i).Values(0), 0)
                    Dim p As New PointF(CSng(area.Left + step1 * (i + 0.5)), CSng(area.Bottom - (v - mn) / (mx - mn) * area.Height))
                    Using pen As New Pen(c, 2)
                        If prev.HasValue Then g.DrawLine(pen, prev.Value, p)
                    End Using
                    Using b As New SolidBrush(c)
                        g.FillEllipse(b, p.X - 3, p.Y - 3, 6, 6)
                    End Using
                    If si = 0 Then g.DrawString(Convert.ToString(pts(i).Argument), Font, Brushes.Black, p.X - 10, area.Bottom + 2)
                    prev = p
                Next
                Using b As New SolidBrush(c)
                    g.FillRectangle(b, area.Left + si * 120, Height - 18, 10, 10)
                End Using
                g.DrawString(If(all(si).Item1.LegendText <> "", all(si).Item1.LegendText, all(si).Item1.Name), Font, Brushes.Black, area.Left + si * 120 + 12, Height - 20)
            Next
        End Sub
    End Class

    Public Class CustomDrawSeriesPointEventArgs
        Inherits EventArgs
        Public Property SeriesPoint As SeriesPoint
        Public Property LabelText As String
        Public Property Series As Series
    End Class

    Public Class CustomDrawCrosshairEventArgs
        Inherits EventArgs
        Public ReadOnly Property CrosshairElementGroups As New List(Of CrosshairElementGroup)
    End Class

    Partial Public Class CrosshairElementGroup
        Public ReadOnly Property CrosshairElements As New List(Of CrosshairElement)
    End Class

    Partial Public Class CrosshairElement
        Public Property SeriesPoint As SeriesPoint
        Public Property Series As Series
    End Class

End Namespace
