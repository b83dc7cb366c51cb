' Loads and styles a DevExpress sales-force report. funcionCargadatosreporte fills five datasets
' through table adapters, using the report cut-off and the p_colaborador and p_periodo parameters,
' then binds them to three chart and pivot pairs and writes the colaborador name.
' funcionLlenaInformacionCabeceraResultadosDashboard reads the SELLIN and SELLOUT datasets that
' the load filled to total and format the header labels, so it is only meaningful after the load.
' funcionEstableceColoresSeries colors chart series and legend labels from shared color-name
' variables, and funcionSeteaTitulosDinamicosCampos sets titles, logos and the cut-off label.
' funcionCalculaCumplimiento_GraficaLineal builds one chart point whose value is the ratio of two
' summed fields.
#Region "Importaciones "

Imports System.ComponentModel
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPivotGrid
Imports System.Data.SqlClient
#End Region

Partial Public Class XtraReportFuerzaVentas_sinDDD
    Inherits DevExpress.XtraReports.UI.XtraReport

#Region "Declaracion de Controles"

#End Region

#Region "Declaracion de Objetos DataSets"

#End Region

#Region "Declaracion de Variables "

#End Region

#Region "Declaracion de Funciones Calculadas"

    ''' <summary>
    ''' Builds one point for the given argument, whose value is the sum of field
    ''' functionArguments(1) divided by the sum of field functionArguments(0) over all values. For
    ''' example, rows (100, 80) and (50, 40) give 120 / 150 = 0.8.
    ''' </summary>
    Private Function funcionCalculaCumplimiento_GraficaLineal(ByVal series As Series, ByVal argument As Object, ByVal functionArguments() As String, ByVal values() As DataSourceValues, ByVal colors() As Object) As SeriesPoint()
        ' The array has one slot. If an exception is caught below, the array is returned with that
        ' slot still Nothing.
        Dim points(0) As SeriesPoint
        Try

            ' c1 = functionArguments(0) Nombre del campo
            'c2 = functionArguments(1) Nombre del campo
            Dim sumatoria_numerador As Double = 0

            ' Both sums start at the Double default of 0 and accumulate across the loop.
            Dim numerador As Double
            Dim denominador As Double

            ' An empty values array skips the loop, so both sums stay 0 and the point falls into
            ' the zero branch below.
            For contador As Integer = 0 To values.Length - 1
                denominador = If(IsDBNull(values(contador)(functionArguments(0))) = True, 0, Convert.ToDouble(values(contador)(functionArguments(0)))) + denominador
                numerador = If(IsDBNull(values(contador)(functionArguments(1))) = True, 0, Convert.ToDouble(values(contador)(functionArguments(1)))) + numerador
            Next

            ' A zero denominator, whether from no rows, all-null rows or sums that cancel, yields
            ' a point of 0 instead of dividing by zero.
            If denominador <> 0 Then
                points(0) = New SeriesPoint(argument, New Object() {numerador / denominador})
            Else
                points(0) = New SeriesPoint(argument, New Object() {0})
            End If
        Catch ex As Exception
            ' The failure is shown in a message box instead of being rethrown, so the chart still
            ' receives the returned array.
            MsgBox("Excepcion en el cálculo, por favor solicite información al Administrador")
        End Try
        Return points
    End Function

#End Region

#Region "Declaro funcion que carga los datos al datasource del report"

    Private Sub funcionCargadatosreporte()

        Try

            Dim vp_periodo As String
            Dim vp_colaborador As String

            ' The parameter values are assigned to String through implicit conversion. Both values
            ' and v_fechaCorteReporte are passed to every fill below.
            vp_periodo = Me.Parameters("p_periodo").Value
            vp_colaborador = Me.Parameters("p_colaborador").Value

            ' All fills run before any data source is bound, so the controls are pointed at
            ' datasets that are already filled.
            Me.SP_GetFactAuditRXReporteGraficoTableAdapter.Fill(Me.oDS_SP_GetFactAuditRXReporteGrafico.SP_GetFactAuditRXReporteGrafico, v_fechaCorteReporte, vp_colaborador, vp_periodo)
            Me.SP_GetFactAuditRXReporteStandardTableAdapter.Fill(Me.oDS_SP_GetFactAuditRXReporteStandard.SP_GetFactAuditRXReporteStandard, v_fechaCorteReporte, vp_colaborador, vp_periodo)

            Me.SP_GetFactSELLOUTReporteGraficoTableAdapter.Fill(Me.oDS_SP_GetFactSELLOUTReporteGrafico.SP_GetFactSELLOUTReporteGrafico, v_fechaCorteReporte, vp_colaborador, vp_periodo)
            ' The SELLOUT standard result goes into oDS_SP_GetFactReporteSELLOUTPeriodos, which
            ' later feeds both XrPivotGrid_Rotacion and the SELLOUT header totals.
            Me.SP_GetFactSELLOUTReporteStandardTableAdapter.Fill(Me.oDS_SP_GetFactReporteSELLOUTPeriodos.SP_GetFactSELLOUTReporteStandard, v_fechaCorteReporte, vp_colaborador, vp_periodo)

            ' Unlike the other fills, this one takes the colaborador but not the period, plus the
            ' literals "MAT" and "producto,fecha_ord" and the
            ' tablaFiltrosSeleccionadosenUserControlAnaliticsBIP360 table.
            Me.SP_GetFactReporteSELLINPeriodosTableAdapter.Fill(Me.oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.SP_GetFactReporteSELLINPeriodos, v_fechaCorteReporte, "MAT", vp_colaborador, "producto,fecha_ord", tablaFiltrosSeleccionadosenUserControlAnaliticsBIP360)

            'CARGAMOS TABLAS RELACIONADAS A CHARTS
            Me.XrChart_RX.DataSource = Me.oDS_SP_GetFactAuditRXReporteGrafico
            ' Each chart is paired with the pivot grid for the same section. RX and Rotacion each
            ' use two different datasets.
            Me.XrPivotGrid_RX.DataSource = Me.oDS_SP_GetFactAuditRXReporteStandard

            Me.XrChart_Rotacion.DataSource = Me.oDS_SP_GetFactSELLOUTReporteGrafico
            Me.XrPivotGrid_Rotacion.DataSource = Me.oDS_SP_GetFactReporteSELLOUTPeriodos

            ' SELLIN uses a single dataset for chart, pivot and the header sums computed in
            ' funcionLlenaInformacionCabeceraResultadosDashboard.
            Me.XrChart_Ventas.DataSource = Me.oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha
            Me.XrPivotGrid_Ventas.DataSource = Me.oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha

            'CARGAMOS INFORMACION SOBRE EL COLABORADOR
            If oDS_SP_GetFactAuditRXReporteStandard.SP_GetFactAuditRXReporteStandard.Rows.Count > 0 Then
                ' The name is read from the first row only. When the result is empty, the label
                ' keeps whatever text it had.
                XrRichTextColaborador.Text = "Colaborador: " & oDS_SP_GetFactAuditRXReporteStandard.SP_GetFactAuditRXReporteStandard.Rows(0).Item("colaborador").ToString
            End If
        Catch sqlex As SqlException
            ' The SQL error is rethrown with its number, message and procedure. Because it is
            ' raised inside a Catch, the sibling Catch below does not handle it and it leaves this
            ' method.
            Throw New BusinessP360Exception(sqlex.Number, sqlex.Message, sqlex.Procedure)
        Catch p360ex As BusinessP360Exception
            ' This handler only runs for a BusinessP360Exception thrown inside the Try body. It
            ' passes the resource message and errorP360Mensaje to despliegaAlertaP360yMessageBox,
            ' then disposes the report.
            despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso, p360ex.errorP360Mensaje, String.Empty, "error")
            Me.Dispose()
        Catch ex As Exception
            ' Reached on any other failure in the body. The message gains the current
            ' method's signature and the original is kept as the inner exception.
            Throw New Exception(ex.Message & " " & System.Reflection.MethodBase.GetCurrentMethod.ToString, ex)
        End Try
    End Sub

#End Region

#Region "Declaro Funcion que establece colores a los tipos de series del grafico en el Dash y Report"

    ''' <summary>
    ''' Series are looked up by their display names, so renaming a series in the designer breaks the
    ''' match. The Cump series of both charts share one color variable.
    ''' </summary>
    Private Sub funcionEstableceColoresSeries()

        Try

            'CHART SELLIN
            Me.XrChart_Ventas.GetSeriesByName("Plan($)").View.Color = Color.FromName(vg_color_ChartSELLIN_SeriePlan_DashboardsandReportsP360)
            ' If GetSeriesByName finds no series, the .View access throws. The catch then skips
            ' every later assignment, including the legend label colors.
            Me.XrChart_Ventas.GetSeriesByName("Cump($)").View.Color = Color.FromName(vg_color_ChartSELLINandSELLOUT_SerieCumplimiento_DashboardsandReportsP360)
            Me.XrChart_Ventas.GetSeriesByName("Real($)").View.Color = Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)
            Me.XrChart_Ventas.GetSeriesByName("Real($) Ant").View.Color = Color.FromName(vg_color_ChartSELLIN_SerieVentaAnterior_DashboardsandReportsP360)

            'CHART SELLOUT
            Me.XrChart_Rotacion.GetSeriesByName("Rot_Plan($)").View.Color = Color.FromName(vg_color_ChartSELLOUT_SeriePlan_DashboardsandReportsP360)
            Me.XrChart_Rotacion.GetSeriesByName("Rot_Cump($)").View.Color = Color.FromName(vg_color_ChartSELLINandSELLOUT_SerieCumplimiento_DashboardsandReportsP360)
            Me.XrChart_Rotacion.GetSeriesByName("Rot_Real($)").View.Color = Color.FromName(vg_color_ChartSELLOUT_SerieVentaActual_DashboardsandReportsP360)

            'LABELS COLOR TIPOS PRESUPUESTO
            Me.XrRichTextColorTipoPresupuesto.BackColor = Color.FromName(vg_color_ChartSELLIN_SeriePlan_DashboardsandReportsP360)
            Me.XrRichTextColorTipoVentas.BackColor = Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)
            Me.XrRichTextColorTipoVentasAnterior.BackColor = Color.FromName(vg_color_ChartSELLIN_SerieVentaAnterior_DashboardsandReportsP360)
            Me.XrRichTextColorTipoRotacion.BackColor = Color.FromName(vg_color_ChartSELLOUT_SerieVentaActual_DashboardsandReportsP360)

        Catch ex As Exception
            'no hace nada, puede que el chart no tenga las series por estar vacio
        End Try

    End Sub

#End Region

#Region "Declaro procedimiento que setea los titulos acorde a los parametros desplegados dinamicamente"

    ''' <summary>
    ''' Public, so callers supply the cut-off date used for the month name and the year values. Any
    ''' failure inside the Try is swallowed, and the steps after it do not run.
    ''' </summary>
    Public Sub funcionSeteaTitulosDinamicosCampos(ByVal p_fechaCorteReporte As DateTime)

        Dim v_annoPeriodoActual As Integer
        Dim v_annoPeriodoAnterior As Integer

        Dim v_mes As String



        ' MonthName follows the current culture. It is computed outside the Try, so it runs even
        ' when a later step fails.
        v_mes = MonthName(p_fechaCorteReporte.Month).ToUpper

        Try

            'CARGAMOS EL TITULO DEL REPORTE
            Me.XrRichTextTituloReporte.Rtf = vg_reporte_reportes_p360

            'CARGAMOS LOGO EMPRESARIAL DE IMPLEMENTACION
            Me.XrPictureLogoEmpresaImplementacion.Image = vg_imagen_mediana_logo_empresarial_laboratorio_implementacion

            'CARGAMOS LOGO EMPRESARIAL DE GALTERIA
            Me.XrPictureLogoGalteria.Image = vg_imagen_mediana_logo_Galteria

            'CARGAMOS EL TEXTO DESCRIPCION
            Me.XrRichText_DescripcionReporte.Text = My.Resources.recurso_reporte_FuerzaVentasPanelProductos_sinDDD_email_body

            'Fecha del reporte
            Me.XrLabelFechaCorteReporte.Text = MonthName(v_fechaCorteReporte.Month) & " del " & v_fechaCorteReporte.Year.ToString()


            ' For a cut-off in year Y, these give Y and Y - 1.
            v_annoPeriodoActual = p_fechaCorteReporte.Year
            v_annoPeriodoAnterior = p_fechaCorteReporte.Year - 1

            'CARGAMOS LOGO TMK GALTERIA
            Me.XrRichTextTrademarkGalteria.Text = "Powered by: Pharma360° ™ Galteria ® Derechos Intelectuales"

        Catch ex As Exception

        End Try

    End Sub
#End Region

#Region "Declaro funcion que carga la informacion en la cabecera"

    ''' <summary>
    ''' Fills the header labels with SELLIN and SELLOUT totals: sales, plan, compliance (sales /
    ''' plan) and growth (sales / previous sales - 1), each month-to-date and MAT. It reads
    ''' Tables(0) of each dataset, so the fills in funcionCargadatosreporte must already have run.
    ''' </summary>
    Private Sub funcionLlenaInformacionCabeceraResultadosDashboard()


        'Declaro variables para trabajar las información en el informe

        Dim valor_venta_neto_mes As Decimal
        ' These are Decimals that default to 0, so a ratio whose divisor is 0 is never assigned
        ' and prints as "0.0%".
        Dim valor_plan_mes As Decimal
        Dim cumplimiento_mes As Decimal
        Dim valor_venta_neto_mes_anterior As Decimal
        Dim crecimiento_mes As Decimal

        Dim valor_venta_neto_mat As Decimal
        Dim valor_plan_acumulado_mat As Decimal
        Dim cumplimiento_acum_mat As Decimal
        Dim valor_venta_neto_acumulado_mat_anterior As Decimal
        Dim crecimiento_acum_mat As Decimal

        'Variables para Sellout

        Dim valor_venta_neto_mes_SellOut As Decimal
        Dim valor_plan_mes_SellOut As Decimal
        Dim cumplimiento_mes_SellOut As Decimal
        Dim valor_venta_neto_mes_anterior_SellOut As Decimal
        Dim crecimiento_mes_SellOut As Decimal

        Dim valor_venta_neto_mat_SellOut As Decimal
        Dim valor_plan_acumulado_mat_SellOut As Decimal
        Dim cumplimiento_acum_mat_SellOut As Decimal
        Dim valor_venta_neto_acumulado_mat_anterior_SellOut As Decimal
        Dim crecimiento_acum_mat_SellOut As Decimal

        'BLOQUE DOS BANDAS DE DATOS

        Try

            'Extraemos los datos para la primera banda Tipo MTD
            ' MTD (UNIDADES)
            If IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto_mtd)", String.Empty)) = False Then
                ' Compute with an empty filter sums over every row. It returns DBNull when the
                ' table is empty or the column is all null, which is mapped to 0 above. Each sum
                ' is evaluated twice, once for the test and once for the value.
                valor_venta_neto_mes = oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto_mtd)", String.Empty)
            Else
                valor_venta_neto_mes = 0
            End If

            'PLAN MTD (PESOS)
            If IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_plan_mtd)", String.Empty)) = False Then
                valor_plan_mes = oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_plan_mtd)", String.Empty)
            Else
                valor_plan_mes = 0
            End If

            'VTA MTD ANTERIOR (PESOS)
            If IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto_mtd_anterior)", String.Empty)) = False Then
                valor_venta_neto_mes_anterior = oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto_mtd_anterior)", String.Empty)
            Else
                valor_venta_neto_mes_anterior = 0
            End If

            'CALCULOS PARA SELLIN

            'CUMPLIMIENTO MTD
            If valor_plan_mes <> 0 Then
                ' Example: 120 sold against a plan of 100 gives 1.2, shown as "120.0%".
                cumplimiento_mes = valor_venta_neto_mes / valor_plan_mes
            End If

            'CRECIMIENTO MTD
            If valor_venta_neto_mes_anterior <> 0 Then
                ' Example: 120 now against 100 before gives 1.2 - 1 = 0.2, shown as "20.0%". Sales
                ' of 90 would give -0.1, shown as "-10.0%".
                crecimiento_mes = (valor_venta_neto_mes / valor_venta_neto_mes_anterior) - 1
            End If

            'MAT (UNIDADES)
            If IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto)", String.Empty)) = False Then
                valor_venta_neto_mat = oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto)", String.Empty)
            Else
                valor_venta_neto_mat = 0
            End If

            'Plan (unidades)
            If IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_plan)", String.Empty)) = False Then
                valor_plan_acumulado_mat = oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_plan)", String.Empty)
            Else
                valor_plan_acumulado_mat = 0
            End If

            'VTA MAT ANTERIOR (PESOS)
            If IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto_anterior)", String.Empty)) = False Then
                valor_venta_neto_acumulado_mat_anterior = oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto_anterior)", String.Empty)
            Else
                valor_venta_neto_acumulado_mat_anterior = 0
            End If

            'CALCULOS PARA SELLIN

            'CUMPLIMIENTO ACUM MAT
            If valor_plan_acumulado_mat <> 0 Then
                ' Same ratio as the month figure, over the valor_venta_neto and valor_plan totals.
                cumplimiento_acum_mat = valor_venta_neto_mat / valor_plan_acumulado_mat
            End If

            'CRECIMIENTO ACUM MAT
            If valor_venta_neto_acumulado_mat_anterior <> 0 Then
                crecimiento_acum_mat = (valor_venta_neto_mat / valor_venta_neto_acumulado_mat_anterior) - 1
            End If

            'Extraemos los datos para la segunda banda Tipo MTD
            ' MTD (UNIDADES)
            If IsDBNull(oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_venta_mtd)", String.Empty)) = False Then
                ' The SELLOUT month columns are named valor_venta_mtd and
                ' valor_venta_mtd_anterior, while the MAT column is valor_venta_neto, which
                ' differs from the SELLIN naming.
                valor_venta_neto_mes_SellOut = oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_venta_mtd)", String.Empty)
            Else
                valor_venta_neto_mes_SellOut = 0
            End If

            'PLAN MTD (PESOS)
            If IsDBNull(oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_plan_mtd)", String.Empty)) = False Then
                valor_plan_mes_SellOut = oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_plan_mtd)", String.Empty)
            Else
                valor_plan_mes_SellOut = 0
            End If

            'VTA MTD ANTERIOR (PESOS)
            If IsDBNull(oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_venta_mtd_anterior)", String.Empty)) = False Then
                valor_venta_neto_mes_anterior_SellOut = oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_venta_mtd_anterior)", String.Empty)
            Else
                valor_venta_neto_mes_anterior_SellOut = 0
            End If

            'CALCULOS PARA SELLOUT

            'CUMPLIMIENTO MTD
            If valor_plan_mes_SellOut <> 0 Then
                ' Both SELLOUT ratios follow the same zero-divisor rule as SELLIN and stay 0 when
                ' the divisor is 0.
                cumplimiento_mes_SellOut = valor_venta_neto_mes_SellOut / valor_plan_mes_SellOut
            End If

            'CRECIMIENTO MTD
            If valor_venta_neto_mes_anterior_SellOut <> 0 Then
                crecimiento_mes_SellOut = (valor_venta_neto_mes_SellOut / valor_venta_neto_mes_anterior_SellOut) - 1
            End If

            'MAT (UNIDADES)
            If IsDBNull(oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_venta_neto)", String.Empty)) = False Then
                valor_venta_neto_mat_SellOut = oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_venta_neto)", String.Empty)
            Else
                valor_venta_neto_mat_SellOut = 0
            End If

            'Plan (unidades)
            If IsDBNull(oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_plan)", String.Empty)) = False Then
                valor_plan_acumulado_mat_SellOut = oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_plan)", String.Empty)
            Else
                valor_plan_acumulado_mat_SellOut = 0
            End If

            'VTA MAT ANTERIOR (PESOS)
            If IsDBNull(oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_venta_neto_anterior)", String.Empty)) = False Then
                valor_venta_neto_acumulado_mat_anterior_SellOut = oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_venta_neto_anterior)", String.Empty)
            Else
                valor_venta_neto_acumulado_mat_anterior_SellOut = 0
            End If

            'CALCULOS PARA SELLOUT

            'CUMPLIMIENTO ACUM MAT
            If valor_plan_acumulado_mat_SellOut <> 0 Then
                cumplimiento_acum_mat_SellOut = valor_venta_neto_mat_SellOut / valor_plan_acumulado_mat_SellOut
            End If

            'CRECIMIENTO ACUM MAT
            If valor_venta_neto_acumulado_mat_anterior_SellOut <> 0 Then
                crecimiento_acum_mat_SellOut = (valor_venta_neto_mat_SellOut / valor_venta_neto_acumulado_mat_anterior_SellOut) - 1
            End If


            'Cargamos las variables a los Label de cabecera
            Me.XrLabel_venta_mes.Text = Format(valor_venta_neto_mes, "$###,###,##0")
            ' The money format shows whole units with no decimals. A zero total prints "$0",
            ' because the last placeholder is a 0 digit.
            Me.XrLabel_plan_mes.Text = Format(valor_plan_mes, "$###,###,##0")
            ' The "%" format multiplies by 100 and keeps one decimal, so 0.853 prints "85.3%".
            Me.XrLabel_cump_mes.Text = Format(cumplimiento_mes, "0.0%")
            Me.XrLabel_crec_mes.Text = Format(crecimiento_mes, "0.0%")

            Me.XrLabel_venta_mat.Text = Format(valor_venta_neto_mat, "$###,###,##0")
            Me.XrLabel_plan_mat.Text = Format(valor_plan_acumulado_mat, "$###,###,##0")
            Me.XrLabel_cump_mat.Text = Format(cumplimiento_acum_mat, "0.0%")
            Me.XrLabel_crec_mat.Text = Format(crecimiento_acum_mat, "0.0%")


            Me.XrLabel_venta_mes_SellOut.Text = Format(valor_venta_neto_mes_SellOut, "$###,###,##0")
            Me.XrLabel_plan_mes_SellOut.Text = Format(valor_plan_mes_SellOut, "$###,###,##0")
            Me.XrLabel_cump_mes_SellOut.Text = Format(cumplimiento_mes_SellOut, "0.0%")
            Me.XrLabel_crec_mes_SellOut.Text = Format(crecimiento_mes_SellOut, "0.0%")

            Me.XrLabel_venta_mat_SellOut.Text = Format(valor_venta_neto_mat_SellOut, "$###,###,##0")
            Me.XrLabel_plan_mat_SellOut.Text = Format(valor_plan_acumulado_mat_SellOut, "$###,###,##0")
            Me.XrLabel_cump_mat_SellOut.Text = Format(cumplimiento_acum_mat_SellOut, "0.0%")
            Me.XrLabel_crec_mat_SellOut.Text = Format(crecimiento_acum_mat_SellOut, "0.0%")

        Catch ex As Exception
            'Cargamos las variables a los Label de cabecera
            Me.XrLabel_venta_mes.Text = Format(0, "$###,###,##0")
            ' On any failure, the SELLIN labels are forced to zero.
            Me.XrLabel_plan_mes.Text = Format(0, "$###,###,##0")
            Me.XrLabel_cump_mes.Text = Format(0, "0.0%")
            Me.XrLabel_crec_mes.Text = Format(0, "0.0%")

            Me.XrLabel_venta_mat.Text = Format(0, "$###,###,##0")
            Me.XrLabel_plan_mat.Text = Format(0, "$###,###,##0")
            Me.XrLabel_cump_mat.Text = Format(0, "0.0%")
            Me.XrLabel_crec_mat.Text = Format(0, "0.0%")

            ' The SELLOUT labels show whatever values were computed before the failure. Anything
            ' not yet reached keeps its Decimal default of 0, so a failure in the SELLIN part
            ' leaves them all at zero.
            Me.XrLabel_venta_mes_SellOut.Text = Format(valor_venta_neto_mes_SellOut, "$###,###,##0")
            Me.XrLabel_plan_mes_SellOut.Text = Format(valor_plan_mes_SellOut, "$###,###,##0")
            Me.XrLabel_cump_mes_SellOut.Text = Format(cumplimiento_mes_SellOut, "0.0%")
            Me.XrLabel_crec_mes_SellOut.Text = Format(crecimiento_mes_SellOut, "0.0%")

            Me.XrLabel_venta_mat_SellOut.Text = Format(valor_venta_neto_mat_SellOut, "$###,###,##0")
            Me.XrLabel_plan_mat_SellOut.Text = Format(valor_plan_acumulado_mat_SellOut, "$###,###,##0")
            Me.XrLabel_cump_mat_SellOut.Text = Format(cumplimiento_acum_mat_SellOut, "0.0%")
            Me.XrLabel_crec_mat_SellOut.Text = Format(crecimiento_acum_mat_SellOut, "0.0%")

        End Try


    End Sub

#End Region

End Class
