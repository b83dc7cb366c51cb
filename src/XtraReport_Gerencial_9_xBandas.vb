' Prepares a management report for printing and computes percentage summaries in two of its pivot
' grids. The constructor builds the designer components and then registers series. Before
' printing, the report reads the cut-off date parameter, loads the data, and then sets dynamic
' titles, period titles, series colors and the header results, in that order. Both CustomSummary
' handlers replace the default aggregation of two calculated data fields each. The new value is
' the sum of one field divided by the sum of another, taken over the cell's drill-down rows and
' formatted as a percentage.
Imports System.Reflection
Imports DevExpress.Export
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPivotGrid.Data
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI.PivotGrid

Partial Public Class XtraReport_Gerencial
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
        ' funcionRegistraseries runs after InitializeComponent, so the designer-created controls
        ' already exist when it is called.
        funcionRegistraseries()
    End Sub

    Private oDS_SP_GetFactReporteSELLINPeriodos_xfechaTodosFiltros As New DS_SP_GetFactReporteSELLINPeriodos
    Private oDS_SP_GetFactReporteSELLINPeriodos_xAnio As New DS_SP_GetFactReporteSELLINPeriodos
    Private oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha As New DS_SP_GetFactReporteSELLINPeriodos
    Private oDS_SP_GetFactReporteSELLOUTPeriodos As New DS_SP_GetFactReporteSELLOUTPeriodos

    Private Sub XtraReport_Gerencial_BeforePrint(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.BeforePrint
        Try
            ' The cut-off date is read first because the title step receives it together with
            ' v_periodo; a value CDate cannot convert throws into the generic catch below.
            v_fechaCorteReporte = CDate(Me.Parameters.Item("p_fechaCorteReporte").Value)
            funcionCargaDatosReporte()
            funcionSeteaTitulosDinamicosCampos(v_periodo, v_fechaCorteReporte)
            funcionSeteaTitulosPeriodos()
            funcionEstableceColoresSeries()
            funcionLlenaInformacionCabeceraResultadosDashboard()
        Catch ex As Module_rutinasGlobalesPharma360.BusinessP360Exception
            despliegaAlertaP360yMessageBox(Me.Container,
                                   My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje,
                                   String.Empty, "error")
            e.Cancel = True
        Catch ex As Exception
            ' Any other exception is rethrown as a plain Exception with the current method's
            ' signature appended to the message, without the original as inner exception.
            Throw New Exception(ex.Message & System.Reflection.MethodInfo.GetCurrentMethod.ToString())
        End Try
    End Sub

    Private Sub XrPivotGrid_VentaDirectaRegion_CustomSummary(sender As Object, e As DevExpress.XtraReports.UI.PivotGrid.PivotGridCustomSummaryEventArgs) Handles XrPivotGrid_VentaDirectaRegion.CustomSummary
        Try
            ' Only these two calculated fields get a custom value; every other data field keeps
            ' its own summary.
            If e.DataField Is calcCump_regVTA Or e.DataField Is calcCump_regVTA_mes Then
                e.DataField.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
                e.DataField.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                e.DataField.CellFormat.FormatString = "p"
                ' Clearing the value first leaves the cell empty when the plan total is zero,
                ' since the division below is then skipped.
                e.CustomValue = Nothing
                ' The drill-down source holds the underlying data rows of the current cell, so the
                ' ratio is built from raw sums rather than from child ratios.
                Dim drillDownDS As PivotDrillDownDataSource = e.CreateDrillDownDataSource()
                If e.DataField Is calcCump_regVTA Then
                    Dim sumaVenta As Decimal = 0
                    Dim sumaPlan As Decimal = 0
                    For i As Integer = 0 To drillDownDS.RowCount - 1
                        Dim drillDownRow As PivotDrillDownDataRow = drillDownDS(i)
                        sumaVenta += CDec(drillDownRow(fieldVALORVENTANETO_regVTA))
                        sumaPlan += CDec(drillDownRow(fieldVALORPLAN_regVTA))
                    Next i
                    ' Ratio of sums, not an average of ratios: rows 90/100 and 10/50 give 100/150
                    ' ≈ 0.667, shown as 66.67% with the "p" format, whereas averaging would give
                    ' 0.55.
                    If sumaPlan <> 0 Then e.CustomValue = sumaVenta / sumaPlan
                ElseIf e.DataField Is calcCump_regVTA_mes Then
                    Dim sumaVenta As Decimal = 0
                    Dim sumaPlan As Decimal = 0
                    For i As Integer = 0 To drillDownDS.RowCount - 1
                        Dim drillDownRow As PivotDrillDownDataRow = drillDownDS(i)
                        sumaVenta += CDec(drillDownRow(fieldVALORVENTANETO_MES_regVTA))
                        sumaPlan += CDec(drillDownRow(fieldVALORPLAN_Mes_regVTA))
                    Next i
                    ' Same computation as above, over the month-level pair of fields.
                    If sumaPlan <> 0 Then e.CustomValue = sumaVenta / sumaPlan
                End If
            End If
        Catch ex As Exception
            ' Errors, including a CDec failure on a non-numeric row value, are shown as an alert
            ' and swallowed, so rendering continues.
            despliegaAlertaP360(Me.Container,
                                    My.Resources.mensaje_errorEjecucionProceso, ex.Message,
                                    String.Empty, My.Resources.error_icon32)
        End Try
    End Sub

    Private Sub XrPivotGrid_VentaDirectaLinea_CustomSummary(sender As Object, e As DevExpress.XtraReports.UI.PivotGrid.PivotGridCustomSummaryEventArgs) Handles XrPivotGrid_VentaDirectaLinea.CustomSummary
        Try
            ' Mirrors the region grid's handler for this grid's two calculated fields, but it does
            ' not clear CustomValue before computing.
            If e.DataField Is calcCUMPMES_linVTA Or e.DataField Is calcCUMP_linVTA Then
                e.DataField.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
                e.DataField.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                e.DataField.CellFormat.FormatString = "p"
                Dim drillDownDS As PivotDrillDownDataSource = e.CreateDrillDownDataSource()
                If e.DataField Is calcCUMP_linVTA Then
                    Dim sumaVenta As Decimal = 0
                    Dim sumaPlan As Decimal = 0
                    For i As Integer = 0 To drillDownDS.RowCount - 1
                        Dim drillDownRow As PivotDrillDownDataRow = drillDownDS(i)
                        sumaVenta += CDec(drillDownRow(fieldVENTA_linVTA))
                        sumaPlan += CDec(drillDownRow(fieldPLAN_linVTA))
                    Next i
                    ' A zero plan total skips the division, so no custom value is assigned for
                    ' that cell.
                    If sumaPlan <> 0 Then e.CustomValue = sumaVenta / sumaPlan
                ElseIf e.DataField Is calcCUMPMES_linVTA Then
                    Dim sumaVenta As Decimal = 0
                    Dim sumaPlan As Decimal = 0
                    For i As Integer = 0 To drillDownDS.RowCount - 1
                        Dim drillDownRow As PivotDrillDownDataRow = drillDownDS(i)
                        sumaVenta += CDec(drillDownRow(fieldVENTAMES_linVTA))
                        sumaPlan += CDec(drillDownRow(fieldPLANMES_linVTA))
                    Next i
                    ' Month-level ratio from the monthly pair of fields, with the same zero-plan
                    ' guard.
                    If sumaPlan <> 0 Then e.CustomValue = sumaVenta / sumaPlan
                End If
            End If
        Catch ex As Exception
            despliegaAlertaP360(Me.Container,
                                    My.Resources.mensaje_errorEjecucionProceso, ex.Message,
                                    String.Empty, My.Resources.error_icon32)
        End Try
    End Sub

End Class
