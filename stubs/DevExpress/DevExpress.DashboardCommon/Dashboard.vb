' Plain stand-in for DevExpress (DashboardCommon): not the vendor's product.
' A dashboard read from the XML the program hands it: title, parameters, SQL data sources with
' their stored-procedure queries, and its items (by element name and ComponentName).
Imports System.Drawing
Imports System.IO
Imports System.Xml.Linq
Imports DevExpress.DataAccess.Sql

Namespace DevExpress.DashboardCommon

    Public Enum DateTimeInterval
        Year
        Quarter
        Month
        Week
        Day
        Hour
        Minute
        Second
    End Enum

    Public Enum ColoringMode
        [Default]
        None
        Hue
    End Enum

    Public Class DashboardTitle
        Public Property Text As String
        Public Property Visible As Boolean = True
        Public Property ImageData As Byte()
        Public Property ImageUrl As String
    End Class

    Public Class DashboardParameter
        Public Sub New()
        End Sub
        Public Sub New(name As String, type As Type, value As Object)
            Me.Name = name
            Me.Type = type
            Me.Value = value
        End Sub
        Public Property Name As String
        Public Property Description As String
        Public Property Type As Type
        Public Property Value As Object
        Public Property Visible As Boolean = True
        Public Property AllowMultiselect As Boolean
    End Class

    Public Interface IDashboardDataSource
        Property ComponentName As String
        Property Name As String
    End Interface

    ''' <summary>An SQL data source of a dashboard: its queries run through SqlClient.</summary>
    Public Class DashboardSqlDataSource
        Inherits SqlDataSource
        Implements IDashboardDataSource
        Public Sub New()
        End Sub
        Public Sub New(name As String)
            Me.Name = name
        End Sub
        Public Property ComponentName1 As String Implements IDashboardDataSource.ComponentName
            Get
                Return ComponentName
            End Get
            Set(value As String)
                ComponentName = value
            End Set
        End Property
        Public Property Name1 As String Implements IDashboardDataSource.Name
            Get
                Return Name
            End Get
            Set(value As String)
                Name = value
            End Set
        End Property
    End Class

    Public Class DataSourceCollection
        Inherits List(Of IDashboardDataSource)
        Default Public Overloads ReadOnly Property Item(name As String) As IDashboardDataSource
            Get
                Return Me.FirstOrDefault(Function(d) d.ComponentName = name OrElse d.Name = name)
            End Get
        End Property
    End Class

    Public Class DataItem
        Public Sub New()
        End Sub
        Public Sub New(dataMember As String)
            Me.DataMember = dataMember
        End Sub
        Public Property DataMember As String
        Public Property Name As String
        Public Property UniqueName As String
    End Class

    Public Class Dimension
        Inherits DataItem
        Public Sub New()
        End Sub
        Public Sub New(dataMember As String)
            MyBase.New(dataMember)
        End Sub
        Public Property ColoringMode As ColoringMode
        Public Property DateTimeGroupInterval As Object
    End Class

    Public Class Measure
        Inherits DataItem
        Public Sub New()
        End Sub
        Public Sub New(dataMember As String)
            MyBase.New(dataMember)
        End Sub
        Public Property SummaryType As Object
    End Class

    Public Class InteractivityOptions
        Public Property IgnoreMasterFilters As Boolean
        Public Property IsDrillDownEnabled As Boolean
        Public Property MasterFilterMode As Object
    End Class

    ''' <summary>An item of a dashboard as read from its XML element.</summary>
    Public Class DashboardItem
        Public Property ComponentName As String
        Public Property Name As String
        Public Property DataSource As IDashboardDataSource
        Public Property DataMember As String
        Public ReadOnly Property InteractivityOptions As New InteractivityOptions()
        Friend Property Kind As String
        Friend ReadOnly Property DataMembers As New List(Of String)
    End Class

    Public Class ChartDashboardItem
        Inherits DashboardItem
        Public ReadOnly Property Arguments As New List(Of Dimension)
        Public ReadOnly Property SeriesDimensions As New List(Of Dimension)
        Public ReadOnly Property Values As New List(Of Measure)
        Public ReadOnly Property Panes As New List(Of Object)
    End Class

    Public Class FlowDateTimePeriodLimit
        Public Sub New()
        End Sub
        Public Sub New(interval As DateTimeInterval, offset As Integer)
            Me.Interval = interval
            Me.Offset = offset
        End Sub
        Public Property Interval As DateTimeInterval
        Public Property Offset As Integer
        ''' <summary>Start of the interval containing today, moved by Offset intervals.</summary>
        Public Function GetDate(today As Date) As Date
            Select Case Interval
                Case DateTimeInterval.Year : Return New Date(today.Year, 1, 1).AddYears(Offset)
                Case DateTimeInterval.Quarter : Return New Date(today.Year, ((today.Month - 1) \ 3) * 3 + 1, 1).AddMonths(3 * Offset)
                Case DateTimeInterval.Month : Return New Date(today.Year, today.Month, 1).AddMonths(Offset)
                Case DateTimeInterval.Week : Return today.Date.AddDays(-CInt(today.DayOfWeek)).AddDays(7 * Offset)
                Case Else : Return today.Date.AddDays(Offset)
            End Select
        End Function
    End Class

    Public Class DateTimePeriod
        Public Property Name As String
        Public Property Start As FlowDateTimePeriodLimit
        Public Property [End] As FlowDateTimePeriodLimit
    End Class

    Public Class RangeFilterDashboardItem
        Inherits DashboardItem
        Public ReadOnly Property DateTimePeriods As New List(Of DateTimePeriod)
        Public Property DefaultDateTimePeriodName As String
        Public ReadOnly Property Arguments As New List(Of Dimension)
    End Class

    Public Class DashboardItemCollection
        Inherits List(Of DashboardItem)
        Default Public Overloads ReadOnly Property Item(componentName As String) As DashboardItem
            Get
                Return Me.FirstOrDefault(Function(i) i.ComponentName = componentName)
            End Get
        End Property
    End Class

    Public Class DimensionDefinition
        Public Sub New(dataMember As String)
            Me.DataMember = dataMember
        End Sub
        Public Property DataMember As String
    End Class

    Public Class MeasureDefinition
        Public Sub New(dataMember As String)
            Me.DataMember = dataMember
        End Sub
        Public Property DataMember As String
    End Class

    Public Class ColorSchemeDimensionKey
        Public Sub New(definition As DimensionDefinition, value As Object)
            Me.DimensionDefinition = definition
            Me.Value = value
        End Sub
        Public Property DimensionDefinition As DimensionDefinition
        Public Property Value As Object
    End Class

    Public Class ColorSchemeMeasureKey
        Public Sub New(ParamArray definitions As MeasureDefinition())
            Me.MeasureDefinitions.AddRange(definitions)
        End Sub
        Public ReadOnly Property MeasureDefinitions As New List(Of MeasureDefinition)
    End Class

    Public Class ColorDefinition
        Public Sub New(color As Color)
            Me.Color = color
        End Sub
        Public Property Color As Color
    End Class

    Public Class ColorSchemeEntry
        Public ReadOnly Property DimensionKeys As New List(Of ColorSchemeDimensionKey)
        Public Property MeasureKey As ColorSchemeMeasureKey
        Public Property ColorDefinition As ColorDefinition
        Public Property DataSource As IDashboardDataSource
        Public Property DataMember As String
    End Class

    Public Class RangeFilterState
        Public Sub New()
        End Sub
        Public Sub New(periodName As String)
            Me.PeriodName = periodName
        End Sub
        Public Property PeriodName As String
        Public Property Selection As Object
    End Class

    Public Class DashboardItemState
        Public Sub New()
        End Sub
        Public Sub New(name As String)
            Me.Name = name
        End Sub
        Public Property Name As String
        Public Property RangeFilterState As RangeFilterState
        Public Property MasterFilterValues As New List(Of Object())
    End Class

    Public Class DashboardState
        Public ReadOnly Property Items As New List(Of DashboardItemState)
        Public ReadOnly Property Parameters As New List(Of DashboardParameter)
    End Class

    Public Class DashboardConfigureDataConnectionEventArgs
        Inherits EventArgs
        Public Sub New(dataSourceName As String, connectionName As String, parameters As DevExpress.DataAccess.ConnectionParameters.DataConnectionParametersBase)
            Me.DataSourceName = dataSourceName
            Me.ConnectionName = connectionName
            Me.ConnectionParameters = parameters
        End Sub
        Public ReadOnly Property DataSourceName As String
        Public ReadOnly Property ConnectionName As String
        Public Property ConnectionParameters As DevExpress.DataAccess.ConnectionParameters.DataConnectionParametersBase
    End Class

    Public Delegate Sub DashboardConfigureDataConnectionEventHandler(sender As Object, e As DashboardConfigureDataConnectionEventArgs)

    ''' <summary>A dashboard: what its XML says, kept plainly.</summary>
    Public Class Dashboard
        Implements IDisposable

        Public Property Title As New DashboardTitle()
        Public ReadOnly Property Parameters As New List(Of DashboardParameter)
        Public ReadOnly Property DataSources As New DataSourceCollection()
        Public ReadOnly Property Items As New DashboardItemCollection()
        Public ReadOnly Property ColorScheme As New List(Of ColorSchemeEntry)
        Friend Property Xml As XDocument

        Public Sub LoadFromXml(fileName As String)
            Using s As New FileStream(fileName, FileMode.Open, FileAccess.Read)
                LoadFromXml(s)
            End Using
        End Sub

        Public Sub LoadFromXml(stream As Stream)
            Load(XDocument.Load(stream))
        End Sub

        Public Sub LoadFromXDocument(doc As XDocument)
            Load(doc)
        End Sub

        Private Shared Function Attr(e As XElement, name As String) As String
            Dim a = e.Attribute(name)
            Return If(a Is Nothing, Nothing, a.Value)
        End Function

        Private Sub Load(doc As XDocument)
            Xml = doc
            Parameters.Clear() : DataSources.Clear() : Items.Clear()
            Dim root = doc.Root
            Dim t = root.Element("Title")
            If t IsNot Nothing Then Title.Text = Attr(t, "Text")
            Dim ps = root.Element("Parameters")
            If ps IsNot Nothing Then
                For Each p In ps.Elements("Parameter")
                    Dim typeName = Attr(p, "Type")
                    Dim tp As Type = If(String.IsNullOrEmpty(typeName), GetType(String), If(Type.GetType(typeName.Split(","c)(0)), GetType(String)))
                    Dim value As Object = Attr(p, "Value")
                    Try
                        If value IsNot Nothing AndAlso tp IsNot GetType(String) Then value = Convert.ChangeType(value, tp, Globalization.CultureInfo.InvariantCulture)
                    Catch
                    End Try
                    Parameters.Add(New DashboardParameter(Attr(p, "Name"), tp, value) With {.Visible = Attr(p, "Visible") <> "false"})
                Next
            End If
            Dim dss = root.Element("DataSources")
            If dss IsNot Nothing Then
                ' Any data source element other than SqlDataSource is skipped, so a dashboard
                ' with, say, an Excel or object data source loads without it in this stub;
                ' DevExpress reads those kinds too.
                For Each d In dss.Elements()
                    If d.Name.LocalName <> "SqlDataSource" Then Continue For
                    Dim sds As New DashboardSqlDataSource(Attr(d, "Name")) With {.ComponentName = Attr(d, "ComponentName")}
                    Dim conn = d.Element("Connection")
                    If conn IsNot Nothing Then sds.ConnectionName = Attr(conn, "Name")
                    For Each q In d.Elements("Query")
                        Dim query As SqlQuery
                        If Attr(q, "Type") = "StoredProcQuery" Then
                            Dim sp As New StoredProcQuery(Attr(q, "Name"), If(q.Element("ProcName")?.Value, ""))
                            For Each qp In q.Elements("Parameter")
                                ' Every stored-procedure parameter is built as a String with the
                                ' element's text as its value, whatever type the XML declares;
                                ' DevExpress keeps the declared type.
                                sp.Parameters.Add(New QueryParameter(Attr(qp, "Name"), GetType(String), qp.Value))
                            Next
                            query = sp
                        Else
                            query = New CustomSqlQuery(Attr(q, "Name"), If(q.Element("Sql")?.Value, ""))
                        End If
                        sds.Queries.Add(query)
                    Next
                    DataSources.Add(sds)
                Next
            End If
            Dim its = root.Element("Items")
            If its IsNot Nothing Then
                For Each i In its.Elements()
                    Dim item As DashboardItem
                    ' Only range filters and charts get their own item classes in this stub; any
                    ' other element, such as a grid, pie or card, becomes a plain DashboardItem,
                    ' where DevExpress builds the matching item class.
                    Select Case i.Name.LocalName
                        Case "RangeFilter" : item = New RangeFilterDashboardItem()
                        Case "Chart" : item = New ChartDashboardItem()
                        Case Else : item = New DashboardItem()
                    End Select
                    item.Kind = i.Name.LocalName
                    item.ComponentName = Attr(i, "ComponentName")
                    item.Name = Attr(i, "Name")
                    item.DataMember = Attr(i, "DataMember")
                    Dim dsName = Attr(i, "DataSource")
                    If dsName IsNot Nothing Then item.DataSource = DataSources(dsName)
                    ' Any descendant carrying a DataMember attribute is collected, at whatever
                    ' depth, so the same member can appear more than once in DataMembers.
                    For Each di In i.Descendants().Where(Function(x) x.Attribute("DataMember") IsNot Nothing)
                        item.DataMembers.Add(Attr(di, "DataMember"))
                        Dim chart = TryCast(item, ChartDashboardItem)
                        ' Every Dimension element under a chart becomes an argument, and
                        ' SeriesDimensions and Panes stay empty in this stub, unlike DevExpress,
                        ' which fills series dimensions and panes from the dashboard XML.
                        If chart IsNot Nothing AndAlso di.Name.LocalName = "Dimension" Then chart.Arguments.Add(New Dimension(Attr(di, "DataMember")))
                        If chart IsNot Nothing AndAlso di.Name.LocalName = "Measure" Then chart.Values.Add(New Measure(Attr(di, "DataMember")))
                    Next
                    Items.Add(item)
                Next
            End If
        End Sub

        ''' <summary>
        ''' Writes back the XML exactly as it was loaded, so changes made to Title, Parameters,
        ''' Items or ColorScheme are not saved, and nothing is written at all if nothing was loaded;
        ''' DevExpress serializes the dashboard's current state.
        ''' </summary>
        Public Sub SaveToXml(fileName As String)
            If Xml IsNot Nothing Then Xml.Save(fileName)
        End Sub

        Public Sub SaveToXml(stream As Stream)
            If Xml IsNot Nothing Then Xml.Save(stream)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
