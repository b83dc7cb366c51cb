Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UI
Imports System.ComponentModel
Imports System.Reflection
Imports DevExpress.XtraReports.UI.PivotGrid
Imports DevExpress.XtraPivotGrid


Partial Public Class XtraReportFuerzaVentas_sinDDD
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Variables para almacenar valores de parámetros

    'declaracion de dataset indEFESCUENTA
    Dim oDS_SP_GetFactAuditRXReporteGrafico As New DS_SP_GetFactAuditRXReporteGrafico
    ''' <summary>
    ''' Each dataset is created once per report instance and filled when data is loaded.
    ''' </summary>
    Dim oDS_SP_GetFactAuditRXReporteStandard As New DS_SP_GetFactAuditRXReporteStandard
    Dim oDS_SP_GetFactSELLOUTReporteGrafico As New DS_SP_GetFactSELLOUTReporteGrafico
    Dim oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha As New DS_SP_GetFactReporteSELLINPeriodos
    Dim oDS_SP_GetFactReporteSELLOUTPeriodos As New DS_SP_GetFactSELLOUTReporteStandard


    Sub New()
        MyBase.New()

        'La llamada es requerida por el diseñador.
        Try
            InitializeComponent()

            'PROCEDIMIENTO DONDE SE REGISTRA LA FUNCION DE CALCULO
            'DEL CUMPLIMIENTO DE VENTAS PARA LA GRAFICA 
            funcionRegistraseries()

        Catch ex As Exception
            ' The designer or registration failure is wrapped and keeps the original as the inner
            ' exception.
            Throw New Exception("Un error ha ocurrido en de proceso", ex)
        End Try
    End Sub

    Private Sub XtraReportFuerzaVentas_BeforePrint(sender As Object, e As CancelEventArgs) Handles Me.BeforePrint

        Try
            'TOMA EL VALOR DEL PARAMETRO DE LA FECHA CORTE
            v_fechaCorteReporte = CDate(Me.Parameters("p_fechaCorteReporte").Value)

            'PROCEDIMIENTO DONDE SE ASIGNAN LOS DATOS A LOS 
            'diferentes componentes del reporte.
            funcionCargadatosreporte()

            'PROCEDIMIENTO DONDE SE ASIGNACION DINAMICA DE TITULOS GRAFICOS Y REPORTE
            funcionSeteaTitulosDinamicosCampos(v_fechaCorteReporte)

            'SE SETEAN LOS COLORES DE LAS SERIES
            funcionEstableceColoresSeries()

            'Llena etiquetas de resultados desde dashboard. Los parámetros por ahora estan sin informar
            funcionLlenaInformacionCabeceraResultadosDashboard()

        Catch ex As BusinessP360Exception
            ' Business errors show a readable alert, and printing is cancelled so the report is
            ' not printed with partial data.
            despliegaAlertaP360yMessageBox(CType(Me.Container, Form), My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")
            e.Cancel = True
        Catch ex As Exception
            ' Any other error is rethrown with the method signature appended to its message. Only
            ' the message is carried over, not the original exception.
            Throw New Exception(ex.Message + System.Reflection.MethodBase.GetCurrentMethod().ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Computes rotation compliance for each pivot cell from the underlying rows, instead of
    ''' relying on the normal aggregation.
    ''' </summary>
    Private Sub XrPivotGrid_Rotacion_CustomSummary(sender As Object, e As DevExpress.XtraReports.UI.PivotGrid.PivotGridCustomSummaryEventArgs) _
                                                                                    Handles XrPivotGrid_Rotacion.CustomSummary
        Dim v_datasource As PivotDrillDownDataSource
        Dim v_rowIndex As Integer
        Dim v_total_objetivo, v_total_alcanzado As Decimal

        Try
            'Sólo aplicar al campo calculado 'UNIDADES'. Gestor de ventas.
            If e.DataField Is calc_cumpliRotacion Then

                'las propiedades deben estar puestas aqui para que el pivotgrid tome en consideraci'on el valor que se
                'esta asignando en el evento CustomSummary. Si se dejan en el diseñador el control realiza la agregaci'on
                'normal segun el tipo de datos del campo que esta usando y genera un valor equivovado. Con estas propiedades
                'se garantiza un calculo acorde con el valor suministrado. Este tipo de configuracion HAY QUE ASIGNARLA
                'SIEMPRE EN CADA CAMPO de tipo customsummary en el pivotgrid
                calc_cumpliRotacion.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
                e.DataField.CellFormat.FormatType = FormatType.Numeric
                e.DataField.CellFormat.FormatString = "n1"

                'Crea el utillitario datasource que devuelve las filas del datacube (pivotgridContol) en la seleccion actual
                v_datasource = e.CreateDrillDownDataSource()

                'recorre todas las filas del datacube por parte de los datos que entrega el datada source anterior
                If e.DataField Is calc_cumpliRotacion Then
                    For v_rowIndex = 0 To v_datasource.RowCount - 1
                        Dim row As PivotDrillDownDataRow = v_datasource(v_rowIndex)
                        ' Sales are summed into v_total_objetivo and plan into v_total_alcanzado,
                        ' so the result is sales / plan * 100. Sales 450 against plan 500 give
                        ' 90.0. Null cells count as 0 here.
                        v_total_objetivo += If(IsDBNull(row(fieldventavalores_PRORotacion)), 0D, CDec(row(fieldventavalores_PRORotacion)))
                        v_total_alcanzado += If(IsDBNull(row(fieldplanvalores_PRORotacion)), 0D, CDec(row(fieldplanvalores_PRORotacion)))
                    Next v_rowIndex

                    'calcula el porcentaje de cumplimiento
                    If v_total_alcanzado <> 0 Then e.CustomValue = (v_total_objetivo / v_total_alcanzado) * 100
                End If
            End If

        Catch ex As Exception
            ' Errors in a summary are shown as an alert and are not rethrown, so the report keeps
            ' rendering and this cell may stay empty.
            despliegaAlertaP360(CType(Me.Container, Form), My.Resources.mensaje_errorEjecucionProceso, ex.Message, String.Empty, My.Resources.error_icon32)
        End Try

    End Sub
    ''' <summary>
    ''' For each RX cell, computes lab growth, market growth, lab share for q0 and q1, and the
    ''' evolution index, all from the same drill-down rows.
    ''' </summary>
    Private Sub XrPivotGrid_RX_CustomSummary(sender As Object, e As DevExpress.XtraReports.UI.PivotGrid.PivotGridCustomSummaryEventArgs) Handles XrPivotGrid_RX.CustomSummary

        Dim v_datasource As PivotDrillDownDataSource = e.CreateDrillDownDataSource()
        Dim v_rowIndex As Integer
        Dim v_totalLABq0, v_totalLabq1, v_totalMdOq0, v_totalMdoq1, v_totalIE, v_resrxIEq0, v_resrxIEq1, v_particq0, v_particq1 As Decimal
        Try

            ' Only these five calculated fields get a custom summary. Every other data field keeps
            ' its normal aggregation.
            If e.DataField Is rxCumpLab Or e.DataField Is rxCumpMdo Or e.DataField Is rxIE Or
               e.DataField Is rxParticq0 Or e.DataField Is rxParticq1 Then

                ' Growth and share fields are fractions shown with "p1". The evolution index is
                ' already on a 100 scale, so it uses "n1".
                If Not e.DataField Is rxIE Then

                    e.DataField.CellFormat.FormatString = "p1"

                ElseIf e.DataField Is rxIE Then

                    e.DataField.CellFormat.FormatString = "n1"

                End If

                e.DataField.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
                e.DataField.CellFormat.FormatType = FormatType.Numeric

                'Crea el utillitario datasource que devuelve las filas del datacube (pivotgridContol) en la seleccion actual

                v_datasource = e.CreateDrillDownDataSource()

                '--Rx
                'recorre todas las filas del datacube por parte de los datos que entrega el datada source anterior
                For v_rowIndex = 0 To v_datasource.RowCount - 1
                    Dim row1 As PivotDrillDownDataRow = v_datasource(v_rowIndex)
                    ' Null cells count as 0 here.
                    v_totalLABq0 += If(IsDBNull(row1(rx_fieldventaslabq0)), 0D, CDec(row1(rx_fieldventaslabq0)))
                    v_totalLabq1 += If(IsDBNull(row1(rx_fieldventaslabq1)), 0D, CDec(row1(rx_fieldventaslabq1)))
                    v_totalMdOq0 += If(IsDBNull(row1(rx_fieldventasmdoq0)), 0D, CDec(row1(rx_fieldventasmdoq0)))
                    v_totalMdoq1 += If(IsDBNull(row1(rx_fieldventasmdoq1)), 0D, CDec(row1(rx_fieldventasmdoq1)))

                Next v_rowIndex

                If v_totalLABq0 = 0 And v_totalLabq1 = 0 Then
                    v_resrxIEq0 = 0

                ElseIf v_totalLABq0 <> 0 And v_totalLabq1 = 0 Then
                    v_resrxIEq0 = 100

                ElseIf v_totalLABq0 <> 0 And v_totalLabq1 <> 0 Then
                    ' Growth of q0 over q1 in percent. q0 = 120 and q1 = 100 give (1.2 - 1) * 100
                    ' = 20. A nonzero q0 with a zero q1 is given 100. A zero q0 with a nonzero q1
                    ' falls into the Else branch and gives -100.
                    v_resrxIEq0 = ((v_totalLABq0 / v_totalLabq1) - 1) * 100

                Else
                    v_resrxIEq0 = -100
                End If

                If v_totalMdOq0 = 0 And v_totalMdoq1 = 0 Then
                    v_resrxIEq1 = 0

                ElseIf v_totalMdOq0 <> 0 And v_totalMdoq1 = 0 Then
                    v_resrxIEq1 = 100

                ElseIf v_totalMdOq0 <> 0 And v_totalMdoq1 <> 0 Then
                    v_resrxIEq1 = ((v_totalMdOq0 / v_totalMdoq1) - 1) * 100

                Else
                    v_resrxIEq1 = -100
                End If

                'OE
                If v_totalMdOq0 = 0 And v_totalLABq0 = 0 Then

                    v_particq0 = 0
                ElseIf v_totalLABq0 <> 0 And v_totalMdOq0 = 0 Then

                    v_particq0 = 1
                ElseIf v_totalMdOq0 <> 0 And v_totalLABq0 <> 0 Then

                    ' Share is kept as a fraction (lab / market), with no * 100, so that "p1"
                    ' shows it correctly. Lab 30 and market 120 give 0.25, shown as 25.0 %.
                    v_particq0 = v_totalLABq0 / v_totalMdOq0
                Else
                    v_particq0 = 0

                End If

                'Rx
                If v_totalMdoq1 = 0 And v_totalLabq1 = 0 Then

                    v_particq1 = 0
                ElseIf v_totalLabq1 <> 0 And v_totalMdoq1 = 0 Then

                    v_particq1 = 1
                ElseIf v_totalMdoq1 <> 0 And v_totalLabq1 <> 0 Then

                    v_particq1 = v_totalLabq1 / v_totalMdoq1
                Else
                    v_particq1 = 0

                End If

                If v_resrxIEq1 <> -100 And (v_resrxIEq1 <> 0 Or v_resrxIEq0 <> 0) Then
                    ' Evolution index: lab growth against market growth, both as percentages. Lab
                    ' +20 and market +10 give 120 / 110 * 100 = 109.1. The index is 0 only when
                    ' both growths are exactly 0 or the market fell by 100.
                    v_totalIE = ((100 + v_resrxIEq0) / (100 + v_resrxIEq1)) * 100
                Else
                    v_totalIE = 0
                End If

                If e.DataField Is rxCumpLab Then

                    ' The growth figure is divided by 100 because the "p1" format multiplies by
                    ' 100 when it displays. A growth of 20 is stored as 0.2 and shown as 20.0 %.
                    e.CustomValue = Math.Round(v_resrxIEq0 / 100, 4)

                ElseIf e.DataField Is rxCumpMdo Then

                    e.CustomValue = Math.Round(v_resrxIEq1 / 100, 4)

                ElseIf e.DataField Is rxIE Then

                    ' Rounding to 4 decimals keeps the value stable under the 1-decimal display
                    ' format.
                    e.CustomValue = Math.Round(v_totalIE, 4)
                ElseIf e.DataField Is rxParticq0 Then
                    e.CustomValue = Math.Round(v_particq0, 4)
                ElseIf e.DataField Is rxParticq1 Then
                    e.CustomValue = Math.Round(v_particq1, 4)

                End If

            End If

        Catch ex As Exception
            despliegaAlertaP360(CType(Me.Container, Form), My.Resources.mensaje_errorEjecucionProceso, ex.Message, String.Empty, My.Resources.error_icon32)
        End Try
    End Sub

    ''' <summary>
    ''' Sales compliance for each pivot cell, using the same formula as rotation but with the sales
    ''' fields.
    ''' </summary>
    Private Sub XrPivotGrid_VentaxRep_CustomSummary(sender As Object, e As DevExpress.XtraReports.UI.PivotGrid.PivotGridCustomSummaryEventArgs) Handles XrPivotGrid_Ventas.CustomSummary

        Dim v_datasource As PivotDrillDownDataSource
        Dim v_rowIndex As Integer
        Dim v_total_objetivo, v_total_alcanzado As Decimal

        Try
            'Sólo aplicar al campo calculado 'UNIDADES'. Gestor de ventas.
            If e.DataField Is calc_cumpliVentas Then

                'las propiedades deben estar puestas aqui para que el pivotgrid tome en consideraci'on el valor que se
                'esta asignando en el evento CustomSummary. Si se dejan en el diseñador el control realiza la agregaci'on
                'normal segun el tipo de datos del campo que esta usando y genera un valor equivovado. Con estas propiedades
                'se garantiza un calculo acorde con el valor suministrado. Este tipo de configuracion HAY QUE ASIGNARLA
                'SIEMPRE EN CADA CAMPO de tipo customsummary en el pivotgrid

                calc_cumpliVentas.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
                e.DataField.CellFormat.FormatType = FormatType.Numeric
                e.DataField.CellFormat.FormatString = "n1"

                'Crea el utillitario datasource que devuelve las filas del datacube (pivotgridContol) en la seleccion actual
                v_datasource = e.CreateDrillDownDataSource()

                'recorre todas las filas del datacube por parte de los datos que entrega el datada source anterior

                If e.DataField Is calc_cumpliVentas Then
                    For v_rowIndex = 0 To v_datasource.RowCount - 1
                        Dim row As PivotDrillDownDataRow = v_datasource(v_rowIndex)
                        ' As in the rotation grid, null cells count as 0 here.
                        v_total_objetivo += If(IsDBNull(row(fieldventavalores_PROVentas)), 0D, CDec(row(fieldventavalores_PROVentas)))
                        v_total_alcanzado += If(IsDBNull(row(fieldplanvalores_PROVentas)), 0D, CDec(row(fieldplanvalores_PROVentas)))
                    Next v_rowIndex

                    'calcula el porcentaje de cumplimiento
                    If v_total_alcanzado <> 0 Then e.CustomValue = (v_total_objetivo / v_total_alcanzado) * 100
                End If
            End If

        Catch ex As Exception
            despliegaAlertaP360(CType(Me.Container, Form), My.Resources.mensaje_errorEjecucionProceso, ex.Message, String.Empty, My.Resources.error_icon32)
        End Try

    End Sub

    ''' <summary>
    ''' PROCEDIMIENTO DONDE SE REGISTRA LA FUNCION DE CALCULO DEL CUMPLIMIENTO DE VENTAS PARA LA GRAFICA 
    ''' </summary>
    ''' <remarks>Pasar a modulo global</remarks>
    Private Sub funcionRegistraseries()

        ' Both charts share the same two numerical argument descriptions, and the result has
        ' dimension 1.
        Dim argument1 = New DevExpress.XtraCharts.SummaryFunctionArgumentDescription(
              "Price", DevExpress.XtraCharts.ScaleType.Numerical)
        Dim argument2 = New DevExpress.XtraCharts.SummaryFunctionArgumentDescription(
                        "Count", DevExpress.XtraCharts.ScaleType.Numerical)

        ' The same name is registered on both charts. Series that use this summary must refer to
        ' "Funcion_cumplimiento" exactly. Registration happens in the constructor, so it exists
        ' before data is bound in BeforePrint.
        XrChart_Ventas.RegisterSummaryFunction("Funcion_cumplimiento", "Funcion_cumplimiento", 1, New DevExpress.XtraCharts.SummaryFunctionArgumentDescription() {
            argument1, argument2}, New DevExpress.XtraCharts.SummaryFunction(AddressOf funcionCalculaCumplimiento_GraficaLineal))

        XrChart_Rotacion.RegisterSummaryFunction("Funcion_cumplimiento", "Funcion_cumplimiento", 1, New DevExpress.XtraCharts.SummaryFunctionArgumentDescription() {
                argument1, argument2}, New DevExpress.XtraCharts.SummaryFunction(AddressOf funcionCalculaCumplimiento_GraficaLineal))
    End Sub

End Class
