' Stand-in for the P360 mobile back end, its security API and the licence service (Module_ConsumoServiciosWebP360Mobile):
' an HTTP listener on 127.0.0.1 that keeps in memory what it is sent and answers from it. Every licence request is refused.
Imports System.Net
Imports System.Text
Imports System.Text.Json.Nodes
Imports System.Threading.Tasks

Module Servidor
    Private ReadOnly candado As New Object()
    Private ReadOnly registros As New Dictionary(Of String, JsonArray)
    Private ultimoId As Long
    Private ReadOnly opcionesJson As New Text.Json.JsonSerializerOptions With {.Encoder = Text.Encodings.Web.JavaScriptEncoder.UnsafeRelaxedJsonEscaping}

    ' Notificaciones push de P360 mobile: ruta y campo que identifica al destinatario.
    Private ReadOnly rutasPush As New Dictionary(Of String, String) From {
        {"/p360-mobile/notification/byAgentCode", "agentCode"},
        {"/p360-mobile/notification/bySupervisor", "supervisor"},
        {"/p360-mobile/notification/byCompany", "companyCode"}}

    Sub Main(args As String())
        Dim prefijo = If(args.Length > 0, args(0), "http://127.0.0.1:18080/")
        Dim oyente As New HttpListener()
        oyente.Prefixes.Add(prefijo)
        oyente.Start()
        Console.WriteLine("Web services stand-in on " & prefijo)
        Do
            Dim ctx = oyente.GetContext()
            Task.Run(Sub() Atender(ctx))
        Loop
    End Sub

    Private Sub Atender(ctx As HttpListenerContext)
        Dim ruta = ctx.Request.Url.AbsolutePath.TrimEnd("/"c)
        Dim metodo = ctx.Request.HttpMethod
        Try
            Dim cuerpo As String
            Using lector As New IO.StreamReader(ctx.Request.InputStream, Encoding.UTF8)
                cuerpo = lector.ReadToEnd()
            End Using
            Console.WriteLine(metodo & " " & ctx.Request.Url.PathAndQuery & " " & cuerpo)
            Dim consulta = ctx.Request.QueryString

            If ruta.StartsWith("/p360-license/", StringComparison.OrdinalIgnoreCase) Then
                Responder(ctx, 403, Mensaje("Licencia rechazada: este servicio de licencias no concede licencias (" & ruta & ")."))

            ElseIf rutasPush.ContainsKey(ruta) Then
                Dim campo = rutasPush(ruta)
                If metodo = "POST" Then
                    Dim o = LeeObjeto(cuerpo)
                    If Texto(o, "title") = "" OrElse Texto(o, campo) = "" Then
                        Responder(ctx, 400, Mensaje("Faltan title o " & campo & "."))
                    Else
                        Responder(ctx, 201, Guarda(ruta, o))
                    End If
                ElseIf metodo = "GET" Then
                    Responder(ctx, 200, Lista(ruta, campo, consulta(campo)))
                Else
                    Responder(ctx, 405, Mensaje("Método no admitido."))
                End If

            ElseIf ruta = "/api/v2/security/user" Then
                If metodo = "POST" Then
                    CreaUsuario(ctx, LeeObjeto(cuerpo))
                ElseIf metodo = "GET" Then
                    Responder(ctx, 200, Lista(ruta, "username", consulta("username")))
                Else
                    Responder(ctx, 405, Mensaje("Método no admitido."))
                End If

            ElseIf ruta = "/api/v2/admin/notification" Then
                If metodo = "PUT" Then
                    Dim o = LeeObjeto(cuerpo)
                    If Texto(o, "company") = "" OrElse Texto(o, "collaborator") = "" Then
                        Responder(ctx, 400, Mensaje("Faltan company o collaborator."))
                    Else
                        o("status") = True
                        o("creationUser") = If(ctx.Request.Headers("Session-ID"), "")
                        o("markAsRead") = False
                        o("markAsDelete") = False
                        o("isStarred") = False
                        o("isImportant") = False
                        Responder(ctx, 201, Guarda(ruta, o))
                    End If
                ElseIf metodo = "GET" Then
                    Responder(ctx, 200, Lista(ruta, "collaborator", consulta("collaborator")))
                Else
                    Responder(ctx, 405, Mensaje("Método no admitido."))
                End If

            ElseIf ruta = "/api/v2/admin/insight-notification" OrElse ruta = "/api/v2/admin/insight-notification/one" Then
                Const rutaInsight = "/api/v2/admin/insight-notification"
                If metodo = "POST" Then
                    Dim nodo = JsonNode.Parse(cuerpo)
                    Dim lista As New List(Of JsonObject)
                    If TypeOf nodo Is JsonArray Then
                        For Each n In nodo.AsArray() : lista.Add(n.AsObject()) : Next
                    Else
                        lista.Add(nodo.AsObject())
                    End If
                    If lista.Count = 0 OrElse lista.Any(Function(o) Texto(o, "codColab") = "") Then
                        Responder(ctx, 400, Mensaje("Falta codColab."))
                    Else
                        Dim ids = lista.Select(Function(o) Guarda(rutaInsight, o)("id").ToString()).ToList()
                        Responder(ctx, 201, New JsonObject From {{"code", String.Join(",", ids)}, {"result", True}})
                    End If
                ElseIf metodo = "GET" Then
                    Responder(ctx, 200, Lista(rutaInsight, "codColab", consulta("codColab")))
                Else
                    Responder(ctx, 405, Mensaje("Método no admitido."))
                End If

            ElseIf ruta = "/api/v2/gen/0002" AndAlso metodo = "GET" Then
                ' Catálogo de ítems del documento: el sustituto no recibe ítems, así que la lista está vacía.
                Responder(ctx, 200, New JsonObject From {{"code", If(consulta("document"), "")}, {"results", New JsonArray()}})

            Else
                Responder(ctx, 404, Mensaje("Ruta no atendida: " & metodo & " " & ruta))
            End If
        Catch ex As Text.Json.JsonException
            Responder(ctx, 400, Mensaje("JSON no válido: " & ex.Message))
        Catch ex As InvalidOperationException
            Responder(ctx, 400, Mensaje("JSON no válido: " & ex.Message))
        Catch ex As Exception
            Console.WriteLine(ex.ToString())
            Responder(ctx, 500, Mensaje(ex.Message))
        End Try
    End Sub

    Private Sub CreaUsuario(ctx As HttpListenerContext, o As JsonObject)
        Dim empresa = Texto(o, "company"), usuario = Texto(o, "username")
        If empresa = "" OrElse usuario = "" Then
            Responder(ctx, 400, Mensaje("Faltan company o username."))
            Return
        End If
        Dim respuesta As New JsonObject From {
            {"username", usuario}, {"isAccountExpired", False}, {"isAccountLocked", False}, {"isCredentialsExpired", False},
            {"isEnabled", If(o("status") Is Nothing, True, o("status").GetValue(Of Boolean)())}, {"isTemporal", False},
            {"companyId", empresa}, {"code", If(o("code") Is Nothing, 0L, o("code").GetValue(Of Long)())},
            {"isSynced", False}, {"isTest", False}}
        Dim forzar = o("forceDuplicate") IsNot Nothing AndAlso o("forceDuplicate").GetValue(Of Boolean)()
        SyncLock candado
            Dim usuarios = Registro("/api/v2/security/user")
            Dim previo = usuarios.FirstOrDefault(Function(u) Texto(u.AsObject(), "companyId") = empresa AndAlso Texto(u.AsObject(), "username") = usuario)
            If previo IsNot Nothing AndAlso Not forzar Then
                Responder(ctx, 409, Mensaje("El usuario " & usuario & " ya existe en la compañía " & empresa & "."))
                Return
            End If
            If previo IsNot Nothing Then usuarios.Remove(previo)
            usuarios.Add(respuesta.DeepClone())
        End SyncLock
        Responder(ctx, 201, respuesta)
    End Sub

    ''' <summary>Guarda una copia del objeto con id y fecha de creación, y la devuelve.</summary>
    Private Function Guarda(ruta As String, o As JsonObject) As JsonObject
        SyncLock candado
            ultimoId += 1
            o("id") = ultimoId
            o("creationDate") = DateTime.Now.ToString("yyyy-MM-dd'T'HH:mm:ss")
            Registro(ruta).Add(o.DeepClone())
        End SyncLock
        Return o
    End Function

    Private Function Lista(ruta As String, campo As String, valor As String) As JsonArray
        Dim resultado As New JsonArray()
        SyncLock candado
            For Each n In Registro(ruta)
                If String.IsNullOrEmpty(valor) OrElse Texto(n.AsObject(), campo) = valor Then resultado.Add(n.DeepClone())
            Next
        End SyncLock
        Return resultado
    End Function

    Private Function Registro(ruta As String) As JsonArray
        If Not registros.ContainsKey(ruta) Then registros(ruta) = New JsonArray()
        Return registros(ruta)
    End Function

    Private Function LeeObjeto(cuerpo As String) As JsonObject
        Return JsonNode.Parse(cuerpo).AsObject()
    End Function

    Private Function Texto(o As JsonObject, campo As String) As String
        Dim n = o(campo)
        Return If(n Is Nothing, "", n.ToString())
    End Function

    Private Function Mensaje(texto As String) As JsonObject
        Return New JsonObject From {{"message", texto}}
    End Function

    Private Sub Responder(ctx As HttpListenerContext, estado As Integer, cuerpo As JsonNode)
        Try
            Dim datos = Encoding.UTF8.GetBytes(cuerpo.ToJsonString(opcionesJson))
            ctx.Response.StatusCode = estado
            ctx.Response.ContentType = "application/json;charset=UTF-8"
            ctx.Response.ContentLength64 = datos.Length
            ctx.Response.OutputStream.Write(datos, 0, datos.Length)
            ctx.Response.Close()
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try
    End Sub
End Module
