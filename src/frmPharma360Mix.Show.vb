Partial Public Class frmPharma360Mix
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents chk_Rotacion_unidades As DevExpress.XtraEditors.CheckEdit
    Private WithEvents chk_Ventas_unidades As DevExpress.XtraEditors.CheckEdit
    Private WithEvents chk_MercadoVentas_unidades As DevExpress.XtraEditors.CheckEdit

    ''' <summary>
    ''' FECHA: 20240408-956
    ''' DESCRIPCION:
    ''' Nueva funcion Show con recibe adicionalmente, el listado de reportes a mostrar en el menú de encabezado
    ''' </summary>
    ''' <param name="p_tablaFiltroReportes"></param>
    Public Overloads Sub Show(p_tablaFiltroReportes As DataTable, p_procesoaEjecutar As String, p_opcionComparacion As String, p_agruparCuboGerencial As Boolean)
        Try
            ' If loading the report list or setting the period labels throws, MyBase.Show is never
            ' reached, so the form stays hidden and only the error message appears.
            llenainformacion(p_tablaFiltroReportes)
            ' Period labels are set after the data is loaded and before the form is shown, so the
            ' pivot fields already carry their captions on first paint.
            estableceEtiquetasPeriodosCubos(p_procesoaEjecutar, p_opcionComparacion, p_agruparCuboGerencial)
            MyBase.Show()
            ' Pending messages are processed here so the form paints before the Finally block
            ' closes the wait form.
            Application.DoEvents()
        Catch ex As Exception
            ' The wait form is closed before the message box so it cannot cover the error. The
            ' Finally block closes it again, so cerrarP360WaitForm runs twice on this path.
            cerrarP360WaitForm()
            ' The exception is not rethrown, so the caller gets no sign that Show failed.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            ' Runs on both paths, so a successful Show also ends with the wait form closed.
            cerrarP360WaitForm()
        End Try
    End Sub

End Class
