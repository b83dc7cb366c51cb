' Loads three pivot-grid cubes from stored-procedure table adapters: plan against rotation/sales,
' market audit sales, and prescription audit. When data comes back, it shows the matching tab
' pages and labels each measure column with the chosen comparison period. Each loader runs the
' same steps in order: fill the typed table, check the row count, enable and select the outer and
' inner tab pages, relabel through estableceEtiquetasPeriodosCubos, put the pivot into BI mode,
' then best-fit data cells and column headers. An empty result only shows a warning, and the tabs
' keep their previous state. Any failure is rethrown as a new Exception whose message joins a
' resource text and the process key, with the original exception as the inner exception.
Imports System.Drawing.Printing
Imports DevExpress.Data
Imports DevExpress.Data.Filtering
Imports DevExpress.Utils.Html.Internal
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPdfViewer.Commands
Imports System.Net.Http
Imports DevExpress.XtraPivotGrid
Imports Seguridad.Model
Imports DevExpress.Dashboard
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraPivotGrid.Customization
Imports DevExpress.XtraPivotGrid.Model
Imports DevExpress.XtraCharts.Model
Imports DevExpress.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Microsoft.VisualBasic.Logging
Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports DevExpress.XtraGauges.Base
Imports Microsoft.VisualBasic.CompilerServices

Partial Public Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "ModuloRotacionVentas"
    ''' <summary>
    ''' Fills the plan/rotation cube for one plan version and one set of report filters, then brings
    ''' its tab into view. Captions are chosen by p_procesoaEjecutar, so the key the caller passes
    ''' decides which field group, rotation or sales, gets relabelled.
    ''' </summary>
    Private Sub funcionHabilitaComponentesyLlena_CUBOPLANVENTASYROTACION(p_tablaFiltroReportes As DataTable, p_versionPlanFiltrarFAC As String, p_procesoaEjecutar As String, p_opcionComparacion As String)

        Try
            ' Both the plan version string and the filter DataTable go to the stored procedure
            ' through the adapter. Only the resulting row count decides which branch below runs.
            Me.SP_GetFactPresupuestoSELLINySELLOUTTableAdapter.Fill(Me.DS_SP_GetFactPresupuestoSELLINySELLOUT.SP_GetFactPresupuestoSELLINySELLOUT, p_versionPlanFiltrarFAC, p_tablaFiltroReportes)
            If Me.DS_SP_GetFactPresupuestoSELLINySELLOUT.SP_GetFactPresupuestoSELLINySELLOUT.Rows.Count > 0 Then
                ' A page must be enabled before it is selected. Otherwise the tab control would be
                ' switched to a page the user cannot open.
                tp_VentaRotacion_Historica.PageEnabled = True
                xtp_partPlanVentasRotacion.PageEnabled = True
                ' Outer menu tab first, then the inner tab, so the rotation section and its
                ' plan/rotation page are both in front after loading.
                XtraTab_MenuPrincipal.SelectedTabPage = tp_VentaRotacion_Historica
                XtraTabControl_RotacionyVentas.SelectedTabPage = xtp_partPlanVentasRotacion
                ' The grouping flag is fixed at False here. The population and presentation
                ' dimensions of the rotation or sales cube therefore always end up visible after
                ' this load.
                estableceEtiquetasPeriodosCubos(p_procesoaEjecutar, p_opcionComparacion, False)

                ' Called after the captions are set, so the BI-mode setup and the two best-fit
                ' passes that follow see the final column headers.
                HabilitaModoCuboInformacionBI(PivotGridControl_PlanVentasRotacion)
                ApplyBestFitToDataCells(PivotGridControl_PlanVentasRotacion)
                ApplyBestFitToColumnHeaders(PivotGridControl_PlanVentasRotacion)
                ' The parameter is passed ByVal, so this clears only this method's reference to
                ' the filter table. The caller's variable still points to the same table.
                p_tablaFiltroReportes = Nothing
            Else
                ' No rows: a warning with the no-data message is shown. No tab is enabled or
                ' selected, and the pivot keeps whatever it showed before.
                despliegaAlertaP360(Me, My.Resources.mensaje_alertaEjecucionProceso, My.Resources.mensaje_ConsultaNoTrajoDatos, String.Empty, My.Resources.warning_icon32)
            End If
        Catch ex As Exception
            ' The resource text, a dash and the process key make up the message. For example, key
            ' FACT_ROTACION gives "<message>-FACT_ROTACION". The original exception stays
            ' available as InnerException.
            Throw New Exception(My.Resources.mensaje_alertaEjecucionProceso + "-" + p_procesoaEjecutar, ex)
        End Try

    End Sub
#End Region

#Region "ModuloMercado"
    ''' <summary>
    ''' Market audit loader. Same sequence as the rotation loader, but it uses only the filter table
    ''' (no plan version) and passes the caller's grouping flag on to the caption step.
    ''' </summary>
    Private Sub funcionHabilitaComponentesyLlena_CUBOMERCADO(p_tablaFiltroReportes As DataTable, p_procesoaEjecutar As String, p_opcionComparacion As String, p_agruparCuboGerencial As Boolean)

        Try
            ' The filter table alone parameterises the audit sales query. The adapter writes into
            ' the SP_GetFactAuditVTA table, which the market pivot reads.
            Me.SP_GetFactAuditVTATableAdapter.Fill(Me.DS_SP_GetFactAuditVTA.SP_GetFactAuditVTA, p_tablaFiltroReportes)
            If Me.DS_SP_GetFactAuditVTA.SP_GetFactAuditVTA.Rows.Count > 0 Then
                tp_DDD.PageEnabled = True
                xtp_analisisSegmentosDDD.PageEnabled = True
                XtraTab_MenuPrincipal.SelectedTabPage = tp_DDD
                XtraTabControl_DDD.SelectedTabPage = xtp_analisisSegmentosDDD
                ' Grouping is passed through here. With p_agruparCuboGerencial True and key
                ' FACT_DDD, geographic and product detail dimensions are hidden, leaving a
                ' management-level view.
                estableceEtiquetasPeriodosCubos(p_procesoaEjecutar, p_opcionComparacion, p_agruparCuboGerencial)
                HabilitaModoCuboInformacionBI(PivotGridControl_AuditoriaMercadoFACT)
                ApplyBestFitToDataCells(PivotGridControl_AuditoriaMercadoFACT)
                ApplyBestFitToColumnHeaders(PivotGridControl_AuditoriaMercadoFACT)
                ' Only the local ByVal reference is cleared. The caller's filter table is
                ' untouched.
                p_tablaFiltroReportes = Nothing
            Else
                ' Empty audit result: a warning is shown and the DDD tabs are left as they were.
                despliegaAlertaP360(Me, My.Resources.mensaje_alertaEjecucionProceso, My.Resources.mensaje_ConsultaNoTrajoDatos, String.Empty, My.Resources.warning_icon32)
            End If
        Catch ex As Exception
            ' Wrapped the same way as the other loaders, so the process key appears in the message
            ' whichever cube failed.
            Throw New Exception(My.Resources.mensaje_alertaEjecucionProceso + "-" + p_procesoaEjecutar, ex)
        End Try

    End Sub
#End Region

#Region "ModuloRecetas"
    ''' <summary>
    ''' Prescription audit loader, identical in order to the market loader but filling
    ''' SP_GetFactAuditRX and driving the RX tab and its prescription pivot.
    ''' </summary>
    Private Sub funcionHabilitaComponentesyLlena_CUBOPRESCRIPCIONES(p_tablaFiltroReportes As DataTable, p_procesoaEjecutar As String, p_opcionComparacion As String, p_agruparCuboGerencial As Boolean)

        Try
            ' Filter table in, prescription fact rows out into the typed table bound to the RX
            ' pivot.
            Me.SP_GetFactAuditRXTableAdapter.Fill(Me.DS_SP_GetFactAuditRX.SP_GetFactAuditRX, p_tablaFiltroReportes)
            If Me.DS_SP_GetFactAuditRX.SP_GetFactAuditRX.Rows.Count > 0 Then
                tp_RX.PageEnabled = True
                xtp_dataAnalisisRX.PageEnabled = True
                XtraTab_MenuPrincipal.SelectedTabPage = tp_RX
                XtraTabControl_RX.SelectedTabPage = xtp_dataAnalisisRX
                ' With key FACT_RX and grouping True, the doctor, presentation, population, core,
                ' lab type, district and province fields are hidden.
                estableceEtiquetasPeriodosCubos(p_procesoaEjecutar, p_opcionComparacion, p_agruparCuboGerencial)
                HabilitaModoCuboInformacionBI(PivotGridControl_AuditoriaPrescripcionesFACT)
                ApplyBestFitToDataCells(PivotGridControl_AuditoriaPrescripcionesFACT)
                ApplyBestFitToColumnHeaders(PivotGridControl_AuditoriaPrescripcionesFACT)
                p_tablaFiltroReportes = Nothing
            Else
                ' No prescription rows: only a warning is shown.
                despliegaAlertaP360(Me, My.Resources.mensaje_alertaEjecucionProceso, My.Resources.mensaje_ConsultaNoTrajoDatos, String.Empty, My.Resources.warning_icon32)
            End If
        Catch ex As Exception
            Throw New Exception(My.Resources.mensaje_alertaEjecucionProceso + "-" + p_procesoaEjecutar, ex)
        End Try

    End Sub
#End Region

#Region "deprecated"

#End Region
#Region "UTILITARIOS"
    ''' <summary>
    ''' Relabels pivot measure fields with a current-period and a previous-period suffix, and for
    ''' most process keys hides detail dimensions when a management grouping is requested. Both
    ''' string arguments are upper-cased with ToUpperInvariant, so a Nothing value raises an error
    ''' that the outer handler rewraps.
    ''' </summary>
    Public Sub estableceEtiquetasPeriodosCubos(p_procesoaEjecutar As String, p_opcionComparacion As String, p_agruparCuboGerencial As Boolean)
        Try
            Dim v_etiquetaAnioAct As String = String.Empty
            Dim v_etiquetaAnioant As String = String.Empty

            ' Matching is case-insensitive. For example, "ytd" becomes "YTD" and gives " YTD" and
            ' " YTD-1". Each suffix starts with a space so it can be appended straight to a
            ' caption such as "Plan($)".
            Select Case p_opcionComparacion.ToUpperInvariant
                Case "MAT"
                    v_etiquetaAnioAct = " MAT"
                    v_etiquetaAnioant = " MAT-1"
                Case "YTD"
                    v_etiquetaAnioAct = " YTD"
                    v_etiquetaAnioant = " YTD-1"
                Case "QTD"
                    v_etiquetaAnioAct = " QTD"
                    v_etiquetaAnioant = " QTD-1"
                Case "TRI"
                    v_etiquetaAnioAct = " TRI"
                    v_etiquetaAnioant = " TRI-1"
                ' MLY is the one option whose two suffixes are not X and X-1: the current columns
                ' read MTD and the previous columns read MLY.
                Case "MLY"
                    v_etiquetaAnioAct = " MTD"
                    v_etiquetaAnioant = " MLY"
                Case "MTD"
                    v_etiquetaAnioAct = " MTD"
                    v_etiquetaAnioant = " MTD-1"
                ' Any other option, including an empty string, falls back to the MTD pair.
                Case Else
                    v_etiquetaAnioAct = " MTD"
                    v_etiquetaAnioant = " MTD-1"
            End Select

            ' The process key picks one field group. A key that matches no case changes no caption
            ' or visibility, and no error is raised.
            Select Case p_procesoaEjecutar.ToUpperInvariant
                Case "FACT_ROTACION"
                    ' Visibility is the inverse of the grouping flag. Grouping True hides
                    ' population and presentation; False shows them again, so a later call can
                    ' undo an earlier hide.
                    fieldFactRotacion_POBLACION.Visible = Not p_agruparCuboGerencial
                    fieldFactRotacion_PRESENTACION.Visible = Not p_agruparCuboGerencial
                    fieldFactRotacion_PLAN.Caption = "Plan($)" + v_etiquetaAnioAct
                    fieldFactRotacion_VENTA.Caption = "Rotación($)" + v_etiquetaAnioAct
                    Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Caption = "%C($)" + v_etiquetaAnioAct
                    fieldFactRotacion_UNIDADESPLAN.Caption = "Plan(U)" + v_etiquetaAnioAct
                    fieldFactRotacion_UNIDADESVTA.Caption = "Rotación (U)" + v_etiquetaAnioAct
                    fieldFactRotacion_UNIDADESVTABONIFICADAS.Caption = "Bonif. (U)" + v_etiquetaAnioAct
                    Calc_fieldFactRotacion_CUMPLIMIENTOUNIDADES.Caption = "%C(U)" + v_etiquetaAnioAct
                    Calc_fieldFactRotacion_KPIVALORES.Caption = "KPI" + v_etiquetaAnioAct
                    Calc_fieldFactRotacion_CRECIMIENTO.Caption = "(+/-)Rotación" + v_etiquetaAnioAct
                    fieldFactRotacion_UNIDADESSTOCK.Caption = "Stock(U)" + v_etiquetaAnioAct
                    fieldFactRotacion_VALORESSTOCK.Caption = "Stock($)" + v_etiquetaAnioAct
                    Calc_fieldFactRotacion_DiasInventario.Caption = "Días inventario" + v_etiquetaAnioAct
                    fieldFactRotacion_PLAN_ANT.Caption = "Plan($)" + v_etiquetaAnioant
                    fieldFactRotacion_VENTA_ANT.Caption = "Rotación($)" + v_etiquetaAnioant
                    Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Caption = "%C($)" + v_etiquetaAnioant
                    ' Best-fit runs after every caption in this group has changed, so column
                    ' widths follow the new, longer labels. For example, "Plan($) MAT-1" is wider
                    ' than "Plan($) MTD".
                    BestFitFields(fieldFactRotacion_PLAN, fieldFactRotacion_VENTA, Calc_fieldFactRotacion_CUMPLIMIENTOVALORES, fieldFactRotacion_UNIDADESPLAN, fieldFactRotacion_UNIDADESVTA, fieldFactRotacion_UNIDADESVTABONIFICADAS, Calc_fieldFactRotacion_CUMPLIMIENTOUNIDADES, Calc_fieldFactRotacion_KPIVALORES, Calc_fieldFactRotacion_CRECIMIENTO, fieldFactRotacion_UNIDADESSTOCK, fieldFactRotacion_VALORESSTOCK, Calc_fieldFactRotacion_DiasInventario, fieldFactRotacion_PLAN_ANT, fieldFactRotacion_VENTA_ANT, Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT)
                Case "FACT_VENTAS"
                    fieldFactVentas_POBLACION.Visible = Not p_agruparCuboGerencial
                    fieldFactVentas_PRESENTACION.Visible = Not p_agruparCuboGerencial
                    fieldFactVentas_UNIDADESPLAN.Caption = "Plan(U)" + v_etiquetaAnioAct
                    fieldFactVentas_PLAN.Caption = "Plan($)" + v_etiquetaAnioAct
                    fieldFactVentas_VENTA.Caption = "Venta($)" + v_etiquetaAnioAct
                    Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Caption = "%C($)" + v_etiquetaAnioAct
                    Calc_fieldFactVentas_KPIVALORES.Caption = "KPI($)" + v_etiquetaAnioAct
                    Calc_fieldFactVentas_CRECIMIENTO.Caption = "(+/-)Ventas" + v_etiquetaAnioAct
                    fieldFactVentas_UNIDADESVTA.Caption = "Venta (U)" + v_etiquetaAnioAct
                    fieldFactVentas_UNIDADESVTABONIFICADAS.Caption = "Bonif. (U)" + v_etiquetaAnioAct
                    fieldFactVentas_VENTABRUTA.Caption = "Venta Bruta($)" + v_etiquetaAnioAct
                    fieldFactVentas_DESCUENTO.Caption = "Dscto ($)" + v_etiquetaAnioAct
                    Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Caption = "%C (U)" + v_etiquetaAnioAct
                    fieldFactVentas_VENTA_MetricaVertPlanValores.Caption = "↓Peso Plan ($)" + v_etiquetaAnioAct
                    fieldFactVentas_VENTA_MetricaVertValores.Caption = "↓Peso Venta ($)" + v_etiquetaAnioAct
                    fieldFactVentas_VENTA_MetricaVertUnidades.Caption = "↓Peso Venta (U)" + v_etiquetaAnioAct
                    fieldFactVentas_VENTA_MetricaVertPlanUnidades.Caption = "↓Peso Plan (U)" + v_etiquetaAnioAct
                    fieldFactVentas_PLAN_ANT.Caption = "Plan($)" + v_etiquetaAnioant
                    fieldFactVentas_VENTA_ANT.Caption = "Venta($)" + v_etiquetaAnioant
                    Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Caption = "%C($)" + v_etiquetaAnioant

                    ' The implementation setting decides the wording of the two cost methods and
                    ' their margins: the QX / P&G labels for one value, generic M1 / M2 labels
                    ' otherwise. It is upper-cased first, so the match ignores case.
                    If vg_laboratorio_implementacion.ToUpperInvariant = "NORTARIO" Then
                        fieldFactVentas_CostoVentaMetodo1.Caption = "Costo ventas QX($)" + v_etiquetaAnioAct
                        fieldFactVentas_CostoVentaMetodo2.Caption = "Costo ventas P&G($)" + v_etiquetaAnioAct
                        Calc_fieldFactVentas_MargenCosto1.Caption = "Margen costo ventas QX($)" + v_etiquetaAnioAct
                        Calc_fieldFactVentas_MargenCosto2.Caption = "Margen costo ventas P&G($)" + v_etiquetaAnioAct
                        Calc_fieldFactVentas_PorcMargenCosto1.Caption = "Margen costo ventas QX(%)" + v_etiquetaAnioAct
                        Calc_fieldFactVentas_PorcMargenCosto2.Caption = "Margen costo ventas P&G(%)" + v_etiquetaAnioAct
                    Else
                        fieldFactVentas_CostoVentaMetodo1.Caption = "Costo ventas M1($)" + v_etiquetaAnioAct
                        fieldFactVentas_CostoVentaMetodo2.Caption = "Costo ventas M2($)" + v_etiquetaAnioAct
                        Calc_fieldFactVentas_MargenCosto1.Caption = "Margen costo ventas M1($)" + v_etiquetaAnioAct
                        Calc_fieldFactVentas_MargenCosto2.Caption = "Margen costo ventas M2($)" + v_etiquetaAnioAct
                        Calc_fieldFactVentas_PorcMargenCosto1.Caption = "Margen costo ventas M1(%)" + v_etiquetaAnioAct
                        Calc_fieldFactVentas_PorcMargenCosto2.Caption = "Margen costo ventas M2(%)" + v_etiquetaAnioAct
                    End If

                    ' The MUSD and MSU columns follow the same rule as the others: current-period
                    ' names take v_etiquetaAnioAct, and the _ANT fields take v_etiquetaAnioant.
                    fieldFactVentas_PLAN_MSU.Caption = "Plan(MUSD)" + v_etiquetaAnioAct
                    fieldFactVentas_VENTA_MSU.Caption = "Venta(MUSD)" + v_etiquetaAnioAct
                    fieldFactVentas_PLAN_ANT_MSU.Caption = "Plan(MUSD)" + v_etiquetaAnioant
                    fieldFactVentas_VENTA_ANT_MSU.Caption = "Venta(MUSD)" + v_etiquetaAnioant
                    Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Caption = "%C(MUSD)" + v_etiquetaAnioAct
                    Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Caption = "%C(MUSD)" + v_etiquetaAnioant
                    Calc_fieldFactVentas_CRECIMIENTO_MSU.Caption = "(+/-)Ventas(MUSD)" + v_etiquetaAnioAct
                    fieldFactVentas_PlanUnidades_MSU.Caption = "Plan unid(MSU)" + v_etiquetaAnioAct
                    fieldFactVentas_VentaUnidades_MSU.Caption = "Venta unid(MSU)" + v_etiquetaAnioAct
                    Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.Caption = "%C unid(MSU)" + v_etiquetaAnioAct
                    fieldFactVentas_PresupuestoCostoVentas.Caption = "Presupuesto costo ventas($)" + v_etiquetaAnioAct
                    ' The list covers every field relabelled in this case, including both
                    ' cost-method branches, so widths are recalculated whichever label set was
                    ' applied.
                    BestFitFields(fieldFactVentas_UNIDADESPLAN, fieldFactVentas_PLAN, fieldFactVentas_VENTA, Calc_fieldFactVentas_CUMPLIMIENTOVALORES, Calc_fieldFactVentas_KPIVALORES, Calc_fieldFactVentas_CRECIMIENTO, fieldFactVentas_UNIDADESVTA, fieldFactVentas_UNIDADESVTABONIFICADAS, fieldFactVentas_VENTABRUTA, fieldFactVentas_DESCUENTO, Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES, fieldFactVentas_VENTA_MetricaVertPlanValores, fieldFactVentas_VENTA_MetricaVertValores, fieldFactVentas_VENTA_MetricaVertUnidades, fieldFactVentas_VENTA_MetricaVertPlanUnidades, fieldFactVentas_PLAN_ANT, fieldFactVentas_VENTA_ANT, Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT, fieldFactVentas_PLAN_MSU, fieldFactVentas_VENTA_MSU, fieldFactVentas_PLAN_ANT_MSU, fieldFactVentas_VENTA_ANT_MSU, Calc_fieldFactVentas_CUMPLIMIENTO_MUSD, Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD, Calc_fieldFactVentas_CRECIMIENTO_MSU, fieldFactVentas_PlanUnidades_MSU, fieldFactVentas_VentaUnidades_MSU, Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU, fieldFactVentas_CostoVentaMetodo1, fieldFactVentas_CostoVentaMetodo2, Calc_fieldFactVentas_MargenCosto1, Calc_fieldFactVentas_MargenCosto2, Calc_fieldFactVentas_PorcMargenCosto1, Calc_fieldFactVentas_PorcMargenCosto2, fieldFactVentas_PresupuestoCostoVentas)
                Case "FACT_DDD"
                    ' Nine audit dimensions follow the grouping flag in this case, from
                    ' presentation and brick down to district, province and city.
                    auditVtas_Presentacion.Visible = Not p_agruparCuboGerencial
                    auditVtas_brick.Visible = Not p_agruparCuboGerencial
                    auditVtas_Poblacion.Visible = Not p_agruparCuboGerencial
                    auditVtas_Core.Visible = Not p_agruparCuboGerencial
                    auditVtas_TipoLaboratorio.Visible = Not p_agruparCuboGerencial
                    auditVtas_Tipovisita.Visible = Not p_agruparCuboGerencial
                    auditVtas_Distrito.Visible = Not p_agruparCuboGerencial
                    auditVtas_provincia.Visible = Not p_agruparCuboGerencial
                    auditVtas_ciudad.Visible = Not p_agruparCuboGerencial
                    ' Previous-period laboratory, market and market-share columns are labelled
                    ' first, then the current-period ones. Growth and IE columns only get the
                    ' current-period suffix.
                    auditVtas_Valores_lab_ant.Caption = "Venta Lab($)" + v_etiquetaAnioant
                    auditVtas_Unidades_lab_ant.Caption = "Venta Lab(U)" + v_etiquetaAnioant
                    auditVtas_Valores_mdo_ant.Caption = "Venta Mdo($)" + v_etiquetaAnioant
                    auditVtas_Unidades_mdo_ant.Caption = "Venta Mdo(U)" + v_etiquetaAnioant
                    auditVtas_calc_MarketShare_Valores_ant.Caption = "MS(%)($)" + v_etiquetaAnioant
                    auditVtas_calc_MarketShare_Unidades_ant.Caption = "MS(%)(U)" + v_etiquetaAnioant
                    auditVtas_Valores_lab_act.Caption = "Venta Lab($)" + v_etiquetaAnioAct
                    auditVtas_Unidades_lab_act.Caption = "Venta Lab(U)" + v_etiquetaAnioAct
                    auditVtas_Valores_mdo_act.Caption = "Venta Mdo($)" + v_etiquetaAnioAct
                    auditVtas_Unidades_mdo_act.Caption = "Venta Mdo(U)" + v_etiquetaAnioAct
                    auditVtas_calc_MarketShare_Valores_act.Caption = "MS(%)($)" + v_etiquetaAnioAct
                    auditVtas_calc_MarketShare_Unidades_act.Caption = "MS(%)(U)" + v_etiquetaAnioAct
                    auditVtas_calc_Crecimiento_Valores_lab.Caption = "(+/-) Lab($)" + v_etiquetaAnioAct
                    auditVtas_calc_Crecimiento_Unidades_lab.Caption = "(+/-) Lab(U)" + v_etiquetaAnioAct
                    auditVtas_calc_Crecimiento_Valores_mdo.Caption = "(+/-) Mdo($)" + v_etiquetaAnioAct
                    auditVtas_calc_Crecimiento_Unidades_mdo.Caption = "(+/-) Mdo(U)" + v_etiquetaAnioAct
                    auditVtas_calc_Valores_IE.Caption = "IE($)" + v_etiquetaAnioAct
                    auditVtas_calc_Unidades_IE.Caption = "IE(U)" + v_etiquetaAnioAct
                    ' This list also best-fits auditVtas_Presentacion, brick, colaborador and
                    ' Poblacion, not just the relabelled measures. auditVtas_colaborador is sized
                    ' here even though this method never changes its visibility.
                    BestFitFields(auditVtas_Presentacion, auditVtas_brick, auditVtas_colaborador, auditVtas_Poblacion, auditVtas_Valores_lab_ant, auditVtas_Unidades_lab_ant, auditVtas_Valores_mdo_ant, auditVtas_Unidades_mdo_ant, auditVtas_calc_MarketShare_Valores_ant, auditVtas_calc_MarketShare_Unidades_ant, auditVtas_Valores_lab_act, auditVtas_Unidades_lab_act, auditVtas_Valores_mdo_act, auditVtas_Unidades_mdo_act, auditVtas_calc_MarketShare_Valores_act, auditVtas_calc_MarketShare_Unidades_act, auditVtas_calc_Crecimiento_Valores_lab, auditVtas_calc_Crecimiento_Unidades_lab, auditVtas_calc_Crecimiento_Valores_mdo, auditVtas_calc_Crecimiento_Unidades_mdo, auditVtas_calc_Valores_IE, auditVtas_calc_Unidades_IE)
                Case "FACT_RX"
                    ' Seven RX dimensions follow the grouping flag. The measure captions below do
                    ' not depend on it.
                    rx_fieldmedico.Visible = Not p_agruparCuboGerencial
                    rx_fieldPresentacion.Visible = Not p_agruparCuboGerencial
                    rx_fieldpoblacion.Visible = Not p_agruparCuboGerencial
                    rx_fieldCore.Visible = Not p_agruparCuboGerencial
                    rx_fieldtipolaboratorio.Visible = Not p_agruparCuboGerencial
                    rx_fieldDistrito.Visible = Not p_agruparCuboGerencial
                    rx_fieldProvincia.Visible = Not p_agruparCuboGerencial
                    rx_fieldprescripciones_lab_ant.Caption = "RX Lab" + v_etiquetaAnioant
                    rx_fieldprescripciones_mdo_ant.Caption = "RX Mdo" + v_etiquetaAnioant
                    rxCalc_marketShare_ant.Caption = "MS(%)" + v_etiquetaAnioant
                    rx_fieldprescripciones_lab_act.Caption = "RX Lab" + v_etiquetaAnioAct
                    rx_fieldprescripciones_mdo_act.Caption = "RX Mdo" + v_etiquetaAnioAct
                    rxCalc_marketShare_act.Caption = "MS(%)" + v_etiquetaAnioAct
                    rxCalc_crecimientoLaboratorio_1.Caption = "(+/-)Lab" + v_etiquetaAnioAct
                    rxCalc_crecimientoMercado.Caption = "(+/-)Mdo" + v_etiquetaAnioAct
                    ' The IE caption gets no period suffix, unlike every other RX measure, so it
                    ' reads the same for any comparison option.
                    rxCalc_IE.Caption = "IE"
                    BestFitFields(rx_fieldprescripciones_lab_ant, rx_fieldprescripciones_mdo_ant, rxCalc_marketShare_ant, rx_fieldprescripciones_lab_act, rx_fieldprescripciones_mdo_act, rxCalc_marketShare_act, rxCalc_crecimientoLaboratorio_1, rxCalc_crecimientoMercado, rxCalc_IE)
            End Select
        Catch ex As Exception
            ' Any failure while labelling is rethrown with the generic process-error resource
            ' text. When called from a loader, it is then wrapped again there with the process
            ' key.
            Throw New Exception(My.Resources.mensaje_errorEjecucionProceso, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Best-fits any number of pivot fields passed as arguments. A Nothing array exits at once, a
    ''' Nothing entry is skipped, and a call with no arguments just receives an empty array, so none
    ''' of these cases raise an error.
    ''' </summary>
    Private Sub BestFitFields(ParamArray fields() As PivotGridField)
        If fields Is Nothing Then Exit Sub
        For Each fld In fields
            If fld Is Nothing Then Continue For
            fld.BestFit()
        Next
    End Sub
#End Region
End Class
