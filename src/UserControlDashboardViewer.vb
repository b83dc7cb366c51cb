' Loads a dashboard layout from a web address or a local file into the DashboardViewerP360 viewer
' and restyles the charts it shows. CargarDashboardAsync drives the whole path: it fetches the
' XML, strips saved state from it, loads it into a Dashboard, binds stored-procedure parameters
' and caller values to dashboard parameters, rebuilds the range filter periods, and then hands the
' result to the viewer. Viewer events then supply the SQL Server connection, select the MAT period
' at start, and attach crosshair and point-label handlers to each chart control as it updates. The
' state captured when the host form closes is kept and reapplied on the next load, but only once
' the viewer has raised Initialized.
Imports System.IO
Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions
Imports DevExpress.DashboardCommon
Imports DevExpress.DashboardWin
Imports DevExpress.DataAccess.ConnectionParameters
Imports DevExpress.DataAccess.Sql
Imports DevExpress.Utils
Imports DevExpress.XtraCharts

Public Class UserControlDashboardViewer

    ''' <summary>
    ''' Pairs a series field name with a color, with both values set through the constructor.
    ''' </summary>
    Private Class CamposyColoresSeriesDashboardLinealDashboardP360

        Public Property NombreCampoSerie As String
        Public Property ColorCampoSerie As Color

        Public Sub New(ByVal nombreCampo As String, ByVal color As Color)
            NombreCampoSerie = nombreCampo
            ColorCampoSerie = color
        End Sub

    End Class

    ''' <summary>
    ''' Caller-supplied parameter values for the next load only, because CargarDashboardAsync sets
    ''' this back to Nothing after applying them.
    ''' </summary>
    Private _parametrosDashboard As Dictionary(Of String, Object) = Nothing
    Private Const RF_NAME As String = "rangeFilterDashboardItem_FiltroFechas"
    Private Const MAT_NAME As String = "Moving Annual Total (MAT)"
    ''' <summary>
    ''' Removes any SelectedDateTimePeriodIndex="..." attribute, so a period index saved in the file
    ''' cannot override the period list and default that CorregirPeriodosRangeFilter rebuilds.
    ''' </summary>
    Private Const PATTERN_SELECTED_PERIOD As String = "SelectedDateTimePeriodIndex=""[^""]*"""
    ''' <summary>
    ''' Lazy [\s\S]*? matches across line breaks but stops at the first closing tag, so each saved
    ''' state block is removed on its own rather than everything between the first and last tags.
    ''' </summary>
    Private Const PATTERN_DASHBOARD_STATE As String = "<DashboardState>[\s\S]*?</DashboardState>"
    Private Const PATTERN_RANGE_FILTER_STATE As String = "<RangeFilterState>[\s\S]*?</RangeFilterState>"
    Private Shared ReadOnly COLOR_RESALTE_EJE As Color = Color.Green
    Private Shared ReadOnly COLOR_TEXTO_EJE As Color = Color.White
    Private Shared ReadOnly COLOR_TEXTO_TOOLTIP As Color = Color.Black
    Private Shared ReadOnly COLOR_LINEA_GUIA As Color = Color.FromArgb(180, 64, 64, 64)
    Private Shared ReadOnly FUENTE_CROSSHAIR As New Font("Segoe UI", 9, FontStyle.Bold)
    Private Shared ReadOnly FUENTE_EJE_CROSSHAIR As New Font("Segoe UI", 8, FontStyle.Regular)
    Private Const LOG_PREFIX As String = "ucDashboardViewer"
    Private Shared ReadOnly _httpClient As New HttpClient()
    ''' <summary>
    ''' Tracks the charts that currently have both custom-draw handlers attached, so handlers are
    ''' not added twice and can all be removed when the host form closes.
    ''' </summary>
    Private ReadOnly _chartControlsSuscritos As New HashSet(Of ChartControl)()
    ''' <summary>
    ''' One shared instance, refilled from the connection string each time the viewer asks for a
    ''' connection.
    ''' </summary>
    Private ReadOnly _msSqlParams As New MsSqlConnectionParameters()
    Private _uriDashboard As String = ""
    ''' <summary>
    ''' Filled in AlCerrarFormHost and reapplied by CargarDashboardAsync, so a reload shows the
    ''' filters and selections from before the form closed.
    ''' </summary>
    Private _ultimoEstadoDashboard As DashboardState = Nothing
    Private _dashboardCargado As Boolean = False
    Private _viewerInicializado As Boolean = False

    Public ReadOnly Property URIDashboard As String
        Get
            Return _uriDashboard
        End Get
    End Property

    Public ReadOnly Property DashboardCargado As Boolean
        Get
            Return _dashboardCargado
        End Get
    End Property

    Public Event CargaFinalizada(ByVal sender As Object, ByVal duracionSegundos As Double)

    Private ReadOnly Property FormHost As Form
        Get
            Return Me.FindForm()
        End Get
    End Property

    Shared Sub New()
        ' Assigns the protocol set for the whole process, replacing any earlier value rather than
        ' adding to it, and runs once before the first instance is created.
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls11 Or SecurityProtocolType.Tls12
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Log(ByVal mensaje As String)
        registraLogConeccionyAccion(vg_usuario, $"{LOG_PREFIX}: {mensaje}")
    End Sub

    Private Sub MostrarError(ByVal mensaje As String)
        ' Closes the wait form before the alert opens, so the alert is not shown while the wait
        ' form is still up.
        cerrarP360WaitForm()
        despliegaAlertaP360(FormHost, My.Resources.mensaje_errorEjecucionProceso, mensaje, String.Empty, My.Resources.error_icon32)
    End Sub

    Private Sub AplicarParametrosDashboard(ByVal dashboard As Dashboard, ByVal parametros As Dictionary(Of String, Object))
        ' Nothing, an empty dictionary, or a missing dashboard leaves every parameter at its value
        ' from the XML.
        If dashboard Is Nothing OrElse parametros Is Nothing OrElse parametros.Count = 0 Then Return
        For Each kvp In parametros
            Try
                ' Keys that match no dashboard parameter are skipped silently, and an error on one
                ' key does not stop the rest.
                Dim param = dashboard.Parameters.FirstOrDefault(Function(x) x.Name = kvp.Key)
                If param IsNot Nothing Then
                    param.Value = kvp.Value
                    ' A parameter set by the caller is hidden from the viewer's parameter UI, so
                    ' the user cannot change it.
                    param.Visible = False
                End If
            Catch
            End Try
        Next
    End Sub

    Public Async Function CargarDashboardAsync(ByVal p_URIDashboard As String, ByVal parametros As Dictionary(Of String, Object)) As Task
        ' Stored here instead of being passed on, because the single-argument overload reads and
        ' then clears the field.
        _parametrosDashboard = parametros
        Await CargarDashboardAsync(p_URIDashboard)
    End Function

    Private Function LimpiarEstadosPreviosXml(ByVal xmlContent As String) As String
        xmlContent = Regex.Replace(xmlContent, PATTERN_SELECTED_PERIOD, String.Empty)
        ' IgnoreCase is used for the state blocks but not for the attribute pattern above, which
        ' must match its exact casing.
        xmlContent = Regex.Replace(xmlContent, PATTERN_DASHBOARD_STATE, String.Empty, RegexOptions.IgnoreCase)
        xmlContent = Regex.Replace(xmlContent, PATTERN_RANGE_FILTER_STATE, String.Empty, RegexOptions.IgnoreCase)
        Return xmlContent
    End Function

    ''' <summary>
    ''' Any failure here is swallowed, so the dashboard still loads with its original periods.
    ''' </summary>
    Private Sub CorregirPeriodosRangeFilter(ByRef dashboard As Dashboard)
        Try
            Dim rangeFilter = BuscarRangeFilter(dashboard)
            If rangeFilter Is Nothing Then Return
            ' Makes the date range ignore selections in other items that act as master filters.
            rangeFilter.InteractivityOptions.IgnoreMasterFilters = True
            rangeFilter.DateTimePeriods.Clear()
            ' Each limit counts whole intervals from the current date. For example, MAT starts at
            ' the current month minus 11 and ends at the current day plus 1, which covers 12
            ' calendar months including the current one.
            AgregarPeriodo(rangeFilter, "Este mes (MTD)", DateTimeInterval.Month, 0, DateTimeInterval.Day, 1)
            AgregarPeriodo(rangeFilter, "Últimos 3 Meses (R3M)", DateTimeInterval.Month, -2, DateTimeInterval.Day, 1)
            AgregarPeriodo(rangeFilter, "Últimos 6 Meses (R6M)", DateTimeInterval.Month, -5, DateTimeInterval.Day, 1)
            AgregarPeriodo(rangeFilter, "Year to Date (YTD)", DateTimeInterval.Year, 0, DateTimeInterval.Day, 1)
            AgregarPeriodo(rangeFilter, MAT_NAME, DateTimeInterval.Month, -11, DateTimeInterval.Day, 1)
            AgregarPeriodo(rangeFilter, "Año actual", DateTimeInterval.Year, 0, DateTimeInterval.Day, 1)
            AgregarPeriodo(rangeFilter, "Mes pasado (MTD-1)", DateTimeInterval.Month, -1, DateTimeInterval.Month, 0)
            ' Month -12 to Month -11 is the single calendar month one year before the current one.
            AgregarPeriodo(rangeFilter, "Mes año pasado (MLY)", DateTimeInterval.Month, -12, DateTimeInterval.Month, -11)
            ' Month -23 to Month -11 is the 12 months that end where the MAT window starts.
            AgregarPeriodo(rangeFilter, "MAT Año Anterior (MAT-1)", DateTimeInterval.Month, -23, DateTimeInterval.Month, -11)
            AgregarPeriodo(rangeFilter, "Año pasado", DateTimeInterval.Year, -1, DateTimeInterval.Year, 0)
            AgregarPeriodo(rangeFilter, "Últimos 2 años", DateTimeInterval.Year, -2, DateTimeInterval.Year, 0)
            ' Must match a name added above. MAT_NAME is also the period selected in
            ' SetInitialDashboardState.
            rangeFilter.DefaultDateTimePeriodName = MAT_NAME
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The item named RF_NAME takes priority. Otherwise the first range filter of any name is used,
    ''' and Nothing is returned when the dashboard has none.
    ''' </summary>
    Private Function BuscarRangeFilter(ByVal dashboard As Dashboard) As RangeFilterDashboardItem
        For Each item As DashboardItem In dashboard.Items
            If item.ComponentName = RF_NAME Then Return TryCast(item, RangeFilterDashboardItem)
        Next
        For Each item As DashboardItem In dashboard.Items
            If TypeOf item Is RangeFilterDashboardItem Then Return CType(item, RangeFilterDashboardItem)
        Next
        Return Nothing
    End Function

    Private Sub AgregarPeriodo(ByVal rf As RangeFilterDashboardItem, ByVal nombre As String,
                          ByVal startInterval As DateTimeInterval, ByVal startOffset As Integer,
                          ByVal endInterval As DateTimeInterval, ByVal endOffset As Integer)
        Dim periodo As New DateTimePeriod() With {.Name = nombre}
        periodo.Start = New FlowDateTimePeriodLimit(startInterval, startOffset)
        periodo.End = New FlowDateTimePeriodLimit(endInterval, endOffset)
        rf.DateTimePeriods.Add(periodo)
    End Sub

    ''' <summary>
    ''' Gates state restoration in CargarDashboardAsync, which will not call SetDashboardState
    ''' before this flag is set.
    ''' </summary>
    Private Sub DashboardViewerP360_Initialized(ByVal sender As Object, ByVal e As EventArgs) Handles DashboardViewerP360.Initialized
        _viewerInicializado = True
    End Sub

    Private Sub DashboardViewerP360_ConfigureDataConnection(ByVal sender As Object, ByVal e As DevExpress.DashboardCommon.DashboardConfigureDataConnectionEventArgs) Handles DashboardViewerP360.ConfigureDataConnection
        Try
            ' Server, database, user and password come from vg_connectionStringP360 and are always
            ' sent with SQL Server authentication, whatever the dashboard file specifies.
            Dim builder As New SqlClient.SqlConnectionStringBuilder(vg_connectionStringP360)
            With _msSqlParams
                .AuthorizationType = MsSqlAuthorizationType.SqlServer
                .DatabaseName = builder.InitialCatalog
                .UserName = builder.UserID
                .Password = builder.Password
                .ServerName = builder.DataSource
            End With
            e.ConnectionParameters = _msSqlParams
        Catch ex As Exception
            MostrarError(My.Resources.mensaje_errorConeccionBaseDatos)
        End Try
    End Sub

    Private Sub DashboardViewerP360_SetInitialDashboardState(ByVal sender As Object, ByVal e As DevExpress.DashboardWin.SetInitialDashboardStateEventArgs) Handles DashboardViewerP360.SetInitialDashboardState
        Dim state As New DashboardState()
        ' Targets only the item named RF_NAME. A range filter found by type alone in
        ' BuscarRangeFilter gets no initial period from this.
        state.Items.Add(New DashboardItemState(RF_NAME) With {.RangeFilterState = New RangeFilterState(MAT_NAME)})
        e.InitialState = state
    End Sub

    ''' <summary>
    ''' Raised each time an item's control is rebuilt, and the same ChartControl can come back.
    ''' Removing the handlers first keeps exactly one subscription per chart.
    ''' </summary>
    Private Sub DashboardViewerP360_DashboardItemControlUpdated(ByVal sender As Object, ByVal e As DashboardItemControlEventArgs) Handles DashboardViewerP360.DashboardItemControlUpdated
        If e Is Nothing OrElse e.ChartControl Is Nothing Then Return
        Dim chart = e.ChartControl
        If _chartControlsSuscritos.Contains(chart) Then
            RemoveHandler chart.CustomDrawSeriesPoint, AddressOf AlDibujarPuntoDelGrafico
            RemoveHandler chart.CustomDrawCrosshair, AddressOf AlPersonalizarCrosshairCompleto
            _chartControlsSuscritos.Remove(chart)
        End If
        AddHandler chart.CustomDrawSeriesPoint, AddressOf AlDibujarPuntoDelGrafico
        AddHandler chart.CustomDrawCrosshair, AddressOf AlPersonalizarCrosshairCompleto
        _chartControlsSuscritos.Add(chart)
        ConfigurarCrosshairConValoresYTooltip(chart)
        DesactivarTooltipsNativos(chart)
    End Sub

    Private Sub ConfigurarCrosshairConValoresYTooltip(ByVal chart As ChartControl)
        Try
            chart.CrosshairEnabled = DefaultBoolean.True
            With chart.CrosshairOptions
                .ShowArgumentLine = True
                .ShowValueLine = True
                .ArgumentLineColor = COLOR_LINEA_GUIA
                .ValueLineColor = COLOR_LINEA_GUIA
                .ArgumentLineStyle.DashStyle = DashStyle.Dash
                ' One common label lists every series at the snapped argument, and the group
                ' header shows the argument itself through the {A} pattern.
                .CrosshairLabelMode = CrosshairLabelMode.ShowCommonForAllSeries
                .SnapMode = CrosshairSnapMode.NearestArgument
                .ShowArgumentLabels = False
                .ShowValueLabels = True
                .ShowGroupHeaders = True
                .GroupHeaderPattern = "{A}"
                .HighlightPoints = True
                .ShowOnlyInFocusedPane = False
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Native tooltips are turned off for the chart and for every series, so the crosshair label is
    ''' the only hover display.
    ''' </summary>
    Private Sub DesactivarTooltipsNativos(ByVal chart As ChartControl)
        Try
            chart.ToolTipEnabled = DefaultBoolean.False
            chart.ToolTipController = Nothing
            For Each serie As Series In chart.Series
                serie.ToolTipPointPattern = ""
                serie.ToolTipSeriesPattern = ""
                serie.ToolTipEnabled = DefaultBoolean.False
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub AlDibujarPuntoDelGrafico(ByVal sender As Object, ByVal e As DevExpress.XtraCharts.CustomDrawSeriesPointEventArgs)
        Try
            ' Only the first value of a point is checked. Points with no values keep their label.
            If e.SeriesPoint.Values.Length = 0 Then Return
            Dim valor As Object = e.SeriesPoint.Values(0)
            If valor Is Nothing OrElse IsDBNull(valor) Then
                e.LabelText = String.Empty
                Return
            End If
            Dim valorNumerico As Double
            ' Blanks labels near zero. For example, 0.0004 shows no label, while 0.002 keeps its
            ' label. Text that does not parse as a number keeps its label.
            If Double.TryParse(valor.ToString(), valorNumerico) Then
                If Math.Abs(valorNumerico) < 0.001 Then e.LabelText = String.Empty
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every crosshair redraw and applies the shared fonts and colors to each group header
    ''' and element label.
    ''' </summary>
    Private Sub AlPersonalizarCrosshairCompleto(ByVal sender As Object, ByVal e As DevExpress.XtraCharts.CustomDrawCrosshairEventArgs)
        Dim font As Font = FUENTE_CROSSHAIR
        Dim axisFont As Font = FUENTE_EJE_CROSSHAIR
        For Each group As CrosshairElementGroup In e.CrosshairElementGroups
            group.HeaderElement.Font = font
            group.HeaderElement.Visible = True
            For Each element As CrosshairElement In group.CrosshairElements
                element.LabelElement.Visible = True
                element.LabelElement.TextColor = COLOR_TEXTO_TOOLTIP
                element.LabelElement.Font = font
                If element.AxisLabelElement IsNot Nothing Then
                    element.AxisLabelElement.BackColor = COLOR_RESALTE_EJE
                    element.AxisLabelElement.TextColor = COLOR_TEXTO_EJE
                    element.AxisLabelElement.Font = axisFont
                    If element.SeriesPoint IsNot Nothing AndAlso element.SeriesPoint.Values.Length > 0 Then
                        ' The value's axis label shows the first point value rounded to a whole
                        ' number with group separators, so 1234.6 becomes 1,235 under an English
                        ' culture.
                        Dim valor As Double = element.SeriesPoint.Values(0)
                        element.AxisLabelElement.Text = valor.ToString("N0")
                    End If
                End If
            Next
        Next
    End Sub

    Private Sub LimpiarSuscripcionesCharts()
        ' Each removal is guarded separately, so one failing chart does not stop the others. The
        ' set is cleared afterwards.
        For Each chart In _chartControlsSuscritos
            Try
                RemoveHandler chart.CustomDrawSeriesPoint, AddressOf AlDibujarPuntoDelGrafico
                RemoveHandler chart.CustomDrawCrosshair, AddressOf AlPersonalizarCrosshairCompleto
            Catch
            End Try
        Next
        _chartControlsSuscritos.Clear()
    End Sub

    Private Sub UserControlDashboardViewer_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' FormClosing is hooked when the control loads. Without a host form at that point, no
        ' state is saved and no handlers are released on close.
        Dim parentForm As Form = Me.FindForm()
        If parentForm IsNot Nothing Then AddHandler parentForm.FormClosing, AddressOf AlCerrarFormHost
    End Sub

    Private Sub AlCerrarFormHost(ByVal sender As Object, ByVal e As FormClosingEventArgs)
        Try
            ' Captured before the chart handlers are removed. If reading the state fails, the
            ' previously kept state stays in place.
            _ultimoEstadoDashboard = DashboardViewerP360.GetDashboardState()
        Catch
        End Try
        LimpiarSuscripcionesCharts()
        Dim parentForm = TryCast(sender, Form)
        ' Unhooks itself, so a form reused after cancel or re-show does not run this handler
        ' twice.
        If parentForm IsNot Nothing Then RemoveHandler parentForm.FormClosing, AddressOf AlCerrarFormHost
    End Sub

    Private Sub VincularParametrosSPaDashboardParameters(ByVal dashboard As Dashboard)
        If dashboard Is Nothing Then Return
        For Each ds As IDashboardDataSource In dashboard.DataSources
            Dim sqlDs = TryCast(ds, DashboardSqlDataSource)
            If sqlDs Is Nothing Then Continue For
            ' The Queries collection is enumerated through the non-generic interface and cast, and
            ' queries that are not stored procedures are skipped.
            For Each query As SqlQuery In DirectCast(sqlDs.Queries, System.Collections.IEnumerable).Cast(Of SqlQuery)()
                Dim spQuery = TryCast(query, StoredProcQuery)
                If spQuery Is Nothing Then Continue For
                For Each param As QueryParameter In spQuery.Parameters
                    Try
                        Dim paramName = param.Name.TrimStart("@"c)
                        Dim dashboardParam = dashboard.Parameters.FirstOrDefault(Function(p) p.Name = paramName)
                        If dashboardParam IsNot Nothing Then
                            ' A dashboard parameter with no Type makes the expression evaluate as
                            ' String.
                            Dim tipoParam = If(dashboardParam.Type, GetType(String))
                            param.Type = GetType(DevExpress.DataAccess.Expression)
                            param.Value = New DevExpress.DataAccess.Expression("?" & paramName, tipoParam)
                            Log($"SP param [{param.Name}] vinculado a Dashboard param [{paramName}]")
                        End If
                    Catch ex As Exception
                        Log($"Error vinculando param [{param.Name}]: {ex.Message}")
                    End Try
                Next
            Next
        Next
    End Sub

    Public Async Function CargarDashboardAsync(ByVal p_URIDashboard As String) As Task
        Try
            ' Wall-clock start time, used only for the duration logged and passed to
            ' CargaFinalizada.
            Dim inicio As DateTime = DateTime.Now
            _uriDashboard = p_URIDashboard
            ' Stays False if any step below throws, so DashboardCargado reports only a completed
            ' load.
            _dashboardCargado = False
            Log($"Preparación de ejecución dashboard: {_uriDashboard}")
            abrirP360WaitForm(My.Resources.mensaje_estructurandoDashboardP360)
            Dim dashboard = New Dashboard()
            Dim xmlContent As String = Await ObtenerContenidoXmlAsync(_uriDashboard)
            xmlContent = LimpiarEstadosPreviosXml(xmlContent)
            Dim byteArray() As Byte = System.Text.Encoding.UTF8.GetBytes(xmlContent)
            Using xmlStream As New MemoryStream(byteArray)
                dashboard.LoadFromXml(xmlStream)
            End Using
            ' Binding runs before caller values are applied, so the procedures read the values set
            ' on the dashboard parameters.
            VincularParametrosSPaDashboardParameters(dashboard)
            Try
                AplicarParametrosDashboard(dashboard, _parametrosDashboard)
            Catch
            End Try
            ' Cleared even when applying fails, so a later RecargarAsync loads with the file's own
            ' parameter values.
            _parametrosDashboard = Nothing
            Log("Dashboard cargado en memoria. Aplicando correcciones...")
            CorregirPeriodosRangeFilter(dashboard)
            ' The returned dashboard replaces the local one, so whatever
            ' estableceConfiguracionColoresDashboard returns is what the viewer receives.
            dashboard = estableceConfiguracionColoresDashboard(dashboard, _uriDashboard)
            DashboardViewerP360.Dashboard = dashboard
            ' Restored only after the new dashboard is assigned, and only when a form close
            ' captured a state and the viewer has initialized.
            If _ultimoEstadoDashboard IsNot Nothing AndAlso _viewerInicializado Then
                DashboardViewerP360.SetDashboardState(_ultimoEstadoDashboard)
                Log("Estado previo restaurado.")
            End If
            _dashboardCargado = True
            Dim duracion = (DateTime.Now - inicio).TotalSeconds
            Log($"Finalización exitosa. Dashboard: {_uriDashboard}. Duración: {duracion:F2}s")
            ' Raised only on success, with the duration in seconds. Failures are logged and shown
            ' through MostrarError instead.
            RaiseEvent CargaFinalizada(Me, duracion)
        Catch ex As Exception
            Log($"ERROR CRÍTICO: {ex.Message} | Ruta: {_uriDashboard}")
            MostrarError($"Error de carga: {ex.Message}")
        Finally
            ' Runs on both paths, so the wait form opened above always closes.
            cerrarP360WaitForm()
        End Try
    End Function

    Public Async Function RecargarAsync() As Task
        ' Does nothing before the first load. Otherwise it reloads the same address without caller
        ' parameters.
        If Not String.IsNullOrEmpty(_uriDashboard) Then
            Await CargarDashboardAsync(_uriDashboard)
        End If
    End Function

    Private Async Function ObtenerContenidoXmlAsync(ByVal ruta As String) As Task(Of String)
        ' The case-insensitive "http" prefix also covers https. Any other path is treated as a
        ' local file.
        If ruta.StartsWith("http", StringComparison.OrdinalIgnoreCase) Then
            Log($"Descarga web iniciada: {ruta}")
            Dim xmlWeb As String = Await _httpClient.GetStringAsync(ruta)
            Log($"Descarga exitosa. Tamaño: {xmlWeb.Length} chars")
            Return xmlWeb
        Else
            Log($"Lectura local: {ruta}")
            ' Throws for a missing file, and CargarDashboardAsync catches that and reports it as a
            ' load error.
            If Not File.Exists(ruta) Then Throw New FileNotFoundException($"El archivo no existe: {ruta}")
            ' The file is read on a thread-pool thread as UTF-8, which keeps the disk read off the
            ' calling thread.
            Dim xmlLocal As String = Await Task.Run(Function() File.ReadAllText(ruta, System.Text.Encoding.UTF8))
            Return xmlLocal
        End If
    End Function

End Class
