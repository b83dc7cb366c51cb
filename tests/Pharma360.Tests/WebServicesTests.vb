' Los servicios web de P360 mobile (Module_ConsumoServiciosWebP360Mobile) contra el sustituto de stubs/WebServices,
' que tests/run.sh arranca en 127.0.0.1:18080. Direcciones y switches salen de T_PARAMETROS del catálogo propio de
' estas pruebas, cargados por el arranque (configuraVariablesGlobalesP360Async).
Imports System.Data.SqlClient
Imports System.Reflection
Imports Newtonsoft.Json.Linq

' Las variables globales del programa (vg_*) son del proceso: las pruebas que las fijan no pueden correr a la vez.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Catálogo de las pruebas de servicios web y correo; las variables globales se cargan como en el arranque.</summary>
Friend Module AmbienteServiciosP360

    ''' <summary>
    ''' Connection string to the catalog for these tests; FijaParametro writes parameters into it,
    ''' and Prepara hands it to the program as its P360 connection before globals are loaded.
    ''' </summary>
    Friend Const Cadena As String = "Data Source=127.0.0.1,14330;Initial Catalog=Pharma360_Tests_Web;User ID=sa;Password=P360Local;Encrypt=False"

    ''' <summary>
    ''' Only updates a parameter row that already exists: if no row matches the name, the UPDATE
    ''' touches zero rows and nothing signals it, so a misspelled name leaves the switch unchanged.
    ''' </summary>
    Friend Sub FijaParametro(parametro As String, valor As String)
        Using cn As New SqlConnection(Cadena), cmd As New SqlCommand("UPDATE dbo.T_PARAMETROS SET valor = @valor WHERE parametro = @parametro", cn)
            cmd.Parameters.AddWithValue("@valor", valor)
            cmd.Parameters.AddWithValue("@parametro", parametro)
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' The order matters: the switch and the connection string must be in place before
    ''' configuraVariablesGlobalesP360Async runs, because that load reads from the database and
    ''' fixes the global values that the tests then check.
    ''' </summary>
    Friend Sub Prepara()
        ' El seed deja apagado el envío de notificaciones a la app; estas pruebas lo encienden en su catálogo.
        FijaParametro("APLICA_ENVIO_NOTIFICACIONES_P360MOBILE", "True")
        Pharma360.vg_usuario = "pruebas"
        Pharma360.vg_connectionStringP360 = Cadena
        ' Wait blocks until loading finishes, so any failure arrives wrapped in an
        ' AggregateException before a test body starts.
        Pharma360.configuraVariablesGlobalesP360Async().Wait()
    End Sub

End Module

<Collection("VariablesGlobalesP360")>
Public Class WebServicesTests

    ''' <summary>
    ''' xUnit builds a new instance for each Fact, so every test re-applies the switch and reloads
    ''' the globals rather than relying on what an earlier test left behind.
    ''' </summary>
    Public Sub New()
        Prepara()
    End Sub

    ''' <summary>
    ''' Calls a non-public, parameterless instance method of the form by name and converts its
    ''' result to a string. When the method itself throws, the inner exception is rethrown so
    ''' assertions see the program's real exception type and not the reflection wrapper.
    ''' </summary>
    Private Shared Function Invoca(formulario As Pharma360.pruebaIntegralWS, prueba As String) As String
        Try
            Return CStr(GetType(Pharma360.pruebaIntegralWS).GetMethod(prueba, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(formulario, Nothing))
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    <Fact>
    Public Sub LaNotificacionPushAlColaboradorSePublicaYSeListaDeVuelta()
        Assert.Equal("http://127.0.0.1:18080", Pharma360.vg_url_ws_coneccion_p360desktop_p360mobile_security)
        ' The random suffix makes the title unique, so the Single call below finds exactly this
        ' notification. Single fails on zero matches and on more than one, even if earlier runs
        ' left other notifications for the same agent code.
        Dim titulo As String = "Visita " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim respuesta As String = Pharma360.enviaNotificacionesPushP360MobileFFVV("COLABORADOR", "1700000018", titulo, "Registre la visita completa")
        Dim enviada As JObject = JObject.Parse(respuesta)
        Assert.Equal(titulo, CStr(enviada("title")))
        Assert.Equal("1700000018", CStr(enviada("agentCode")))

        ' Reads the notifications back through the listing path, with the agent code in the query
        ' string, to confirm the published one is stored.
        Dim listadas As JArray = JArray.Parse(Pharma360.getJSONPharma360MobileWS(Pharma360.v_pathMetodoNotificationByAgentCodeP360, "agentCode=1700000018"))
        Dim listada As JToken = listadas.Single(Function(n) CStr(n("title")) = titulo)
        Assert.Equal(CLng(enviada("id")), CLng(listada("id")))
        Assert.Equal("Registre la visita completa", CStr(listada("message")))
    End Sub

    <Fact>
    Public Sub PruebaIntegralWSCreaElUsuarioMovilYPublicaLaNotificacion()
        ' The three probes run in order on one form: create the mobile user, then the admin
        ' notification, then the insight notification. The form is disposed before the final
        ' read-back.
        Using formulario As New Pharma360.pruebaIntegralWS()
            Dim usuario = Newtonsoft.Json.JsonConvert.DeserializeObject(Of Pharma360.entidadCrearLicenciaMobileSecurity_Response)(Invoca(formulario, "ProbarCrearLicenciaMobileSecurity"))
            Assert.Equal("test4@correo.example", usuario.username)
            Assert.Equal("BSG", usuario.companyId)
            Assert.Equal(1700000018L, usuario.code)
            Assert.True(usuario.isEnabled)

            Dim aviso = Newtonsoft.Json.JsonConvert.DeserializeObject(Of Pharma360.entidadAdminNotification_Response)(Invoca(formulario, "ProbarPutAdminNotification"))
            Assert.True(aviso.id > 0)
            Assert.Equal("1700000018", aviso.collaborator)
            Assert.StartsWith("📋 Iniciamos un nuevo ciclo", aviso.subject)
            Assert.Contains("Registro integral información visita", aviso.content)
            Assert.Equal("<SESSION_TOKEN>", aviso.creationUser)
            Assert.False(aviso.markAsRead)

            Dim insight = Newtonsoft.Json.JsonConvert.DeserializeObject(Of Pharma360.entidadInsightNotificationOne_Response)(Invoca(formulario, "ProbarPostInsightNotificationOne"))
            Assert.True(insight.result)
        End Using
        ' The admin notifications are queried with the same path used to publish them, this time
        ' filtered by collaborator.
        Dim avisos As JArray = JArray.Parse(Pharma360.getJSONPharma360MobileWS(Pharma360.v_pathMetodoPutAdminNotification, "collaborator=1700000018"))
        Assert.Contains(avisos, Function(n) CStr(n("type")) = "NOTIF_TYPE_SITE")
    End Sub

    <Fact>
    Public Sub LaPeticionDeLicenciaSeRechaza()
        ' Both the license query and the license save must fail, and each refusal must surface as
        ' a BusinessP360Exception carrying code "403".
        Dim ex = Assert.Throws(Of Pharma360.BusinessP360Exception)(Function() Pharma360.getJSONPharma360MobileWS(Pharma360.v_pathMetodoGetLicenceInformationP360, "token=DESKTOP&user=" & Pharma360.vg_usuario))
        Assert.Equal("403", ex.errorP360Code)
        Assert.Contains("Licencia rechazada", ex.errorP360Mensaje)
        Dim nueva As New Pharma360.entidadGeneraLicencia_P360Mobile(New Pharma360.entidadGeneraLicencia_P360Mobile.entidadNuevaLicenciaP360Mobile_id("1700000018", "DESKTOP"), "P360")
        ex = Assert.Throws(Of Pharma360.BusinessP360Exception)(Function() Pharma360.postJSONPharma360MobileWS(Pharma360.v_pathMetodoSaveLicenceP360, nueva))
        Assert.Equal("403", ex.errorP360Code)
    End Sub

    <Fact>
    Public Sub UnServicioInalcanzableLlegaComoBusinessP360Exception()
        Dim ex = Assert.Throws(Of Pharma360.BusinessP360Exception)(Function() Pharma360.postJSONPharma360MobileWS("http://127.0.0.1:1/p360-mobile/notification/byAgentCode",
                                                                                                            New Pharma360.entidadNotificacion_byAgentCodeP360Mobile("t", "m", "1700000018")))
        ' Here no HTTP response arrives at all, and this case is reported as code "0", with the
        ' message naming the URL that failed.
        Assert.Equal("0", ex.errorP360Code)
        Assert.Contains("http://127.0.0.1:1/p360-mobile/notification/byAgentCode", ex.errorP360Mensaje)
        ' A path with no route gets an actual response, and its status comes back as code "404".
        ex = Assert.Throws(Of Pharma360.BusinessP360Exception)(Function() Pharma360.getJSONPharma360MobileWS("/p360-mobile/sinRuta"))
        Assert.Equal("404", ex.errorP360Code)
    End Sub

End Class
