Imports System.ComponentModel
Imports System.Net.Http
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json

Partial Public Class UserControlAnaliticsBIP360
    Inherits DevExpress.XtraEditors.XtraUserControl

    Dim v_nombreReporteAnaliticsBI As String = "" ' Variable para almacenar el nombre del reporte a mostrar en analitics BI
    Dim v_descripcionReporteAnaliticsBI As String = "" ' Variable para almacenar la descripción del reporte a mostrar 

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub UserControlAnaliticsBIP360_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Any exception from the steps below is caught and shown to the user; a failure in one
        ' step skips the steps after it.
        Try

            ' Start and end cut-off dates both begin on the current date, so the initial range
            ' covers a single day.
            ComboBox_fechaCorteInicio_Reportes.Text = obtieneFechaActualP360()
            ComboBox_fechaCorteFin_Reportes.Text = obtieneFechaActualP360()
            LabelControlNombreReporteVigente.Text = ""

            oFormularioContenedor = Me.Container

            preparaInformacion("TODOS")

            ' No report is selected yet, so an empty name is passed;
            ' preparaVariablesEjecucionReporte calls this again with the chosen report's name.
            habilitaOpcionesFiltroReportes("")


            habilitaAccesosaReportes()
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub


    ''' <summary>
    ''' Runs when a report is picked: shows its preview image and description, stores its type and
    ''' name in the shared vg_ variables, then updates the filter options for that report.
    ''' </summary>
    Private Sub preparaVariablesEjecucionReporte(formulario As Form, imagenPreview As Image, descripcionReporte As String, tipoReporte As String, nombreReporte As String)
        Try
            Try
                ' The e-mail option is cleared on every new selection so a choice made for one
                ' report is not carried over to the next.
                CheckBox_enviaMail_Reportes.Checked = False


                PictureBox_PreviewReport.Image = imagenPreview

                Memo_ayudaReportes.Text = descripcionReporte


                ' The shared type and name are stored before the filter options are updated for
                ' this report.
                vg_tipo_reporte_reportes_p360 = tipoReporte
                vg_reporte_reportes_p360 = nombreReporte

                habilitaOpcionesFiltroReportes(nombreReporte)

            Catch ex As Exception
                ' The original exception is kept as the inner exception; the message is framed by
                ' line breaks so it stands apart when shown.
                Dim mensaje As String
                mensaje = vbCrLf & "Error general proceso de generación de reportes." & vbCrLf
                Throw New System.Exception(mensaje, ex)
            End Try
        Finally
        End Try
    End Sub

End Class
