' Colors the report's chart series and summary-box swatches from global color-name settings,
' computes a custom compliance percentage for the sales pivot grid, fills the header texts, logos
' and cut-off date label, and fills the sell-in and sell-out summary box. The summary figures are
' summed from the first table of two datasets, so those tables must already be loaded with the
' expected columns before funcionLlenaInformacionCabeceraResultadosDashboard runs. Every ratio is
' computed only when its denominator is nonzero and otherwise stays at 0, which prints as "0.0%".
' The pivot handler is raised by the grid for each cell, separately from the other routines.
#Region "Librerias"

Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.UserDesigner
Imports DevExpress.XtraPivotGrid.Data
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraEditors
Imports DevExpress.Charts.Native
Imports DevExpress.XtraCharts
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraRichEdit

#End Region

Partial Public Class XtraReportFuerzaVentas
    Inherits DevExpress.XtraReports.UI.XtraReport


#Region "Variables Globales"

#End Region

#Region "Funciones"

    ''' <summary>
    ''' Looks up each series by name and assigns a color from a global color-name setting. If a
    ''' lookup yields no series, dereferencing it throws, and the empty Catch then silently skips
    ''' every later assignment. So the order matters: controls after the failing line keep their
    ''' designer colors.
    ''' </summary>
    Private Sub funcionEstableceColoresSeries()

        'Genera la leyenda de los indicadores de acuerdo con la escala de colores
        Try

            'ColoresSeries
            CType(XrChart_Ventas.GetSeriesByName("Plan($)"), DevExpress.XtraCharts.SeriesBase).View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLIN_SeriePlan_DashboardsandReportsP360)
            ' The compliance color variable is shared by the sell-in and rotation charts, so both
            ' compliance series always match.
            CType(XrChart_Ventas.GetSeriesByName("Cump($)"), DevExpress.XtraCharts.SeriesBase).View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLINandSELLOUT_SerieCumplimiento_DashboardsandReportsP360)
            CType(XrChart_Ventas.GetSeriesByName("Real($)"), DevExpress.XtraCharts.SeriesBase).View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)
            CType(XrChart_Ventas.GetSeriesByName("Real($) Ant"), DevExpress.XtraCharts.SeriesBase).View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLIN_SerieVentaAnterior_DashboardsandReportsP360)

            ' The rotation chart takes the SELLOUT plan and current-sale settings, while
            ' compliance reuses the shared color.
            CType(XrChart_Rotacion.GetSeriesByName("Rot_Plan($)"), DevExpress.XtraCharts.SeriesBase).View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLOUT_SeriePlan_DashboardsandReportsP360)
            CType(XrChart_Rotacion.GetSeriesByName("Rot_Cump($)"), DevExpress.XtraCharts.SeriesBase).View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLINandSELLOUT_SerieCumplimiento_DashboardsandReportsP360)
            CType(XrChart_Rotacion.GetSeriesByName("Rot_Real($)"), DevExpress.XtraCharts.SeriesBase).View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLOUT_SerieVentaActual_DashboardsandReportsP360)

            CType(XrChart_MERCADO.GetSeriesByName("RX Mdo MTD"), DevExpress.XtraCharts.SeriesBase).View.Color = System.Drawing.Color.FromName(vg_color_ChartAUDITS_SerieDataMercado_DashboardsandReportsP360)
            CType(XrChart_MERCADO.GetSeriesByName("RX Lab MTD"), DevExpress.XtraCharts.SeriesBase).View.Color = System.Drawing.Color.FromName(vg_color_ChartAUDITS_SerieDataLaboratorio_DashboardsandReportsP360)

            ' The same market and laboratory colors as XrChart_MERCADO are used, so both audit
            ' charts look alike.
            CType(XrChart_RX.GetSeriesByName("RX Mdo MTD"), DevExpress.XtraCharts.SeriesBase).View.Color = System.Drawing.Color.FromName(vg_color_ChartAUDITS_SerieDataMercado_DashboardsandReportsP360)
            CType(XrChart_RX.GetSeriesByName("RX Lab MTD"), DevExpress.XtraCharts.SeriesBase).View.Color = System.Drawing.Color.FromName(vg_color_ChartAUDITS_SerieDataLaboratorio_DashboardsandReportsP360)

            'Colores Cuadro Resumen
            DirectCast(XrRichTextColorTipoPresupuesto, XRRichText).BackColor = Color.FromName(vg_color_ChartSELLIN_SeriePlan_DashboardsandReportsP360)
            ' Each swatch reuses exactly the variable of its chart series. Budget matches Plan($),
            ' sales matches Real($), previous sales matches Real($) Ant, and rotation matches
            ' Rot_Real($).
            DirectCast(XrRichTextColorTipoVentas, XRRichText).BackColor = Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)
            DirectCast(XrRichTextColorTipoVentasAnterior, XRRichText).BackColor = Color.FromName(vg_color_ChartSELLIN_SerieVentaAnterior_DashboardsandReportsP360)
            DirectCast(XrRichTextColorTipoRotacion, XRRichText).BackColor = Color.FromName(vg_color_ChartSELLOUT_SerieVentaActual_DashboardsandReportsP360)

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Only the calc_cumpliVentas cells are recomputed here; other data fields keep their normal
    ''' summaries. Each cell gets the summed sales divided by the summed plan of its underlying
    ''' records, times 100, rather than an aggregate of stored percentages.
    ''' </summary>
    Private Sub XrPivotGrid_Ventas_CustomSummary(sender As Object, e As DevExpress.XtraReports.UI.PivotGrid.PivotGridCustomSummaryEventArgs) Handles XrPivotGrid_Ventas.CustomSummary

        Try

            If e.DataField Is calc_cumpliVentas Then

                ' Setting Custom makes the grid take e.CustomValue for this field. It is set again
                ' on every call.
                calc_cumpliVentas.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
                e.DataField.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                ' "n1" shows one decimal, so 83.333 displays as "83.3". No percent sign is added,
                ' because the value is already scaled by 100.
                e.DataField.CellFormat.FormatString = "n1"

                ' The drill-down source holds the raw rows behind the current cell, so totals and
                ' subtotals are rebuilt from rows, not from child cells.
                Dim dr As PivotDrillDownDataSource = e.CreateDrillDownDataSource()

                Dim i As Integer
                Dim ventaNeto As Decimal
                Dim planValor As Decimal

                If e.DataField Is calc_cumpliVentas Then
                    ' The accumulators are locals and start at 0 on each call. A DBNull or
                    ' non-numeric value makes CDec throw, and the Catch shows the alert.
                    For i = 0 To dr.RowCount - 1
                        Dim row As PivotDrillDownDataRow = dr(i)
                        ventaNeto = CDec(row(fieldventavalores_PROVentas)) + ventaNeto
                        planValor = CDec(row(fieldplanvalores_PROVentas)) + planValor
                    Next
                    ' When the plan is 0, CustomValue is left unassigned. Example: rows with
                    ' sales/plan of 50/40 and 30/60 give 80/100*100 = 80, shown as "80.0".
                    If planValor <> 0 Then
                        e.CustomValue = (ventaNeto / planValor) * 100
                    End If
                End If
            End If

        Catch ex As Exception
            ' Errors are shown through the shared alert routine with the exception message instead
            ' of propagating into report rendering.
            despliegaAlertaP360(Me.Container, My.Resources.mensaje_errorEjecucionProceso, ex.Message, String.Empty, My.Resources.error_icon32)
        End Try

    End Sub

    ''' <summary>
    ''' Fills the report header from global values and resources: the fixed footer text, title, both
    ''' logos, description body, cut-off month label and the region and line labels. Anything the
    ''' Try stops before keeps its designer content, because the Catch is empty.
    ''' </summary>
    Public Sub funcionSeteaTitulosDinamicosCampos(p_fechaCorteReporte As DateTime)

        'p_fechaCorteReporte: variable que almacena la fecha dentro de los parametros del reporte y que sirve como punto de partida para la sugerencia de fechas
        Dim nombreMesActual As String

        ' MonthName returns the full month name (False means not abbreviated) in the current
        ' culture, and the result is uppercased.
        nombreMesActual = MonthName(p_fechaCorteReporte.Month, False).ToUpper

        Dim v_ano_actual As Integer
        Dim v_ano_pasado As Integer

        Try

            ' Both years come from the parameter's date: a date in year Y gives Y and Y-1.
            v_ano_actual = p_fechaCorteReporte.Year
            v_ano_pasado = p_fechaCorteReporte.Year - 1

            Me.XrRichTextTrademarkGalteria.Text = "Powered by: Pharma360° ™ Galteria ® Derechos Intelectuales"
            Me.XrRichTextTituloReporte.Text = vg_reporte_reportes_p360
            Me.XrPictureLogoEmpresaImplementacion.Image = vg_imagen_mediana_logo_empresarial_laboratorio_implementacion
            Me.XrPictureLogoGalteria.Image = vg_imagen_mediana_logo_Galteria
            Me.XrRichText_DescripcionReporte.Text = My.Resources.recurso_reporte_FuerzaVentasPanelProductos_email_body
            ' Month and year are read from the class field v_fechaCorteReporte. This produces
            ' "<month name> del <year>", with the month as MonthName returns it, not uppercased.
            Me.XrLabelFechaCorteReporte.Text = (MonthName(v_fechaCorteReporte.Month, False) & " del " & v_fechaCorteReporte.Year.ToString)
            Me.XrRichTextEtiquetasRegiones.Text = vg_etiquetaRegiones_ReportesP360
            Me.XrRichTextEtiquetasLineas.Text = vg_etiquetaLineas_ReportesP360
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Builds two blocks each for sell-in and sell-out: a month-to-date block (_mtd columns) and an
    ''' accumulated block (the same columns without _mtd). Each block has a sale, a plan, a
    ''' compliance of sale/plan and a growth of sale/previous sale - 1.
    ''' </summary>
    Private Sub funcionLlenaInformacionCabeceraResultadosDashboard()

        'Llena las variables propias de los resultados del dashboard que muestran al cabezote de cifras que acompaña los graficos y grids
        Dim Sellin_venta_mes As Decimal
        Dim Sellin_plan_mes As Decimal
        Dim Sellin_cumpli_mes As Decimal
        ' Despite the name, this holds the summed previous-period sales, which is the base for
        ' monthly growth.
        Dim Sellin_plan_anterior_mes As Decimal
        Dim Sellin_crece_mes As Decimal

        Dim Sellin_venta_mat As Decimal
        Dim Sellin_plan_mat As Decimal
        Dim Sellin_cumpli_mat As Decimal
        Dim Sellin_plan_anterior_mat As Decimal
        Dim Sellin_crece_mat As Decimal

        Dim Sellout_venta_mes As Decimal
        Dim Sellout_plan_mes As Decimal
        Dim Sellout_cumpli_mes As Decimal
        Dim Sellout_plan_anterior_mes As Decimal
        Dim Sellout_crece_mes As Decimal

        Dim Sellout_venta_mat As Decimal
        Dim Sellout_plan_mat As Decimal
        Dim Sellout_cumpli_mat As Decimal
        Dim Sellout_plan_anterior_mat As Decimal
        Dim Sellout_crece_mat As Decimal


        Try

            'Sellin_venta_mes
            If IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto_mtd)", String.Empty)) = False Then

                ' DataTable.Compute returns DBNull when the table has no rows or only null values,
                ' hence the check. The sum is computed a second time here and converted implicitly
                ' to Decimal.
                Sellin_venta_mes = (oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto_mtd)", String.Empty))

            Else

                ' An empty table prints as "$0" instead of failing the conversion.
                Sellin_venta_mes = 0

            End If

            'Sellin_plan_mes
            If IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_plan_mtd)", String.Empty)) = False Then

                Sellin_plan_mes = (oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_plan_mtd)", String.Empty))

            Else

                Sellin_plan_mes = 0

            End If

            'Sellin_plan_anterior_mes
            If IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto_mtd_anterior)", String.Empty)) = False Then

                Sellin_plan_anterior_mes = (oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto_mtd_anterior)", String.Empty))

            Else

                Sellin_plan_anterior_mes = 0

            End If

            'SELLIN
            'Sellin_cumpli_mes
            If Sellin_plan_mes <> 0 Then
                ' The ratio is kept as a fraction, and the "0.0%" format multiplies it by 100. A
                ' sale of 1,200 over a plan of 1,000 gives 1.2, shown as "120.0%".
                Sellin_cumpli_mes = Sellin_venta_mes / Sellin_plan_mes
            End If

            'Sellin_crece_mes
            If Sellin_plan_anterior_mes <> 0 Then
                ' A sale of 1,100 against 1,000 the previous period gives 0.1, shown as "10.0%". A
                ' drop to 900 gives -0.1, shown as "-10.0%".
                Sellin_crece_mes = (Sellin_venta_mes / Sellin_plan_anterior_mes) - 1
            End If

            'Sellin_venta_mat
            If IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto)", String.Empty)) = False Then

                Sellin_venta_mat = (oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto)", String.Empty))

            Else

                Sellin_venta_mat = 0

            End If

            'Sellin_plan_mat
            If IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_plan)", String.Empty)) = False Then

                Sellin_plan_mat = (oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_plan)", String.Empty))

            Else

                Sellin_plan_mat = 0

            End If

            'Sellin_plan_anterior_mat
            If IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto_anterior)", String.Empty)) = False Then

                ' The accumulated growth base is valor_venta_neto_anterior, matching the
                ' accumulated sale column valor_venta_neto.
                Sellin_plan_anterior_mat = (oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto_anterior)", String.Empty))

            Else

                Sellin_plan_anterior_mat = 0

            End If

            'Sellin_cumpli_mat
            If Sellin_plan_mat <> 0 Then
                Sellin_cumpli_mat = Sellin_venta_mat / Sellin_plan_mat
            End If

            'Sellin_crece_mat
            If Sellin_plan_anterior_mat <> 0 Then
                Sellin_crece_mat = (Sellin_venta_mat / Sellin_plan_anterior_mat) - 1
            End If

            'SELLOUT

            'Sellout_venta_mes
            If IsDBNull(oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_venta_mtd)", String.Empty)) = False Then

                ' Sell-out month-to-date sales come from valor_venta_mtd, while sell-in uses
                ' valor_venta_neto_mtd, so column names differ between the two datasets.
                Sellout_venta_mes = (oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_venta_mtd)", String.Empty))

            Else

                Sellout_venta_mes = 0

            End If

            'Sellout_plan_mes
            If IsDBNull(oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_plan_mtd)", String.Empty)) = False Then

                Sellout_plan_mes = (oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_plan_mtd)", String.Empty))

            Else

                Sellout_plan_mes = 0

            End If

            'Sellout_plan_anterior_mes
            If IsDBNull(oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_venta_mtd_anterior)", String.Empty)) = False Then

                Sellout_plan_anterior_mes = (oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_venta_mtd_anterior)", String.Empty))

            Else

                Sellout_plan_anterior_mes = 0

            End If

            'Sellout_cumpli_mes
            If Sellout_plan_mes <> 0 Then
                ' These are the same compliance rules as sell-in: the value stays 0 when the plan
                ' is 0.
                Sellout_cumpli_mes = Sellout_venta_mes / Sellout_plan_mes
            End If

            'Sellout_crece_mes
            If Sellout_plan_anterior_mes <> 0 Then
                Sellout_crece_mes = (Sellout_venta_mes / Sellout_plan_anterior_mes) - 1
            End If

            'Sellout_venta_mat
            If IsDBNull(oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_venta_neto)", String.Empty)) = False Then

                ' Unlike its month-to-date column, the accumulated sell-out sale column keeps the
                ' _neto part of the name.
                Sellout_venta_mat = (oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_venta_neto)", String.Empty))

            Else

                Sellout_venta_mat = 0

            End If

            'Sellout_plan_mat
            If IsDBNull(oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_plan)", String.Empty)) = False Then

                Sellout_plan_mat = (oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_plan)", String.Empty))

            Else

                Sellout_plan_mat = 0

            End If

            'Sellout_plan_anterior_mat
            If IsDBNull(oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_venta_neto_anterior)", String.Empty)) = False Then

                Sellout_plan_anterior_mat = (oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_venta_neto_anterior)", String.Empty))

            Else

                Sellout_plan_anterior_mat = 0

            End If

            'Sellout_cumpli_mat
            If Sellout_plan_mat <> 0 Then
                Sellout_cumpli_mat = Sellout_venta_mat / Sellout_plan_mat
            End If

            'Sellout_crece_mat
            If Sellout_plan_anterior_mat <> 0 Then
                ' Growth against a zero previous value stays 0, so it cannot be told apart from
                ' flat sales.
                Sellout_crece_mat = (Sellout_venta_mat / Sellout_plan_anterior_mat) - 1
            End If

            'Enviar la información al cuadro resumen del Reporte
            'SELLIN
            Me.XrLabel_venta_mes.Text = Format(Sellin_venta_mes, "$###,###,##0")
            ' The money format rounds away decimals and adds group separators, so 1234567.6
            ' becomes "$1,234,568". The separators follow the current culture.
            Me.XrLabel_plan_mes.Text = Format(Sellin_plan_mes, "$###,###,##0")
            Me.XrLabel_cump_mes.Text = Format(Sellin_cumpli_mes, "0.0%")
            Me.XrLabel_crec_mes.Text = Format(Sellin_crece_mes, "0.0%")
            Me.XrLabel_venta_mat.Text = Format(Sellin_venta_mat, "$###,###,##0")
            Me.XrLabel_plan_mat.Text = Format(Sellin_plan_mat, "$###,###,##0")
            Me.XrLabel_cump_mat.Text = Format(Sellin_cumpli_mat, "0.0%")
            Me.XrLabel_crec_mat.Text = Format(Sellin_crece_mat, "0.0%")

            'SELLOUT
            Me.XrLabel_venta_mes_SellOut.Text = Format(Sellout_venta_mes, "$###,###,##0")
            Me.XrLabel_plan_mes_SellOut.Text = Format(Sellout_plan_mes, "$###,###,##0")
            Me.XrLabel_cump_mes_SellOut.Text = Format(Sellout_cumpli_mes, "0.0%")
            Me.XrLabel_crec_mes_SellOut.Text = Format(Sellout_crece_mes, "0.0%")
            Me.XrLabel_venta_mat_SellOut.Text = Format(Sellout_venta_mat, "$###,###,##0")
            Me.XrLabel_plan_mat_SellOut.Text = Format(Sellout_plan_mat, "$###,###,##0")
            Me.XrLabel_cump_mat_SellOut.Text = Format(Sellout_cumpli_mat, "0.0%")
            Me.XrLabel_crec_mat_SellOut.Text = Format(Sellout_crece_mat, "0.0%")

        Catch ex As Exception

            'Enviar la información al cuadro resumen del Reporte
            'SELLIN
            Me.XrLabel_venta_mes.Text = Format(0, "$###,###,##0")
            ' On any failure, the sell-in labels are reset to "$0" and "0.0%" regardless of what
            ' was computed.
            Me.XrLabel_plan_mes.Text = Format(0, "$###,###,##0")
            Me.XrLabel_cump_mes.Text = Format(0, "0.0%")
            Me.XrLabel_crec_mes.Text = Format(0, "0.0%")
            Me.XrLabel_venta_mat.Text = Format(0, "$###,###,##0")
            Me.XrLabel_plan_mat.Text = Format(0, "$###,###,##0")
            Me.XrLabel_cump_mat.Text = Format(0, "0.0%")
            Me.XrLabel_crec_mat.Text = Format(0, "0.0%")

            'SELLOUT
            Me.XrLabel_venta_mes_SellOut.Text = Format(Sellout_venta_mes, "$###,###,##0")
            ' The sell-out labels instead show the values reached before the failure. Any variable
            ' never assigned keeps the Decimal default of 0.
            Me.XrLabel_plan_mes_SellOut.Text = Format(Sellout_plan_mes, "$###,###,##0")
            Me.XrLabel_cump_mes_SellOut.Text = Format(Sellout_cumpli_mes, "0.0%")
            Me.XrLabel_crec_mes_SellOut.Text = Format(Sellout_crece_mes, "0.0%")
            Me.XrLabel_venta_mat_SellOut.Text = Format(Sellout_venta_mat, "$###,###,##0")
            Me.XrLabel_plan_mat_SellOut.Text = Format(Sellout_plan_mat, "$###,###,##0")
            Me.XrLabel_cump_mat_SellOut.Text = Format(Sellout_cumpli_mat, "0.0%")
            Me.XrLabel_crec_mat_SellOut.Text = Format(Sellout_crece_mat, "0.0%")

        End Try

    End Sub

#End Region

End Class
