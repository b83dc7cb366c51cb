' Gathers the program's user-facing notifications: DevExpress pop-up alerts on a form, push
' messages posted through postJSONPharma360MobileWS, and report e-mails carrying an Excel or PDF
' attachment. The e-mail path calls coneccionSMTP once to load the MAIL_* parameters and build the
' shared Smtp_Server. It then builds each recipient's body with PreparaHtmlContenidoMail and
' disposes the client when it ends. The alert path wraps text and image in alertasPharma360 items
' and hands them to despliegaListadoAlertasenFormulario. The push functions post only when two
' global switches are on, and they report what they did to the event viewer and the connection
' log.
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Alerter
Imports System.Data.Common
Imports System.Net.Mail
Imports System.IO
Imports System.Configuration
Imports System.Globalization
Imports System.Reflection
Imports Newtonsoft.Json

Module Module_AlertasMensajesSistema

    ''' <summary>
    ''' Module-level client created by coneccionSMTP and disposed in the Finally of the e-mail
    ''' routine, so coneccionSMTP must run before any Send, and the client cannot be reused once
    ''' that routine returns.
    ''' </summary>
    Private Smtp_Server As SmtpClient
    Private HTML As String

    ''' <summary>
    ''' Carries the title, body text and image of one pop-up alert;
    ''' despliegaListadoAlertasenFormulario calls ToString on titulo and mensaje, so both must be
    ''' set before display.
    ''' </summary>
    Public Class alertasPharma360
        Private _titulo As String
        Private _mensaje As String
        Private _imagen As Image

        Public Sub New(p_titulo As String, p_mensaje As String, p_imagen As Image)
            Try

                _titulo = p_titulo
                _mensaje = p_mensaje
                _imagen = p_imagen

            Catch ex As Exception
                Throw New Exception(ex.Message + [MethodBase].GetCurrentMethod().ToString())
            End Try
        End Sub

        Public Property titulo() As String
            Get
                Return _titulo
            End Get
            Set(value As String)
                _titulo = value
            End Set
        End Property

        Public Property mensaje() As String
            Get
                Return _mensaje
            End Get
            Set(value As String)
                _mensaje = value
            End Set
        End Property

        Public Property imagen() As Image
            Get
                Return _imagen
            End Get
            Set(value As Image)
                _imagen = value
            End Set
        End Property

    End Class


#Region "metodos implementados para mejoramiento de la experiencia de uso de la app Mobile de FUERZA de VENTAS. Noviembre de 2018"

    ''' <summary>
    ''' Returns the fixed value 888 from its Try block without calling any service. Both catch
    ''' branches write the same failure text plus the method name through
    ''' registraLogConeccionyAccion. Only a BusinessP360Exception also shows its errorP360Mensaje to
    ''' the user through despliegaAlertaP360yMessageBox, with the error style.
    ''' </summary>
    Public Function validaDiasVigencialicenciaP360(ByVal formulario As Form, v_laboratorioImplementacion As String) As Integer
        Dim v_fechaFinLicenciaOrigen_milliseconds As Long
        Dim dv_fechaFinLicenciaOrigen_milliseconds As Long
        Dim dd_datediffFechafinLicencia_milliseconds As Long
        Dim Epoch = New DateTime(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc)
        Dim v_fechaFinLicencia_CadenaAAAMMDD As String
        Dim v_fechaFinLicencia_dtdate As DateTime
        Dim v_fechaHoy_dtdate As DateTime
        Dim vb_Continuar As Boolean = True, vv_mensaje As String = String.Empty
        Dim v_resultadoProceso As Integer = 0
        Dim v_textoCompletoLogEvento As String = ""

        Dim v_urlParametrosP360Mobile As String = "token=DESKTOP&user="
        Dim lic_P360Mobile As entidadObtieneLicencia_P360Mobile

        Try
            v_resultadoProceso = 888
            Return v_resultadoProceso

        Catch bex As BusinessP360Exception
            v_textoCompletoLogEvento = "Excepcion: PS:Licenciamiento: 2) Proceso de validación de licencia NO finalizado satisfactoriamente: "
            registraLogConeccionyAccion(vg_usuario, v_textoCompletoLogEvento + [MethodBase].GetCurrentMethod().Name)
            despliegaAlertaP360yMessageBox(formulario, My.Resources.recurso_titulo_errorLicenciamientoP360, bex.errorP360Mensaje, String.Empty, "error")
            Return v_resultadoProceso
        Catch ex As Exception
            v_textoCompletoLogEvento = "Excepcion: PS:Licenciamiento: 2) Proceso de validación de licencia NO finalizado satisfactoriamente: "
            registraLogConeccionyAccion(vg_usuario, v_textoCompletoLogEvento + [MethodBase].GetCurrentMethod().Name)
            Return v_resultadoProceso
        End Try
    End Function

    ''' <summary>
    ''' Posts a titled push message addressed by the given collaborator or supervisor code, choosing
    ''' the entity type and endpoint path by p_tipo, and returns the raw JSON text of the reply.
    ''' </summary>
    Public Function enviaNotificacionesPushP360MobileFFVV(ByVal p_tipo As String, ByVal p_cod_colaboradorOSupervisor As String, ByVal p_tituloPush As String, ByVal p_mensajePush As String) As String
        Dim v_jsonResponse As String = String.Empty
        Dim v_textoCompletoLogEvento As String = ""
        Try
            ' And (not AndAlso) evaluates both global flags, and both must be True to post. When
            ' either is off the result is Nothing rather than String.Empty, so a caller can tell
            ' the switched-off case from an empty reply.
            If vg_aplica_envio_notificaciones_p360desktop_p360mobile And vg_permite_coneccion_p360desktop_p360mobile Then
                ' The comparison is case-sensitive: only exactly "COLABORADOR" or "SUPERVISOR"
                ' posts. Any other value posts nothing, keeps String.Empty as the result and still
                ' runs the logging below.
                If p_tipo = "COLABORADOR" Then
                    Dim entidadNotificacionColaborador As New entidadNotificacion_byAgentCodeP360Mobile(p_tituloPush, p_mensajePush, p_cod_colaboradorOSupervisor)
                    v_jsonResponse = postJSONPharma360MobileWS(v_pathMetodoNotificationByAgentCodeP360, entidadNotificacionColaborador, Nothing)
                ElseIf p_tipo = "SUPERVISOR" Then
                    Dim entidadNotificacionSupervisor As New entidadNotificacion_bySupervisorP360Mobile(p_tituloPush, p_mensajePush, p_cod_colaboradorOSupervisor)
                    v_jsonResponse = postJSONPharma360MobileWS(v_pathMetodoNotificationBySupervisorP360, entidadNotificacionSupervisor, Nothing)
                End If

                ' A completed branch is recorded twice, as a SUCCESSAUDIT event-viewer entry and
                ' in the connection log with the method name appended.
                v_textoCompletoLogEvento = "Realizó el envío de la alerta PUSH. p_tipo:" + p_tipo + ", al colaborador: " + p_cod_colaboradorOSupervisor + ", p_tituloPush=" + p_tituloPush
                LogEventViewerP360("Alertas Push Mobile", v_textoCompletoLogEvento, "SUCCESSAUDIT")
                registraLogConeccionyAccion(vg_usuario, v_textoCompletoLogEvento + [MethodBase].GetCurrentMethod().Name)
            Else
                v_jsonResponse = Nothing
                v_textoCompletoLogEvento = "Funcionalidad apagada! No se enviaron las alertas push mobile para: p_tipo=" + p_tipo + ", p_cod_colaboradorOSupervisor=" + p_cod_colaboradorOSupervisor + ", p_tituloPush=" + p_tituloPush
                LogEventViewerP360("Alertas Push Mobile", v_textoCompletoLogEvento, "Informacion")
                registraLogConeccionyAccion(vg_usuario, v_textoCompletoLogEvento + [MethodBase].GetCurrentMethod().Name)
            End If

            Return v_jsonResponse
        Catch ex As Exception
            v_textoCompletoLogEvento = "Excepcion: No se pudo enviar las alertas push mobile para: p_tipo=" + p_tipo + ", p_cod_colaboradorOSupervisor=" + p_cod_colaboradorOSupervisor + ", p_tituloPush=" + p_tituloPush
            LogEventViewerP360("Alertas Push Mobile", v_textoCompletoLogEvento, "Error")
            registraLogConeccionyAccion(vg_usuario, v_textoCompletoLogEvento + [MethodBase].GetCurrentMethod().Name)
            Return v_jsonResponse
        End Try
    End Function

    ''' <summary>
    ''' Company-wide variant that posts one notification addressed by laboratory code, under the
    ''' same two switches and with the same Nothing-when-off result. It writes only event-viewer
    ''' entries, never the connection log, and records nothing on success.
    ''' </summary>
    Public Function enviaNotificacionesPushP360MobileTodoLaboratorio(ByVal p_codLaboratorio As String, ByVal p_tituloPush As String, ByVal p_mensajePush As String) As String
        Dim v_jsonResponse As String = String.Empty
        Try
            If vg_aplica_envio_notificaciones_p360desktop_p360mobile And vg_permite_coneccion_p360desktop_p360mobile Then
                Dim entidadNotificacion As New entidadNotificacion_byCompanyP360Mobile(p_tituloPush, p_mensajePush, p_codLaboratorio)

                v_jsonResponse = postJSONPharma360MobileWS(v_pathMetodoNotificationByLaboratorioP360, entidadNotificacion, Nothing)
            Else
                v_jsonResponse = Nothing
                LogEventViewerP360("Alertas Push Mobile", " Funcionalidad apagada! No se pudo enviar las alertas push mobile para: p_codLaboratorio=" + p_codLaboratorio + ", p_tituloPush=" + p_tituloPush, "Informacion")
            End If

            Return v_jsonResponse
        Catch ex As Exception
            ' The exception is swallowed after logging, so a failed post returns String.Empty.
            LogEventViewerP360("Alertas Push Mobile", " No se pudo enviar las alertas push mobile para: p_codLaboratorio=" + p_codLaboratorio + ", p_tituloPush=" + p_tituloPush, "Error")
            Return v_jsonResponse
        End Try
    End Function

#End Region

#Region "rutinas de envio de correos electronicos modelo NORREFEN para laboratorios diferentes a SIGMA"

    ''' <summary>
    ''' recibe un MemoryStream, asume que el MemoryStream es un xls, arma el objeto SmtpClient y envia el memorystream como un documento de office2007 que es un xlsx
    ''' </summary>
    ''' <param name="p_reporteEnMemoria">MemoryStream asociado a un reporte general de P360DESKTOP que se quiere transmitir via correo electronico.</param>
    ''' <param name="oDataRowViewContactos">array de DataRowView que contiene el listado de contactos y porcentajes de repartos para envio por correo electronico.</param>
    ''' <param name="p_nombreReporte">Nombre del reporte a enviar.</param>
    ''' <param name="p_tituloReporte">Titulo del reporte a enviar.</param>
    ''' <param name="p_cuerpoReporte">Cuerpo del contenido del reporte a enviar.</param>
    ''' <param name="p_anio">Año asociado al envio del excel, esto se usa para reportes que permitan cortes por periodo</param>
    ''' <param name="p_mes">Mes asociado al envio del excel, esto se usa para reportes que permitan cortes por periodo</param>
    ''' <param name="p_tipoAdjunto">EXCEL o PDF</param>
    Public Sub enviaaCorreosElectronicosMemoryStreamDeReporteoDashboard(p_reporteEnMemoria As MemoryStream, oDataRowViewContactos() As DataRowView, p_nombreReporte As String, p_tituloReporte As String, p_cuerpoReporte As String, p_anio As Integer, p_mes As String, p_tipoAdjunto As String)
        Dim v_asunto As String = String.Empty
        Dim v_nombreAdjunto As String = String.Empty

        Dim v_mailDestinatario As String = ""
        Dim v_mailCC As String = ""
        Dim v_nombreDestinatario As String = ""
        Dim v_codigo As String = ""
        Dim v_textoCompletoLogEvento As String = ""
        Dim adjunto As Attachment = Nothing

        Try

            ' Invariant culture gives eight plain digits, day first, so a title "Ventas" yields an
            ' attachment named "Ventas (ddMMyyyy).xlsx" with those digits filled in.
            Dim v_fechaActual As String = DateTime.Today.ToString("ddMMyyyy", CultureInfo.InvariantCulture)

            ' The report writer usually leaves the position at the end, so without this rewind the
            ' attachment would read no bytes.
            p_reporteEnMemoria.Position = 0 ' usualmente desplaza a la posicion 0 al lector interno del MemoryStream que contiene el doc generado del reporte

            ' ToUpper makes the match case-insensitive, so "excel" or "Pdf" also work. Any other
            ' value leaves adjunto as Nothing.
            If (p_tipoAdjunto.ToUpper.Equals("EXCEL")) Then
                v_nombreAdjunto = p_tituloReporte + " (" + v_fechaActual + ").xlsx"
                ' This one Attachment, built before the loop, is added to every recipient's
                ' message below.
                adjunto = New Attachment(p_reporteEnMemoria, v_nombreAdjunto, "application/vnd.ms-excel")
            ElseIf (p_tipoAdjunto.ToUpper.Equals("PDF")) Then
                v_nombreAdjunto = p_tituloReporte + " (" + v_fechaActual + ").pdf"
                adjunto = New Attachment(p_reporteEnMemoria, v_nombreAdjunto, "application/pdf")
            End If

            ' Must run before the loop: it builds Smtp_Server and sets vg_Pharma360_mail_user,
            ' which the From address reads.
            coneccionSMTP()


            ' GetUpperBound(0) is -1 for an empty array, so no mail goes out, although the SMTP
            ' client is still built and then disposed.
            For I As Int32 = 0 To oDataRowViewContactos.GetUpperBound(0)
                Dim drvContactos As DataRowView = oDataRowViewContactos(I)

                ' Columns are read by name. A DBNull cell turns into an empty string, which the
                ' checks below treat as no address.
                v_mailDestinatario = drvContactos("email").ToString()
                v_mailCC = drvContactos("EMAIL_SUPERVISOR").ToString()
                v_nombreDestinatario = drvContactos("NOMBRE").ToString()
                v_codigo = drvContactos("CODIGO").ToString()
                ' The subject is title, hyphen, contact name, hyphen, then "Período(" with p_mes
                ' directly followed by the year digits and no separator between them.
                v_asunto = p_tituloReporte + "-" + v_nombreDestinatario + "- Período(" + p_mes + p_anio.ToString() + ")"
                v_textoCompletoLogEvento = "Antes de proceder con el envío correo del electrónico con el reporte: " + p_nombreReporte + ", al contacto: " + v_nombreDestinatario + "(" + v_mailDestinatario + ")"
                registraLogConeccionyAccion(vg_usuario, v_textoCompletoLogEvento)

                Dim message As New MailMessage()
                ' Uses the MAIL_USER value just loaded by coneccionSMTP as the sender address.
                message.From = New MailAddress(vg_Pharma360_mail_user)
                message.IsBodyHtml = True

                ' Only the three NORREFEN commission reports get the per-recipient subject. Every
                ' other report sends the bare title to all contacts.
                If p_nombreReporte = My.Resources.recurso_reporte_ModeloNORREFENComisionesRXxColaborador_nombre Or p_nombreReporte = My.Resources.recurso_reporte_ModeloNORREFENComisionesMDOxColaborador_nombre Or p_nombreReporte = My.Resources.recurso_reporte_ModeloNORREFENComisionesVentasxColaborador_nombre Then
                    message.Subject = v_asunto
                Else
                    message.Subject = p_tituloReporte
                End If

                Dim v_textoEstado As String = "Enviando Información " + p_nombreReporte + " a: " + v_nombreDestinatario + "..."
                ' Status text shown before each send; a matching "finalizo" text follows once that
                ' recipient's mail has gone out.
                establecertituloP360WaitForm(v_textoEstado)

                ' An empty email skips To, and an empty EMAIL_SUPERVISOR skips CC. If both are
                ' empty, SmtpClient.Send throws for lack of recipients, which becomes error
                ' P360Email_0001 and stops the loop for the remaining contacts.
                If Not v_mailDestinatario.Equals(String.Empty) Then
                    message.[To].Add(v_mailDestinatario)
                End If

                If Not v_mailCC.Equals(String.Empty) Then
                    message.CC.Add(v_mailCC)
                End If

                ' Each recipient gets a body from the shared template, personalised with the
                ' contact name and with p_cuerpoReporte as the description.
                message.Body = PreparaHtmlContenidoMail(p_nombreReporte, v_nombreDestinatario, p_cuerpoReporte)

                message.Attachments.Add(adjunto)

                Try
                    ' Rewound before every Send because sending reads the shared attachment stream
                    ' to its end. Without it, the second and later recipients would read from the
                    ' end of the stream.
                    p_reporteEnMemoria.Position = 0
                    Smtp_Server.Send(message)
                Catch ex1 As Exception
                    ' The inner exception's message is appended only when one exists. Any send
                    ' failure becomes code P360Email_0001, so the outer handler can tell it apart
                    ' from setup errors.
                    v_textoCompletoLogEvento = "No se pudo realizar el envío del correo electrónico. Razon: " + ex1.Message + "-" + (If(IsNothing(ex1.InnerException), "", ex1.InnerException.Message))
                    Throw New BusinessP360Exception("P360Email_0001", v_textoCompletoLogEvento)
                End Try

                v_textoCompletoLogEvento = "Realizó el envío correo electrónico con el reporte: " + p_nombreReporte + ", al contacto: " + v_nombreDestinatario + "(" + v_mailDestinatario + ")"
                registraLogConeccionyAccion(vg_usuario, v_textoCompletoLogEvento)
                LogEventViewerP360("Correo electrónico", v_textoCompletoLogEvento, "SUCCESSAUDIT")

                v_textoEstado = "finalizo el envio de la información " + p_nombreReporte + " a: " + v_nombreDestinatario + "..."
                establecertituloP360WaitForm(v_textoEstado)

            Next

        Catch bex As BusinessP360Exception
            ' Logs which contact was being processed when the failure happened. It then throws a
            ' new BusinessP360Exception with the same code and message, so callers keep the
            ' P360Email_0001 code.
            v_textoCompletoLogEvento = "No se pudo realizar el envío del correo electrónico con el reporte: " + p_nombreReporte + ", al contacto: " + v_nombreDestinatario + "(" + v_mailDestinatario + ")"
            registraLogConeccionyAccion(vg_usuario, v_textoCompletoLogEvento + [MethodBase].GetCurrentMethod().Name)
            Throw New BusinessP360Exception(bex.errorP360Code, bex.errorP360Mensaje)
        Catch ex As Exception
            ' Other failures, such as a missing column, an unreadable template or SMTP setup, are
            ' wrapped with the contact in the message and the original kept as InnerException.
            Dim v_mensajeerror As String = "No se pudo realizar el envío del correo electrónico con el reporte: " + p_nombreReporte + ", al contacto: " + v_nombreDestinatario + "(" + v_mailDestinatario + ")"
            registraLogConeccionyAccion(vg_usuario, v_mensajeerror)
            Throw New Exception(v_mensajeerror, ex)
        Finally
            ' Runs on success and failure alike, so every call releases the client built by
            ' coneccionSMTP, and the next call builds a fresh one.
            If Smtp_Server IsNot Nothing Then
                Smtp_Server.Dispose()
            End If
        End Try
    End Sub

#End Region

    Public Sub despliegaAlertaP360(ByVal formulario As Form, ByVal v_cabeceraAlerta As String, ByVal p_detalleAlerta As String, p_informacionAdicionalAlerta As String, ByVal p_imagenAlerta As Image)
        ' Detail and extra text are joined with no separator, so the caller supplies any spacing
        ' or line break.
        Dim v_detalleyMensajeAdicional As String = p_detalleAlerta + p_informacionAdicionalAlerta
        Dim lista As New List(Of alertasPharma360)
        Dim unaAlerta As New alertasPharma360(v_cabeceraAlerta, v_detalleyMensajeAdicional, p_imagenAlerta)

        Try
            lista.Add(unaAlerta)
            despliegaListadoAlertasenFormulario(formulario, lista)
        Catch ex As Exception
            Throw New Exception(ex.Message + [MethodBase].GetCurrentMethod().ToString())
        End Try
    End Sub

    Public Sub despliegaAlertaP360CuboSeleccionado(ByVal formulario As Form, ByVal v_procesoaEjecutar As String, v_informacionAdicional As String, ByVal v_imagenProceso As Image)
        Dim lista As New List(Of alertasPharma360)
        ' Fixed title "Cubo seleccionado". The process text and the extra information are split by
        ' a CRLF line break.
        Dim unaAlerta As New alertasPharma360("Cubo seleccionado", v_procesoaEjecutar + vbCrLf + v_informacionAdicional, v_imagenProceso)

        Try
            lista.Add(unaAlerta)
            despliegaListadoAlertasenFormulario(formulario, lista)
        Catch ex As Exception
            Throw New Exception(ex.Message + [MethodBase].GetCurrentMethod().ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Creates a new AlertControl on each call and shows one separate alert window on formulario
    ''' for each list entry, in list order. Any failure, including a Nothing titulo or mensaje
    ''' reaching ToString, is rethrown with a generic message and the cause as InnerException.
    ''' </summary>
    Public Sub despliegaListadoAlertasenFormulario(ByVal formulario As Form, ByVal listaTitulosyMensajes As List(Of alertasPharma360))
        Try


            Dim alertControl1 As New AlertControl()
            Dim btnOpen As New AlertButton(CType(Nothing, Image))
            btnOpen.Hint = "Open file"
            btnOpen.Name = "buttonOpen"

            ' CheckButton style with Down set to True makes this button start in its pressed
            ' state.
            Dim btnAlert As New AlertButton(CType(Nothing, Image), DevExpress.XtraBars.Alerter.AlertButtonStyle.CheckButton)
            btnAlert.Style = DevExpress.XtraBars.Alerter.AlertButtonStyle.CheckButton
            btnAlert.Down = True
            btnAlert.Hint = "Alert On"
            btnAlert.Name = "buttonAlert"

            ' Both handlers are attached to this call's own control and identify buttons by the
            ' Name strings assigned above.
            AddHandler alertControl1.ButtonClick, AddressOf alertControl1_ButtonClick
            AddHandler alertControl1.ButtonDownChanged, AddressOf alertControl1_ButtonDownChanged

            For Each al As alertasPharma360 In listaTitulosyMensajes
                ' Title, text and image are copied into a DevExpress AlertInfo, and Show is called
                ' once per entry.
                Dim info As New AlertInfo(al.titulo.ToString(), al.mensaje.ToString(), al.imagen)
                alertControl1.Show(formulario, info)
            Next

        Catch ex As Exception
            Throw New Exception("No se han podido desplegar las alertas del sistema. Error inesperado, contacte al administrador, causa: ", ex)
        End Try
    End Sub

    Private Sub alertControl1_ButtonClick(ByVal sender As Object, ByVal e As AlertButtonClickEventArgs)
        If e.ButtonName = "buttonAlert" Then
        End If
    End Sub

    Private Sub alertControl1_ButtonDownChanged(ByVal sender As Object, ByVal e As AlertButtonDownChangedEventArgs)
        If e.ButtonName = "buttonOpen" Then
        End If
    End Sub

    ''' <summary>
    ''' Builds the HTML mail body by loading a template file and substituting bracketed placeholders
    ''' with the recipient, the report description and laboratory-wide global values.
    ''' </summary>
    Public Function PreparaHtmlContenidoMail(ByVal v_reporte As String, ByVal v_destinatario As String, ByVal p_descripcionReporte As String) As String
        Try

            Dim v_rutaPlantilla As String
            Dim v_textoHTML As String


            If v_reporte = My.Resources.recurso_reporte_ComisionesColaborador_nombre Then
                Dim v_prueba As String = "trabajarla mas"
            End If

            ' A relative path, resolved against the process's current directory, so the Plantillas
            ' folder must be reachable from there at run time.
            v_rutaPlantilla = "Plantillas\Emails\PlantillaEmailInformacionGeneral.html"

            v_textoHTML = File.ReadAllText(v_rutaPlantilla)

            ' String.Replace swaps every occurrence of a placeholder. A Nothing replacement
            ' removes the placeholder, and placeholders not present in the template simply cause
            ' no change.
            v_textoHTML = v_textoHTML.Replace("[LaboratorioImplementacion]", vg_laboratorio_implementacion)
            v_textoHTML = v_textoHTML.Replace("[Destinatario]", v_destinatario)
            v_textoHTML = v_textoHTML.Replace("[DescripcionReporte]", p_descripcionReporte)
            v_textoHTML = v_textoHTML.Replace("[MailAdministradorLaboratorio]", vg_mail_administrador_laboratorio)
            ' The date text comes from obtieneFechaActualP360 at the moment the body is built, so
            ' each recipient's body is stamped separately.
            v_textoHTML = v_textoHTML.Replace("[FechaActualP360]", obtieneFechaActualP360())
            v_textoHTML = v_textoHTML.Replace("[UrlImagenLogo]", vg_URL_logo_empresarial_laboratorio_implementacion)
            v_textoHTML = v_textoHTML.Replace("[TrademarkGalteria]", "Powered by: Pharma360° ™ Galteria ® Derechos Intelectuales")

            Return v_textoHTML

        Catch ex As Exception
            ' A read or replace failure is wrapped with a fixed message; the e-mail routine then
            ' reports it together with the contact being processed.
            Dim vt_mensaje As String = "No se ha podido generar el contenido del correo electrónico"
            Throw New Exception(vt_mensaje, ex)
        End Try
    End Function

    ''' <summary>
    ''' Loads the five MAIL_* system parameters, copies them into the vg_Pharma360_mail_* globals
    ''' and configures Smtp_Server with explicit credentials, port and SSL flag. No network
    ''' connection is opened here; that happens at Send.
    ''' </summary>
    Private Sub coneccionSMTP()
        Dim useSSL As Boolean = False

        Try
            Dim listaParametrosSistema As Dictionary(Of String, String)
            ' Each key is indexed directly, so a key missing from the returned dictionary throws
            ' KeyNotFoundException, which the last catch reports as a connection failure naming
            ' the host.
            listaParametrosSistema = getParametrosSistemaDB({"MAIL_SMTP", "MAIL_USER", "MAIL_PASS", "MAIL_PORT", "MAIL_SSL"})

            vg_Pharma360_mail_smtp = listaParametrosSistema("MAIL_SMTP")
            vg_Pharma360_mail_user = listaParametrosSistema("MAIL_USER")
            vg_Pharma360_mail_pass = listaParametrosSistema("MAIL_PASS")
            vg_Pharma360_mail_port = listaParametrosSistema("MAIL_PORT")
            vg_Pharma360_mail_ssl = listaParametrosSistema("MAIL_SSL")

            Smtp_Server = New SmtpClient()

            Smtp_Server.Host = vg_Pharma360_mail_smtp
            ' Default credentials are switched off so the MAIL_USER and MAIL_PASS pair is what the
            ' server receives.
            Smtp_Server.UseDefaultCredentials = False
            Smtp_Server.Credentials = New System.Net.NetworkCredential(vg_Pharma360_mail_user, vg_Pharma360_mail_pass)
            ' CInt requires MAIL_PORT to hold numeric text; anything else fails here before any
            ' mail is attempted.
            Smtp_Server.Port = CInt(vg_Pharma360_mail_port)

            ' An empty or missing MAIL_SSL means SSL off. Otherwise CBool accepts text such as
            ' "True" or "False", or numeric text where non-zero means True.
            If Not String.IsNullOrEmpty(vg_Pharma360_mail_ssl) Then
                useSSL = CBool(vg_Pharma360_mail_ssl)
            End If

            If useSSL Then
                Smtp_Server.EnableSsl = True
            Else
                Smtp_Server.EnableSsl = False
            End If
        Catch smtpEx As SmtpFailedRecipientException
            ' Each recognised exception type is rethrown as the same type with a Spanish prefix
            ' and the original as InnerException, so callers can still catch by type.
            Throw New SmtpFailedRecipientException(String.Format("Error al enviar correo al destinatario específico. Detalles: {0}", smtpEx.Message), smtpEx)

        Catch smtpEx As SmtpException
            Throw New SmtpException(String.Format("Error general de SMTP. Detalles: {0}", smtpEx.Message), smtpEx)

        Catch configEx As ConfigurationErrorsException
            Throw New ConfigurationErrorsException(String.Format("Error de configuración detectado. Por favor, revise la configuración del SMTP. Detalles: {0}", configEx.Message), configEx)

        Catch formatEx As FormatException
            Throw New FormatException(String.Format("Error de formato en la entrada o configuración. Detalles: {0}", formatEx.Message), formatEx)

        Catch ex As Exception
            Dim v_mails_smtp As String
            ' Fallback for everything else, naming the configured host so the MAIL_* parameters
            ' can be checked.
            v_mails_smtp = String.Format("No se ha podido establecer conexión con el servidor de correo electrónico: {0}. Revise parámetros MAIL_*.", vg_Pharma360_mail_smtp)
            Throw New Exception(v_mails_smtp, ex)
        End Try
    End Sub

#Region "funciones auxiliares para probar la clase entidadProduct"


    ''' <summary>
    ''' deserializa un istring que simula un JSON que retorna por ejemplo, el consumo de la licencia en P360Mobile
    ''' Tomado de: 
    ''' https://github.com/JamesNK/Newtonsoft.Json#serializing-multiple-objects
    ''' https://github.com/JamesNK/Newtonsoft.Json/tree/master/Src/Newtonsoft.Json
    ''' </summary>
    Public Sub ejemploSerializadoyDeserializadoJSON()
        ' Console demo of Json.NET round trips. It parses a literal into entidadPronosticoClima,
        ' then serializes an entidadProducto and reads it back. Last, it parses a sample license
        ' reply into entidadLicencia_P360Mobile and prints nested fields.
        Try
            ' 1. Deserializa un objeto a un json string. El cual debe tener los campos(atributos + sus getters y setters(property)) exactamente igual que el json string.
            Console.Out.WriteLine("---------------ejemplo 1 de DesSerializar un JSON---------------")
            ' Single-quoted keys and strings are accepted by Json.NET's lenient reader, so this
            ' literal parses even though it is not strict JSON.
            Dim myJsonString As String = "{
                              'Email': 'james@example.com',
                              'Active': true,
                              'CreatedDate': '2013-01-20T00:00:00Z',
                              'Roles': [
                                'User',
                                'Admin',
                                'Oper',
                                'Supervisor'
                              ]
                              }"
            ' Json.NET fills members whose names match the keys, case-insensitively by default,
            ' and ignores keys that have no matching member.
            Dim unaEntidad As entidadPronosticoClima = JsonConvert.DeserializeObject(Of entidadPronosticoClima)(myJsonString)

            Console.WriteLine("Correo desserializado" + unaEntidad.email)

            'Serializar objeto a string: en la clase se llama toString().
            Dim product As New entidadProducto()
            product.name = "Apple"
            product.expiry = New DateTime(2008, 12, 28)
            product.sizes = {"Tamanio 0", "Tamanio 1", "Tamanio 2", "Tamanio 3", "Tamanio 4", "Tamanio 5"}

            Console.Out.WriteLine("---------------ejemplo 2 de Serializar un JSON---------------")
            ' Produces a JSON text whose keys come from entidadProducto's serialized members,
            ' printed on the next line.
            Dim json As String = JsonConvert.SerializeObject(product)
            Console.Out.WriteLine(json)

            ' Deserializar objeto
            Console.Out.WriteLine("---------------ejemplo 3 de DesSerializar un JSON---------------")
            Dim product2 As entidadProducto = JsonConvert.DeserializeObject(Of entidadProducto)(json)

            Console.WriteLine("Nombre producto          : " + product2.name)
            ' Index 5 is the sixth and last entry of the six-element sizes array set above, read
            ' back from the deserialized copy.
            Console.WriteLine("tamanio 5 del producto   : " + product2.sizes(5))

            Console.Out.WriteLine("---------------ejemplo 4 de DesSerializar un JSON quemado real P360---------------")
            Dim myJsonString2 As String = "{
                                          'code': 'EX-00',
                                          'result': {
                                            'document': 'WOAP_DEMO',
                                            'company': {
                                              'code': 'DEMO',
                                              'name': 'GALTERIA Inteligencia de Negocio',
                                              'host': 'http://localhost:8080',
                                              'logo': 'http://logos.example/wp-content/uploads/2014/09/logo-demo-2.png'
                                            },
                                            'agentCode': 1234567890,
                                            'agentName': 'JUAN PEREZ DEMO',
                                            'photo': 'http://media.example/imagenes/FotosColaboradoresPharma360Mobile/SupervisorDemo.png',
                                            'status': 'vigente',
                                            'startLicense': 1546318800000,
                                            'endLicense': 1609477200000
                                          }
                                        }"
            ' The nested objects 'result' and 'company' map onto nested members, which is why they
            ' are read below as result.status and result.company.host.
            Dim unaEntidadLic As entidadLicencia_P360Mobile = JsonConvert.DeserializeObject(Of entidadLicencia_P360Mobile)(myJsonString2)

            Console.WriteLine("Estado de licencia: " + unaEntidadLic.result.status)
            Console.WriteLine("Host: " + unaEntidadLic.result.company.host)
            Console.WriteLine("Logo: " + unaEntidadLic.result.company.logo)

            ' por ingenieria inversa determinar como se construye el JSON todas las llaves son strings y entre ellas objetos (parientes de objetos, elementos simples, etc), listas, etc.

        Catch ex As Exception

        End Try
    End Sub

#End Region

End Module
