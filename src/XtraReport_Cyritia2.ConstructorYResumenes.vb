' Loads and lays out a sales report, then computes ratio cells for its pivot grids. The
' constructor builds the designer components and calls funcionRegistraseries. Before printing, the
' cutoff-date parameter is stored in v_fechaCorteReporte, and the load, title, color and header
' routines then run in that order. Three CustomSummary handlers share one pattern: take a
' two-character suffix from the grid's name, match the data field by name, add up the drill-down
' rows into a numerator and a denominator, and set the cell value only when the denominator is
' nonzero. The regional handler also reads v_fechaCorteReporte to filter rows by date.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraPivotGrid
Imports DevExpress.Data.PivotGrid
Imports DevExpress.XtraPivotGrid.Data
Imports DevExpress.XtraReports.UI.PivotGrid
Imports DevExpress.XtraReports.UI

Partial Public Class XtraReport_Cyritia2
    Inherits DevExpress.XtraReports.UI.XtraReport

    Dim mesesresantes As Integer = 0

    ''' <summary>
    ''' Each of these fields gets its own separate dataset instance when the report object is
    ''' constructed, before the constructor body runs.
    ''' </summary>
    Dim oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha As DS_SP_GetFactReporteSELLINPeriodos = New DS_SP_GetFactReporteSELLINPeriodos
    Dim oDS_SP_GetFactReporteSELLINPeriodos_YTD_xLinea As DS_SP_GetFactReporteSELLINPeriodos = New DS_SP_GetFactReporteSELLINPeriodos
    Dim oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionSierraProductoFecha As DS_SP_GetFactReporteSELLINPeriodos = New DS_SP_GetFactReporteSELLINPeriodos
    Dim oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionCostaProductoFecha As DS_SP_GetFactReporteSELLINPeriodos = New DS_SP_GetFactReporteSELLINPeriodos
    Dim oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionAustroProductoFecha As DS_SP_GetFactReporteSELLINPeriodos = New DS_SP_GetFactReporteSELLINPeriodos


    ''' <summary>
    ''' Any failure during component setup or series registration is wrapped in a new exception with
    ''' a generic message, and the original is kept as its InnerException.
    ''' </summary>
    Public Sub New()
        Try
            InitializeComponent()
            funcionRegistraseries()
        Catch ex As Exception
            Throw New Exception("Un error ha ocurrido en de proceso", ex)
        End Try

    End Sub


    Private Sub XtraReport_Cyritia2_BeforePrint(sender As Object, e As CancelEventArgs) Handles Me.BeforePrint
        Try
            ' The parameter is read first because the title routine takes it as an argument and
            ' the regional summary handler reads the stored value later.
            v_fechaCorteReporte = Me.Parameters.Item("p_fechaCorteReporte").Value
            funcionCargadatosreporte()
            funcionSeteaTitulosDinamicosCampos(v_fechaCorteReporte)
            funcionEstableceColoresSeries()
            funcionLlenaInformacionCabeceraResultadosDashboard()

        Catch be As BusinessP360Exception
            ' Business errors are shown to the user and printing is cancelled.
            ' Any other exception is rethrown with this method's name appended.
            Module_rutinasGlobalesPharma360.despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso, be.errorP360Mensaje, String.Empty, "error")
            e.Cancel = True
        Catch ex As Exception
            ' The rethrown exception carries only the original message joined directly to the
            ' method signature text, not the original exception object.
            Throw New Exception(ex.Message & System.Reflection.MethodBase.GetCurrentMethod.ToString())
        End Try
    End Sub


    ''' <summary>
    ''' Handles grids P01, P02, P04, P05 and P06. Compliance is total net sales over total plan,
    ''' growth is total net sales over last period's net sales minus one, and previous compliance is
    ''' the same ratio using the previous-period columns.
    ''' </summary>
    Private Sub XrPivotGrid_standard_CustomSummary(sender As Object, e As DevExpress.XtraReports.UI.PivotGrid.PivotGridCustomSummaryEventArgs) Handles XrPivotGrid_VentaDirecta_YTD_P02.CustomSummary, XrPivotGrid_VentaDirecta_MAT_P01.CustomSummary, XrPivotGrid_VentaDirecta_YTDxMarca_P06.CustomSummary, XrPivotGrid_VentaDirecta_MATxMarca_P05.CustomSummary, XrPivotGrid_VentaDirecta_fecha_P04.CustomSummary
        ' sender is a late-bound Object, so the name lookup is resolved at run time. For a grid
        ' named XrPivotGrid_VentaDirecta_MAT_P01 the suffix is "01", so the fields handled are
        ' calcCUMPVTA_P01, calcCRECVTA_P01 and calcCUMPVTA_ANT_P01.
        Dim xrname As String = sender.name.ToString.Substring(sender.name.ToString.Length - 2)
        Dim oPivotDrillDownDataSource As DevExpress.XtraPivotGrid.PivotDrillDownDataSource
        Dim oPivotDrillDownDataRow As PivotDrillDownDataRow
        Dim i As Integer
        Dim v_valor_cumplimiento_num As Decimal
        Dim v_valor_cumplimiento_den As Decimal

        Try
            ' Fields that don't match any of the three names return right away and keep their
            ' normal summary.
            If Not (e.DataField.Name.Equals("calcCUMPVTA_P" & xrname) Or e.DataField.Name.Equals("calcCRECVTA_P" & xrname) Or e.DataField.Name.Equals("calcCUMPVTA_ANT_P" & xrname)) Then Exit Sub

            ' The drill-down source holds the underlying data rows that make up the cell being
            ' summarized.
            oPivotDrillDownDataSource = e.CreateDrillDownDataSource()

            If e.DataField.Name.Equals("calcCUMPVTA_P" & xrname) Then

                ' Summary type and format are set on the field itself on every call, so they apply
                ' to all of that field's cells.
                e.DataField.SummaryType = PivotSummaryType.Custom
                e.DataField.CellFormat.FormatType = FormatType.Numeric
                e.DataField.CellFormat.FormatString = "p"
                ' Ratios are taken of the sums, not averaged row by row. For example, net values
                ' 80 and 40 against plans 100 and 50 give 120 / 150 = 0.8, which shows as a
                ' percentage.
                For i = 0 To oPivotDrillDownDataSource.RowCount - 1
                    oPivotDrillDownDataRow = oPivotDrillDownDataSource.Item(i)
                    ' CDec fails on a DBNull or non-numeric value. The failure lands in the Catch
                    ' below, and the cell gets no custom value.
                    v_valor_cumplimiento_num = CDec(oPivotDrillDownDataRow.Item("valor_venta_neto")) + v_valor_cumplimiento_num
                    v_valor_cumplimiento_den = CDec(oPivotDrillDownDataRow.Item("valor_plan")) + v_valor_cumplimiento_den
                Next
                ' When the denominator is zero, no CustomValue is assigned, which avoids a
                ' division by zero.
                If Not v_valor_cumplimiento_den = 0 Then
                    e.CustomValue = v_valor_cumplimiento_num / v_valor_cumplimiento_den
                End If


            ElseIf e.DataField.Name.Equals("calcCRECVTA_P" & xrname) Then
                e.DataField.SummaryType = PivotSummaryType.Custom
                e.DataField.CellFormat.FormatType = FormatType.Numeric
                e.DataField.CellFormat.FormatString = "p2"
                Dim v_valor_crecimiento_num As Decimal
                Dim v_valor_crecimiento_den As Decimal

                ' Growth example: current net 110 against previous net 100 gives 110 / 100 - 1 =
                ' 0.10, which shows with two decimals because of the "p2" format.
                For i = 0 To oPivotDrillDownDataSource.RowCount - 1
                    oPivotDrillDownDataRow = oPivotDrillDownDataSource.Item(i)
                    v_valor_crecimiento_num = CDec(oPivotDrillDownDataRow.Item("valor_venta_neto")) + v_valor_crecimiento_num
                    v_valor_crecimiento_den = CDec(oPivotDrillDownDataRow.Item("valor_venta_neto_anterior")) + v_valor_crecimiento_den
                Next
                If Not v_valor_crecimiento_den = 0 Then
                    e.CustomValue = (v_valor_crecimiento_num / v_valor_crecimiento_den) - 1
                End If
            ElseIf e.DataField.Name.Equals("calcCUMPVTA_ANT_P" & xrname) Then

                e.DataField.SummaryType = PivotSummaryType.Custom
                e.DataField.CellFormat.FormatType = FormatType.Numeric
                e.DataField.CellFormat.FormatString = "p"
                ' The accumulators shared with the first branch start at zero here because only
                ' one branch runs per call.
                For i = 0 To oPivotDrillDownDataSource.RowCount - 1
                    oPivotDrillDownDataRow = oPivotDrillDownDataSource.Item(i)
                    v_valor_cumplimiento_num = CDec(oPivotDrillDownDataRow.Item("valor_venta_neto_anterior")) + v_valor_cumplimiento_num
                    v_valor_cumplimiento_den = CDec(oPivotDrillDownDataRow.Item("valor_plan_anterior")) + v_valor_cumplimiento_den
                Next
                If Not v_valor_cumplimiento_den = 0 Then
                    e.CustomValue = v_valor_cumplimiento_num / v_valor_cumplimiento_den
                End If
            End If

        Catch ex As Exception
            ' Errors are shown as an alert and not rethrown, so the report keeps rendering.
            Module_AlertasMensajesSistema.despliegaAlertaP360(Me.Container, My.Resources.mensaje_errorEjecucionProceso, ex.Message, String.Empty, My.Resources.error_icon32)
        End Try
    End Sub

    ''' <summary>
    ''' Handles grids P03 and P07. It uses the same compliance and growth logic, but reads the _mtd
    ''' columns instead of the full-period ones, and it has no previous-compliance field.
    ''' </summary>
    Private Sub XrPivotGrid_standardMesActual_CustomSummary(sender As Object, e As DevExpress.XtraReports.UI.PivotGrid.PivotGridCustomSummaryEventArgs) Handles XrPivotGrid_VentaDirecta_MES_P03.CustomSummary, XrPivotGrid_VentaDirecta_MESxMarca_P07.CustomSummary
        Dim xrname As String = sender.name.ToString.Substring(sender.name.ToString.Length - 2)
        Dim oPivotDrillDownDataSource As DevExpress.XtraPivotGrid.PivotDrillDownDataSource
        Dim oPivotDrillDownDataRow As PivotDrillDownDataRow
        Dim i As Integer
        Dim v_valor_cumplimiento_num As Decimal
        Dim v_valor_cumplimiento_den As Decimal

        Try
            ' Only the two month-to-date ratio fields are customized. Other data fields keep their
            ' default summaries.
            If Not (e.DataField.Name.Equals("calcCUMPVTA_P" & xrname) Or e.DataField.Name.Equals("calcCRECVTA_P" & xrname)) Then Exit Sub

            oPivotDrillDownDataSource = e.CreateDrillDownDataSource()

            If e.DataField.Name.Equals("calcCUMPVTA_P" & xrname) Then

                e.DataField.SummaryType = PivotSummaryType.Custom
                e.DataField.CellFormat.FormatType = FormatType.Numeric
                e.DataField.CellFormat.FormatString = "p"
                For i = 0 To oPivotDrillDownDataSource.RowCount - 1
                    oPivotDrillDownDataRow = oPivotDrillDownDataSource.Item(i)
                    ' Compliance here is total valor_venta_neto_mtd over total valor_plan_mtd
                    ' across the cell's rows.
                    v_valor_cumplimiento_num = CDec(oPivotDrillDownDataRow.Item("valor_venta_neto_mtd")) + v_valor_cumplimiento_num
                    v_valor_cumplimiento_den = CDec(oPivotDrillDownDataRow.Item("valor_plan_mtd")) + v_valor_cumplimiento_den
                Next
                If Not v_valor_cumplimiento_den = 0 Then
                    e.CustomValue = v_valor_cumplimiento_num / v_valor_cumplimiento_den
                End If


            ElseIf e.DataField.Name.Equals("calcCRECVTA_P" & xrname) Then
                e.DataField.SummaryType = PivotSummaryType.Custom
                e.DataField.CellFormat.FormatType = FormatType.Numeric
                e.DataField.CellFormat.FormatString = "p2"
                Dim v_valor_crecimiento_num As Decimal
                Dim v_valor_crecimiento_den As Decimal

                For i = 0 To oPivotDrillDownDataSource.RowCount - 1
                    oPivotDrillDownDataRow = oPivotDrillDownDataSource.Item(i)
                    ' Growth compares this period's month-to-date sales with
                    ' valor_venta_neto_mtd_anterior, and the result is the ratio minus one.
                    v_valor_crecimiento_num = CDec(oPivotDrillDownDataRow.Item("valor_venta_neto_mtd")) + v_valor_crecimiento_num
                    v_valor_crecimiento_den = CDec(oPivotDrillDownDataRow.Item("valor_venta_neto_mtd_anterior")) + v_valor_crecimiento_den
                Next
                If Not v_valor_crecimiento_den = 0 Then
                    e.CustomValue = (v_valor_crecimiento_num / v_valor_crecimiento_den) - 1
                End If
            End If

        Catch ex As Exception
            Module_AlertasMensajesSistema.despliegaAlertaP360(Me.Container, My.Resources.mensaje_errorEjecucionProceso, ex.Message, String.Empty, My.Resources.error_icon32)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the regional grids P08, P09 and P10. Each of the four fields is a compliance ratio
    ''' (net sales over plan) over a different row set: all rows, rows in the cutoff year, rows in
    ''' the month before the cutoff, or the month-to-date columns.
    ''' </summary>
    Private Sub XrPivotGrid_standardCumplimientosPorcentuales_CustomSummary(sender As Object, e As DevExpress.XtraReports.UI.PivotGrid.PivotGridCustomSummaryEventArgs) Handles XrPivotGrid_VentaDirecta_CumplimientosSIERRA_P08.CustomSummary, XrPivotGrid_VentaDirecta_CumplimientosAUSTRO_P10.CustomSummary, XrPivotGrid_VentaDirecta_CumplimientosCOSTA_P09.CustomSummary
        Dim xrname As String
        Dim oPivotDrillDownDataSource As DevExpress.XtraPivotGrid.PivotDrillDownDataSource
        Dim oPivotDrillDownDataRow As PivotDrillDownDataRow
        Dim i As Integer
        Dim v_valor_cumplimiento_num As Decimal
        Dim v_valor_cumplimiento_den As Decimal

        Try
            ' Here the suffix is taken inside the Try, so a sender name shorter than two
            ' characters is caught and shown as an alert.
            xrname = sender.name.ToString.Substring(sender.name.ToString.Length - 2)
            If Not (e.DataField.Name.Equals("calcMAT_P" & xrname) _
                    Or e.DataField.Name.Equals("calcYTD_P" & xrname) _
                    Or e.DataField.Name.Equals("calcMESANT_P" & xrname) _
                    Or e.DataField.Name.Equals("calcMESACT_P" & xrname)) _
                     Then Exit Sub


            ' The drill-down rows must include fecha_ord, because the YTD and previous-month
            ' branches convert it with CDate.
            oPivotDrillDownDataSource = e.CreateDrillDownDataSource()

            If e.DataField.Name.Equals("calcMAT_P" & xrname) Then

                e.DataField.SummaryType = PivotSummaryType.Custom
                e.DataField.CellFormat.FormatType = FormatType.Numeric
                e.DataField.CellFormat.FormatString = "p"
                For i = 0 To oPivotDrillDownDataSource.RowCount - 1
                    oPivotDrillDownDataRow = oPivotDrillDownDataSource.Item(i)
                    v_valor_cumplimiento_num = CDec(oPivotDrillDownDataRow.Item("valor_venta_neto")) + v_valor_cumplimiento_num
                    v_valor_cumplimiento_den = CDec(oPivotDrillDownDataRow.Item("valor_plan")) + v_valor_cumplimiento_den
                Next
                If Not v_valor_cumplimiento_den = 0 Then
                    e.CustomValue = v_valor_cumplimiento_num / v_valor_cumplimiento_den
                End If


            ElseIf e.DataField.Name.Equals("calcYTD_P" & xrname) Then

                e.DataField.SummaryType = PivotSummaryType.Custom
                e.DataField.CellFormat.FormatType = FormatType.Numeric
                e.DataField.CellFormat.FormatString = "p"
                For i = 0 To oPivotDrillDownDataSource.RowCount - 1
                    oPivotDrillDownDataRow = oPivotDrillDownDataSource.Item(i)
                    ' Only the four-digit years are compared. A row from an earlier year counts
                    ' toward calcMAT but is skipped for calcYTD.
                    If Format(CDate(oPivotDrillDownDataRow.Item("fecha_ord")), "yyyy").Equals(Format(v_fechaCorteReporte, "yyyy")) Then
                        v_valor_cumplimiento_num = CDec(oPivotDrillDownDataRow.Item("valor_venta_neto")) + v_valor_cumplimiento_num
                        v_valor_cumplimiento_den = CDec(oPivotDrillDownDataRow.Item("valor_plan")) + v_valor_cumplimiento_den
                    End If
                Next
                If Not v_valor_cumplimiento_den = 0 Then
                    e.CustomValue = v_valor_cumplimiento_num / v_valor_cumplimiento_den
                End If


            ElseIf e.DataField.Name.Equals("calcMESANT_P" & xrname) Then

                e.DataField.SummaryType = PivotSummaryType.Custom
                e.DataField.CellFormat.FormatType = FormatType.Numeric
                e.DataField.CellFormat.FormatString = "p"
                Dim fechayearmonthortbl, fechayearmonthortselect As String
                For i = 0 To oPivotDrillDownDataSource.RowCount - 1
                    oPivotDrillDownDataRow = oPivotDrillDownDataSource.Item(i)

                    ' In the "yyyyMM00" format the trailing zeros are copied as literal text, so
                    ' equality tests only year and month.
                    fechayearmonthortbl = Format(CDate(oPivotDrillDownDataRow.Item("fecha_ord")), "yyyyMM00")
                    ' This value is the same on every pass. DateAdd moves back one calendar month
                    ' and clamps the day, so a cutoff on the 31st still lands in the previous
                    ' month.
                    fechayearmonthortselect = Format(DateAdd("m", -1, v_fechaCorteReporte), "yyyyMM00")

                    If fechayearmonthortbl.Equals(fechayearmonthortselect) Then
                        v_valor_cumplimiento_num = CDec(oPivotDrillDownDataRow.Item("valor_venta_neto")) + v_valor_cumplimiento_num
                        v_valor_cumplimiento_den = CDec(oPivotDrillDownDataRow.Item("valor_plan")) + v_valor_cumplimiento_den
                    End If
                Next

                If Not v_valor_cumplimiento_den = 0 Then
                    e.CustomValue = v_valor_cumplimiento_num / v_valor_cumplimiento_den
                End If

            ElseIf e.DataField.Name.Equals("calcMESACT_P" & xrname) Then


                ' Month-to-date compliance uses the _mtd columns on every drill-down row with no
                ' date filter, so those columns must already hold the month's values.
                e.DataField.SummaryType = PivotSummaryType.Custom
                e.DataField.CellFormat.FormatType = FormatType.Numeric
                e.DataField.CellFormat.FormatString = "p"
                For i = 0 To oPivotDrillDownDataSource.RowCount - 1
                    oPivotDrillDownDataRow = oPivotDrillDownDataSource.Item(i)
                    v_valor_cumplimiento_num = CDec(oPivotDrillDownDataRow.Item("valor_venta_neto_mtd")) + v_valor_cumplimiento_num
                    v_valor_cumplimiento_den = CDec(oPivotDrillDownDataRow.Item("valor_plan_mtd")) + v_valor_cumplimiento_den
                Next
                If Not v_valor_cumplimiento_den = 0 Then
                    e.CustomValue = v_valor_cumplimiento_num / v_valor_cumplimiento_den
                End If
            End If
        Catch ex As Exception
            ' Like the other handlers, it shows an alert and leaves the cell without a custom
            ' value, so rendering continues.
            Module_AlertasMensajesSistema.despliegaAlertaP360(Me.Container, My.Resources.mensaje_errorEjecucionProceso, ex.Message, String.Empty, My.Resources.error_icon32)
        End Try
    End Sub

End Class
