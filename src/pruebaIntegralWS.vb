' A Windows Forms test harness that calls the mobile-platform web services, one button per call.
' Each click handler calls a Probar function. That function checks the global connection flag, the
' session id field, the configured base URL and the endpoint path, joins the URL and path with
' BuildUrl, and sends a JSON PUT, POST or GET through shared helper functions. It returns the raw
' response text, which the handler shows in a message box. Most Probar functions log success or
' failure through SafeLog and rethrow errors so the handler can show them; a last button reloads
' the ETL source settings.
Imports System.Reflection

Public Class pruebaIntegralWS

    ''' <summary>
    ''' Session id passed to every web-service helper call. Each Probar function throws code 90002
    ''' before building a URL if this is blank or whitespace, so it must be set before any button is
    ''' used.
    ''' </summary>
    Private v_sessionId As String = "<SESSION_TOKEN>"

    ' ===========================
    '   HELPERS GENERALES FORM
    ' ===========================

    Private Function BuildUrl(baseUrl As String, path As String) As String
        ' Joins base and path with a single slash at the seam, and a blank side returns the other
        ' side unchanged. For example, "api/" + "/items" trims the base to "api" and gives
        ' "api/items"; "api" + "items" inserts a slash and gives "api/items"; "api/" + "items" is
        ' joined as is. TrimEnd removes every trailing slash, so "api//" + "/items" also gives
        ' "api/items".
        If String.IsNullOrWhiteSpace(baseUrl) Then Return path
        If String.IsNullOrWhiteSpace(path) Then Return baseUrl

        If baseUrl.EndsWith("/") AndAlso path.StartsWith("/") Then
            Return baseUrl.TrimEnd("/"c) & path
        ElseIf Not baseUrl.EndsWith("/") AndAlso Not path.StartsWith("/") Then
            Return baseUrl & "/" & path
        Else
            Return baseUrl & path
        End If
    End Function

    ''' <summary>
    ''' Runs a logging action and discards any exception it throws. A failing console, event-log or
    ''' connection-log write therefore never replaces the result a Probar function returns or the
    ''' exception it rethrows.
    ''' </summary>
    Private Sub SafeLog(action As Action)
        Try
            action.Invoke()
        Catch
            ' No romper el flujo del formulario.
        End Try
    End Sub

    ''' <summary>
    ''' Builds one message from the outer exception's type and message, the type and message of the
    ''' deepest inner exception, and ex.ToString(), which carries the stack trace and the inner
    ''' exceptions.
    ''' </summary>
    Private Sub ShowExceptionDeep(ex As Exception, Optional titulo As String = "Error")
        Dim inner As Exception = ex
        ' Follows InnerException until it is Nothing; when there is no inner exception, the root
        ' reported is ex itself.
        While inner.InnerException IsNot Nothing
            inner = inner.InnerException
        End While

        Dim msg As String = "EX: " & ex.GetType().FullName & vbCrLf &
                            "MSG: " & ex.Message & vbCrLf & vbCrLf &
                            "ROOT: " & inner.GetType().FullName & vbCrLf &
                            "ROOT MSG: " & inner.Message & vbCrLf & vbCrLf &
                            "STACK:" & vbCrLf & ex.ToString()

        MessageBox.Show(msg, titulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

#Region "PUT ENVIAR NOTIFICACION"

    Private Sub PutEnviarNotificacion_Click(sender As Object, e As EventArgs) Handles PutEnviarNotificacion.Click
        ' The handler shows "(null)" when the Probar function returns Nothing because the
        ' connection flag is off. Business exceptions, including the validation failures, are
        ' caught first and shown as a warning with code, message and procedure. Any other
        ' exception gets the full report from ShowExceptionDeep.
        Try
            Dim resultado As String = ProbarPutAdminNotification()

            MessageBox.Show(If(resultado, "(null)"),
                            "Respuesta WS")

        Catch bex As BusinessP360Exception
            Dim msg As String = "BusinessP360Exception" & vbCrLf &
                                "Code: " & bex.errorP360Code & vbCrLf &
                                "Mensaje: " & bex.errorP360Mensaje & vbCrLf &
                                "Procedimiento: " & bex.errorP360Procedimiento

            MessageBox.Show(msg,
                            "BusinessP360Exception",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Warning)

        Catch ex As Exception
            ShowExceptionDeep(ex, "Excepción PutEnviarNotificacion")
        End Try
    End Sub

    ''' <summary>
    ''' Sends one fixed admin notification by PUT to the SECURITY base URL. Checks run in order:
    ''' connection flag, session id, base URL, path. A false flag returns Nothing with no log entry.
    ''' Each other failed check throws a BusinessP360Exception inside the Try, so the first Catch
    ''' logs it as an error and rethrows it.
    ''' </summary>
    Private Function ProbarPutAdminNotification() As String
        Dim v_accion As String = String.Empty
        Dim v_result As String = String.Empty

        Try
            ' Validar si el flujo está permitido
            If Not vg_permite_coneccion_p360desktop_p360mobile Then
                Return Nothing
            End If

            ' Validar sesión activa para BACKEND
            If String.IsNullOrWhiteSpace(v_sessionId) Then
                Throw New BusinessP360Exception("90002",
                                        "Session-ID está vacío. Debes asignar " & NameOf(v_sessionId) & " antes de invocar el WS.",
                                        "FormTestWS.ProbarPutAdminNotification")
            End If

            ' Construir URL usando BASE + PATH
            Dim baseUrl As String = vg_url_ws_coneccion_p360desktop_p360mobile_security
            ' Codes 90003 and 90004 tell apart a blank base URL and a blank endpoint path. A blank
            ' value would otherwise pass silently through BuildUrl, which returns the other side
            ' alone.
            If String.IsNullOrWhiteSpace(baseUrl) Then
                Throw New BusinessP360Exception("90003",
                                        "Base URL SECURITY está vacía (" & NameOf(vg_url_ws_coneccion_p360desktop_p360mobile_security) & ").",
                                        "FormTestWS.ProbarPutAdminNotification")
            End If

            Dim path As String = v_pathMetodoPutAdminNotification
            If String.IsNullOrWhiteSpace(path) Then
                Throw New BusinessP360Exception("90004",
                                        "Path de endpoint está vacío (" & NameOf(v_pathMetodoPutAdminNotification) & ").",
                                        "FormTestWS.ProbarPutAdminNotification")
            End If
            Dim url As String = BuildUrl(baseUrl, path)

            ' Writes the target URL and only the length of the session id, not its value, to the
            ' console.
            SafeLog(Sub()
                        Console.WriteLine("URL PUT AdminNotification: " & url)
                        Console.WriteLine("SessionId length: " & v_sessionId.Length.ToString())
                    End Sub)

            ' ---------------- ENVÍO REQUEST ----------------
            Dim htmlBody As String =
                    "<div style=""font-family: sans-serif; padding: 10px;"">" & vbLf &
"  <p style=""font-size: 1.1em; font-weight: bold; margin-bottom: 8px;"">✨ Registro integral información visita✨</p>" & vbLf &
"  <p style=""margin-bottom: 15px;"">En este nuevo ciclo, se requiere que la información que registras en el proceso de visita sea completa.</br>Es importante para tu gestión y para la compañía que registres toda la información que se precisará para análisis del impacto de visita, establecimiento de estrategias así como análisis de percepción de médicos y clientes:</p>" & vbLf &
"  <div style=""display: flex; flex-direction: column; gap: 15px; margin: 15px 0;"">" & vbLf &
"    <p style=""margin-bottom: 5px; font-weight: bold;"">✨Observaciones generales de visita:</p>" & vbLf &
"    <img src=""https://p360-media.example/Imagenes/P360alertaspush/Manual_Pharma360_VisitaAdecuada_img1.jpeg"" style=""width: 75%; max-width: 290px; height: auto; object-fit: contain; border-radius: 5px; box-shadow: 0 2px 4px rgba(0,0,0,0.2); align-self: center;"">" & vbLf &
"    <p style=""margin-bottom: 5px; font-weight: bold;"">✨Observaciones y retroalimentación de visitado y compromiso efectuado:</p>" & vbLf &
"    <img src=""https://p360-media.example/Imagenes/P360alertaspush/Manual_Pharma360_VisitaAdecuada_img2.jpeg"" style=""width: 75%; max-width: 290px; height: auto; object-fit: contain; border-radius: 5px; box-shadow: 0 2px 4px rgba(0,0,0,0.2); align-self: center;"">" & vbLf &
"  </div>" & vbLf &
"</div>"

            ' The request is built from fixed test values: company code, collaborator document,
            ' notification type, title with an emoji, and the HTML body above.
            Dim request As New entidadAdminNotification_Request("BSG", "1700000018", "NOTIF_TYPE_SITE", "📋 Iniciamos un nuevo ciclo. Registro integral información visita", htmlBody)

            ' The response text is returned unparsed. The success entries below are written only
            ' if this call returns without throwing.
            v_result = putJSONPharma360MobileWS(url, request, v_sessionId)

            v_accion = "OK PUT Admin Notification. company=BKN, collaborator=1700000026"
            SafeLog(Sub() LogEventViewerP360("Admin Notification PUT", v_accion, "SUCCESSAUDIT"))
            SafeLog(Sub() registraLogConeccionyAccion(vg_usuario, v_accion & MethodBase.GetCurrentMethod().Name))

            ' ---------------- FIN ENVÍO REQUEST ----------------

            Return v_result

        Catch bex As BusinessP360Exception
            ' Catch order matters: BusinessP360Exception must come before Exception, or the
            ' general block would take it and log Message instead of errorP360Mensaje. A bare
            ' Throw rethrows the same exception with its stack trace intact.
            v_accion = "No se pudo ejecutar PUT Admin Notification. " & bex.errorP360Mensaje
            SafeLog(Sub() LogEventViewerP360("Admin Notification PUT", v_accion, "Error"))
            SafeLog(Sub() registraLogConeccionyAccion(vg_usuario, v_accion & MethodBase.GetCurrentMethod().Name))
            Throw

        Catch ex As Exception
            ' Any other failure, such as one raised inside the PUT helper, is logged with its
            ' Message under the same event source and then rethrown to the click handler.
            v_accion = "Excepcion: No se pudo ejecutar PUT Admin Notification. " & ex.Message
            SafeLog(Sub() LogEventViewerP360("Admin Notification PUT", v_accion, "Error"))
            SafeLog(Sub() registraLogConeccionyAccion(vg_usuario, v_accion & MethodBase.GetCurrentMethod().Name))
            Throw
        End Try
    End Function

#End Region

#Region "INSIGHT NOTIFICATIONS (ONE)"

    Private Sub SimpleButtonInsightNotifications_Click(sender As Object, e As EventArgs) Handles SimpleButtonInsightNotifications.Click
        ' Unlike the other handlers, this one shows only errorP360Mensaje for business errors and
        ' only ex.Message for other errors, without the code, procedure or stack trace.
        Try
            Dim resultado As String = ProbarPostInsightNotificationOne()

            MessageBox.Show(If(resultado, "(null)"),
                            "Respuesta WS")

        Catch bex As BusinessP360Exception
            MessageBox.Show(bex.errorP360Mensaje,
                            "BusinessP360Exception",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Warning)

        Catch ex As Exception
            MessageBox.Show(ex.Message,
                            "Error",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Posts one insight notification to the BACKEND base URL. It follows the same check order and
    ''' logging pattern as the admin notification test; codes 90005 and 90006 cover a blank base URL
    ''' and a blank path.
    ''' </summary>
    Private Function ProbarPostInsightNotificationOne() As String
        Dim v_accion As String = String.Empty
        Dim v_result As String = String.Empty

        Try
            ' Validar si el flujo está permitido
            If Not vg_permite_coneccion_p360desktop_p360mobile Then
                Return Nothing
            End If

            ' Validar sesión activa para BACKEND
            If String.IsNullOrWhiteSpace(v_sessionId) Then
                Throw New BusinessP360Exception("90002",
                                        "Session-ID está vacío. Debes asignar " & NameOf(v_sessionId) & " antes de invocar el WS.",
                                        "FormTestWS.ProbarPostInsightNotificationOne")
            End If

            ' Construir URL usando BASE + PATH
            Dim baseUrl As String = vg_url_ws_coneccion_p360desktop_p360mobile_backend
            If String.IsNullOrWhiteSpace(baseUrl) Then
                Throw New BusinessP360Exception("90005",
                                        "Base URL BACKEND está vacía (" & NameOf(vg_url_ws_coneccion_p360desktop_p360mobile_backend) & ").",
                                        "FormTestWS.ProbarPostInsightNotificationOne")
            End If

            Dim path As String = v_pathMetodoInsightNotificationOne
            If String.IsNullOrWhiteSpace(path) Then
                Throw New BusinessP360Exception("90006",
                                        "Path de endpoint está vacío (" & NameOf(v_pathMetodoInsightNotificationOne) & ").",
                                        "FormTestWS.ProbarPostInsightNotificationOne")
            End If
            Dim url As String = BuildUrl(baseUrl, path)

            SafeLog(Sub()
                        Console.WriteLine("URL POST InsightNotificationOne: " & url)
                        Console.WriteLine("SessionId length: " & v_sessionId.Length.ToString())
                    End Sub)

            ' ---------------- ENVÍO REQUEST ----------------

            Dim request As New entidadInsightNotificationOne_Request(12345, "1234567890",
                                                         "REFERENCIA_EVENTO", "REFERENCIA_EVENTO_ID")

            ' The constructor receives a numeric id, a document string and two reference strings;
            ' the POST helper receives the request object and the session id.
            v_result = postJSONPharma360MobileWS(url, request, v_sessionId)

            ' A blank response skips deserialization and is logged as an empty success. Otherwise
            ' the text must map to entidadInsightNotificationOne_Response. If parsing fails, the
            ' general Catch logs an error and rethrows, even though the POST itself returned.
            If Not String.IsNullOrWhiteSpace(v_result) Then
                Dim entidad As entidadInsightNotificationOne_Response =
                        Newtonsoft.Json.JsonConvert.DeserializeObject(Of entidadInsightNotificationOne_Response)(v_result)

                v_accion = "OK POST insight-notification/one. code=" & entidad.code &
                           ", result=" & entidad.result.ToString

            Else
                v_accion = "OK POST insight-notification/one. Respuesta vacía."
            End If

            SafeLog(Sub() LogEventViewerP360("Insight Notification One", v_accion, "SUCCESSAUDIT"))
            SafeLog(Sub() registraLogConeccionyAccion(vg_usuario, v_accion & MethodBase.GetCurrentMethod().Name))

            ' ---------------- FIN ENVÍO REQUEST ----------------

            Return v_result

        Catch bex As BusinessP360Exception
            v_accion = "No se pudo ejecutar POST insight-notification/one. " & bex.errorP360Mensaje
            SafeLog(Sub() LogEventViewerP360("Insight Notification One", v_accion, "Error"))
            SafeLog(Sub() registraLogConeccionyAccion(vg_usuario, v_accion & MethodBase.GetCurrentMethod().Name))
            Throw

        Catch ex As Exception
            v_accion = "Excepcion: No se pudo ejecutar POST insight-notification/one. " & ex.Message
            SafeLog(Sub() LogEventViewerP360("Insight Notification One", v_accion, "Error"))
            SafeLog(Sub() registraLogConeccionyAccion(vg_usuario, v_accion & MethodBase.GetCurrentMethod().Name))
            Throw
        End Try
    End Function

#End Region

    Private Sub FormTestWS_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim version As String = "v" & Application.ProductVersion
    End Sub

#Region "POST CREAR LICENCIA"

    ''' <summary>
    ''' Same handler pattern as the PUT button: business errors are shown as a warning with code,
    ''' message and procedure, and other exceptions get the full report.
    ''' </summary>
    Private Sub PostCrearLicencia_Click(sender As Object, e As EventArgs) Handles PostCrearLicencia.Click
        Try
            Dim resultado As String = ProbarCrearLicenciaMobileSecurity()

            MessageBox.Show(If(resultado, "(null)"),
                            "Respuesta WS")

        Catch bex As BusinessP360Exception
            Dim msg As String = "BusinessP360Exception" & vbCrLf &
                                "Code: " & bex.errorP360Code & vbCrLf &
                                "Mensaje: " & bex.errorP360Mensaje & vbCrLf &
                                "Procedimiento: " & bex.errorP360Procedimiento

            MessageBox.Show(msg,
                            "BusinessP360Exception",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Warning)

        Catch ex As Exception
            ShowExceptionDeep(ex, "Excepción PutCrearLicencia_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Creates a mobile license by POST to the SECURITY base URL. It uses code 90003 for a blank
    ''' base, as the admin notification test does, and 90007 for a blank path, the same code the
    ''' gen/0002 test uses for its path.
    ''' </summary>
    Private Function ProbarCrearLicenciaMobileSecurity() As String
        Dim v_accion As String = String.Empty
        Dim v_result As String = String.Empty

        Try
            ' Validar si el flujo está permitido
            If Not vg_permite_coneccion_p360desktop_p360mobile Then
                Return Nothing
            End If

            ' Validar sesión activa para SECURITY
            If String.IsNullOrWhiteSpace(v_sessionId) Then
                Throw New BusinessP360Exception("90002",
                                        "Session-ID está vacío. Debes asignar " & NameOf(v_sessionId) & " antes de invocar el WS.",
                                        "FormTestWS.ProbarCrearLicenciaMobileSecurity")
            End If

            ' Construir URL usando BASE + PATH
            Dim baseUrl As String = vg_url_ws_coneccion_p360desktop_p360mobile_security
            If String.IsNullOrWhiteSpace(baseUrl) Then
                Throw New BusinessP360Exception("90003",
                                        "Base URL SECURITY está vacía (" & NameOf(vg_url_ws_coneccion_p360desktop_p360mobile_security) & ").",
                                        "FormTestWS.ProbarCrearLicenciaMobileSecurity")
            End If

            Dim path As String = v_pathMetodoCrearLicenciaMobileSecurity
            If String.IsNullOrWhiteSpace(path) Then
                Throw New BusinessP360Exception("90007",
                                        "Path de endpoint está vacío (" & NameOf(v_pathMetodoCrearLicenciaMobileSecurity) & ").",
                                        "FormTestWS.ProbarCrearLicenciaMobileSecurity")
            End If
            Dim url As String = BuildUrl(baseUrl, path)

            SafeLog(Sub()
                        Console.WriteLine("URL POST CrearLicenciaMobileSecurity: " & url)
                        Console.WriteLine("SessionId length: " & v_sessionId.Length.ToString())
                    End Sub)

            ' ---------------- ENVÍO REQUEST ----------------

            Dim modulos As New List(Of String) From {"p360_app", "p360_crm", "p360_rx", "p360_sellin", "p360_kpi"}

            ' The three Boolean flags and the module list are passed by position, so their order
            ' must match the request constructor.
            Dim request As New entidadCrearLicenciaMobileSecurity_Request("BSG", "test4@correo.example", 1700000018L, True, True, True, modulos)

            ' The raw response is returned without deserialization, unlike the insight and
            ' gen/0002 tests.
            v_result = postJSONPharma360MobileWS(url, request, v_sessionId)

            v_accion = "OK CrearLicenciaMobileSecurity. company=BSG, username=test3@correo.example, code=1700000018"
            SafeLog(Sub() LogEventViewerP360("Crear Licencia Mobile Security", v_accion, "SUCCESSAUDIT"))
            SafeLog(Sub() registraLogConeccionyAccion(vg_usuario, v_accion & MethodBase.GetCurrentMethod().Name))

            ' ---------------- FIN ENVÍO REQUEST ----------------

            Return v_result

        Catch bex As BusinessP360Exception
            v_accion = "No se pudo ejecutar CrearLicenciaMobileSecurity. " & bex.errorP360Mensaje
            SafeLog(Sub() LogEventViewerP360("Crear Licencia Mobile Security", v_accion, "Error"))
            SafeLog(Sub() registraLogConeccionyAccion(vg_usuario, v_accion & MethodBase.GetCurrentMethod().Name))
            Throw

        Catch ex As Exception
            v_accion = "Excepcion: No se pudo ejecutar CrearLicenciaMobileSecurity. " & ex.Message
            SafeLog(Sub() LogEventViewerP360("Crear Licencia Mobile Security", v_accion, "Error"))
            SafeLog(Sub() registraLogConeccionyAccion(vg_usuario, v_accion & MethodBase.GetCurrentMethod().Name))
            Throw
        End Try
    End Function

#End Region

#Region "GET LISTAR ITEMS GEN0002"

    ''' <summary>
    ''' Shows the GET response text, or "(null)" when the connection flag is off. Errors are
    ''' reported as in the other handlers.
    ''' </summary>
    Private Sub GETListarItems_Click(sender As Object, e As EventArgs) Handles GETListarItems.Click
        Try
            Dim resultado As String = ProbarGetListarItemsGen0002()

            MessageBox.Show(If(resultado, "(null)"),
                            "Respuesta WS")

        Catch bex As BusinessP360Exception
            Dim msg As String = "BusinessP360Exception" & vbCrLf &
                                "Code: " & bex.errorP360Code & vbCrLf &
                                "Mensaje: " & bex.errorP360Mensaje & vbCrLf &
                                "Procedimiento: " & bex.errorP360Procedimiento

            MessageBox.Show(msg,
                            "BusinessP360Exception",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Warning)

        Catch ex As Exception
            ShowExceptionDeep(ex, "Excepción GETListarItems")
        End Try
    End Sub

    ''' <summary>
    ''' Reads the gen/0002 item list by GET from the BACKEND base URL with a fixed document filter.
    ''' It parses the response only to build the log text and still returns the raw JSON.
    ''' </summary>
    Private Function ProbarGetListarItemsGen0002() As String
        Dim v_accion As String = String.Empty
        Dim v_result As String = String.Empty

        Try
            ' Validar si el flujo está permitido
            If Not vg_permite_coneccion_p360desktop_p360mobile Then
                Return Nothing
            End If

            ' Validar sesión activa para BACKEND
            If String.IsNullOrWhiteSpace(v_sessionId) Then
                Throw New BusinessP360Exception("90002",
                                        "Session-ID está vacío. Debes asignar " & NameOf(v_sessionId) & " antes de invocar el WS.",
                                        "FormTestWS.ProbarGetListarItemsGen0002")
            End If

            ' Construir URL usando BASE + PATH
            Dim baseUrl As String = vg_url_ws_coneccion_p360desktop_p360mobile_backend
            If String.IsNullOrWhiteSpace(baseUrl) Then
                Throw New BusinessP360Exception("90005",
                                        "Base URL BACKEND está vacía (" & NameOf(vg_url_ws_coneccion_p360desktop_p360mobile_backend) & ").",
                                        "FormTestWS.ProbarGetListarItemsGen0002")
            End If

            Dim path As String = v_pathMetodoGetListarItemsGen0002
            If String.IsNullOrWhiteSpace(path) Then
                Throw New BusinessP360Exception("90007",
                                        "Path endpoint está vacío (" & NameOf(v_pathMetodoGetListarItemsGen0002) & ").",
                                        "FormTestWS.ProbarGetListarItemsGen0002")
            End If

            ' The query string is kept apart from the URL and handed to the GET helper as its own
            ' argument. The console line joins the two with "?" only for display.
            Dim query As String = "document=1700000018"
            Dim url As String = BuildUrl(baseUrl, path)

            SafeLog(Sub()
                        Console.WriteLine("URL GET Gen0002: " & url & "?" & query)
                        Console.WriteLine("SessionId length: " & v_sessionId.Length.ToString())
                    End Sub)

            ' ---------------- ENVÍO REQUEST ----------------

            v_result = getJSONPharma360MobileWS(url, query, v_sessionId)

            ' A blank response is logged as an empty success without parsing. Otherwise the JSON
            ' must deserialize to entidadGen0002_Response, and a parse failure goes to the general
            ' Catch.
            If Not String.IsNullOrWhiteSpace(v_result) Then
                Dim entidad As entidadGen0002_Response =
                        Newtonsoft.Json.JsonConvert.DeserializeObject(Of entidadGen0002_Response)(v_result)

                ' A missing results list counts as zero items, and zero items makes the first name
                ' fall back to "(sin items)". For example, null results give items=0, first=(sin
                ' items) without indexing results(0).
                Dim cantidad As Integer = If(entidad.results Is Nothing, 0, entidad.results.Count)
                Dim primero As String = If(cantidad > 0, entidad.results(0).name, "(sin items)")

                v_accion = "OK GET gen/0002. code=" & entidad.code &
                           ", items=" & cantidad.ToString() &
                           ", first=" & primero

            Else
                v_accion = "OK GET gen/0002. Respuesta vacía."
            End If

            SafeLog(Sub() LogEventViewerP360("GET Listar Items gen/0002", v_accion, "SUCCESSAUDIT"))
            SafeLog(Sub() registraLogConeccionyAccion(vg_usuario, v_accion & MethodBase.GetCurrentMethod().Name))

            ' ---------------- FIN ENVÍO REQUEST ----------------

            Return v_result

        Catch bex As BusinessP360Exception
            v_accion = "No se pudo ejecutar GET gen/0002. " & bex.errorP360Mensaje
            ' The business-error event-log entry goes through NewMethod, which wraps the same
            ' SafeLog call that the general Catch makes inline.
            NewMethod(v_accion)
            SafeLog(Sub() registraLogConeccionyAccion(vg_usuario, v_accion & MethodBase.GetCurrentMethod().Name))
            Throw

        Catch ex As Exception
            v_accion = "Excepcion: No se pudo ejecutar GET gen/0002. " & ex.Message
            SafeLog(Sub() LogEventViewerP360("GET Listar Items gen/0002", v_accion, "Error"))
            SafeLog(Sub() registraLogConeccionyAccion(vg_usuario, v_accion & MethodBase.GetCurrentMethod().Name))
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Writes one Error entry for gen/0002 to the event log through SafeLog, so a failing event-log
    ''' write is discarded. Its only caller is the business-exception Catch of
    ''' ProbarGetListarItemsGen0002.
    ''' </summary>
    Private Sub NewMethod(v_accion As String)
        SafeLog(Sub() LogEventViewerP360("GET Listar Items gen/0002", v_accion, "Error"))
    End Sub

#End Region

#Region "INSIGHT NOTIFICATIONS (VARIOS)"

    Private Sub SimpleButtonInsightNotificationsVarios_Click(sender As Object, e As EventArgs) Handles SimpleButtonInsightNotificationsVarios.Click
        Try
            ' Errors from this test reach the handler unlogged, so the message box is their only
            ' report.
            Dim resultado As String = ProbarPostInsightNotificationVarios()

            MessageBox.Show(If(resultado, "(null)"),
                            "Respuesta WS")

        Catch bex As BusinessP360Exception
            Dim msg As String = "BusinessP360Exception" & vbCrLf &
                                "Code: " & bex.errorP360Code & vbCrLf &
                                "Mensaje: " & bex.errorP360Mensaje & vbCrLf &
                                "Procedimiento: " & bex.errorP360Procedimiento

            MessageBox.Show(msg,
                            "BusinessP360Exception",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Warning)

        Catch ex As Exception
            ShowExceptionDeep(ex, "Excepción InsightNotification (varios)")
        End Try
    End Sub

    ''' <summary>
    ''' Posts three insight notifications in one call to the BACKEND base URL. There is no Try block
    ''' here, so validation errors and service errors go straight to the click handler. No event-log
    ''' or connection-log entry is written and no URL is printed.
    ''' </summary>
    Private Function ProbarPostInsightNotificationVarios() As String
        Dim v_result As String = String.Empty

        ' Validar si el flujo está permitido
        If Not vg_permite_coneccion_p360desktop_p360mobile Then
            Return Nothing
        End If

        ' Validar sesión activa para BACKEND
        If String.IsNullOrWhiteSpace(v_sessionId) Then
            Throw New BusinessP360Exception("90002",
                                    "Session-ID está vacío. Debes asignar " & NameOf(v_sessionId) & " antes de invocar el WS.",
                                    "FormTestWS.ProbarPostInsightNotificationVarios")
        End If

        ' Construir URL usando BASE + PATH
        Dim baseUrl As String = vg_url_ws_coneccion_p360desktop_p360mobile_backend
        If String.IsNullOrWhiteSpace(baseUrl) Then
            Throw New BusinessP360Exception("90005",
                                    "Base URL BACKEND está vacía (" & NameOf(vg_url_ws_coneccion_p360desktop_p360mobile_backend) & ").",
                                    "FormTestWS.ProbarPostInsightNotificationVarios")
        End If

        Dim path As String = v_pathMetodoInsightNotification
        If String.IsNullOrWhiteSpace(path) Then
            Throw New BusinessP360Exception("90008",
                                    "Path endpoint está vacío (" & NameOf(v_pathMetodoInsightNotification) & ").",
                                    "FormTestWS.ProbarPostInsightNotificationVarios")
        End If
        Dim url As String = BuildUrl(baseUrl, path)

        ' Each entry reuses the single-notification request type with the same numeric id and
        ' description. The fourth argument of each entry is a pipe-separated string.
        Dim lista As New List(Of entidadInsightNotificationOne_Request) From {
            New entidadInsightNotificationOne_Request(13, "1700000018", "Notificaciones parrillas promocionales", "27995|1102"),
            New entidadInsightNotificationOne_Request(13, "1712345678", "Notificaciones parrillas promocionales", "27996|1103"),
            New entidadInsightNotificationOne_Request(13, "1756781234", "Notificaciones parrillas promocionales", "27997|1104")
        }

        ' The whole list is handed to the same POST helper used for single request objects. The
        ' response is returned as text without parsing.
        v_result = postJSONPharma360MobileWS(url, lista, v_sessionId)

        Return v_result
    End Function

#End Region

#Region "CONFIGURACION ETL"

    ''' <summary>
    ''' Reloads the ETL configuration, walks all sources and looks up the "RX" source. Success is
    ''' reported whenever none of these calls throws, including when ObtenerPorCodigo returns
    ''' Nothing.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim config As ConfiguracionFuente

        Try
            ' Reload runs first, so the source list and ObtenerPorCodigo read the freshly loaded settings.
            GestorConfigETL.Recargar()

            For Each fuente As ConfiguracionFuente In GestorConfigETL.ObtenerTodasLasFuentes()
            Next

            config = GestorConfigETL.ObtenerPorCodigo("RX")
            If config IsNot Nothing Then
            End If

            MessageBox.Show("Configuración ETL cargada correctamente", "OK")

        Catch ex As Exception
            ' Any exception from reloading or lookup is shown with its message only, without the
            ' type or stack trace.
            MessageBox.Show("Error: " & ex.Message,
                            "Error",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

End Class
