Imports System.Configuration
Imports System.IO
Imports System.Net

Partial Module Module_VariablesGlobalesP360

    ' Carga en curso o terminada y la cadena de conexión (ambiente) con la que se lanzó.
    Private tareaConfiguracionVariablesGlobalesP360 As Task
    ''' <summary>
    ''' Compared with vg_connectionStringP360 on every call: a change of environment discards the
    ''' remembered task and starts a fresh load, even if the previous one succeeded.
    ''' </summary>
    Private conexionConfiguracionVariablesGlobalesP360 As String

    ''' <summary>
    ''' Carga las variables globales de la implementación: plantilla y colores desde App.config y los
    ''' parámetros del laboratorio desde T_PARAMETROS del ambiente conectado (vg_connectionStringP360).
    ''' Arranque y login comparten la misma carga; se repite si falló o si cambió el ambiente.
    ''' </summary>
    Public Function configuraVariablesGlobalesP360Async() As Task
        ' A new load starts only when none exists, the last one faulted, or the connection string
        ' changed since it was launched; otherwise every caller gets the same task, so startup and
        ' login await one load instead of running two.
        If tareaConfiguracionVariablesGlobalesP360 Is Nothing OrElse tareaConfiguracionVariablesGlobalesP360.IsFaulted OrElse
           conexionConfiguracionVariablesGlobalesP360 <> vg_connectionStringP360 Then
            Dim tareaAnterior As Task = tareaConfiguracionVariablesGlobalesP360
            ' Recorded before the load starts, so a call arriving while it runs sees the same
            ' environment and reuses the pending task instead of queueing another.
            conexionConfiguracionVariablesGlobalesP360 = vg_connectionStringP360
            ' Cleared before the new load so code checking the flag treats the globals as stale
            ' until the replacement load reaches its last line.
            vg_variablesGlobalesConfiguradasP360 = False
            If tareaAnterior Is Nothing OrElse tareaAnterior.IsCompleted Then
                ' With no prior task, or one already finished (including a faulted one), the load
                ' starts at once on the calling thread up to its first Await.
                tareaConfiguracionVariablesGlobalesP360 = cargaVariablesGlobalesP360Async()
            Else
                ' A load still in flight for the old environment is not interrupted; the new load
                ' is chained after it, so two loads never write the globals at the same time.
                ' ContinueWith runs whatever the earlier outcome, and Unwrap turns the resulting
                ' Task(Of Task) into a task that completes when the inner load does.
                tareaConfiguracionVariablesGlobalesP360 = tareaAnterior.ContinueWith(Function(t) cargaVariablesGlobalesP360Async()).Unwrap()
            End If
        End If
        Return tareaConfiguracionVariablesGlobalesP360
    End Function

    ''' <summary>
    ''' Any exception not caught here (a failed T_PARAMETROS read, or CBool/CInt/MonthName on a bad
    ''' value) faults the returned task and leaves the flag False, which makes the next
    ''' configuraVariablesGlobalesP360Async call retry.
    ''' </summary>
    Private Async Function cargaVariablesGlobalesP360Async() As Task
        'aspecto de la aplicación (App.config)
        vg_plantillaLookAndFeelVigenteP360 = leeAppSettingP360("PlantillaLookandFeelP360", vg_plantillaLookAndFeelVigenteP360)
        ' Each setting passes its current global as the default, so a key absent from App.config
        ' or left blank keeps whatever value the variable already had.
        vg_colorTextoBotonSinFocoP360 = leeAppSettingP360("ColorTextoBotonSinFocoP360", vg_colorTextoBotonSinFocoP360)
        vg_colorTextoBotonCallToActionP360 = leeAppSettingP360("ColorTextoBotonCallToActionP360", vg_colorTextoBotonCallToActionP360)
        vg_colorFondoOpcionSugeridaaSeleccionarCallToActionP360 = leeAppSettingP360("ColorFondoOpcionSugeridaaSeleccionarCallToActionP360", vg_colorFondoOpcionSugeridaaSeleccionarCallToActionP360)
        vg_colorFondoBotonSinFocoP360 = leeAppSettingP360("ColorFondoBotonSinFocoP360", vg_colorFondoBotonSinFocoP360)
        vg_colorFondoBotonCallToActionP360 = leeAppSettingP360("ColorFondoBotonCallToActionP360", vg_colorFondoBotonCallToActionP360)
        vg_color_ChartSELLIN_SeriePlan_DashboardsandReportsP360 = leeAppSettingP360("Color_ChartSELLIN_SeriePlan_DashboardsandReportsP360", vg_color_ChartSELLIN_SeriePlan_DashboardsandReportsP360)
        vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360 = leeAppSettingP360("Color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360", vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)
        vg_color_ChartSELLIN_SerieVentaAnterior_DashboardsandReportsP360 = leeAppSettingP360("Color_ChartSELLIN_SerieVentaAnterior_DashboardsandReportsP360", vg_color_ChartSELLIN_SerieVentaAnterior_DashboardsandReportsP360)
        vg_color_ChartSELLINandSELLOUT_SerieCumplimiento_DashboardsandReportsP360 = leeAppSettingP360("Color_ChartSELLINandSELLOUT_SerieCumplimiento_DashboardsandReportsP360", vg_color_ChartSELLINandSELLOUT_SerieCumplimiento_DashboardsandReportsP360)
        vg_color_ChartSELLOUT_SeriePlan_DashboardsandReportsP360 = leeAppSettingP360("Color_ChartSELLOUT_SeriePlan_DashboardsandReportsP360", vg_color_ChartSELLOUT_SeriePlan_DashboardsandReportsP360)
        vg_color_ChartSELLOUT_SerieVentaActual_DashboardsandReportsP360 = leeAppSettingP360("Color_ChartSELLOUT_SerieVentaActual_DashboardsandReportsP360", vg_color_ChartSELLOUT_SerieVentaActual_DashboardsandReportsP360)
        vg_color_ChartSELLOUT_SerieVentaAnterior_DashboardsandReportsP360 = leeAppSettingP360("Color_ChartSELLOUT_SerieVentaAnterior_DashboardsandReportsP360", vg_color_ChartSELLOUT_SerieVentaAnterior_DashboardsandReportsP360)
        vg_color_ChartAUDITS_SerieDataMercado_DashboardsandReportsP360 = leeAppSettingP360("Color_ChartAUDITS_SerieDataMercado_DashboardsandReportsP360", vg_color_ChartAUDITS_SerieDataMercado_DashboardsandReportsP360)
        vg_color_ChartAUDITS_SerieDataLaboratorio_DashboardsandReportsP360 = leeAppSettingP360("Color_ChartAUDITS_SerieDataLaboratorio_DashboardsandReportsP360", vg_color_ChartAUDITS_SerieDataLaboratorio_DashboardsandReportsP360)

        'parámetros de la implementación (T_PARAMETROS); un error SQL llega como BusinessP360Exception
        Dim p As Dictionary(Of String, String) = Await Task.Run(Function() leeParametrosImplementacionP360()).ConfigureAwait(False)
        ' Every parameter falls back to the current global when the row is absent or blank;
        ' boolean defaults go through ToString, giving "True" or "False" back to CBool.
        vg_laboratorio_implementacion = valorParametroP360(p, "LABORATORIO_IMPLEMENTACION", vg_laboratorio_implementacion)
        ' CBool on a text that is not a Boolean or number throws InvalidCastException, which fails
        ' the whole load rather than keeping the old value.
        vg_aplica_funcionalidad_msu = CBool(valorParametroP360(p, "APLICA_FUNCIONALIDAD_MSU", vg_aplica_funcionalidad_msu.ToString()))
        vg_aplica_modulo_vta = CBool(valorParametroP360(p, "APLICA_MODULO_VTA", vg_aplica_modulo_vta.ToString()))
        vg_aplica_modulo_rot = CBool(valorParametroP360(p, "APLICA_MODULO_ROT", vg_aplica_modulo_rot.ToString()))
        vg_aplica_modulo_mdo = CBool(valorParametroP360(p, "APLICA_MODULO_MDO", vg_aplica_modulo_mdo.ToString()))
        vg_aplica_modulo_rx = CBool(valorParametroP360(p, "APLICA_MODULO_RX", vg_aplica_modulo_rx.ToString()))
        vg_laboratorio_carga_externa_venta_mensual_diaria = CBool(valorParametroP360(p, "LABORATORIO_CARGA_EXTERNA_VENTA_MENSUAL_DIARIA", vg_laboratorio_carga_externa_venta_mensual_diaria.ToString()))
        ' CInt likewise throws on non-numeric text, aborting the load.
        vg_dia_maximo_cambio = CInt(valorParametroP360(p, "DIA_MAXIMO_CAMBIO", vg_dia_maximo_cambio.ToString()))
        ' Converts a month number to its uppercased name in the current culture, for example "4"
        ' becomes "APRIL" under an English culture. The default is the literal "1", not the
        ' previous value, so a missing parameter resets this to the first month; a number outside
        ' 1 to 13 makes MonthName throw.
        vg_periodo_fiscal_inicio = MonthName(CInt(valorParametroP360(p, "PERIODO_FISCAL_INICIO", "1"))).ToUpper()
        vg_mail_administrador_laboratorio = valorParametroP360(p, "MAIL_ADMINISTRADOR_LABORATORIO", vg_mail_administrador_laboratorio)
        vg_url_ws_coneccion_p360desktop_p360mobile_backend = valorParametroP360(p, "URL_WS_P360MOBILE_BACKEND", vg_url_ws_coneccion_p360desktop_p360mobile_backend)
        vg_url_ws_coneccion_p360desktop_p360mobile_security = valorParametroP360(p, "URL_WS_P360MOBILE_SECURITY", vg_url_ws_coneccion_p360desktop_p360mobile_security)
        vg_permite_coneccion_p360desktop_p360mobile = CBool(valorParametroP360(p, "PERMITE_CONECCION_P360MOBILE", vg_permite_coneccion_p360desktop_p360mobile.ToString()))
        vg_aplica_envio_notificaciones_p360desktop_p360mobile = CBool(valorParametroP360(p, "APLICA_ENVIO_NOTIFICACIONES_P360MOBILE", vg_aplica_envio_notificaciones_p360desktop_p360mobile.ToString()))
        vg_URL_logo_empresarial_laboratorio_implementacion = valorParametroP360(p, "URL_LOGO_EMPRESARIAL_LABORATORIO", vg_URL_logo_empresarial_laboratorio_implementacion)
        vg_URL_logo_empresarial_galteria = valorParametroP360(p, "URL_LOGO_EMPRESARIAL_PROVEEDOR", vg_URL_logo_empresarial_galteria)

        'versiones vigentes de la configuración de la fuerza de ventas (mes-año), como las fija el perfil 360 del colaborador
        vg_segmentos_competitivos_version_vigente_por_colaborador = versionVigenteP360(p, "SEGMENTOS_X_COLABORADOR", vg_segmentos_competitivos_version_vigente_por_colaborador)
        ' Example: MES_POBLACIONES_X_COLABORADOR_VIGENTE = " 3 " and
        ' ANIO_POBLACIONES_X_COLABORADOR_VIGENTE = "2024" trim to "3" and "2024", giving "3-2024";
        ' if either row is missing the previous version string stays.
        vg_regiones_visita_version_vigente_por_colaborador = versionVigenteP360(p, "POBLACIONES_X_COLABORADOR", vg_regiones_visita_version_vigente_por_colaborador)
        vg_bricks_version_vigente_por_colaborador = versionVigenteP360(p, "BRICKS_X_COLABORADOR", vg_bricks_version_vigente_por_colaborador)
        vg_pesos_porcentuales_segmentos_version_vigente_por_poblacion_por_colaborador = versionVigenteP360(p, "PESOS_REDISTRIBUCION_PLAN", vg_pesos_porcentuales_segmentos_version_vigente_por_poblacion_por_colaborador)
        vg_pesos_rubros_comisiones_version_vigente_por_segmento_por_colaborador = versionVigenteP360(p, "PESOS_TABLA_COMISIONES", vg_pesos_rubros_comisiones_version_vigente_por_segmento_por_colaborador)

        'fichero médico vigente (0 mientras no haya uno marcado como vigente)
        Try
            ' Runs on the thread pool; any exception, not only "no current file", yields 0, so
            ' this lookup never fails the overall load.
            vg_codigo_fichero_medico_version_vigente = Await Task.Run(Function() DB_ObtenerCodigoFicheroVigente()).ConfigureAwait(False)
        Catch ex As Exception
            vg_codigo_fichero_medico_version_vigente = 0
        End Try

        'logos de los reportes; sin imagen quedan en Nothing
        vg_imagen_mediana_logo_empresarial_laboratorio_implementacion = Await descargaImagenP360Async(vg_URL_logo_empresarial_laboratorio_implementacion).ConfigureAwait(False)
        ' Downloads run one after the other; each failure only sets its own image to Nothing and
        ' does not stop the load.
        vg_imagen_mediana_logo_Galteria = Await descargaImagenP360Async(vg_URL_logo_empresarial_galteria).ConfigureAwait(False)

        ' Reached only when every step above completed, so True means the whole set of globals
        ' belongs to the current environment.
        vg_variablesGlobalesConfiguradasP360 = True
    End Function

    Private Function leeAppSettingP360(clave As String, valorPorDefecto As String) As String
        ' Settings(key) returns Nothing for an absent key, handled together with a whitespace-only
        ' value on the next line.
        Dim elemento As KeyValueConfigurationElement = config.AppSettings.Settings(clave)
        If elemento Is Nothing OrElse String.IsNullOrWhiteSpace(elemento.Value) Then Return valorPorDefecto
        Return elemento.Value
    End Function

    Private Function valorParametroP360(p As Dictionary(Of String, String), parametro As String, valorPorDefecto As String) As String
        Dim valor As String = Nothing
        ' Whitespace-only values count as missing; a present value is returned trimmed. A name
        ' absent from the dictionary also falls back, so p may hold only some of the requested
        ' parameters.
        If p.TryGetValue(parametro, valor) AndAlso Not String.IsNullOrWhiteSpace(valor) Then Return valor.Trim()
        Return valorPorDefecto
    End Function

    ''' <summary>Versión vigente "mes-año" de los parámetros MES_/ANIO_&lt;entidad&gt;_VIGENTE; sin alguno de ellos queda la anterior.</summary>
    Private Function versionVigenteP360(p As Dictionary(Of String, String), entidad As String, valorPorDefecto As String) As String
        ' String.Empty is passed as the default so an absent month or year can be detected below
        ' instead of being replaced by a real value.
        Dim mes As String = valorParametroP360(p, "MES_" & entidad & "_VIGENTE", String.Empty)
        Dim anio As String = valorParametroP360(p, "ANIO_" & entidad & "_VIGENTE", String.Empty)
        ' Both halves are required; a month without a year (or the reverse) keeps the old version
        ' rather than producing a partial string like "3-".
        If mes = String.Empty OrElse anio = String.Empty Then Return valorPorDefecto
        Return mes & "-" & anio
    End Function

    Private Function leeParametrosImplementacionP360() As Dictionary(Of String, String)
        ' The names requested here must match the keys read through valorParametroP360 and
        ' versionVigenteP360; a name left out of this array is never fetched and always takes its
        ' default.
        Return getParametrosSistemaDB({"LABORATORIO_IMPLEMENTACION", "APLICA_FUNCIONALIDAD_MSU", "APLICA_MODULO_VTA", "APLICA_MODULO_ROT",
                                       "APLICA_MODULO_MDO", "APLICA_MODULO_RX", "LABORATORIO_CARGA_EXTERNA_VENTA_MENSUAL_DIARIA",
                                       "DIA_MAXIMO_CAMBIO", "PERIODO_FISCAL_INICIO", "MAIL_ADMINISTRADOR_LABORATORIO",
                                       "URL_WS_P360MOBILE_BACKEND", "URL_WS_P360MOBILE_SECURITY", "PERMITE_CONECCION_P360MOBILE",
                                       "APLICA_ENVIO_NOTIFICACIONES_P360MOBILE", "URL_LOGO_EMPRESARIAL_LABORATORIO", "URL_LOGO_EMPRESARIAL_PROVEEDOR",
                                       "MES_SEGMENTOS_X_COLABORADOR_VIGENTE", "ANIO_SEGMENTOS_X_COLABORADOR_VIGENTE",
                                       "MES_POBLACIONES_X_COLABORADOR_VIGENTE", "ANIO_POBLACIONES_X_COLABORADOR_VIGENTE",
                                       "MES_BRICKS_X_COLABORADOR_VIGENTE", "ANIO_BRICKS_X_COLABORADOR_VIGENTE",
                                       "MES_PESOS_REDISTRIBUCION_PLAN_VIGENTE", "ANIO_PESOS_REDISTRIBUCION_PLAN_VIGENTE",
                                       "MES_PESOS_TABLA_COMISIONES_VIGENTE", "ANIO_PESOS_TABLA_COMISIONES_VIGENTE"})
    End Function

    Private Async Function descargaImagenP360Async(url As String) As Task(Of Image)
        ' An empty or blank URL skips the network entirely and means "no logo".
        If String.IsNullOrWhiteSpace(url) Then Return Nothing
        Try
            Using cliente As New WebClient()
                ' New Uri throws for a malformed address, and the download throws on network or
                ' HTTP errors; both end in the Catch below.
                Dim datos As Byte() = Await cliente.DownloadDataTaskAsync(New Uri(url)).ConfigureAwait(False)
                Using ms As New MemoryStream(datos)
                    ' Image.FromStream needs its stream open for the image's lifetime; copying
                    ' into a new Bitmap gives an image independent of the MemoryStream disposed
                    ' right after.
                    Return New Bitmap(Image.FromStream(ms))
                End Using
            End Using
        Catch ex As Exception
            ' Any failure, whether a bad URI, the network, or bytes that are not an image, is
            ' swallowed so that a missing logo only leaves the report image as Nothing.
            Return Nothing
        End Try
    End Function

End Module
