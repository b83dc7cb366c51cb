''' <summary>
''' On BeforePrint, this reads the cut-off date and period parameters and fills the sell-in table
''' with the selected filters, grouped by line, region and year. If no rows come back it stops with
''' a business exception. Otherwise it sets the cut-off label and binds both pivot grids to that one
''' table.
''' </summary>
Public Class XtraReport_Estrategico1

    'carga la venta directa (sell in) por linea, region y año a la fecha de corte y periodo del reporte, con los filtros seleccionados
    Private Sub XtraReport_Estrategico1_BeforePrint(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.BeforePrint
        Try
            Dim v_fechaCorteReporte As Date = CDate(Me.p_fechaCorteReporte.Value)
            ' A null or empty period falls back to "MAT", and the same value goes to both the
            ' query and the label.
            Dim v_periodo As String = If(String.IsNullOrEmpty(CStr(Me.p_periodo.Value)), "MAT", CStr(Me.p_periodo.Value))

            SP_GetFactReporteSELLINPeriodosTableAdapter.Fill(DS_SP_GetFactReporteSELLINPeriodos1.SP_GetFactReporteSELLINPeriodos, v_fechaCorteReporte, v_periodo, String.Empty, "linea,region,anio", tablaFiltrosSeleccionadosenUserControlAnaliticsBIP360)

            ' Only SQL errors are caught below, so this exception reaches the caller unchanged.
            If DS_SP_GetFactReporteSELLINPeriodos1.SP_GetFactReporteSELLINPeriodos.Rows.Count <= 0 Then
                Throw New BusinessP360Exception("P360Repo_001", "No existen resultados válidos para los filtros especificados en la consulta. Verifique correctamente los filtros.")
            End If

            XrLabelFechaCorteReporte.Text = String.Format("Fecha de corte: {0:dd/MM/yyyy} - Periodo: {1}", v_fechaCorteReporte, v_periodo)
            XrPivotGrid_VentaDirectaLinea.DataSource = DS_SP_GetFactReporteSELLINPeriodos1
            XrPivotGrid_VentaDirectaLinea.DataMember = "SP_GetFactReporteSELLINPeriodos"
            XrPivotGrid_VentaDirectaRegion.DataSource = DS_SP_GetFactReporteSELLINPeriodos1
            XrPivotGrid_VentaDirectaRegion.DataMember = "SP_GetFactReporteSELLINPeriodos"
        Catch exsql As SqlClient.SqlException
            ' SQL errors are rethrown as a business exception carrying the error number as text,
            ' the message and the procedure name.
            Throw New BusinessP360Exception(CStr(exsql.Number), exsql.Message, exsql.Procedure)
        End Try
    End Sub

End Class
