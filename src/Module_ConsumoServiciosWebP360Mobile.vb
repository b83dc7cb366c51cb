''' <summary>
''' Holds the service paths and the GET, POST and PUT helpers. Every call is logged before the
''' request and again on success or failure, under vg_usuario.
''' </summary>
Module Module_ConsumoServiciosWebP360Mobile

#Region "Variables Globales y Constantes"


    ' Rutas de Métodos de WS en P360 mobile -------------------------------------------------------

    '####################################
    '2025-10-06

    '1) Servicio de Licencias
    '1.1) Buscar un determinado usuario
    '/p360-license/license/loadUser
    '1.2) Obtener información de la licencia de un determinado usuario
    '/p360-license/license/licenseInformation
    '1.3) Dar de alta una licencia
    '/p360-license/license/saveLicense

    '2) Servicio de Tareas P360 mobile
    '2.1) Consultar tareas por ID del vendedor(de código agente P360 mobile)
    '/p360-mobile/notification/byAgentCode
    '2.2) Consultar tareas por ID del supervisor(de código agente P360 mobile)
    '/p360-mobile/notification/bySupervisor
    '2.3) Consultar tareas por ID del Laboratorio que las creó desde Insight(ID Compañía del Laboratorio)
    '/p360-mobile/notification/byCompany

    '3) Servicio de Metas P360 mobile
    'Obtener los datos de las metas 008 cargadas por el laboratorio
    '/p360-mobile/sellin/0008
    '####################################


    ' ########## Servicios Web de Laboratorios-P360desktop y P360mobile-backend ##########
    Public v_pathMetodoGetLicenceInformationP360 As String = "/p360-license/license/licenseInformation"
    ''' <summary>
    ''' Relative paths are joined to the backend base address by the GET helper and to the security
    ''' base address by the POST and PUT helpers. The helper a caller picks decides which server
    ''' receives the path.
    ''' </summary>
    Public v_pathMetodoGetLicenceP360 As String = "/p360-license/license/loadUser"
    Public v_pathMetodoSaveLicenceP360 As String = "/p360-license/license/saveLicense"

    Public v_pathMetodoNotificationByAgentCodeP360 As String = "/p360-mobile/notification/byAgentCode"
    Public v_pathMetodoNotificationBySupervisorP360 As String = "/p360-mobile/notification/bySupervisor"
    Public v_pathMetodoNotificationByLaboratorioP360 As String = "/p360-mobile/notification/byCompany"


    Public v_pathMetodoSellin008P360 As String = "/p360-mobile/sellin/0008"


    ' ########## Servicios Web de Laboratorios-P360mobile-security ##########
    Public v_pathMetodoCrearLicenciaMobileSecurity As String = "/api/v2/security/user"

    Public v_pathMetodoPutAdminNotification As String = "/api/v2/admin/notification"
    Public v_pathMetodoInsightNotification As String = "/api/v2/admin/insight-notification"
    Public v_pathMetodoInsightNotificationOne As String = "/api/v2/admin/insight-notification/one"

    ' Componentes P360 mobile-reference . REF
    ' Ref:Item.GEN
    Public v_pathMetodoGetListarItemsGen0002 As String = "/api/v2/gen/0002"
    Public apikey As String = "API_KEY"
    Public contact_id As String = "CONTACT_ID"
#End Region


#Region "Métodos para conexión a Servicios Web JSON"

    ''' <summary>
    ''' Realiza una llamada JSON GET a servicios REST.
    ''' - Si 'v_pathMetodo' viene nulo o vacío, usa la URL base global (vg_url_ws_coneccion_p360desktop_p360mobile_backend).
    ''' - Si 'v_pathMetodo' trae ruta relativa, se concatena a la URL base.
    ''' - Si 'v_pathMetodo' trae URL completa, se usa tal cual.
    ''' - Acepta "parametros" opcionales para GET (se agregan en el query string).
    ''' - El parámetro "p_sessionId" es opcional y se envía como encabezado "Session-ID" si no es nulo o vacío.
    ''' </summary>
    Public Function getJSONPharma360MobileWS(v_pathMetodo As String, Optional parametros As String = Nothing, Optional p_sessionId As String = Nothing) As String

        'LLamada a servicios web de P360desktop + P360mobile_backend
        ' - Acepta "parametros" opcionales para GET (se agregan en el query string).

        Dim v_urlInvocacion As String = String.Empty
        Dim resultadoJSON As String = String.Empty

        Try
            ' 1) Construir URL final (base + path = invocar WS a P360desktop y P360mobile en backend)
            If Not String.IsNullOrWhiteSpace(v_pathMetodo) AndAlso v_pathMetodo.StartsWith("http", StringComparison.OrdinalIgnoreCase) Then
                v_urlInvocacion = v_pathMetodo
            ElseIf String.IsNullOrWhiteSpace(v_pathMetodo) Then
                v_urlInvocacion = vg_url_ws_coneccion_p360desktop_p360mobile_backend
            Else
                Dim baseUrl As String = vg_url_ws_coneccion_p360desktop_p360mobile_backend

                If baseUrl.EndsWith("/") AndAlso v_pathMetodo.StartsWith("/") Then
                    v_urlInvocacion = baseUrl.TrimEnd("/"c) & v_pathMetodo
                ElseIf Not baseUrl.EndsWith("/") AndAlso Not v_pathMetodo.StartsWith("/") Then
                    v_urlInvocacion = baseUrl & "/" & v_pathMetodo
                Else
                    v_urlInvocacion = baseUrl & v_pathMetodo
                End If
            End If

            '2) Si hay "parametros" para el QueryString en GET, agrégarlos en la URL final (R: 2025-10-06)
            If Not String.IsNullOrWhiteSpace(parametros) Then
                If v_urlInvocacion.Contains("?") Then
                    v_urlInvocacion &= "&" & parametros.TrimStart("?"c)
                Else
                    v_urlInvocacion &= "?" & parametros.TrimStart("?"c)
                End If
            End If

            ' registra inicio de llamada
            registraLogConeccionyAccion(vg_usuario, "PS:LLamada Json WS: 1) Preparando llamada a WS JSON (GET):(" & v_urlInvocacion & ") " & System.Reflection.MethodBase.GetCurrentMethod.Name)

            ' 3) Configurar conexión
            Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls Or Net.SecurityProtocolType.Tls11 Or Net.SecurityProtocolType.Tls12

            ' An invalid URL makes WebRequest.Create throw before any request is sent. The generic
            ' catch then reports it with the URL text.
            Dim request As Net.HttpWebRequest = Net.WebRequest.Create(v_urlInvocacion)
            request.Method = "GET"
            request.ContentType = "application/json"
            request.Accept = "application/json"
            ' Enabling decompression also makes the request advertise gzip and deflate. Responses
            ' are inflated before the reader sees them.
            request.AutomaticDecompression = Net.DecompressionMethods.GZip Or Net.DecompressionMethods.Deflate

            ' Encabezado opcional de sesión
            If Not String.IsNullOrWhiteSpace(p_sessionId) Then
                ' The header is sent only when a session id is given. Blank or whitespace values
                ' send no header at all.
                request.Headers("Session-ID") = p_sessionId
            End If

            ' 4) Respuesta
            Using response As Net.HttpWebResponse = DirectCast(request.GetResponse(), Net.HttpWebResponse)
                Dim responseStream As IO.Stream = response.GetResponseStream()

                If responseStream IsNot Nothing Then
                    ' The body is always decoded as UTF-8, whatever charset the response declares.
                    Using reader As New IO.StreamReader(responseStream, System.Text.Encoding.UTF8)
                        resultadoJSON = reader.ReadToEnd()
                    End Using
                Else
                    resultadoJSON = String.Empty
                End If

                ' Validar código de respuesta
                If response.StatusCode <> Net.HttpStatusCode.OK AndAlso response.StatusCode <> Net.HttpStatusCode.Created AndAlso response.StatusCode <> Net.HttpStatusCode.Accepted Then
                    Throw New BusinessP360Exception(CInt(response.StatusCode), "HTTP Status: " & CInt(response.StatusCode).ToString() & " - " & response.StatusDescription, "WS GET")
                End If
            End Using

            registraLogConeccionyAccion(vg_usuario, "PS:LLamada Json WS: 2) Finalizó correctamente la llamada a WS JSON (GET):(" & v_urlInvocacion & ") " & System.Reflection.MethodBase.GetCurrentMethod.Name)
            Return resultadoJSON

        Catch bex As BusinessP360Exception
            ' Business errors thrown by the status check above are rethrown as they are, so the
            ' generic Exception clause below never wraps them and callers keep the status code.
            Throw
        Catch webEx As Net.WebException
            ' codigoHTTP stays 0 when no HTTP response arrived (name resolution, connection, TLS
            ' or timeout failure), so a BusinessP360Exception with code 0 means a transport
            ' failure, not a server answer.
            Dim cuerpoErrorHTTP As String = ""
            Dim codigoHTTP As Integer = 0
            Dim descripcionHTTP As String = ""

            ' Failures while reading the error stream are swallowed on purpose, so the business
            ' error is still raised with whatever code and description were already taken.
            Try
                Dim respError As Net.HttpWebResponse = TryCast(webEx.Response, Net.HttpWebResponse)
                If respError IsNot Nothing Then
                    codigoHTTP = CInt(respError.StatusCode)
                    descripcionHTTP = respError.StatusDescription
                End If

                If webEx.Response IsNot Nothing Then
                    Using stream As IO.Stream = webEx.Response.GetResponseStream()
                        If stream IsNot Nothing Then
                            Using reader As New IO.StreamReader(stream, System.Text.Encoding.UTF8)
                                cuerpoErrorHTTP = reader.ReadToEnd()
                            End Using
                        End If
                    End Using
                End If
            Catch
                ' se ignora lectura del stream de error
            End Try

            Dim txtError As String = "Error WS HTTP(" &
                                     codigoHTTP.ToString() & " " & descripcionHTTP & ") al invocar: " & v_urlInvocacion &
                                     If(String.IsNullOrWhiteSpace(cuerpoErrorHTTP), "", " | BODY: " & cuerpoErrorHTTP)

            ' Log: quedó NO satisfactoria la conexión
            registraLogConeccionyAccion(vg_usuario, "PS:LLamada Json WS: 2) NO se ejecutó correctamente la llamada a WS JSON (GET):(" & v_urlInvocacion & "). " & txtError & " " & System.Reflection.MethodBase.GetCurrentMethod.Name)
            Throw New BusinessP360Exception(codigoHTTP, txtError, "getJSONPharma360MobileWS")
        Catch ex As Exception
            ' Any other failure is wrapped with the URL in the message, and the original is kept
            ' as InnerException. If it happens before the URL is built, the URL part is empty.
            Dim v_mensajeError As String = "Error en la llamada al Servicio WEB de P360 (GET): " & v_urlInvocacion & " | " & ex.Message
            registraLogConeccionyAccion(vg_usuario, v_mensajeError & " " & System.Reflection.MethodBase.GetCurrentMethod.Name)
            Throw New Exception(v_mensajeError, ex)
        End Try

    End Function

    ''' <summary>
    ''' Realiza una llamada JSON POST a servicios REST con body JSON.
    ''' - Si 'v_pathMetodo' viene nulo o vacío, usa la URL base global (vg_url_ws_coneccion_p360desktop_p360mobile_security).
    ''' - Si 'v_pathMetodo' trae ruta relativa, se concatena a la URL base.
    ''' - Si 'v_pathMetodo' trae URL completa, se usa tal cual.
    ''' - El parámetro "p_sessionId" es opcional y se envía como encabezado "Session-ID" si no es nulo o vacío.
    ''' </summary>
    Public Function postJSONPharma360MobileWS(v_pathMetodo As String, objetoEntidad As Object, Optional p_sessionId As String = Nothing) As String

        'LLamada a servicios web de P360Backend (Mobilesecurity)

        Dim v_urlInvocacion As String = String.Empty
        Dim resultadoJSON As String = String.Empty

        Try
            ' 1) Construir URL final (base + path = invocar WS a P360security en backend)

            ' Serializar objeto a JSON
            Dim bodyJSON As String = Newtonsoft.Json.JsonConvert.SerializeObject(objetoEntidad)

            If Not String.IsNullOrWhiteSpace(v_pathMetodo) AndAlso v_pathMetodo.StartsWith("http", StringComparison.OrdinalIgnoreCase) Then
                v_urlInvocacion = v_pathMetodo
            ElseIf String.IsNullOrWhiteSpace(v_pathMetodo) Then
                v_urlInvocacion = vg_url_ws_coneccion_p360desktop_p360mobile_security
            Else
                Dim baseUrl As String = vg_url_ws_coneccion_p360desktop_p360mobile_security

                If baseUrl.EndsWith("/") AndAlso v_pathMetodo.StartsWith("/") Then
                    v_urlInvocacion = baseUrl.TrimEnd("/"c) & v_pathMetodo
                ElseIf Not baseUrl.EndsWith("/") AndAlso Not v_pathMetodo.StartsWith("/") Then
                    v_urlInvocacion = baseUrl & "/" & v_pathMetodo
                Else
                    v_urlInvocacion = baseUrl & v_pathMetodo
                End If
            End If

            ' 2) Configurar conexión
            registraLogConeccionyAccion(vg_usuario, "PS:LLamada Json WS: 1) Preparando llamada a WS JSON (POST):(" & v_urlInvocacion & ") " & System.Reflection.MethodBase.GetCurrentMethod.Name)

            Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls Or Net.SecurityProtocolType.Tls11 Or Net.SecurityProtocolType.Tls12

            Dim request As Net.HttpWebRequest = Net.WebRequest.Create(v_urlInvocacion)
            request.Method = "POST"
            ' Solicitado: manejar UTF-8
            request.ContentType = "application/json;charset=UTF-8"
            request.Accept = "application/json;charset=UTF-8"
            request.AutomaticDecompression = Net.DecompressionMethods.GZip Or Net.DecompressionMethods.Deflate

            ' Encabezado opcional de sesión
            If Not String.IsNullOrWhiteSpace(p_sessionId) Then
                request.Headers("Session-ID") = p_sessionId
            End If

            ' The request stream must be closed, which End Using does, before GetResponse, so the
            ' buffered JSON body is actually sent.
            Using writer As New IO.StreamWriter(request.GetRequestStream(), System.Text.Encoding.UTF8)
                writer.Write(bodyJSON)
            End Using

            ' 3) Respuesta
            Using response As Net.HttpWebResponse = DirectCast(request.GetResponse(), Net.HttpWebResponse)
                Dim responseStream As IO.Stream = response.GetResponseStream()

                If responseStream IsNot Nothing Then
                    Using reader As New IO.StreamReader(responseStream, System.Text.Encoding.UTF8)
                        resultadoJSON = reader.ReadToEnd()
                    End Using
                Else
                    resultadoJSON = String.Empty
                End If

                ' Validar código de respuesta
                If response.StatusCode <> Net.HttpStatusCode.OK AndAlso response.StatusCode <> Net.HttpStatusCode.Created AndAlso response.StatusCode <> Net.HttpStatusCode.Accepted Then
                    Throw New BusinessP360Exception(CInt(response.StatusCode), "HTTP Status: " & CInt(response.StatusCode).ToString() & " - " & response.StatusDescription, "postJSONPharma360MobileWS")
                End If
            End Using

            ' The console output includes the full request body and response.
            Console.WriteLine("URL invocado: " & v_urlInvocacion)
            Console.WriteLine("BodyEnviado: " & bodyJSON)
            Console.WriteLine("JSON Respuesta(dentro funcion): " & resultadoJSON)

            registraLogConeccionyAccion(vg_usuario, "PS:LLamada Json WS: 2) Finalizó correctamente la llamada a WS JSON (POST):(" & v_urlInvocacion & ") " & System.Reflection.MethodBase.GetCurrentMethod.Name)
            Return resultadoJSON

        Catch webEx As Net.WebException
            Dim cuerpoErrorHTTP As String = ""
            Dim codigoHTTP As Integer = 0
            Dim descripcionHTTP As String = ""

            Try
                Dim respError As Net.HttpWebResponse = TryCast(webEx.Response, Net.HttpWebResponse)
                If respError IsNot Nothing Then
                    codigoHTTP = CInt(respError.StatusCode)
                    descripcionHTTP = respError.StatusDescription
                End If

                If webEx.Response IsNot Nothing Then
                    Using stream As IO.Stream = webEx.Response.GetResponseStream()
                        If stream IsNot Nothing Then
                            Using reader As New IO.StreamReader(stream, System.Text.Encoding.UTF8)
                                cuerpoErrorHTTP = reader.ReadToEnd()
                            End Using
                        End If
                    End Using
                End If
            Catch
                ' se ignora lectura del stream de error
            End Try

            ' The same message shape as the GET and PUT error text, so log searches match all
            ' three verbs.
            Dim txtError As String = "Error WS HTTP(" & codigoHTTP.ToString() & " " & descripcionHTTP & ") al invocar: " & v_urlInvocacion & If(String.IsNullOrWhiteSpace(cuerpoErrorHTTP), "", " | BODY: " & cuerpoErrorHTTP)
            Console.WriteLine(txtError)
            '' Log: quedó NO satisfactoria la conexión
            registraLogConeccionyAccion(vg_usuario, "PS:LLamada Json WS: 2) NO se ejecutó correctamente la llamada a WS JSON (POST):(" & v_urlInvocacion & "). " & txtError & " " & System.Reflection.MethodBase.GetCurrentMethod.Name)

            ' Lanzar Exception con el detalle devuelto por el servicio
            Throw New BusinessP360Exception(codigoHTTP, txtError, "postJSONPharma360MobileWS")

        Catch bex As BusinessP360Exception
            ' This clause comes after the WebException one. A business error from the status check
            ' is still rethrown here unwrapped rather than turned into a generic Exception.
            Throw
        Catch ex As Exception
            Dim v_mensajeError As String = "Error en la llamada al Servicio WEB de P360 (POST): " & v_urlInvocacion & " | " & ex.Message
            registraLogConeccionyAccion(vg_usuario, v_mensajeError & " " & System.Reflection.MethodBase.GetCurrentMethod.Name)
            Throw New Exception(v_mensajeError, ex)
        End Try

    End Function


    ''' <summary>
    ''' Realiza una llamada JSON PUT a servicios REST con body JSON.
    ''' - Si 'v_pathMetodo' viene nulo o vacío, usa la URL base global (vg_url_ws_coneccion_p360desktop_p360mobile_security).
    ''' - Si 'v_pathMetodo' trae ruta relativa, se concatena a la URL base.
    ''' - Si 'v_pathMetodo' trae URL completa, se usa tal cual.
    ''' - El parámetro "p_sessionId" es opcional y se envía como encabezado "Session-ID" si no es nulo o vacío.
    ''' </summary>
    Public Function putJSONPharma360MobileWS(v_pathMetodo As String,
                                objetoEntidad As Object,
                                Optional p_sessionId As String = Nothing) As String
        '1) Método PUT WS Web JSON - FUNCIÓN


        Dim v_urlInvocacion As String = String.Empty
        Dim resultadoJSON As String = String.Empty

        Try
            ' Serializar objeto a JSON
            Dim bodyJSON As String = Newtonsoft.Json.JsonConvert.SerializeObject(objetoEntidad)

            ' Construir URL
            If Not String.IsNullOrWhiteSpace(v_pathMetodo) AndAlso v_pathMetodo.StartsWith("http", StringComparison.OrdinalIgnoreCase) Then
                v_urlInvocacion = v_pathMetodo
            ElseIf String.IsNullOrWhiteSpace(v_pathMetodo) Then
                v_urlInvocacion = vg_url_ws_coneccion_p360desktop_p360mobile_security
            Else
                Dim baseUrl As String = vg_url_ws_coneccion_p360desktop_p360mobile_security

                If baseUrl.EndsWith("/") AndAlso v_pathMetodo.StartsWith("/") Then
                    v_urlInvocacion = baseUrl.TrimEnd("/"c) & v_pathMetodo
                ElseIf Not baseUrl.EndsWith("/") AndAlso Not v_pathMetodo.StartsWith("/") Then
                    v_urlInvocacion = baseUrl & "/" & v_pathMetodo
                Else
                    v_urlInvocacion = baseUrl & v_pathMetodo
                End If
            End If

            registraLogConeccionyAccion(vg_usuario, "PS:LLamada Json WS: 1) Preparando llamada a WS JSON (PUT):(" & v_urlInvocacion & ") " & System.Reflection.MethodBase.GetCurrentMethod.Name)

            net.servicepointmanager.securityprotocol =
     Net.SecurityProtocolType.Tls Or
     Net.SecurityProtocolType.Tls11 Or
     Net.SecurityProtocolType.Tls12

            ' Expect100Continue is a process-wide default. With it off, the PUT body is sent at
            ' once instead of waiting for a 100 Continue reply.
            Net.ServicePointManager.Expect100Continue = False

            Dim request As Net.HttpWebRequest = Net.WebRequest.Create(v_urlInvocacion)
            request.Method = "PUT"
            ' Solicitado: manejar UTF-8
            request.ContentType = "application/json;charset=UTF-8"
            request.Accept = "application/json;charset=UTF-8"
            request.AutomaticDecompression = Net.DecompressionMethods.GZip Or Net.DecompressionMethods.Deflate
            ' 60 segundos
            request.Timeout = 60000
            request.ReadWriteTimeout = 60000
            request.KeepAlive = True
            ' Encabezado opcional de sesión
            If Not String.IsNullOrWhiteSpace(p_sessionId) Then
                request.Headers("Session-ID") = p_sessionId
            End If

            Using writer As New IO.StreamWriter(request.GetRequestStream(), System.Text.Encoding.UTF8)
                writer.Write(bodyJSON)
            End Using

            Using response As Net.HttpWebResponse = DirectCast(request.GetResponse(), Net.HttpWebResponse)
                Dim responseStream As IO.Stream = response.GetResponseStream()
                If responseStream IsNot Nothing Then
                    Using reader As New IO.StreamReader(responseStream, System.Text.Encoding.UTF8)
                        resultadoJSON = reader.ReadToEnd()
                    End Using
                Else
                    resultadoJSON = String.Empty
                End If

                ' Permitir 200 OK, 201 Created, 202 Accepted, 204 No Content
                If response.StatusCode <> Net.HttpStatusCode.OK AndAlso
   response.StatusCode <> Net.HttpStatusCode.Created AndAlso
   response.StatusCode <> Net.HttpStatusCode.Accepted AndAlso
   response.StatusCode <> Net.HttpStatusCode.NoContent Then

                    Throw New BusinessP360Exception(CInt(response.StatusCode), "HTTP Status: " & CInt(response.StatusCode).ToString() & " - " & response.StatusDescription, "WS PUT")
                End If
            End Using

            registraLogConeccionyAccion(vg_usuario, "PS:LLamada Json WS: 2) Finalizó correctamente la llamada a WS JSON (PUT):(" & v_urlInvocacion & ") " & System.Reflection.MethodBase.GetCurrentMethod.Name)
            Return resultadoJSON

        Catch bex As BusinessP360Exception
            Throw
        Catch webEx As Net.WebException
            Dim cuerpoErrorHTTP As String = ""
            Dim codigoHTTP As Integer = 0
            Dim descripcionHTTP As String = ""

            Try
                Dim respError As Net.HttpWebResponse = TryCast(webEx.Response, Net.HttpWebResponse)
                If respError IsNot Nothing Then
                    codigoHTTP = CInt(respError.StatusCode)
                    descripcionHTTP = respError.StatusDescription
                End If

                If webEx.Response IsNot Nothing Then
                    Using stream As IO.Stream = webEx.Response.GetResponseStream()
                        If stream IsNot Nothing Then
                            Using reader As New IO.StreamReader(stream, System.Text.Encoding.UTF8)
                                cuerpoErrorHTTP = reader.ReadToEnd()
                            End Using
                        End If
                    End Using
                End If
            Catch
                ' se ignora lectura del stream de error
            End Try


            '(2025-09-30)
            Try
                ' Only a top-level "message" with text replaces the body. For example
                ' {"message":"Bad \"x\"","code":7} becomes {"message":"Bad 'x'"}. Double quotes
                ' become single quotes so the rebuilt string stays one JSON value, and other
                ' fields are dropped. A body that is not an object, or that fails to parse, is
                ' kept unchanged.
                If Not String.IsNullOrWhiteSpace(cuerpoErrorHTTP) AndAlso cuerpoErrorHTTP.TrimStart().StartsWith("{") Then
                    Dim jErr As Newtonsoft.Json.Linq.JObject = Newtonsoft.Json.Linq.JObject.Parse(cuerpoErrorHTTP)
                    Dim jMsg As Newtonsoft.Json.Linq.JToken = jErr.SelectToken("message")
                    If jMsg IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(jMsg.ToString()) Then
                        cuerpoErrorHTTP = "{""message"":""" & jMsg.ToString().Replace("""", "'") & """}"
                    End If
                End If
            Catch
                ' continuar con el body original si el parseo falla
            End Try

            Dim txtError As String = "Error WS HTTP(" &
                           codigoHTTP.ToString() & " " & descripcionHTTP & ") al invocar: " & v_urlInvocacion &
                           If(String.IsNullOrWhiteSpace(cuerpoErrorHTTP), "", " | BODY: " & cuerpoErrorHTTP)

            ' Log: quedó NO satisfactoria la conexión
            registraLogConeccionyAccion(vg_usuario, "PS:LLamada Json WS: 2) NO se ejecutó correctamente la llamada a WS JSON (PUT):(" & v_urlInvocacion & "). " & txtError & " " & System.Reflection.MethodBase.GetCurrentMethod.Name)

            ' Lanzar Exception con el detalle devuelto por el servicio
            Throw New BusinessP360Exception(codigoHTTP, txtError, "putJSONPharma360MobileWS")

        Catch ex As Exception
            Dim v_mensajeError As String = "Error en la llamada al Servicio WEB de P360 (PUT): " & v_urlInvocacion & " | " & ex.Message
            registraLogConeccionyAccion(vg_usuario, v_mensajeError & " " & System.Reflection.MethodBase.GetCurrentMethod.Name)
            Throw New Exception(v_mensajeError, ex)
        End Try

    End Function
#End Region

End Module
