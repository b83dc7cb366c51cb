' Plain stand-in for DevExpress (XtraReports.UI): not the vendor's product.
' A report chart: the series of the chart stand-in, printed as a table of their points.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Public Class XRChart
        Inherits XRControl

        Public ReadOnly Property Series As New SeriesCollection()
        Public ReadOnly Property Titles As New List(Of Object)
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property DataAdapter As Object
        Private _diagram As Object
        ''' <summary>The chart's diagram; a chart of XY series has an XY diagram from the start.</summary>
        Public Property Diagram As Object
            Get
                If _diagram Is Nothing AndAlso Series.Any(Function(s) s.ViewType <> ViewType.Pie) Then _diagram = New XYDiagram()
                Return _diagram
            End Get
            Set(value As Object)
                _diagram = value
            End Set
        End Property
        Public Property PaletteName As String
        Public Property Legend As Object
        Public Property SeriesTemplate As Object
        Public Property SeriesDataMember As String
        Private ReadOnly _functions As New Dictionary(Of String, SummaryFunction)

        Public Function GetSeriesByName(name As String) As Series
            Return Series.FirstOrDefault(Function(s) s.Name = name)
        End Function

        Public Sub RegisterSummaryFunction(name As String, displayName As String, dimension As Integer, argumentDescriptions As SummaryFunctionArgumentDescription(), func As SummaryFunction)
            _functions(name) = func
        End Sub

        ''' <summary>One row per argument, one column per visible series (first value).</summary>
        Friend Overrides Sub Render(doc As PlainDocument, row As DataRowView)
            ' Unlike the DevExpress chart, which draws the series as a picture, this stub prints
            ' each title as text and then a table. The table has one row per distinct formatted
            ' argument, in first-seen order. It has one column per visible series, holding only
            ' the first value of that series' first matching point, or an empty cell.
            For Each t As Object In Titles
                Try
                    doc.AddText(CStr(t.Text))
                Catch
                End Try
            Next
            Dim shown = Series.Where(Function(s) s.Visible).ToList()
            If shown.Count = 0 Then Return
            Dim src As Object = DataSource
            If Not String.IsNullOrEmpty(DataMember) Then src = PlainDocument.ToDataView(DataSource, DataMember)
            Dim pts = shown.Select(Function(s) s.GetPoints(src)).ToList()
            Dim args As New List(Of String)
            For Each l In pts
                For Each p In l
                    Dim a As String = PlainDocument.Format(p.Argument)
                    If Not args.Contains(a) Then args.Add(a)
                Next
            Next
            Dim headers As New List(Of String) From {"Argumento"}
            headers.AddRange(shown.Select(Function(s) If(String.IsNullOrEmpty(s.LegendText), s.Name, s.LegendText)))
            Dim t1 As PlainBlock = doc.AddTable(headers)
            For Each a In args
                Dim cells As New List(Of Object) From {a}
                For Each l In pts
                    Dim p = l.FirstOrDefault(Function(x) PlainDocument.Format(x.Argument) = a)
                    cells.Add(If(p IsNot Nothing AndAlso p.Values.Length > 0, CObj(p.Values(0)), Nothing))
                Next
                t1.Rows.Add(cells.ToArray())
            Next
        End Sub
    End Class

End Namespace
