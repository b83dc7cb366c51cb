Imports DevExpress.XtraEditors
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraCharts
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraSpreadsheet.Utils
Imports DevExpress.XtraPivotGrid.Localization
Imports DevExpress.DataAccess.Excel
Imports DevExpress.DataAccess.Sql
Imports DevExpress.XtraReports.UI

Partial Public Class XtraReport_Gerencial
    Inherits DevExpress.XtraReports.UI.XtraReport

#Region "METODO LLENADO SERIES PERIODOS"

    ''' <summary>
    ''' Appends " al " plus the selected period to the captions of the cumulative plan, sales and
    ''' compliance fields in the region, line and product grids. It reads v_periodo, so it must run
    ''' after funcionCargaDatosReporte has set that value. Each call appends again through +=, so a
    ''' second call on the same instance produces a caption like "X al MAT al MAT".
    ''' </summary>
    Private Sub funcionSeteaTitulosPeriodos()
        ' Exceptions are swallowed here, so a failing caption leaves the remaining captions and
        ' the footer text unset with no error shown.
        Try
            'inicio seteo de valores periodos
            fieldVALORPLAN_regVTA.Caption += " al " + v_periodo
            fieldVALORVENTANETO_regVTA.Caption += " al " + v_periodo
            calcCump_regVTA.Caption += " al " + v_periodo
            fieldVALORPLAN_regROT.Caption += " al " + v_periodo
            fieldVALORVENTANETO_regROT.Caption += " al " + v_periodo
            calcCump_regROT.Caption += " al " + v_periodo
            fieldPLAN_linVTA.caption += " al " + v_periodo
            fieldVENTA_linVTA.caption += " al " + v_periodo
            calcCUMP_linVTA.caption += " al " + v_periodo
            fieldPLAN_linROT.caption += " al " + v_periodo
            fieldVENTA_linROT.caption += " al " + v_periodo
            calcCUMP_linROT.caption += " al " + v_periodo
            fieldPlanYtd_prodVTA.Caption += " al " + v_periodo
            fieldVentaYtd_prodVTA.Caption += " al " + v_periodo
            calcCump_prodVTA.Caption += " al " + v_periodo
            fieldPlan_prodROT.Caption += " al " + v_periodo
            fieldVenta_prodROT.Caption += " al " + v_periodo
            calcCUMP_prodROT.Caption += " al " + v_periodo
            ' The month grids are not tied to the period; they always get the fixed suffix "
            ' Acum.", whatever v_periodo holds.
            fieldPLAN_mesVTA.Caption += " Acum."
            fieldVENTA_mesVTA.Caption += " Acum."
            calcCUMP_mesVTA.Caption += " Acum."
            fieldplanytd_mesROT.Caption += " Acum."
            fieldventaytd_mesROT.Caption += " Acum."
            calcCump_mesROT.Caption += " Acum."
            'fin seteo de valores periodos
            XrRichTextTrademarkGalteria.Text = "Powered by: Pharma360° ™ Galteria ® Derechos Intelectuales"
        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "METODO CREACION DATASOURCE DEL REPORTE"

    'primero crea los datasource del reporte
    Private Sub funcionCargaDatosReporte()
        ' Loads the data the report binds to, in this order: the top-5 product list, two SELL IN
        ' fills, one SELL OUT fill, control binding, then the dynamic chart series. Failures are
        ' never swallowed here; each of the three Catch blocks below rethrows a new exception to
        ' the caller.
        Try
            'revisa valores setaados en el control para ver si se aplicaran estos en Object DataSource integrado
            v_periodo = CStr(Me.Parameters.Item("p_periodo").Value)
            v_periodo = "MAT"

            'crea query para traer el top 5 de productos  periodo
            If v_periodo = "MAT" Then
                ' The MAT window runs from one year before the cutoff date up to the cutoff, with
                ' both ends included by BETWEEN, and is limited to the selected line codes.
                ' Products are ranked by net sales, or by plan when their net sales sum to zero,
                ' so a product with sales 0 and plan 500 ranks above one with sales 300.
                v_query = "SELECT TOP 5 PRODUCTO FROM dashboards.V_DASHBOARD_GERENCIAL_SELLIN WHERE cod_linea in (" + vg_codigosLineas_ReportesP360 + ") and fecha_ord  between dateadd(yy, -1, '" + CStr(v_fechaCorteReporte) + "') " & _
                    " and '" + CStr(v_fechaCorteReporte) + "' GROUP BY PRODUCTO ORDER BY case when SUM(valor_venta_neto)=0 then SUM(valor_plan) else SUM(valor_venta_neto) end DESC"
            ElseIf v_periodo = "YTD" Then
                '<= ( ytd acumulado a la fecha )
                v_query = "SELECT TOP 5 PRODUCTO FROM dashboards.V_DASHBOARD_GERENCIAL_SELLIN WHERE cod_linea in (" + vg_codigosLineas_ReportesP360 + ") and between dateadd(yy, datediff(yy, 0, '" + CStr(v_fechaCorteReporte) + "'), 0) " & _
                    " and '" + CStr(v_fechaCorteReporte) + "' GROUP BY PRODUCTO ORDER BY case when SUM(valor_venta_neto)=0 then SUM(valor_plan) else SUM(valor_venta_neto) end DESC"
            ElseIf v_periodo = "QTD" Then
                ' The quarter start comes from integer division on the months since the SQL base
                ' date. For example, 14 months gives 14/3 = 4, times 3 = 12, so the window opens
                ' on the first day of month 12, which is the start of that quarter.
                v_query = "SELECT TOP 5 PRODUCTO FROM dashboards.V_DASHBOARD_GERENCIAL_SELLIN WHERE cod_linea in (" + vg_codigosLineas_ReportesP360 + ") and between dateadd(mm, 3 * (datediff(mm, 0, '" + CStr(v_fechaCorteReporte) + "')/3), 0)" & _
                    " and '" + CStr(v_fechaCorteReporte) + "' GROUP BY PRODUCTO ORDER BY case when SUM(valor_venta_neto)=0 then SUM(valor_plan) else SUM(valor_venta_neto) end DESC"
            Else
                ' Any other period value uses the same year-start window as YTD.
                v_query = "SELECT TOP 5 PRODUCTO FROM dashboards.V_DASHBOARD_GERENCIAL_SELLIN WHERE cod_linea in (" + vg_codigosLineas_ReportesP360 + ") and between dateadd(yy, datediff(yy, 0, '" + CStr(v_fechaCorteReporte) + "'), 0) " & _
                    " and '" + CStr(v_fechaCorteReporte) + "' GROUP BY PRODUCTO ORDER BY case when SUM(valor_venta_neto)=0 then SUM(valor_plan) else SUM(valor_venta_neto) end DESC"
            End If

            ' The result holds only the PRODUCTO column, with at most five rows.
            oDataTableTop5Productos = ObtieneDatosComoDataSource(v_query)

            ' An empty top-5 list stops the whole load with a business error that names the
            ' selected lines in upper case. The BusinessP360Exception Catch below rethrows it with
            ' the same code and message.
            If oDataTableTop5Productos.Rows.Count <= 0 Then
                Throw New BusinessP360Exception("P360Repo_001", "No existen resultados válidos para los filtros especificados en la consulta(top 5 productos) para las lineas: " & vg_etiquetaLineas_ReportesP360.ToUpper & ". Verifique correctamente los filtros.")
            End If

            ' The same SELL IN adapter fills two separate data sets: this one grouped by line,
            ' product, region and order date, and the next one grouped by year. Both receive the
            ' literal "MAT" rather than v_periodo, plus the shared filter table.
            SP_GetFactReporteSELLINPeriodosTableAdapter.Fill(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.SP_GetFactReporteSELLINPeriodos, v_fechaCorteReporte, "MAT", String.Empty, "linea,producto,region,fecha_ord", tablaFiltrosSeleccionadosenUserControlAnaliticsBIP360)
            SP_GetFactReporteSELLINPeriodosTableAdapter.Fill(oDS_SP_GetFactReporteSELLINPeriodos_xAnio.SP_GetFactReporteSELLINPeriodos, v_fechaCorteReporte, "MAT", String.Empty, "anio", tablaFiltrosSeleccionadosenUserControlAnaliticsBIP360)
            ' SELL OUT has its own adapter, which takes one argument fewer, and is grouped by
            ' region, line, product and order date. It backs every rotation grid and chart bound
            ' below.
            SP_GetFactReporteSELLOUTPeriodosTableAdapter.Fill(oDS_SP_GetFactReporteSELLOUTPeriodos.SP_GetFactReporteSELLOUTPeriodos, v_fechaCorteReporte, "MAT", "region,linea,producto,fecha_ord", tablaFiltrosSeleccionadosenUserControlAnaliticsBIP360)
            'esta tabla se usa para cargar los comboboxex estacionales (ANIO!)
            oDS_SP_GetFactReporteSELLINPeriodos_xfechaTodosFiltros = oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha

            ' SELL IN controls are bound only when the detail table has rows. With no rows, they
            ' keep the data source they had before this call.
            If oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Rows.Count > 0 Then
                'SELL IN SIEMPRE INBOUND CON  VENTAS
                'fuentes sellin
                XrChart_VentaDirectaMes_lineal_Valores.DataSource = oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha
                ' All seven SELL IN controls share one data set instance, so their pivots and
                ' charts aggregate the same rows.
                XrPivotGrid_VentaDirectaRegion.DataSource = oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha
                XrPivotGrid_VentaDirectaLinea.DataSource = oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha
                XrChart_graficaVentasTOP15ProductosSellIn.DataSource = oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha
                XrPivotGrid_VentaDirectaProducto.DataSource = oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha
                XrPivotGrid_VentaDirectaMes.DataSource = oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha
                XrChart_TOP5VentavsPlanProductos.DataSource = oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha
            End If

            ' The same guard applies to SELL OUT. An empty result leaves the six rotation controls
            ' unbound, while the SELL IN side may still be bound.
            If oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Rows.Count > 0 Then
                'SELL OUT CON ROTACION
                XrPivotGrid_rotacionRegion.DataSource = oDS_SP_GetFactReporteSELLOUTPeriodos
                XrPivotGrid_RotacionLinea.DataSource = oDS_SP_GetFactReporteSELLOUTPeriodos
                XrPivotGrid_RotacionProducto.DataSource = oDS_SP_GetFactReporteSELLOUTPeriodos
                XrChart_TOP5VentavsRotacionProductos.DataSource = oDS_SP_GetFactReporteSELLOUTPeriodos
                XrChart_SellOutMes_lineal_Valores.DataSource = oDS_SP_GetFactReporteSELLOUTPeriodos
                XrPivotGrid_RotacionMes.DataSource = oDS_SP_GetFactReporteSELLOUTPeriodos
            End If

            'crea las series dinamicamente PLAN-VENTA-VENTAANTERIOR DE MES POR CADA PRODUCTO PARA GRAFICA DE LINEAS
            funcionCreayFiltraSeriesGraficas_Dinamicamente_PlanVentayAnt_Segmentos(XrChart_TOP5VentavsPlanProductos)

            'crea las series dinamicamente VENTA-ROTACION DE MES POR CADA PRODUCTO PARA GRAFICA DE LINEAS
            funcionCreayFiltraSeriesGraficas_Dinamicamente_VentayRotacion_Segmentos(XrChart_TOP5VentavsRotacionProductos, oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha)


        Catch exsql As SqlClient.SqlException
            ' SQL errors become the business exception, with the server error number as its code
            ' and the failing procedure name kept.
            Throw New BusinessP360Exception(CStr(exsql.Number), exsql.Message, exsql.Procedure)
        Catch exp360 As BusinessP360Exception
            ' Business errors, including the empty top-5 case above, are re-created with their
            ' code and message only; the original is not attached as an inner exception.
            Throw New BusinessP360Exception(exp360.errorP360Code, exp360.errorP360Mensaje)
        Catch ex As Exception
            ' Any other exception is wrapped with the current method signature appended to its
            ' message, and the original is kept as the inner exception.
            Throw New Exception(ex.Message & " " & System.Reflection.MethodInfo.GetCurrentMethod.ToString, ex)
        End Try
    End Sub

#End Region

#Region "SETEA COLOR TIPOS DE VARIABLES EN GRAFICOS EMPRESARIAIL LABS"

    ''' <summary>
    ''' Paints each named series and each legend swatch from the global color names, so the plan,
    ''' sales, previous-sales and rotation colors match across charts. Lookups use the series names
    ''' given in InitializeComponent. Any exception here is silently caught, and every assignment
    ''' after it is skipped.
    ''' </summary>
    Private Sub funcionEstableceColoresSeries()
        Try

            'SETEA COLOR TIPO DE VARIABLE EN GRAFICOS EMPRESARIAIL LABS
            'grafica venta directa mes ultimos 12 meses
            Me.XrChart_VentaDirectaMes_lineal_Valores.GetSeriesByName("Plan($)").View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLIN_SeriePlan_DashboardsandReportsP360)
            Me.XrChart_VentaDirectaMes_lineal_Valores.GetSeriesByName("Real($)").View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)
            Me.XrChart_VentaDirectaMes_lineal_Valores.GetSeriesByName("Real($) Ant").View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLIN_SerieVentaAnterior_DashboardsandReportsP360)
            ' Both line charts share one compliance color, unlike plan and sales, which have
            ' separate SELL IN and SELL OUT colors.
            Me.XrChart_VentaDirectaMes_lineal_Valores.GetSeriesByName("Cump($)").View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLINandSELLOUT_SerieCumplimiento_DashboardsandReportsP360)

            'graficas rotacion por mes

            Me.XrChart_SellOutMes_lineal_Valores.GetSeriesByName("Plan($)").View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLOUT_SeriePlan_DashboardsandReportsP360)
            ' The rotation series uses the SELL OUT current-sales color, which is also given to
            ' SerieTipo_rotacion and to the rotation legend swatch.
            Me.XrChart_SellOutMes_lineal_Valores.GetSeriesByName("Rotación($)").View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLOUT_SerieVentaActual_DashboardsandReportsP360)
            Me.XrChart_SellOutMes_lineal_Valores.GetSeriesByName("Rotación($) Ant").View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLOUT_SerieVentaAnterior_DashboardsandReportsP360)
            Me.XrChart_SellOutMes_lineal_Valores.GetSeriesByName("Cump($)").View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLINandSELLOUT_SerieCumplimiento_DashboardsandReportsP360)

            'grafica top productos
            Me.XrChart_graficaVentasTOP15ProductosSellIn.GetSeriesByName("Plan($)").View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLIN_SeriePlan_DashboardsandReportsP360)
            Me.XrChart_graficaVentasTOP15ProductosSellIn.GetSeriesByName("Real($)").View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)
            Me.XrChart_graficaVentasTOP15ProductosSellIn.GetSeriesByName("Real($) Ant").View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLIN_SerieVentaAnterior_DashboardsandReportsP360)
            'grafica top productos ventas y lineal rotacion
            Me.XrChart_TOP5VentavsPlanProductos.GetSeriesByName("SerieTipo_Plan").View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLIN_SeriePlan_DashboardsandReportsP360)
            Me.XrChart_TOP5VentavsPlanProductos.GetSeriesByName("SerieTipo_Venta").View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)
            Me.XrChart_TOP5VentavsPlanProductos.GetSeriesByName("SerieTipo_VentaAnterior").View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLIN_SerieVentaAnterior_DashboardsandReportsP360)

            Me.XrChart_TOP5VentavsRotacionProductos.GetSeriesByName("SerieTipo_Venta").View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)
            ' In the sales-versus-rotation chart, the two series take the SELL IN and SELL OUT
            ' current-sales colors, so sales and rotation are told apart by color.
            Me.XrChart_TOP5VentavsRotacionProductos.GetSeriesByName("SerieTipo_rotacion").View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLOUT_SerieVentaActual_DashboardsandReportsP360)

            'setea colors tipo variable chart sellin y sellout
            Me.XrRichTextColorTipoPresupuesto.BackColor = System.Drawing.Color.FromName(vg_color_ChartSELLIN_SeriePlan_DashboardsandReportsP360)
            ' The legend swatches take their BackColor from the same globals as the series, which
            ' keeps the printed legend in step with the charts.
            Me.XrRichTextColorTipoVentas.BackColor = System.Drawing.Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)
            Me.XrRichTextColorTipoVentasAnterior.BackColor = System.Drawing.Color.FromName(vg_color_ChartSELLIN_SerieVentaAnterior_DashboardsandReportsP360)
            Me.XrRichTextColorTipoRotacion.BackColor = System.Drawing.Color.FromName(vg_color_ChartSELLOUT_SerieVentaActual_DashboardsandReportsP360)


        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "SETEA TITULOS DINAMICAMENTE"

    ''' <summary>
    ''' Fills the report header (title, logos, description, region and line labels, cutoff month)
    ''' only when the OperadorGeneralSistemaFunc permission check passes. Otherwise an alert is
    ''' shown and the header controls are left untouched. Errors are shown as an alert instead of
    ''' being thrown to the caller.
    ''' </summary>
    Public Sub funcionSeteaTitulosDinamicosCampos(ByVal p_periodo As String, ByVal p_fechaCorteReporte As Date)

        Dim anioactual As Integer
        Dim aniohistorico As Integer

        Try
            'verifica permisos
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                anioactual = p_fechaCorteReporte.Year
                aniohistorico = p_fechaCorteReporte.Year - 1
                'setea el titulo del reporte
                Me.XrRichTextTituloReporte.Text = vg_reporte_reportes_p360
                Me.XrPictureLogoEmpresaImplementacion.Image = vg_imagen_mediana_logo_empresarial_laboratorio_implementacion
                Me.XrPictureLogoGalteria.Image = vg_imagen_mediana_logo_Galteria
                Me.XrRichText_DescripcionReporte.Text = My.Resources.recurso_reporte_Gerencial_email_body
                Me.XrRichTextEtiquetasRegiones.Text = vg_etiquetaRegiones_ReportesP360
                Me.XrRichTextEtiquetasLineas.Text = vg_etiquetaLineas_ReportesP360
                ' Built as the month name, then " del ", then the year. MonthName follows the
                ' current culture, so month 3 yields the localized name for March.
                Me.XrLabelFechaCorteReporte.Text = MonthName(p_fechaCorteReporte.Month) & " del " & p_fechaCorteReporte.Year.ToString
                XrRichTextTrademarkGalteria.Text = "Powered by: Pharma360° ™ Galteria ® Derechos Intelectuales"
            Else
                ' Both message texts are passed through GetString before they are displayed.
                despliegaAlertaP360yMessageBox(Me.Container, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
                Exit Sub
            End If
        Catch ex As Exception
            ' LeeExcepcion turns the exception into the alert text, and the method then returns
            ' normally.
            despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
        End Try

    End Sub

#End Region

#Region "REGISTRA UNA FUNCION PARA EL CALCULO DEL CUMPLIMIENTO EN GRAFICA DE LINEAS"

    ''' <summary>
    ''' Registers one custom summary, "Funcion_cumplimiento", on both month line charts, so a series
    ''' using it can show sales divided by plan for each date. The order of the two argument
    ''' descriptions matters: funcionCalculaCumplimiento_GraficaLineal reads the first as plan and
    ''' the second as sales.
    ''' </summary>
    Private Sub funcionRegistraseries()

        ' "Price" and "Count" are only argument labels; the actual column names reach the summary
        ' through functionArguments.
        Dim argument_cumplimiento As SummaryFunctionArgumentDescription = New SummaryFunctionArgumentDescription("Price", ScaleType.Numerical)
        Dim argument_cumplimiento2 As SummaryFunctionArgumentDescription = New SummaryFunctionArgumentDescription("Count", ScaleType.Numerical)

        Try
            'funcion grafica lineal mes
            Me.XrChart_VentaDirectaMes_lineal_Valores.RegisterSummaryFunction("Funcion_cumplimiento", "Funcion_cumplimiento", 1, New SummaryFunctionArgumentDescription() {argument_cumplimiento, argument_cumplimiento2}, DirectCast(AddressOf funcionCalculaCumplimiento_GraficaLineal, SummaryFunction))
            ' Any failure during registration is swallowed and not reported.
            Me.XrChart_SellOutMes_lineal_Valores.RegisterSummaryFunction("Funcion_cumplimiento", "Funcion_cumplimiento", 1, New SummaryFunctionArgumentDescription() {argument_cumplimiento, argument_cumplimiento2}, DirectCast(AddressOf funcionCalculaCumplimiento_GraficaLineal, SummaryFunction))

        Catch ex As Exception

        End Try

    End Sub

    'funcion que calcula el cumplimiento en grafica lineal
    Private Function funcionCalculaCumplimiento_GraficaLineal(ByVal series As Series, ByVal argument As Object, ByVal functionArguments As String(), ByVal values As DataSourceValues(), ByVal colors As Object()) As SeriesPoint()
        ' Called once per argument value with the data rows that fall on it. It sums plan and
        ' sales over those rows and returns a single point whose value is sales divided by plan.
        ' For example, rows with plan 100 and 200 and sales 90 and 150 give 240 / 300 = 0.8.
        Dim summaryValue_VENTA As Double
        Dim summaryValue_PLAN As Double
        ' A one-element array, matching the dimension of 1 given at registration: one point per
        ' argument.
        Dim Result(0) As SeriesPoint

        Try
            ' Double locals already start at zero, so both sums begin at 0 on each call.
            summaryValue_VENTA = 0

            For i As Integer = 0 To values.Length - 1

                ' A DBNull cell adds Nothing, which is 0 for Double, so missing plan values count
                ' as zero instead of failing.
                summaryValue_PLAN += If(IsDBNull(DirectCast(values(i)(functionArguments(0)), Object)), Nothing, Convert.ToDouble(DirectCast(values(i)(functionArguments(0)), Object)))

                summaryValue_VENTA += If(IsDBNull(DirectCast(values(i)(functionArguments(1)), Object)), Nothing, Convert.ToDouble(DirectCast(values(i)(functionArguments(1)), Object)))

            Next i

            ' A zero plan, including an all-null plan, yields a point of 0 instead of a division
            ' by zero.
            If summaryValue_PLAN <> 0 Then
                Result(0) = New SeriesPoint(argument, summaryValue_VENTA / summaryValue_PLAN)
            Else
                Result(0) = New SeriesPoint(argument, 0)
            End If

            Return Result
        Catch ex As Exception
            ' On a conversion or lookup failure, the same array is returned; if the failure came
            ' before Result(0) was assigned, that element is still Nothing.
            Return Result
        End Try

    End Function

#End Region

End Class
