Imports System.Reflection
Imports Pharma360.Module_rutinasGlobalesPharma360
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPivotGrid.Data
Imports System.ComponentModel

Partial Public Class XtraReport_Cyritia1
    Inherits DevExpress.XtraReports.UI.XtraReport

    Dim meses As Integer = 0
    Dim source1 As New BindingSource()
    Dim oDS_SP_GetFactReporteSELLINPeriodos_xfechaTodosFiltros As New Global.Pharma360.DS_SP_GetFactReporteSELLINPeriodos
    Dim v_listaLineasSeleccionadas As String = ""

    Sub New()

        Try

            ' This call is required by the designer.
            InitializeComponent()

        Catch ex As Exception
            ' Designer initialization errors are rethrown with the constructor signature appended
            ' to the message.
            Throw New Exception(ex.Message & System.Reflection.MethodBase.GetCurrentMethod.ToString)
        End Try

    End Sub

    Private Sub XtraReport1_BeforePrint(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.BeforePrint

        Try

            ' This has to run first, because v_fechaCorteReporte starts as Nothing and is passed
            ' to the title step below. CDate throws if the parameter is not a valid date, and that
            ' error is rewrapped by the last handler.
            v_fechaCorteReporte = CDate(Parameters("p_fechaCorteReporte").Value)
            funcionCargadatosreporte()
            funcionSeteaTitulosDinamicosCampos(v_periodo, v_fechaCorteReporte)
            funcionEstableceColoresSeries()
            funcionLlenaInformacionCabeceraResultadosDashboard()

        Catch ex As BusinessP360Exception
            ' Business errors are shown to the user and printing is cancelled instead of printing
            ' with partial data.
            despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")
            e.Cancel = True
        Catch ex As Exception
            ' Only the message is kept, with the method signature appended. The original exception
            ' is not passed on as an inner exception.
            Throw New Exception(ex.Message & System.Reflection.MethodBase.GetCurrentMethod.ToString)
        End Try

    End Sub

    ' ======================================================================================================
    ' SUBRUTINA  : XrPivotGrid_VentaDirectaLinea_xMAT_CustomSummary
    ' FECHA      : 18/Sep/2025
    ' DESCRIPCION: Subrutina para sobreescribir el comportamiento de acumulación que realiza el componente pivotgrid por defecto para cuando
    '              el campo se acumula por maximo, minimo, promedio, desviación estandar entre otros, siempre que el valor resultante deba 
    '              ser uno solo, el comportamiento normal del componente suma o saca el promedio de los valores dados. Este comportamiento no sirve para
    '              cuando se trata de porcentajes que se deben calcular y mostrar en el pivot grid. Así que se tiene que sobreescribir para que calcule lo 
    '              explicado.
    '              ¿Que debe calcular?: el cumplimiento (venta / plan) y el crecimiento (venta / venta anterior - 1) acumulados del MAT
    '              Esta subrutina sirve para cualquier PivotGrid bajo el mismo concepto y comportamiendto solo se ajusta de acuerdo al calculo del campo
    '              en el consultando que se va a sobrescribir
    ' ======================================================================================================
    Private Sub XrPivotGrid_VentaDirectaLinea_xMAT_CustomSummary(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PivotGrid.PivotGridCustomSummaryEventArgs) Handles XrPivotGrid_VentaDirecta_MAT_P10.CustomSummary, XrPivotGrid_VentaDirecta_MAT_P9.CustomSummary, XrPivotGrid_VentaDirecta_MAT_P8.CustomSummary, XrPivotGrid_VentaDirecta_MAT_P7.CustomSummary, XrPivotGrid_VentaDirecta_MAT_P6.CustomSummary, XrPivotGrid_VentaDirecta_MAT_P5.CustomSummary, XrPivotGrid_VentaDirecta_MAT_P4.CustomSummary, XrPivotGrid_VentaDirecta_MAT_P3.CustomSummary, XrPivotGrid_VentaDirecta_MAT_P2.CustomSummary, XrPivotGrid_VentaDirecta_MAT_P1.CustomSummary

        ' Obtener el número del pivotgrid que llamó esta subrutina y corresponde al que calcula MAT
        Dim vNombrePivotGrid As String = sender.name.ToString
        ' Takes the text after the last "_P" in the sender's name, so
        ' "XrPivotGrid_VentaDirecta_MAT_P10" gives "10". The data field names below must end with
        ' that same suffix, or no custom value is computed for them.
        Dim vNumPivotGrid As String = vNombrePivotGrid.Substring(vNombrePivotGrid.LastIndexOf("_P", StringComparison.Ordinal) + 2) 'devuelve numeros del 1 al 10

        Dim vTotalValorVentaNeto As Decimal
        Dim vValorVentaNetoAnterior As Decimal
        Dim vValorPlanVenta As Decimal
        Dim vContador As Integer
        Try
            ' si el totalizador es del campo que nos interesa podemos hacer nuestro propio calculo
            If e.DataField.Name.Equals("calcCUMPMAT_linVTA_P" & vNumPivotGrid) Or e.DataField.Name.Equals("calcCRECMAT_linVTA_P" & vNumPivotGrid) Then

                ' The totals are built from the cell's underlying rows rather than from already
                ' summed percentages. With rows of sale 80 and plan 100, and sale 30 and plan 20,
                ' compliance is 110 / 120 = 91.67%, while averaging 80% and 150% would give 115%.
                Dim vRegistros = e.CreateDrillDownDataSource()

                If e.DataField.Name.Equals("calcCUMPMAT_linVTA_P" & vNumPivotGrid) Then
                    ' Cambiar el formato de presentacion
                    e.DataField.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
                    e.DataField.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    ' The value is stored as a fraction, so 0.9167 is shown as 91.67%.
                    e.DataField.CellFormat.FormatString = "p"

                    ' The accumulators are locals, so they start at zero on every call, and only
                    ' one of the two branches runs per cell.
                    For vContador = 0 To vRegistros.RowCount - 1
                        Dim vRowData As PivotDrillDownDataRow = vRegistros.Item(vContador)
                        ' A DBNull in "valor_venta_neto" or "valor_plan" makes CType throw; the
                        ' outer handler then shows an alert and the cell keeps no custom value.
                        vTotalValorVentaNeto = vTotalValorVentaNeto + CType(vRowData.Item("valor_venta_neto"), Decimal)
                        vValorPlanVenta = vValorPlanVenta + CType(vRowData.Item("valor_plan"), Decimal)
                    Next

                    ' When the plan total is zero no custom value is assigned, which avoids a
                    ' Decimal division by zero.
                    If vValorPlanVenta <> 0 Then
                        Try
                            e.CustomValue = (vTotalValorVentaNeto / vValorPlanVenta)
                        Catch ex As Exception
                            e.CustomValue = 0
                        End Try
                    End If

                ElseIf e.DataField.Name.Equals("calcCRECMAT_linVTA_P" & vNumPivotGrid) Then
                    ' Cambiar el formato de presentacion
                    e.DataField.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
                    e.DataField.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    e.DataField.CellFormat.FormatString = "p2"

                    For vContador = 0 To vRegistros.RowCount - 1
                        Dim vRowData As PivotDrillDownDataRow = vRegistros.Item(vContador)
                        vTotalValorVentaNeto = vTotalValorVentaNeto + CType(vRowData.Item("valor_venta_neto"), Decimal)
                        vValorVentaNetoAnterior = vValorVentaNetoAnterior + CType(vRowData.Item("valor_venta_neto_anterior"), Decimal)
                    Next
                    If vValorVentaNetoAnterior <> 0 Then
                        Try
                            ' Growth is the ratio of the totals minus one: sale 120 against a
                            ' prior 100 gives 0.2, which "p2" shows as 20.00%.
                            e.CustomValue = (vTotalValorVentaNeto / vValorVentaNetoAnterior) - 1
                        Catch ex As Exception
                            e.CustomValue = 0
                        End Try
                    End If

                End If

            End If

        Catch ex As Exception
            ' Errors are shown as an alert and not rethrown, so a failure in one cell does not
            ' stop the rest of the report from rendering.
            despliegaAlertaP360(Me.Container, My.Resources.mensaje_errorEjecucionProceso, ex.Message, String.Empty, My.Resources.error_icon32)
        End Try

    End Sub


End Class
