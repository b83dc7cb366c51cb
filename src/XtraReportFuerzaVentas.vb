' Defines the code side of a DevExpress report, which fills itself just before printing. The
' constructor builds the layout and registers the chart series. The BeforePrint handler reads the
' cut-off date parameter and loads the datasets held in the fields. It then sets date-based
' titles, series colours and header figures in that order, and cancels printing if any step
' throws. The rotation pivot grid computes its sales-compliance cell as a custom summary over the
' drill-down rows behind each cell.
Imports DevExpress.DataAccess.Native.DashboardWebClient
Imports DevExpress.XtraReports.UI.PivotGrid
Imports DevExpress.XtraCharts
Imports DevExpress.XtraExport
Imports DevExpress.Utils.Html.Internal.Outlook
Imports DevExpress.Utils.Svg.FontEdit
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraXmlSerializer.Utils
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPivotGrid.Data
Imports DevExpress.Utils

Partial Public Class XtraReportFuerzaVentas
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Typed datasets for audit, sell-in and sell-out data, created with the report and kept for
    ''' its lifetime.
    ''' </summary>
    Dim oDS_SP_GetFactAuditRXReporteGrafico As New DS_SP_GetFactAuditRXReporteGrafico
    Dim oDS_SP_GetFactAuditRXReporteStandard As New DS_SP_GetFactAuditRXReporteStandard
    Dim oDS_SP_GetFactAuditVTAReporteGrafico As New DS_SP_GetFactAuditVTAReporteGrafico
    Dim oDS_SP_GetFactAuditVTAReporteStandard As New DS_SP_GetFactAuditVTAReporteStandard

    Dim oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha As New DS_SP_GetFactReporteSELLINPeriodos
    Dim oDS_SP_GetFactReporteSELLOUTPeriodos As New DS_SP_GetFactSELLOUTReporteStandard
    Dim oDS_SP_GetFactSELLOUTReporteGrafico As New DS_SP_GetFactSELLOUTReporteGrafico

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent, once the designer-created controls exist.
        funcionRegistraseries()
    End Sub

    Private Sub XtraReportFuerzaVentas_BeforePrint(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.BeforePrint
        Try
            ' CDate throws if the parameter is missing or not convertible to a date, and the
            ' generic handler below catches it.
            v_fechaCorteReporte = CDate(Me.Parameters("p_fechaCorteReporte").Value)

            ' Any exception here skips the title, colour and header steps that follow.
            funcionCargadatosreporte()
            funcionSeteaTitulosDinamicosCampos(v_fechaCorteReporte)
            funcionEstableceColoresSeries()

            funcionLlenaInformacionCabeceraResultadosDashboard()

        Catch bpEx As Module_rutinasGlobalesPharma360.BusinessP360Exception
            Module_rutinasGlobalesPharma360.despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso, bpEx.errorP360Mensaje, String.Empty, "error")
            RegistrarExcepcion(bpEx)
            ' Each handler alerts the user, records the exception and cancels printing, so
            ' printing does not carry on with a half-filled report.
            e.Cancel = True
        Catch ex As InvalidOperationException When ex.Message.Contains("No hay ninguna fila en la posición 0")
            ' The filter matches on the exception's message text, so any other
            ' InvalidOperationException goes to the generic handler instead.
            Module_rutinasGlobalesPharma360.despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso, "No se encontraron datos para generar el reporte.", String.Empty, "error")
            RegistrarExcepcion(ex)
            e.Cancel = True
        Catch ex As Exception
            Module_rutinasGlobalesPharma360.despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso, "Ocurrió un error inesperado al generar el reporte.", String.Empty, "error")
            RegistrarExcepcion(ex)
            e.Cancel = True
        End Try
    End Sub
    Private Sub RegistrarExcepcion(ex As Exception)
    End Sub
    Private Sub XrPivotGrid_Rotacion_CustomSummary(sender As Object, e As DevExpress.XtraReports.UI.PivotGrid.PivotGridCustomSummaryEventArgs) Handles XrPivotGrid_Rotacion.CustomSummary
        Try
            ' Only the compliance field gets custom handling, and every other data field keeps its
            ' normal summary.
            If e.DataField Is calc_cumpliVtas Then
                calc_cumpliVtas.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
                e.DataField.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                e.DataField.CellFormat.FormatString = "n1"
                ' The drill-down source holds the underlying rows of the current cell. Summing
                ' them before dividing gives a ratio of totals, not an average of ratios.
                Dim pdds As PivotDrillDownDataSource = e.CreateDrillDownDataSource()
                Dim i As Integer
                Dim row As PivotDrillDownDataRow
                Dim valor1 As Decimal = 0D
                Dim valor2 As Decimal = 0D

                If e.DataField Is calc_cumpliVtas Then
                    ' Example: sales of 50 and 40 against plans of 60 and 60 give 90 / 120 × 100 =
                    ' 75.0, shown as "75.0" by the n1 format.
                    For i = 0 To pdds.RowCount - 1
                        row = pdds(i)
                        valor1 += CType(row(fieldventavalores_PRORotacion), Decimal)
                        valor2 += CType(row(fieldplanvalores_PRORotacion), Decimal)
                    Next
                    ' When the plan total is zero, CustomValue is left unset and no division
                    ' happens.
                    If valor2 <> 0 Then
                        e.CustomValue = CType(valor1 / valor2, Decimal) * 100
                    End If
                End If
            End If
        Catch ex As Exception
            ' Errors here only raise an alert and do not stop the report.
            Module_AlertasMensajesSistema.despliegaAlertaP360(Me.Container, My.Resources.mensaje_errorEjecucionProceso, ex.Message, String.Empty, My.Resources.error_icon32)
        End Try
    End Sub


End Class
