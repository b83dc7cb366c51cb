' Computes and loads the contents of a sales-force report. Two pivot-grid custom summary handlers
' turn a cell's drill-down rows into growth, share and evolution-index figures. A chart summary
' function turns two numeric values per row into a ratio. A loader fills typed datasets from
' stored procedures and binds them to the report's charts and pivot grids. Both pivot handlers sum
' lab and market amounts for a current period (q0) and a prior one (q1), then return only the
' figure that matches the data field being summarized. The chart function reaches the sales and
' rotation charts through funcionRegistraseries, which hands them a delegate.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPivotGrid.Data
Partial Public Class XtraReportFuerzaVentas
    Inherits XtraReport

    '-------------------------------------------
    'RESUMEN ARBOL DE DECISION POR AGREGADO 
    '-------------------------------------------
    Private Sub XrPivotGrid_MERCADO_CustomSummary(sender As Object, e As DevExpress.XtraReports.UI.PivotGrid.PivotGridCustomSummaryEventArgs) Handles XrPivotGrid_MERCADO.CustomSummary
        ' Holds the drill-down rows behind the cell being summarized. The source is built again
        ' before the loop, once the field is known to be one of the five handled here.
        Dim ds = e.CreateDrillDownDataSource()

        Try
            'Ejecuta el proceso si y solo si  el nombre de la variable externa existe
            If e.DataField IsNot dddCumpLab And
                e.DataField IsNot dddCumpMdo And
                e.DataField IsNot dddIE And
                e.DataField IsNot dddParticq0 And
                e.DataField IsNot dddParticq1 Then
                ' The data field is compared by reference against the five handled fields. Any
                ' other field returns here without a CustomValue being set.
                Exit Sub
            End If

            ' The evolution index is a plain number, while the other four are ratios shown as
            ' percentages. Under p1, 0.2 prints as 20.0%. Under n1, 136.3636 prints as 136.4.
            If Not e.DataField Is dddIE Then
                e.DataField.CellFormat.FormatString = "p1"
            ElseIf e.DataField Is dddIE Then
                e.DataField.CellFormat.FormatString = "n1"
            End If

            ' Summary type and number format are set again on every call for a handled field.
            e.DataField.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
            e.DataField.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric

            ds = e.CreateDrillDownDataSource()
            Dim i As Integer
            Dim v_sumaLAB, v_sumaLABq1, v_sumaMDO, v_sumaMDOq1 As Decimal
            Dim v_percentLAB, v_percentMDO, v_participacionq0, v_participacionq1, v_participacionIE As Decimal


            ' Each drill-down row adds its four period amounts to the running sums. CDec on a
            ' DBNull value throws, which sends the cell to the Catch without a custom value.
            For i = 0 To ds.RowCount - 1
                Dim dr As PivotDrillDownDataRow = ds(i)

                v_sumaLAB = CDec(dr(auditVtas_labq0)) + v_sumaLAB
                v_sumaLABq1 = CDec(dr(auditVtas_labq1)) + v_sumaLABq1
                v_sumaMDO = CDec(dr(auditVtas_mdoq0)) + v_sumaMDO
                v_sumaMDOq1 = CDec(dr(auditVtas_mdoq1)) + v_sumaMDOq1

            Next


            ' Growth of current (q0) over prior (q1), e.g. 120 against 100 gives 20. A prior of
            ' zero with a non-zero current reports 100. A current of zero against a non-zero prior
            ' reaches Else and reports -100.
            If (v_sumaLAB = 0 And v_sumaLABq1 = 0) Then
                v_percentLAB = 0
            ElseIf (v_sumaLAB <> 0 And v_sumaLABq1 = 0) Then
                v_percentLAB = 100
            ElseIf (v_sumaLAB <> 0 And v_sumaLABq1 <> 0) Then
                v_percentLAB = ((v_sumaLAB / v_sumaLABq1) - 1) * 100
            Else
                v_percentLAB = -100
            End If

            If (v_sumaMDO = 0 And v_sumaMDOq1 = 0) Then
                v_percentMDO = 0
            ElseIf (v_sumaMDO <> 0 And v_sumaMDOq1 = 0) Then
                v_percentMDO = 100
            ElseIf (v_sumaMDO <> 0 And v_sumaMDOq1 <> 0) Then
                v_percentMDO = ((v_sumaMDO / v_sumaMDOq1) - 1) * 100
            Else
                v_percentMDO = -100
            End If

            ' Share is kept as a fraction of the market, e.g. 30 / 120 = 0.25. A zero market with
            ' non-zero lab sales assigns 1 (100%) instead.
            If (v_sumaMDO = 0 And v_sumaLAB = 0) Then
                v_participacionq0 = 0
            ElseIf (v_sumaLAB <> 0 And v_sumaMDO = 0) Then
                v_participacionq0 = 1
            ElseIf (v_sumaMDO <> 0 And v_sumaLAB <> 0) Then
                v_participacionq0 = (v_sumaLAB / v_sumaMDO)
            Else
                ' Reached when lab sales are zero and the market is not, so the share is a true 0.
                v_participacionq0 = 0
            End If


            ' The same share rule is applied to the prior period, e.g. 40 of 200 gives 0.2.
            If (v_sumaMDOq1 = 0 And v_sumaLABq1 = 0) Then
                v_participacionq1 = 0
            ElseIf (v_sumaLABq1 <> 0 And v_sumaMDOq1 = 0) Then
                v_participacionq1 = 1
            ElseIf (v_sumaMDOq1 <> 0 And v_sumaLABq1 <> 0) Then
                v_participacionq1 = (v_sumaLABq1 / v_sumaMDOq1)
            Else
                v_participacionq1 = 0
            End If

            ' The evolution index compares growth against the market, e.g. lab +20 and market +10
            ' give 120 / 110 * 100 = 109.09, shown as 109.1 with "n1". If both growths are
            ' exactly 0 or the market fell by 100, the index is 0 and is not computed.
            If (v_percentMDO <> -100 And (v_percentLAB <> 0 Or v_percentMDO <> 0)) Then
                v_participacionIE = ((100 + v_percentLAB) / (100 + v_percentMDO)) * 100
            Else
                v_participacionIE = 0
            End If


            ' Growth figures are percentages, so they are divided by 100 to match the p1 format,
            ' e.g. 20 becomes 0.2 and shows as 20.0%. The index and both shares are already on
            ' their display scale. Math.Round on Decimal rounds half to even at the fourth
            ' decimal.
            If e.DataField Is dddCumpLab Then
                e.CustomValue = Math.Round(v_percentLAB / 100, 4)
            ElseIf e.DataField Is dddCumpMdo Then
                e.CustomValue = Math.Round(v_percentMDO / 100, 4)
            ElseIf e.DataField Is dddIE Then
                e.CustomValue = Math.Round(v_participacionIE, 4)
            ElseIf e.DataField Is dddParticq0 Then
                e.CustomValue = Math.Round(v_participacionq0, 4)
            ElseIf e.DataField Is dddParticq1 Then
                e.CustomValue = Math.Round(v_participacionq1, 4)
            End If


        Catch ex As Exception
            ' A failure anywhere in the calculation is shown as an alert on the form that contains
            ' the report, and that cell keeps no custom value.
            despliegaAlertaP360(CType(Me.Container, Form), My.Resources.mensaje_errorEjecucionProceso, ex.Message, String.Empty, My.Resources.error_icon32)
        End Try

    End Sub

    '-------------------------------------------
    'RESUMEN GESTION DE AVERIAS (RX) POR AGREGADO 
    '-------------------------------------------
    Private Sub XrPivotGrid_RX_CustomSummary(sender As Object, e As DevExpress.XtraReports.UI.PivotGrid.PivotGridCustomSummaryEventArgs) Handles XrPivotGrid_RX.CustomSummary
        ' Mirrors the MERCADO handler step for step, but uses its own five data fields and the
        ' four rx_ amount fields as sources. A change to any formula has to be made in both
        ' handlers to keep the two grids consistent.
        Dim ds = e.CreateDrillDownDataSource()

        Try
            'Ejecuta el proceso si y solo si  el nombre de la variable externa existe
            If e.DataField IsNot rxCumpLab And
                e.DataField IsNot rxCumpMdo And
                e.DataField IsNot rxIE And
                e.DataField IsNot rxParticq0 And
                e.DataField IsNot rxParticq1 Then
                Exit Sub
            End If

            If Not e.DataField Is rxIE Then
                e.DataField.CellFormat.FormatString = "p1"
            ElseIf e.DataField Is rxIE Then
                e.DataField.CellFormat.FormatString = "n1"
            End If

            e.DataField.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
            e.DataField.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric

            ds = e.CreateDrillDownDataSource()
            Dim i As Integer
            Dim v_sumaLAB, v_sumaLABq1, v_sumaMDO, v_sumaMDOq1 As Decimal
            Dim v_percentLAB, v_percentMDO, v_participacionq0, v_participacionq1, v_participacionIE As Decimal


            For i = 0 To ds.RowCount - 1
                Dim dr As PivotDrillDownDataRow = ds(i)

                ' Per-row sums of current and prior lab and market amounts. As in the MERCADO
                ' handler, a DBNull value makes CDec throw.
                v_sumaLAB = CDec(dr(rx_fieldventaslabq0)) + v_sumaLAB
                v_sumaLABq1 = CDec(dr(rx_fieldventaslabq1)) + v_sumaLABq1
                v_sumaMDO = CDec(dr(rx_fieldventasmdoq0)) + v_sumaMDO
                v_sumaMDOq1 = CDec(dr(rx_fieldventasmdoq1)) + v_sumaMDOq1

            Next


            If (v_sumaLAB = 0 And v_sumaLABq1 = 0) Then
                v_percentLAB = 0
            ElseIf (v_sumaLAB <> 0 And v_sumaLABq1 = 0) Then
                v_percentLAB = 100
            ElseIf (v_sumaLAB <> 0 And v_sumaLABq1 <> 0) Then
                v_percentLAB = ((v_sumaLAB / v_sumaLABq1) - 1) * 100
            Else
                v_percentLAB = -100
            End If

            If (v_sumaMDO = 0 And v_sumaMDOq1 = 0) Then
                v_percentMDO = 0
            ElseIf (v_sumaMDO <> 0 And v_sumaMDOq1 = 0) Then
                v_percentMDO = 100
            ElseIf (v_sumaMDO <> 0 And v_sumaMDOq1 <> 0) Then
                v_percentMDO = ((v_sumaMDO / v_sumaMDOq1) - 1) * 100
            Else
                v_percentMDO = -100
            End If

            If (v_sumaMDO = 0 And v_sumaLAB = 0) Then
                v_participacionq0 = 0
            ElseIf (v_sumaLAB <> 0 And v_sumaMDO = 0) Then
                v_participacionq0 = 1
            ElseIf (v_sumaMDO <> 0 And v_sumaLAB <> 0) Then
                v_participacionq0 = (v_sumaLAB / v_sumaMDO)
            Else
                v_participacionq0 = 0
            End If


            If (v_sumaMDOq1 = 0 And v_sumaLABq1 = 0) Then
                v_participacionq1 = 0
            ElseIf (v_sumaLABq1 <> 0 And v_sumaMDOq1 = 0) Then
                v_participacionq1 = 1
            ElseIf (v_sumaMDOq1 <> 0 And v_sumaLABq1 <> 0) Then
                v_participacionq1 = (v_sumaLABq1 / v_sumaMDOq1)
            Else
                v_participacionq1 = 0
            End If

            ' When market growth is -100, 100 + v_percentMDO would be zero in the divisor, so that
            ' case is excluded. With both growths at 0 the index is also left at 0.
            If (v_percentMDO <> -100 And (v_percentLAB <> 0 Or v_percentMDO <> 0)) Then
                v_participacionIE = ((100 + v_percentLAB) / (100 + v_percentMDO)) * 100
            Else
                v_participacionIE = 0
            End If


            If e.DataField Is rxCumpLab Then
                ' With lab at 150 against 100 and market at 110 against 100, this cell gets 0.5
                ' and the market cell gets 0.1. The index cell gets (150 / 110) * 100 = 136.3636.
                e.CustomValue = Math.Round(v_percentLAB / 100, 4)
            ElseIf e.DataField Is rxCumpMdo Then
                e.CustomValue = Math.Round(v_percentMDO / 100, 4)
            ElseIf e.DataField Is rxIE Then
                e.CustomValue = Math.Round(v_participacionIE, 4)
            ElseIf e.DataField Is rxParticq0 Then
                e.CustomValue = Math.Round(v_participacionq0, 4)
            ElseIf e.DataField Is rxParticq1 Then
                e.CustomValue = Math.Round(v_participacionq1, 4)
            End If


        Catch ex As Exception
            despliegaAlertaP360(CType(Me.Container, Form), My.Resources.mensaje_errorEjecucionProceso, ex.Message, String.Empty, My.Resources.error_icon32)
        End Try

    End Sub


    ''' <summary>
    ''' Registers one calculation under the name Funcion_cumplimiento on the sales and rotation
    ''' charts, with a dimension of one value per point. A series that uses it supplies two numeric
    ''' values, in the order of the two argument descriptions. Both registrations share the same two
    ''' argument objects and the same delegate.
    ''' </summary>
    Private Sub funcionRegistraseries()
        'Registro la función para el cumplimiento
        Dim summaryArgument1 As SummaryFunctionArgumentDescription = New SummaryFunctionArgumentDescription("Price", ScaleType.Numerical)
        Dim summaryArgument2 As SummaryFunctionArgumentDescription = New SummaryFunctionArgumentDescription("Count", ScaleType.Numerical)
        'Registro la función abierta de la gráfica de Venta
        XrChart_Ventas.RegisterSummaryFunction("Funcion_cumplimiento", "Funcion_cumplimiento", 1, {summaryArgument1, summaryArgument2}, AddressOf Me.funcionCalculaCumplimiento_GraficaLineal)

        'Registro la función abierta de la gráfica de Rotacion
        XrChart_Rotacion.RegisterSummaryFunction("Funcion_cumplimiento", "Funcion_cumplimiento", 1, {summaryArgument1, summaryArgument2}, AddressOf Me.funcionCalculaCumplimiento_GraficaLineal)

    End Sub

    'RESUMEN GRAFICA RX
    Private Function funcionCalculaCumplimiento_GraficaLineal(series As Series, argument As Object, functionArguments() As String, values() As DevExpress.XtraCharts.DataSourceValues, colors() As Object) As SeriesPoint()
        ' The function returns a single point for the argument it is given, so the array has
        ' exactly one slot.
        Dim v_points(0) As SeriesPoint
        Dim v_precision As Double
        Dim v_valSumaReal As Double
        Dim v_valSumaIdeal As Double

        Try

            v_precision = 0
            '*************************************
            ' Suma de los valores enviados 
            '*************************************
            For i = 0 To values.Length - 1
                ' Values are looked up by the argument names passed in functionArguments. The
                ' first name feeds the real sum and the second feeds the ideal sum, and DBNull
                ' counts as 0.
                v_valSumaReal = If(IsDBNull(values(i).Item(functionArguments(0))) = True, 0, Convert.ToDouble(values(i).Item(functionArguments(0)))) + v_valSumaReal
                v_valSumaIdeal = If(IsDBNull(values(i).Item(functionArguments(1))) = True, 0, Convert.ToDouble(values(i).Item(functionArguments(1)))) + v_valSumaIdeal
            Next

            ' The point's value is the ideal sum over the real sum, e.g. real 50 + 30 = 80 and
            ' ideal 40 + 60 = 100 give 1.25. A real sum of 0 yields 0 rather than the Infinity or
            ' NaN that Double division would produce.
            If v_valSumaReal <> 0 Then
                v_points(0) = New SeriesPoint(argument, New Object() {CType(v_valSumaIdeal / v_valSumaReal, Double)})
            Else
                v_points(0) = New SeriesPoint(argument, New Object() {0})
            End If


        Catch ex As Exception
            ' After the message box, v_points is returned with whatever its single slot holds at
            ' that moment.
            MsgBox("Excepcion en el cálculo, por favor solicite información al Administrador")
        End Try

        Return v_points
    End Function

    Private Sub funcionCargadatosreporte()
        Dim v_periodo As String
        Dim v_agrupamiento As String
        Try
            ' Parameter values are assigned to String through implicit conversion. Every audit and
            ' sell-out fill receives the class-level v_fechaCorteReporte, then grouping, then
            ' period, in that order.
            v_periodo = Parameters("p_periodo").Value
            v_agrupamiento = Parameters("p_colaborador").Value

            'traigo los datos para los gráficos
            Me.SP_GetFactAuditRXReporteGraficoTableAdapter.Fill(Me.oDS_SP_GetFactAuditRXReporteGrafico.SP_GetFactAuditRXReporteGrafico, v_fechaCorteReporte, v_agrupamiento, v_periodo)
            'traigo los datos para las tablas
            Me.SP_GetFactAuditRXReporteStandardTableAdapter.Fill(Me.oDS_SP_GetFactAuditRXReporteStandard.SP_GetFactAuditRXReporteStandard, v_fechaCorteReporte, v_agrupamiento, v_periodo)

            Me.SP_GetFactSELLOUTReporteGraficoTableAdapter.Fill(Me.oDS_SP_GetFactSELLOUTReporteGrafico.SP_GetFactSELLOUTReporteGrafico, v_fechaCorteReporte, v_agrupamiento, v_periodo)
            ' The sell-out standard table goes into oDS_SP_GetFactReporteSELLOUTPeriodos. That
            ' dataset is later bound to XrPivotGrid_Rotacion and read for the collaborator's name.
            Me.SP_GetFactSELLOUTReporteStandardTableAdapter.Fill(Me.oDS_SP_GetFactReporteSELLOUTPeriodos.SP_GetFactSELLOUTReporteStandard, v_fechaCorteReporte, v_agrupamiento, v_periodo)

            'Traigo los datos para los gráficos de Venta
            Me.SP_GetFactAuditVTAReporteGraficoTableAdapter.Fill(Me.oDS_SP_GetFactAuditVTAReporteGrafico.SP_GetFactAuditVTAReporteGrafico, v_fechaCorteReporte, v_agrupamiento, v_periodo)
            'Traigo los datos para las tablas de Venta
            Me.SP_GetFactAuditVTAReporteStandardTableAdapter.Fill(Me.oDS_SP_GetFactAuditVTAReporteStandard.SP_GetFactAuditVTAReporteStandard, v_fechaCorteReporte, v_agrupamiento, v_periodo)

            'Traigo los datos para el resumen del sellin
            Me.SP_GetFactReporteSELLINPeriodosTableAdapter.Fill(Me.oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.SP_GetFactReporteSELLINPeriodos, v_fechaCorteReporte, "MAT", v_agrupamiento, "producto,fecha_ord", tablaFiltrosSeleccionadosenUserControlAnaliticsBIP360)

            'Asigno los datasources
            XrChart_RX.DataSource = oDS_SP_GetFactAuditRXReporteGrafico
            ' Each chart and pivot grid is bound to a whole dataset rather than to one of its
            ' tables. The sales chart and the sales pivot share the same sell-in dataset, which
            ' was filled with a fixed MAT period and the class-level filter table.
            XrPivotGrid_RX.DataSource = oDS_SP_GetFactAuditRXReporteStandard
            XrChart_Rotacion.DataSource = oDS_SP_GetFactSELLOUTReporteGrafico
            XrPivotGrid_Rotacion.DataSource = oDS_SP_GetFactReporteSELLOUTPeriodos

            'Asigno los datasources de Venta
            XrChart_MERCADO.DataSource = oDS_SP_GetFactAuditVTAReporteGrafico
            XrPivotGrid_MERCADO.DataSource = oDS_SP_GetFactAuditVTAReporteStandard

            'Asigno el datasource del resumen de Ventas
            XrChart_Ventas.DataSource = oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha
            XrPivotGrid_Ventas.DataSource = oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha

            ' The representative's name comes from the first row of the sell-out table. With no
            ' rows the indexer throws, and the general Catch rethrows that exception.
            XrRichTextColaborador.Text = "Colaborador: " + oDS_SP_GetFactReporteSELLOUTPeriodos.SP_GetFactSELLOUTReporteStandard.Rows(0)("representante").ToString()

        Catch sqlex As SqlClient.SqlException
            ' A SQL error is wrapped in BusinessP360Exception with its number, message and
            ' procedure. An exception thrown inside a Catch is not handled by the sibling Catch
            ' below, so it leaves this method.
            Throw New BusinessP360Exception(sqlex.Number, sqlex.Message, sqlex.Procedure)
        Catch tmpexc As BusinessP360Exception
            ' Only a BusinessP360Exception raised inside the Try block reaches here. It shows an
            ' alert and a message box on the containing form.
            despliegaAlertaP360yMessageBox(CType(Me.Container, Form), My.Resources.mensaje_errorEjecucionProceso, tmpexc.errorP360Mensaje, String.Empty, "error")
            ' The report is disposed after the error is shown, so it is not used further by this
            ' path.
            Me.Dispose()
        Catch ex As Exception
            ' Any other exception is rethrown as a plain Exception with the current method's
            ' signature appended to its message and the original as its inner exception.
            Throw New Exception(ex.Message & " " & Reflection.MethodBase.GetCurrentMethod().ToString, ex)
        End Try
    End Sub
End Class
