Imports Pharma360.Module_FiltrosReportes
Imports Pharma360.Module_Reportes
Imports Pharma360.Module_RutinasGlobales
Imports DevExpress.Spreadsheet.Model
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.Utils
Imports System.ComponentModel
Imports DevExpress.XtraCharts
Imports DevExpress
Imports DevExpress.XtraCharts.Design
Imports System.Math
Imports Pharma360.Module_rutinasGlobalesPharma360
Imports Pharma360.Module_VariablesGlobalesP360
Imports Pharma360.Module_ComercialAnalytics
Imports DevExpress.Spreadsheet.Constants
Imports System.Reflection
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts.Extensions
Imports System.Windows.Forms
Imports System.Data.SqlClient


Partial Public Class XtraReport_Cyritia2
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Sets column captions, chart titles, images and texts from the report cut-off date. Chart
    ''' titles are appended to, not replaced, so a second call on the same report adds the month
    ''' again. Any exception is swallowed, and the remaining captions keep their design-time text.
    ''' </summary>
    Public Sub funcionSeteaTitulosDinamicosCampos(p_fechaCorteReporte As Date)
        Dim mes As String = MonthName(p_fechaCorteReporte.Month, False).ToUpper()
        Try
            Dim anioActual As Integer = p_fechaCorteReporte.Year
            Dim anioAnterior As Integer = p_fechaCorteReporte.Year - 1

            fieldvalorplanAnt_P04.Caption = "PLAN ANT"
            fieldvalorventanetoanterior_P04.Caption = "VENTA ANT"
            fieldvalorplan_P04.Caption = "PLAN"
            fieldvalorventaneto_P04.Caption = "VENTA"
            calcCUMPVTA_ANT_P04.Caption = "CUM ANT(%)"
            calcCUMPVTA_P04.Caption = "CUM " & anioActual & " (%)"

            fieldvalorventanetoanterior_P02.Caption = "VENTA YTD " & anioAnterior
            fieldvalorplan_P02.Caption = "PLAN YTD " & anioActual
            fieldvalorventaneto_P02.Caption = "VENTA YTD " & anioActual

            fieldvalorventanetoanterior_P06.Caption = "VENTA YTD " & anioAnterior
            fieldvalorplan_P06.Caption = "PLAN YTD " & anioActual
            fieldvalorventaneto_P06.Caption = "VENTA YTD " & anioActual

            'Charts
            XrChart_VentaDirecta_CumplimientosSIERRA.Titles(0).Text = XrChart_VentaDirecta_CumplimientosSIERRA.Titles(0).Text & " " & mes
            ' Each title is the existing title plus a space and the full month name in upper case.
            XrChart_VentaDirecta_CumplimientosCOSTA.Titles(0).Text = XrChart_VentaDirecta_CumplimientosCOSTA.Titles(0).Text & " " & mes
            XrChart_VentaDirecta_CumplimientosAUSTRO.Titles(0).Text = XrChart_VentaDirecta_CumplimientosAUSTRO.Titles(0).Text & " " & mes

            'Recursos Formularios
            XrRichTextTituloReporte.Text = vg_reporte_reportes_p360
            XrPictureLogoEmpresaImplementacion.Image = vg_imagen_mediana_logo_empresarial_laboratorio_implementacion
            XrPictureLogoGalteria.Image = vg_imagen_mediana_logo_Galteria
            XrRichText_DescripcionReporte.Text = My.Resources.recurso_reporte_Cyritia2_email_body
            XrRichTextEtiquetasRegiones.Text = vg_etiquetaRegiones_ReportesP360
            XrRichTextEtiquetasLineas.Text = vg_etiquetaLineas_ReportesP360
            ' The month name comes from v_fechaCorteReporte, not from p_fechaCorteReporte, so both
            ' dates must match for the captions and this label to agree.
            XrLabelFechaCorteReporte.Text = MonthName(v_fechaCorteReporte.Month, False) & " del " & v_fechaCorteReporte.Year.ToString
            XrRichTextTrademarkGalteria.Text = "Powered by: Pharma360° ™ Galteria ® Derechos Intelectuales"

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fills every dataset the report binds and points each pivot grid and chart at its source.
    ''' This must run before the header totals are computed, because those read the MAT table filled
    ''' here.
    ''' </summary>
    Private Sub funcionCargadatosreporte()
        Try
            mesestranscurridos = v_fechaCorteReporte.Month
            ' These are the months left in the year, e.g. a cut-off in month 3 gives 9, and
            ' December gives 0.
            mesesresantes = 12 - mesestranscurridos

            Dim p_periodo As String = Me.Parameters.Item("p_periodo").Value

            'De acuerdo a la etiqueta cargamos informacion 
            Me.SP_GetFactReporteSELLINPeriodosTableAdapter.Fill(Me.oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.SP_GetFactReporteSELLINPeriodos, v_fechaCorteReporte, "MAT", String.Empty, "region,producto,fecha_ord", tablaFiltrosSeleccionadosenUserControlAnaliticsBIP360)
            ' The YTD fill has no date grouping, so the pivots bound to it show one figure per
            ' region and product.
            Me.SP_GetFactReporteSELLINPeriodosTableAdapter.Fill(Me.oDS_SP_GetFactReporteSELLINPeriodos_YTD_xLinea.SP_GetFactReporteSELLINPeriodos, v_fechaCorteReporte, "YTD", String.Empty, "region,producto", tablaFiltrosSeleccionadosenUserControlAnaliticsBIP360)


            ' Carga de datos para sección de Evolución Ventas por Regional
            ' ----------------------------------------------------------------
            Dim TablaFiltrosEspecificosDataSierra As DataTable = ObtieneTabladeFiltrosSolodeCampoFiltrado(tablaFiltrosSeleccionadosenUserControlAnaliticsBIP360, "region", "SIERRA")
            Me.SP_GetFactReporteSELLINPeriodosTableAdapter.Fill(Me.oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionSierraProductoFecha.SP_GetFactReporteSELLINPeriodos, v_fechaCorteReporte, "MAT", String.Empty, "producto,fecha_ord", TablaFiltrosEspecificosDataSierra)

            Dim TablaFiltrosEspecificosDataCosta As DataTable = ObtieneTabladeFiltrosSolodeCampoFiltrado(tablaFiltrosSeleccionadosenUserControlAnaliticsBIP360, "region", "COSTA")
            Me.SP_GetFactReporteSELLINPeriodosTableAdapter.Fill(Me.oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionCostaProductoFecha.SP_GetFactReporteSELLINPeriodos, v_fechaCorteReporte, "MAT", String.Empty, "producto,fecha_ord", TablaFiltrosEspecificosDataCosta)

            Dim TablaFiltrosEspecificosDataAustro As DataTable = ObtieneTabladeFiltrosSolodeCampoFiltrado(tablaFiltrosSeleccionadosenUserControlAnaliticsBIP360, "region", "AUSTRO")
            Me.SP_GetFactReporteSELLINPeriodosTableAdapter.Fill(Me.oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionAustroProductoFecha.SP_GetFactReporteSELLINPeriodos, v_fechaCorteReporte, "MAT", String.Empty, "producto,fecha_ord", TablaFiltrosEspecificosDataAustro)

            '--------------------------------------------------------------------------------------------------------------------------------------------------------
            'Fuente de Datos para Graficos
            '--------------------------------------------------------------------------------------------------------------------------------------------------------
            XrPivotGrid_VentaDirecta_MAT_P01.DataSource = Me.oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha
            XrPivotGrid_VentaDirecta_MATxMarca_P05.DataSource = Me.oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha
            XrChart_VentaDirectaMes_lineal.DataSource = Me.oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha
            XrPivotGrid_VentaDirecta_fecha_P04.DataSource = Me.oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha

            XrPivotGrid_VentaDirecta_YTD_P02.DataSource = Me.oDS_SP_GetFactReporteSELLINPeriodos_YTD_xLinea
            XrPivotGrid_VentaDirecta_MES_P03.DataSource = Me.oDS_SP_GetFactReporteSELLINPeriodos_YTD_xLinea
            XrPivotGrid_VentaDirecta_YTDxMarca_P06.DataSource = Me.oDS_SP_GetFactReporteSELLINPeriodos_YTD_xLinea
            XrPivotGrid_VentaDirecta_MESxMarca_P07.DataSource = Me.oDS_SP_GetFactReporteSELLINPeriodos_YTD_xLinea


            'Sección de Evolución Ventas x Región
            '---------------------------------------------------------------------------------------------------------
            XrPivotGrid_VentaDirecta_CumplimientosSIERRA_P08.DataSource = Me.oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionSierraProductoFecha
            XrChart_VentaDirecta_CumplimientosSIERRA.DataSource = Me.oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionSierraProductoFecha

            XrPivotGrid_VentaDirecta_CumplimientosCOSTA_P09.DataSource = Me.oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionCostaProductoFecha
            XrChart_VentaDirecta_CumplimientosCOSTA.DataSource = Me.oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionCostaProductoFecha

            XrPivotGrid_VentaDirecta_CumplimientosAUSTRO_P10.DataSource = Me.oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionAustroProductoFecha
            XrChart_VentaDirecta_CumplimientosAUSTRO.DataSource = Me.oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionAustroProductoFecha


        Catch exSQL As SqlException
            ' An exception thrown inside a Catch is not handled by the sibling Catch blocks, so
            ' this wrapped SQL error goes to the caller.
            Throw New BusinessP360Exception(exSQL.Number, exSQL.Message, exSQL.Procedure)
        Catch ohEx As BusinessP360Exception
            despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso, ohEx.errorP360Mensaje, String.Empty, "error")
            ' The report is disposed after the alert, so the caller must not keep using this
            ' instance.
            Me.Dispose()
        Catch ex As Exception
            ' The message gains the method signature and the original is kept as the inner
            ' exception.
            Throw New Exception(ex.Message & " " & System.Reflection.MethodInfo.GetCurrentMethod.ToString(), ex)
        End Try
    End Sub

    ''' <summary>
    ''' This is a chart summary function. It returns one point whose value is the sum of the second
    ''' argument divided by the sum of the first. It is a ratio of totals, not an average of row
    ''' ratios. For example, first-argument rows 100 and 100 with second-argument rows 90 and 60
    ''' give 150 / 200 = 0.75.
    ''' </summary>
    Private Function funcionCalculaCumplimiento_GraficaLineal(series As Series, argument As Object, functionArguments As String(), values As DataSourceValues(), colors As Object()) As SeriesPoint()
        ' Create a single series point.
        Dim points(0) As SeriesPoint
        Dim Valorcumplimiento As Double
        Dim suma1 As Double
        Dim suma2 As Double
        Try
            Valorcumplimiento = 0.0

            For n As Integer = 0 To values.Length - 1
                ' DBNull values count as 0, so they lower the total instead of being skipped.
                suma1 = If(IsDBNull(values(n)(functionArguments(0))), 0.0, Convert.ToDouble(values(n)(functionArguments(0)))) + suma1
                suma2 = If(IsDBNull(values(n)(functionArguments(1))), 0.0, Convert.ToDouble(values(n)(functionArguments(1)))) + suma2
            Next

            ' When the first sum is zero the point is 0, which avoids a division by zero.
            If suma1 <> 0.0 Then
                Valorcumplimiento = suma2 / suma1
                points(0) = New SeriesPoint(argument, Valorcumplimiento)
            Else
                points(0) = New SeriesPoint(argument, 0)

            End If
        Catch ex As Exception
            ' After this message the array is still returned, and its single element may be unset.
            MsgBox("Excepcion en el cálculo, por favor solicite información al Administrador")
        End Try

        Return points
    End Function

    Private Sub funcionRegistraseries()
        ' The order of these two descriptions fixes functionArguments indices 0 and 1 in the
        ' summary function. The first is the divisor and the second the dividend.
        Dim argumentCumpli As New SummaryFunctionArgumentDescription("Price", ScaleType.Numerical)
        Dim argumentVtavalornetoactual As New SummaryFunctionArgumentDescription("Count", ScaleType.Numerical)

        ' The same name is registered on all four charts, so any series summary that refers to
        ' "Funcion_cumplimiento" resolves on each of them.
        XrChart_VentaDirectaMes_lineal.RegisterSummaryFunction("Funcion_cumplimiento", "Funcion_cumplimiento", 1, New SummaryFunctionArgumentDescription() {argumentCumpli, argumentVtavalornetoactual}, New SummaryFunction(AddressOf funcionCalculaCumplimiento_GraficaLineal))
        XrChart_VentaDirecta_CumplimientosSIERRA.RegisterSummaryFunction("Funcion_cumplimiento", "Funcion_cumplimiento", 1, New SummaryFunctionArgumentDescription() {argumentCumpli, argumentVtavalornetoactual}, New SummaryFunction(AddressOf funcionCalculaCumplimiento_GraficaLineal))
        XrChart_VentaDirecta_CumplimientosCOSTA.RegisterSummaryFunction("Funcion_cumplimiento", "Funcion_cumplimiento", 1, New SummaryFunctionArgumentDescription() {argumentCumpli, argumentVtavalornetoactual}, New SummaryFunction(AddressOf funcionCalculaCumplimiento_GraficaLineal))
        XrChart_VentaDirecta_CumplimientosAUSTRO.RegisterSummaryFunction("Funcion_cumplimiento", "Funcion_cumplimiento", 1, New SummaryFunctionArgumentDescription() {argumentCumpli, argumentVtavalornetoactual}, New SummaryFunction(AddressOf funcionCalculaCumplimiento_GraficaLineal))
    End Sub

    Private Sub funcionEstableceColoresSeries()
        Try
            ' Series are found by their design-time names. If a name is not found the first
            ' failure ends the method, and every later colour keeps its default. Color.FromName
            ' with an unknown name yields a colour with all ARGB components zero.
            XrChart_VentaDirectaMes_lineal.GetSeriesByName("Plan($)").View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLIN_SeriePlan_DashboardsandReportsP360)
            XrChart_VentaDirectaMes_lineal.GetSeriesByName("Real($)").View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)
            XrChart_VentaDirectaMes_lineal.GetSeriesByName("Real($) Ant").View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLIN_SerieVentaAnterior_DashboardsandReportsP360)
            XrChart_VentaDirectaMes_lineal.GetSeriesByName("Cump($)").View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLINandSELLOUT_SerieCumplimiento_DashboardsandReportsP360)

            XrChart_VentaDirecta_CumplimientosSIERRA.GetSeriesByName("PromMesActual").View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLINandSELLOUT_SerieCumplimiento_DashboardsandReportsP360)
            XrChart_VentaDirecta_CumplimientosCOSTA.GetSeriesByName("PromMesActual").View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLINandSELLOUT_SerieCumplimiento_DashboardsandReportsP360)
            XrChart_VentaDirecta_CumplimientosAUSTRO.GetSeriesByName("PromMesActual").View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLINandSELLOUT_SerieCumplimiento_DashboardsandReportsP360)

            ' The legend swatches use the same colour settings as the chart series, so the legend
            ' matches the lines.
            XrRichTextColorTipoPresupuesto.BackColor = System.Drawing.Color.FromName(vg_color_ChartSELLIN_SeriePlan_DashboardsandReportsP360)
            XrRichTextColorTipoVentas.BackColor = System.Drawing.Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)
            XrRichTextColorTipoVentasAnterior.BackColor = System.Drawing.Color.FromName(vg_color_ChartSELLIN_SerieVentaAnterior_DashboardsandReportsP360)
            XrRichTextColorTipoRotacion.BackColor = System.Drawing.Color.FromName(vg_color_ChartSELLOUT_SerieVentaActual_DashboardsandReportsP360)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Header figures are totals over the whole MAT table. Compute returns DBNull when there are no
    ''' rows or no values, and that is taken as 0.
    ''' </summary>
    Private Sub funcionLlenaInformacionCabeceraResultadosDashboard()
        Try
            '------------------------------------------------------------------------------------ 
            ' Calculo Cabeceras
            '------------------------------------------------------------------------------------
            Dim v_vtamesactual As Decimal = If(Not IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto_mtd)", String.Empty)), oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto_mtd)", String.Empty), 0)
            Dim v_plnmesactual As Decimal = If(Not IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_plan_mtd)", String.Empty)), oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_plan_mtd)", String.Empty), 0)
            Dim v_vtamesanterior As Decimal = If(Not IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto_mtd_anterior)", String.Empty)), oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto_mtd_anterior)", String.Empty), 0)
            Dim v_cumpmesactual As Decimal = 0.0
            Dim v_crecmesactual As Decimal = 0.0

            ' Compliance is sales divided by plan, e.g. 120 / 100 = 1.2, shown as "120.0%". With
            ' no plan it stays 0.
            If v_plnmesactual <> 0 Then
                v_cumpmesactual = v_vtamesactual / v_plnmesactual
            End If
            ' Growth is sales divided by prior sales, minus one. For example, 120 against 100
            ' gives 0.2, shown as "20.0%".
            If v_vtamesanterior <> 0 Then
                v_crecmesactual = (v_vtamesactual / v_vtamesanterior) - 1
            End If

            Dim v_vtaymat As Decimal = If(Not IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto)", String.Empty)), oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto)", String.Empty), 0)
            Dim v_plnymat As Decimal = If(Not IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_plan)", String.Empty)), oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_plan)", String.Empty), 0)
            Dim v_vtaymatanterior As Decimal = If(Not IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto_anterior)", String.Empty)), oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto_anterior)", String.Empty), 0)

            Dim v_cumpymat As Decimal = 0.0
            Dim v_crecymat As Decimal = 0.0

            ' The moving-year compliance and growth follow the same rules as the monthly ones,
            ' using the non-MTD columns.
            If v_plnymat <> 0 Then
                v_cumpymat = v_vtaymat / v_plnymat
            End If

            If v_vtaymatanterior <> 0 Then
                v_crecymat = (v_vtaymat / v_vtaymatanterior) - 1
            End If

            Dim v_uniadesmtd As Decimal = If(Not IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(unidades_mtd)", String.Empty)), oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(unidades_mtd)", String.Empty), 0)
            Dim v_uniadesplanmtd As Decimal = If(Not IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(unidades_plan_mtd)", String.Empty)), oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(unidades_plan_mtd)", String.Empty), 0)
            Dim v_uniadesmtdanterior As Decimal = If(Not IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(unidades_mtd_anterior)", String.Empty)), oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(unidades_mtd_anterior)", String.Empty), 0)


            Dim v_cumpmesactualuniades As Decimal = 0.0
            Dim v_crecmesactualunidades As Decimal = 0.0
            If v_uniadesplanmtd <> 0 Then
                v_cumpmesactualuniades = v_uniadesmtd / v_uniadesplanmtd
            End If

            If v_uniadesmtdanterior <> 0 Then
                v_crecmesactualunidades = (v_uniadesmtd / v_uniadesmtdanterior) - 1
            End If

            Dim v_uniaymat As Decimal = If(Not IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(unidades)", String.Empty)), oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(unidades)", String.Empty), 0)
            Dim v_uniadesplanymat As Decimal = If(Not IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(unidades_plan)", String.Empty)), oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(unidades_plan)", String.Empty), 0)
            Dim v_uniadesanteriorymat As Decimal = If(Not IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(unidades_anterior)", String.Empty)), oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(unidades_anterior)", String.Empty), 0)

            Dim v_cumpymatunides As Decimal = 0.0
            Dim v_crecymatunides As Decimal = 0.0

            If v_uniadesplanymat <> 0 Then
                v_cumpymatunides = v_uniaymat / v_uniadesplanymat
            End If

            If v_uniadesanteriorymat <> 0 Then
                v_crecymatunides = (v_uniaymat / v_uniadesanteriorymat) - 1
            End If
            ' ----------------------------------------------------------------------------------------------------------------------------------------


            'Cabeceras- Llenado de Información 
            XrLabel_venta_mes.Text = Format((v_vtamesactual), "$###,###,##0")
            XrLabel_plan_mes.Text = Format((v_plnmesactual), "$###,###,##0")
            XrLabel_cump_mes.Text = Format((v_cumpmesactual), "0.0%")
            XrLabel_crec_mes.Text = Format((v_crecmesactual), "0.0%")

            XrLabel_venta_mat.Text = Format((v_vtaymat), "$###,###,##0")
            XrLabel_plan_mat.Text = Format((v_plnymat), "$###,###,##0")
            XrLabel_cump_mat.Text = Format((v_cumpymat), "0.0%")
            XrLabel_crec_mat.Text = Format((v_crecymat), "0.0%")

        Catch ex As Exception
            ' On any failure all eight header labels are reset together, so no label keeps a value
            ' from an earlier run. The money labels then read "$0" and the percentages "0.0%".
            XrLabel_venta_mes.Text = Format((0), "$###,###,##0")
            XrLabel_plan_mes.Text = Format((0), "$###,###,##0")
            XrLabel_cump_mes.Text = Format((0), "0.0%")
            XrLabel_crec_mes.Text = Format((0), "0.0%")

            XrLabel_venta_mat.Text = Format((0), "$###,###,##0")
            XrLabel_plan_mat.Text = Format((0), "$###,###,##0")
            XrLabel_cump_mat.Text = Format((0), "0.0%")
            XrLabel_crec_mat.Text = Format((0), "0.0%")
        End Try
    End Sub

End Class
