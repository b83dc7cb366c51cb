' Builds, previews and optionally emails reports, sending each request either to DevExpress
' XtraReport classes or to a Crystal Reports viewer form. ejecutaReporteCrystaloDevexpress picks
' the engine. The DevExpress path first stamps the creation time through
' PreparaDatosPreviosReporte. It then fills hidden cut-off, period and staff parameters, shows a
' preview and, when mail is asked for, exports the report to an in-memory PDF for the mail
' routine. Both paths share module-level state, above all the selected staff rows in
' vg_array_colaboradoresaenviarmail, which must be filled before a per-person report or any
' mailing runs. Errors are rethrown: business exceptions keep their code and message, and others
' are wrapped with a generic message.
Imports System.IO
Imports System.Globalization
Imports System.Drawing.Printing
Imports DevExpress.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports Font = DevExpress.Drawing.DXFont
Imports System.Data.OleDb
Imports System.Reflection
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI

Module Module_Reportes

    'Declaraciones para armar reporte Comisiones
    Public vg_periodoEjecucionReporte_ReportesP360 As String
    Public vg_producto_ReportesP360 As String
    Public vg_region_ReportesP360 As String
    Public vg_linea_ReportesP360 As String
    Public vg_codigo_campana_ReportesP360 As String
    Public vg_ciudad_ReportesP360 As String
    Public vg_etiquetaRegiones_ReportesP360 As String
    Public vg_etiquetaLineas_ReportesP360 As String
    Public vg_codigosLineas_ReportesP360 As String
    Public vg_fechaCorteReporte_ReportesP360 As Date
    Public vg_checkeaAutomaticaTodasRegiones As Boolean = False

    'fin

    Public anioactual As String
    Public anioCorte As String
    Public mesactualNum As Integer
    Public diaactualNum As Integer
    Public diaCorte As Integer
    Public mesCorteDesc As String
    Public mesactualDesc As String
    Public nombreAdjunto As String
    ''' <summary>
    ''' Creation time printed in every DevExpress report footer. PreparaDatosPreviosReporte sets it
    ''' at the start of each DevExpress run, so the stamp belongs to that run.
    ''' </summary>
    Public thisDate As Date
    Public vg_envioMail As Boolean
    ''' <summary>
    ''' Selected staff rows, read by column name. "codigo" feeds the report's staff parameter, and
    ''' the Crystal path converts it with CInt, so it must hold a whole number. "NOMBRE" feeds the
    ''' progress text. Nothing means no selection, and both report routines test for that before
    ''' looping.
    ''' </summary>
    Public vg_array_colaboradoresaenviarmail() As DataRowView
    ''' <summary>
    ''' Checked rows copied by llenaArregloLineasaGraficar, in the order the list returns them.
    ''' </summary>
    Public vg_array_LineasaGraficar() As DataRowView
    ''' <summary>
    ''' Holds thisDate together with the local UTC offset at that instant; mesactualNum takes its
    ''' Month.
    ''' </summary>
    Public dateOffsetValue As DateTimeOffset
    Public tablaFiltrosSeleccionadosenUserControlAnaliticsBIP360 As DataTable


    ''' <summary>
    ''' Compares reporte with the resource names one block at a time, using plain If blocks rather
    ''' than ElseIf. Blocks whose name does not match are skipped, and a name that matches none only
    ''' closes the wait form. The first four reports build one document for everyone; the last three
    ''' build one per selected staff member.
    ''' </summary>
    Public Sub ejecutaReporteDevexpress(ByVal reporte As String, ByVal fechaCorte As Date, ByVal fechaCorteFin As Date, ByVal periodo As String, ByVal enviaMail As Boolean)
        Try
            ' With mail on and no recipients chosen, the user is told and the method returns. The
            ' Finally below still runs, so the wait form is closed.
            If enviaMail Then
                If vg_array_colaboradoresaenviarmail Is Nothing Then
                    MsgBox("Seleccione los destinatarios de correo electrónico", MsgBoxStyle.Information)
                    Return
                End If
            End If
            ' The staff-member reports loop over vg_array_colaboradoresaenviarmail even when enviaMail
            ' is False, so for them a Nothing array is checked whether or not mail is sent.
            If vg_array_colaboradoresaenviarmail Is Nothing AndAlso {My.Resources.recurso_reporte_FuerzaVentasPanelProductos_nombre, My.Resources.recurso_reporte_FuerzaVentasPanelProductos_sinDDD_nombre, My.Resources.recurso_reporte_ProductividadRecetaria_nombre}.Contains(reporte) Then
                MsgBox("Seleccione los colaboradores", MsgBoxStyle.Information)
                Return
            End If

            ' Must run before any block, because it sets thisDate, which each report prints in
            ' lbinforeporte2.
            PreparaDatosPreviosReporte()

            '*******************************************************
            '*****Reporte Devexpress Gerencial Entrega DASHBOARD *****
            '*******************************************************
            If reporte.ToString() = My.Resources.recurso_reporte_Gerencial_nombre Then
                ' Updates the wait form text so the user sees which report is being built.
                Dim msg As String = "Generando Reporte " & reporte & " ..."
                establecertituloP360WaitForm(msg)

                Dim repParmVariables As New XtraReport_Gerencial
                ' Parameters are filled and hidden, so the report uses these values instead of
                ' asking the user for them in the preview.
                repParmVariables.p_fechaCorteReporte.Value = fechaCorte
                repParmVariables.p_fechaCorteReporte.Visible = False

                repParmVariables.p_periodo.Value = periodo
                repParmVariables.p_periodo.Visible = False
                repParmVariables.lbinforeporte1.Text = "Reporte generado con corte a: "
                ' thisDate.ToString uses the current culture's default date and time format.
                repParmVariables.lbinforeporte2.Text = "Fecha creación del reporte :  " & thisDate.ToString

                ' The preview comes first; the PDF export below reuses this same report object.
                repParmVariables.ShowPreview()

                If enviaMail Then
                    ' The PDF is built in memory. Seek back to the start is needed because
                    ' ExportToPdf leaves the position at the end, where the mail routine would
                    ' otherwise begin reading.
                    Dim m As MemoryStream = New MemoryStream()
                    repParmVariables.ExportToPdf(m)
                    m.Seek(0, SeekOrigin.Begin)
                    ' Subject and body come from this report's resources. The year is passed as
                    ' digits, and the month through MonthName in the current culture, so a cut-off
                    ' whose Month is 3 passes MonthName(3).
                    enviaaCorreosElectronicosMemoryStreamDeReporteoDashboard(m, vg_array_colaboradoresaenviarmail, reporte, My.Resources.recurso_reporte_Gerencial_email_subject, My.Resources.recurso_reporte_Gerencial_email_body, fechaCorte.Year.ToString, MonthName(fechaCorte.Month), "PDF")
                    ' The whole selection of recipients receives this one shared PDF; the stream
                    ' is closed once the send returns.
                    m.Close()
                End If
            End If
            '*******************************************************
            '*****Reporte Devexpress Estratégico 1 *****
            '*******************************************************
            If reporte.ToString() = My.Resources.recurso_reporte_Estrategico1_nombre Then
                ' Same steps as the block above, with XtraReport_Estrategico1 and its own subject
                ' and body resources.
                Dim msg As String = "Generando Reporte " & reporte & " ..."
                establecertituloP360WaitForm(msg)

                Dim repParmVariables As New XtraReport_Estrategico1
                repParmVariables.p_fechaCorteReporte.Value = fechaCorte
                repParmVariables.p_fechaCorteReporte.Visible = False

                repParmVariables.p_periodo.Value = periodo
                repParmVariables.p_periodo.Visible = False
                repParmVariables.lbinforeporte1.Text = "Reporte generado con corte a: "
                repParmVariables.lbinforeporte2.Text = "Fecha creación del reporte :  " & thisDate.ToString

                repParmVariables.ShowPreview()

                If enviaMail Then
                    Dim m As MemoryStream = New MemoryStream()
                    repParmVariables.ExportToPdf(m)
                    m.Seek(0, SeekOrigin.Begin)
                    enviaaCorreosElectronicosMemoryStreamDeReporteoDashboard(m, vg_array_colaboradoresaenviarmail, reporte, My.Resources.recurso_reporte_Estrategico1_email_subject, My.Resources.recurso_reporte_Estrategico1_email_body, fechaCorte.Year.ToString, MonthName(fechaCorte.Month), "PDF")
                    m.Close()
                End If
            End If
            '*******************************************************
            '*****Reporte Devexpress Táctico 1 *****
            '*******************************************************
            If reporte.ToString() = My.Resources.recurso_reporte_Cyritia1_nombre Then
                ' Same steps again, with XtraReport_Cyritia1.
                Dim msg As String = "Generando Reporte " & reporte & " ..."
                establecertituloP360WaitForm(msg)

                Dim repParmVariables As New XtraReport_Cyritia1
                repParmVariables.p_fechaCorteReporte.Value = fechaCorte
                repParmVariables.p_fechaCorteReporte.Visible = False

                repParmVariables.p_periodo.Value = periodo
                repParmVariables.p_periodo.Visible = False
                repParmVariables.lbinforeporte1.Text = "Reporte generado con corte a: "
                repParmVariables.lbinforeporte2.Text = "Fecha creación del reporte :  " & thisDate.ToString

                repParmVariables.ShowPreview()

                If enviaMail Then
                    Dim m As MemoryStream = New MemoryStream()
                    repParmVariables.ExportToPdf(m)
                    m.Seek(0, SeekOrigin.Begin)
                    enviaaCorreosElectronicosMemoryStreamDeReporteoDashboard(m, vg_array_colaboradoresaenviarmail, reporte, My.Resources.recurso_reporte_Cyritia1_email_subject, My.Resources.recurso_reporte_Cyritia1_email_body, fechaCorte.Year.ToString, MonthName(fechaCorte.Month), "PDF")
                    m.Close()
                End If
            End If

            '*******************************************************
            '*****Reporte Devexpress Táctico 2 *****
            '*******************************************************
            If reporte.ToString() = My.Resources.recurso_reporte_Cyritia2_nombre Then
                ' Same steps again, with XtraReport_Cyritia2.
                Dim msg As String = "Generando Reporte " & reporte & " ..."
                establecertituloP360WaitForm(msg)

                Dim repParmVariables As New XtraReport_Cyritia2
                repParmVariables.p_fechaCorteReporte.Value = fechaCorte
                repParmVariables.p_fechaCorteReporte.Visible = False

                repParmVariables.p_periodo.Value = periodo
                repParmVariables.p_periodo.Visible = False
                repParmVariables.lbinforeporte1.Text = "Reporte generado con corte a: "
                repParmVariables.lbinforeporte2.Text = "Fecha creación del reporte :  " & thisDate.ToString

                repParmVariables.ShowPreview()

                If enviaMail Then
                    Dim m As MemoryStream = New MemoryStream()
                    repParmVariables.ExportToPdf(m)
                    m.Seek(0, SeekOrigin.Begin)
                    enviaaCorreosElectronicosMemoryStreamDeReporteoDashboard(m, vg_array_colaboradoresaenviarmail, reporte, My.Resources.recurso_reporte_Cyritia2_email_subject, My.Resources.recurso_reporte_Cyritia2_email_body, fechaCorte.Year.ToString, MonthName(fechaCorte.Month), "PDF")
                    m.Close()
                End If
            End If

            '*******************************************************
            '*****Reporte Devexpress Fuerza de Ventas *****
            '*******************************************************
            If reporte.ToString() = My.Resources.recurso_reporte_FuerzaVentasPanelProductos_nombre Then
                ' These staff-member reports loop over vg_array_colaboradoresaenviarmail even
                ' when enviaMail is False; a Nothing array is checked at the top. With n rows,
                ' GetUpperBound(0) is n-1, so one report is built per row.
                For i = 0 To vg_array_colaboradoresaenviarmail.GetUpperBound(0)
                    ' Progress text names the current staff member from the "NOMBRE" column.
                    Dim msg As String = "Enviando email de: " & reporte & "  para: " & vg_array_colaboradoresaenviarmail(i).Item("NOMBRE").ToString & "..."
                    establecertituloP360WaitForm(msg)

                    ' A new report object for each person, so parameter values from the previous
                    ' iteration never carry over.
                    Dim repParmVariables As New XtraReportFuerzaVentas
                    repParmVariables.p_fechaCorteReporte.Value = fechaCorte
                    repParmVariables.p_fechaCorteReporte.Visible = False

                    repParmVariables.p_periodo.Value = periodo
                    repParmVariables.p_periodo.Visible = False
                    ' The "codigo" column narrows the report to this staff member.
                    repParmVariables.p_colaborador.Value = vg_array_colaboradoresaenviarmail(i).Item("codigo").ToString
                    repParmVariables.p_colaborador.Visible = False

                    repParmVariables.lbinforeporte1.Text = "Reporte generado con corte a: "
                    repParmVariables.lbinforeporte2.Text = "Fecha creación del reporte :  " & thisDate.ToString

                    repParmVariables.ShowPreview()

                    If enviaMail Then
                        Dim m As MemoryStream = New MemoryStream()
                        repParmVariables.ExportToPdf(m)
                        m.Seek(0, SeekOrigin.Begin)
                        ' Wrapping the single row in a one-element array makes the mail routine
                        ' send this person only their own PDF, unlike the shared reports above,
                        ' which go to the whole list.
                        Dim arrColaborador As DataRowView = vg_array_colaboradoresaenviarmail(i)
                        Dim oArrayColaborador As DataRowView() = New DataRowView() {arrColaborador}
                        enviaaCorreosElectronicosMemoryStreamDeReporteoDashboard(m, oArrayColaborador, reporte, My.Resources.recurso_reporte_FuerzaVentasPanelProductos_email_subject, My.Resources.recurso_reporte_FuerzaVentasPanelProductos_email_body, fechaCorte.Year.ToString, MonthName(fechaCorte.Month), "PDF")
                        m.Close()
                    End If
                Next
            End If

            '*******************************************************
            '*****Reporte Devexpress Fuerza de Ventas sin DDD *****
            '*******************************************************
            If reporte.ToString() = My.Resources.recurso_reporte_FuerzaVentasPanelProductos_sinDDD_nombre Then
                ' Same per-person pattern as the block above, with XtraReportFuerzaVentas_sinDDD
                ' and its own resources.
                For i = 0 To vg_array_colaboradoresaenviarmail.GetUpperBound(0)
                    Dim msg As String = "Enviando email de: " & reporte & " para: " & vg_array_colaboradoresaenviarmail(i).Item("NOMBRE").ToString & "..."
                    establecertituloP360WaitForm(msg)

                    Dim repParmVariables As New XtraReportFuerzaVentas_sinDDD
                    repParmVariables.p_fechaCorteReporte.Value = fechaCorte
                    repParmVariables.p_fechaCorteReporte.Visible = False

                    repParmVariables.p_periodo.Value = periodo
                    repParmVariables.p_periodo.Visible = False
                    repParmVariables.p_colaborador.Value = vg_array_colaboradoresaenviarmail(i).Item("codigo").ToString
                    repParmVariables.p_colaborador.Visible = False

                    repParmVariables.lbinforeporte1.Text = "Reporte generado con corte a: "
                    repParmVariables.lbinforeporte2.Text = "Fecha creación del reporte :  " & thisDate.ToString

                    repParmVariables.ShowPreview()

                    If enviaMail Then
                        Dim m As MemoryStream = New MemoryStream()
                        repParmVariables.ExportToPdf(m)
                        m.Seek(0, SeekOrigin.Begin)
                        Dim arrColaborador As DataRowView = vg_array_colaboradoresaenviarmail(i)
                        Dim oArrayColaborador As DataRowView() = New DataRowView() {arrColaborador}
                        enviaaCorreosElectronicosMemoryStreamDeReporteoDashboard(m, oArrayColaborador, reporte, My.Resources.recurso_reporte_FuerzaVentasPanelProductos_sinDDD_email_subject, My.Resources.recurso_reporte_FuerzaVentasPanelProductos_sinDDD_email_body, fechaCorte.Year.ToString, MonthName(fechaCorte.Month), "PDF")
                        m.Close()
                    End If
                Next
            End If

            '*******************************************************
            '*****Reporte Devexpress Productividad Recetaria *****
            '*******************************************************
            If reporte.ToString() = My.Resources.recurso_reporte_ProductividadRecetaria_nombre Then
                For i = 0 To vg_array_colaboradoresaenviarmail.GetUpperBound(0)
                    Dim msg As String = "Enviando email de: " & reporte & " para: " & vg_array_colaboradoresaenviarmail(i).Item("NOMBRE").ToString & "..."
                    establecertituloP360WaitForm(msg)

                    ' Unlike the two per-person reports above, only the cut-off and the staff code
                    ' are set here; no p_periodo is assigned.
                    Dim repParmVariables As New XtraReportProductividadRecetaria
                    repParmVariables.p_fechaCorteReporte.Value = fechaCorte
                    repParmVariables.p_fechaCorteReporte.Visible = False

                    repParmVariables.p_colaborador.Value = vg_array_colaboradoresaenviarmail(i).Item("codigo").ToString
                    repParmVariables.p_colaborador.Visible = False

                    repParmVariables.lbinforeporte1.Text = "Reporte generado con corte a: "
                    repParmVariables.lbinforeporte2.Text = "Fecha creación del reporte :  " & thisDate.ToString

                    repParmVariables.ShowPreview()

                    If enviaMail Then
                        Dim m As MemoryStream = New MemoryStream()
                        repParmVariables.ExportToPdf(m)
                        m.Seek(0, SeekOrigin.Begin)
                        Dim arrColaborador As DataRowView = vg_array_colaboradoresaenviarmail(i)
                        Dim oArrayColaborador As DataRowView() = New DataRowView() {arrColaborador}
                        enviaaCorreosElectronicosMemoryStreamDeReporteoDashboard(m, oArrayColaborador, reporte, My.Resources.recurso_reporte_ProductividadRecetaria_email_subject, My.Resources.recurso_reporte_ProductividadRecetaria_email_body, fechaCorte.Year.ToString, MonthName(fechaCorte.Month), "PDF")
                        m.Close()
                    End If
                Next
            End If

        Catch ex As BusinessP360Exception
            ' Business errors are rebuilt with the same code and message, so callers can still
            ' catch them by type.
            Throw New BusinessP360Exception(ex.errorP360Code, ex.errorP360Mensaje)
        Catch ex As Exception
            Dim msg As String = vbCrLf & "Error general proceso de generación de reportes." & vbCrLf
            ' Any other failure, such as a staff row without a "NOMBRE" or "codigo" column, is
            ' wrapped with a generic message, with the original kept as InnerException.
            Throw New Exception(msg, ex)
        Finally
            ' Runs on success, on failure and on the early Returns above, so the wait form is
            ' closed on every exit.
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Runs a Crystal report through frmVisualizadorReportesCrystalReports. The reports listed
    ''' below run once per selected staff member when any are selected, otherwise once for everyone;
    ''' every other report runs once. The year is passed as a number and the month as the text from
    ''' nombreMes.
    ''' </summary>
    Public Sub ejecutaReporteCrystal(v_reporte As String, v_envioMail As Boolean, v_fechaCorte As Date, v_fechaCorteFin As Date)
        Dim CodigoColaborador As Integer
        Dim v_anio As Integer = v_fechaCorte.Year
        Dim v_mes As String = nombreMes(v_fechaCorte.Month)
        Dim cantidadColaboradores As Integer = 0

        Try
            If vg_array_colaboradoresaenviarmail IsNot Nothing Then
                ' Size of the selection, or 0 when nothing is selected. This count chooses between
                ' the per-person branch and the single-run branch below.
                cantidadColaboradores = vg_array_colaboradoresaenviarmail.Length
            End If

            If v_reporte = My.Resources.recurso_reporte_ModeloNORREFENComisionesRXxColaborador_nombre _
                Or v_reporte = My.Resources.recurso_reporte_ModeloNORREFENComisionesMDOxColaborador_nombre _
                Or v_reporte = My.Resources.recurso_reporte_ModeloNORREFENComisionesVentasxColaborador_nombre _
                Or v_reporte = My.Resources.recurso_reporte_VisitaCapacitacion_nombre _
                Or v_reporte = My.Resources.recurso_reporte_VisitaCaras_nombre _
                Or v_reporte = My.Resources.recurso_reporte_VisitaExhibiciones_nombre _
                Or v_reporte = My.Resources.recurso_reporte_PerformanceVisita_nombre _
                Or v_reporte = My.Resources.recurso_reporte_PerformanceVisitaxSupervisor_nombre Then
                If cantidadColaboradores > 0 Then
                    For i = 0 To vg_array_colaboradoresaenviarmail.GetUpperBound(0)
                        Dim arrColaborador As DataRowView = vg_array_colaboradoresaenviarmail(i)
                        ' CInt of the "codigo" text. A non-numeric code throws, and the Catch
                        ' below ends the whole loop, so the staff after it get no report.
                        CodigoColaborador = CInt(arrColaborador.Row.Item("codigo").ToString)
                        Dim VisualizadorReportesCrystalReports As New frmVisualizadorReportesCrystalReports
                        ' Show receives the staff code as a fourth argument, which the single-run
                        ' branches leave out.
                        VisualizadorReportesCrystalReports.Show(v_reporte, v_anio, v_mes, CodigoColaborador)
                        If v_envioMail Then
                            ' The export reads vg_crystal_reports_reporte_ejecutado after Show has
                            ' run. Its PDF stream is copied into a MemoryStream and rewound, and
                            ' Using disposes both streams once the mail call returns.
                            Using stream As Stream = vg_crystal_reports_reporte_ejecutado.ExportToStream(ExportFormatType.PortableDocFormat)
                                Using m As MemoryStream = New MemoryStream()
                                    stream.CopyTo(m)
                                    m.Seek(0, SeekOrigin.Begin)
                                    Dim oArrayColaborador As DataRowView() = New DataRowView() {arrColaborador}
                                    ' Sent to this person alone through a one-element array.
                                    ' Subject and body come from vg_subjectEmail and
                                    ' vg_descripcionEmail rather than from per-report resources.
                                    enviaaCorreosElectronicosMemoryStreamDeReporteoDashboard(m, oArrayColaborador, v_reporte, vg_subjectEmail, vg_descripcionEmail, v_anio, v_mes, "PDF")
                                End Using
                            End Using
                        End If
                    Next 'Fin del next de generación de reportes a enviar por colaborador.
                Else
                    ' No staff selected: one run without a staff code, mailed to
                    ' vg_array_colaboradoresaenviarmail when mail is on.
                    Dim VisualizadorReportesCrystalReports As New frmVisualizadorReportesCrystalReports
                    VisualizadorReportesCrystalReports.Show(v_reporte, v_anio, v_mes)
                    If v_envioMail Then
                        Using stream As Stream = vg_crystal_reports_reporte_ejecutado.ExportToStream(ExportFormatType.PortableDocFormat)
                            Using m As MemoryStream = New MemoryStream()
                                stream.CopyTo(m)
                                m.Seek(0, SeekOrigin.Begin)
                                enviaaCorreosElectronicosMemoryStreamDeReporteoDashboard(m, vg_array_colaboradoresaenviarmail, v_reporte, vg_subjectEmail, vg_descripcionEmail, v_anio, v_mes, "PDF")
                            End Using
                        End Using
                    End If
                End If 'Fin del IF que define si se debe hacer un reporte por colaborador o no.
            Else 'Dejamos como estaba anteriormente para todos los otros reportes, no condicionados a indicadores de colaborador.
                ' Reports outside the per-person list always take this single run, whatever the
                ' selection holds.
                Dim VisualizadorReportesCrystalReports As New frmVisualizadorReportesCrystalReports
                VisualizadorReportesCrystalReports.Show(v_reporte, v_anio, v_mes)
                If v_envioMail Then
                    Using stream As Stream = vg_crystal_reports_reporte_ejecutado.ExportToStream(ExportFormatType.PortableDocFormat)
                        Using m As MemoryStream = New MemoryStream()
                            stream.CopyTo(m)
                            m.Seek(0, SeekOrigin.Begin)
                            enviaaCorreosElectronicosMemoryStreamDeReporteoDashboard(m, vg_array_colaboradoresaenviarmail, v_reporte, vg_subjectEmail, vg_descripcionEmail, v_anio, v_mes, "PDF")
                        End Using
                    End Using
                End If
            End If

        Catch ex As BusinessP360Exception
            ' Keeps the business error's code and message so callers can still tell it apart by
            ' type.
            Throw New BusinessP360Exception(ex.errorP360Code, ex.errorP360Mensaje)
        Catch ex As Exception
            Dim msg As String = "Error general en el proceso de generación de reportes." & vbCrLf
            ' Other failures, including a failed CInt on a staff code, are wrapped with a generic
            ' message, with the original as InnerException.
            Throw New Exception(msg, ex)
        End Try
    End Sub

    Public Function subjectEmail(nombreReporte As String) As String
        Try

            Dim cuerpoReporte As String = ""
            Dim logoEmpresa As String = ""

            cuerpoReporte = nombreReporte
            logoEmpresa = CStr(My.Resources.ResourceManager.GetObject("logo_empresaLogoMediano_" & vg_laboratorio_implementacion))

            Return ""
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Reads the clock once and derives every date field from that single reading, so they all
    ''' describe the same instant. ejecutaReporteDevexpress calls it before building any report.
    ''' </summary>
    Public Sub PreparaDatosPreviosReporte()
        Try
            thisDate = Date.Now
            dateOffsetValue = New DateTimeOffset(thisDate, TimeZoneInfo.Local.GetUtcOffset(thisDate))
            anioactual = CStr(thisDate.Year)
            ' DateTimeOffset keeps the local clock time, so this Month equals thisDate.Month.
            mesactualNum = (dateOffsetValue.Month)
            ' Month name in Spanish whatever the machine culture, upper-cased; month 3, for
            ' example, gives "MARZO".
            mesactualDesc = thisDate.ToString("MMMM", New CultureInfo("es-ES")).ToUpper
            ' DayOfWeek as its integer value, Sunday 0 through Saturday 6, not the day of the
            ' month.
            diaactualNum = thisDate.DayOfWeek
        Catch ex As Exception
            ' The rethrown exception carries only the message followed by the method signature
            ' text; the original is not attached as InnerException.
            Throw New Exception(ex.Message & System.Reflection.MethodBase.GetCurrentMethod.ToString)
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Returns False only when the Gerencial report has no cut-off date. Every other report name,
    ''' listed or not, returns True. Of the controls passed in, the shown cases read only
    ''' p_fechaCorte.
    ''' </summary>
    Public Function prevalidacionParametrosReportes(v_nombreReporte As String, p_fechaCorte As DateEdit, p_periodo As ComboBoxEdit, p_regiones As CheckedListBoxControl, p_lineas As CheckedListBoxControl, p_representantes As CheckedListBoxControl) As Boolean

        Try
            Dim valida As Boolean = True

            Select Case v_nombreReporte.ToString
                Case My.Resources.recurso_reporte_Gerencial_nombre
                    ' An empty DateEdit has no EditValue, and that alone fails validation.
                    If IsNothing(p_fechaCorte.EditValue) Then
                        valida = False
                    End If
                ' These names reach no check, so valida stays True for them.
                Case My.Resources.recurso_reporte_Estrategico1_nombre _
                , My.Resources.recurso_reporte_Cyritia1_nombre _
                , My.Resources.recurso_reporte_Cyritia2_nombre _
                , My.Resources.recurso_reporte_FuerzaVentasPanelProductos_nombre _
                , My.Resources.recurso_reporte_FuerzaVentasPanelProductos_sinDDD_nombre _
                , My.Resources.recurso_reporte_ProductividadRecetaria_nombre
                    'Listo anteriormente
            End Select

            Return valida

        Catch ex As Exception
            Throw New Exception("Error en " & System.Reflection.MethodBase.GetCurrentMethod().Name & ": " & ex.Message, ex)
        Finally
            ' Closes the wait form on every exit, whether validation passes, fails or throws.
            cerrarP360WaitForm()
        End Try

    End Function

    ''' <summary>
    ''' Chooses the engine. "Crystal" and "Devexpress" are matched exactly, case included, and any
    ''' other type does nothing.
    ''' </summary>
    Public Sub ejecutaReporteCrystaloDevexpress(p_tipoReporte As String, p_reporte As String, p_fechaCorteReporte As Date, p_fechaCorteFinReporte As Date, p_periodoEjecucionReporte As String, p_envioMail As Boolean)
        Try
            Select Case p_tipoReporte
                Case "Crystal"
                    ' The staff-commission report expands into several Crystal runs: sales always,
                    ' then RX and MDO only when their module flags are on. With both flags on,
                    ' three reports are shown and, with mail on, each is mailed separately.
                    If p_reporte = My.Resources.recurso_reporte_ComisionesColaborador_nombre Then
                        ejecutaReporteCrystal(My.Resources.recurso_reporte_ModeloNORREFENComisionesVentasxColaborador_nombre, p_envioMail, p_fechaCorteReporte, p_fechaCorteFinReporte)
                        If vg_aplica_modulo_rx Then
                            ejecutaReporteCrystal(My.Resources.recurso_reporte_ModeloNORREFENComisionesRXxColaborador_nombre, p_envioMail, p_fechaCorteReporte, p_fechaCorteFinReporte)
                        End If
                        If vg_aplica_modulo_mdo Then
                            ejecutaReporteCrystal(My.Resources.recurso_reporte_ModeloNORREFENComisionesMDOxColaborador_nombre, p_envioMail, p_fechaCorteReporte, p_fechaCorteFinReporte)
                        End If
                    Else
                        ejecutaReporteCrystal(p_reporte, p_envioMail, p_fechaCorteReporte, p_fechaCorteFinReporte)
                    End If
                Case "Devexpress"
                    ' Checked here as well as inside ejecutaReporteDevexpress; here it returns
                    ' before the report routine is even called.
                    If p_envioMail Then
                        If vg_array_colaboradoresaenviarmail Is Nothing Then
                            MsgBox("Seleccione los destinatarios de correo electrónico", MsgBoxStyle.Information)
                            Return
                        End If
                    End If
                    ejecutaReporteDevexpress(p_reporte, p_fechaCorteReporte, p_fechaCorteFinReporte, p_periodoEjecucionReporte, p_envioMail)
            End Select

        Catch ex As BusinessP360Exception
            Throw New BusinessP360Exception(ex.errorP360Code, ex.errorP360Mensaje)
        Catch ex As Exception
            ' The message names the engine type that was requested, and the original exception is
            ' kept as InnerException.
            Throw New Exception("Error general en el proceso de generación de reportes en ejecutaReporteCrystaloDevexpress, tipo: " & p_tipoReporte, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Copies the checked rows of the list into vg_array_LineasaGraficar, replacing whatever it
    ''' held before.
    ''' </summary>
    Public Sub llenaArregloLineasaGraficar(oListBoxEditaLeer As CheckedListBoxControl)
        ' Sized to the checked count: 3 checked items give bounds 0 to 2, and none gives ReDim
        ' with -1, which is an empty array.
        ReDim vg_array_LineasaGraficar(oListBoxEditaLeer.CheckedItems.Count - 1)
        Array.Clear(vg_array_LineasaGraficar, 0, vg_array_LineasaGraficar.Length)
        'for each item in checkedlist llenemos el arrego vg_array_LineasaGraficar

        Dim item As DataRowView
        Try
            Dim n As Integer = 0
            ' n advances with the loop, so each checked row lands at its own position from
            ' CheckedItems. A checked item that is not a DataRowView fails the conversion to item
            ' and is rethrown by the Catch below.
            For Each item In oListBoxEditaLeer.CheckedItems
                vg_array_LineasaGraficar(n) = item
                n += 1
            Next
        Catch ex As Exception
            Throw New Exception(ex.Message & System.Reflection.MethodBase.GetCurrentMethod.ToString)
        End Try

    End Sub

End Module
