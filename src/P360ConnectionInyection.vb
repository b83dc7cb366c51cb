Imports System.Configuration
Imports System.Reflection
Imports System.Text

''' <summary>
''' Módulo para gestionar la inyección de cadenas de conexión desde variables de entorno del sistema.
''' Las variables de entorno tienen prioridad sobre los valores de App.config.
''' </summary>
Public Module P360ConnectionInyection

    ' Nombres de las variables de entorno
    Private Const ENV_CONNECTION_PRINCIPAL As String = "P360_CONNECTION_PRINCIPAL"
    Private Const ENV_CONNECTION_PRUEBAS As String = "P360_CONNECTION_PRUEBAS"
    Private Const ENV_CONNECTION_SEGURIDAD As String = "P360_CONNECTION_SEGURIDAD"

    ' Nombres de los ConnectionStrings en App.config
    Private Const CONFIG_PRODUCCION As String = "Pharma360.MySettings.Pharma360ConnectionStringProduccion"
    ''' <summary>
    ''' This entry receives the same principal string as the one above, and the two are always
    ''' overwritten together.
    ''' </summary>
    Private Const CONFIG_PRODUCCION_ENTORNO As String = "Pharma360.MySettings.Pharma360ConnectionStringEntornoP360Produccion"
    Private Const CONFIG_PRUEBAS As String = "Pharma360.MySettings.Pharma360ConnectionStringEntornoP360Pruebas"
    Private Const CONFIG_SEGURIDAD As String = "Pharma360.MySettings.Pharma360SeguridadConnectionString"

    ' Nombres de las Settings en el módulo MySettings
    Private Const SETTINGS_PRODUCCION As String = "Pharma360ConnectionStringProduccion"
    Private Const SETTINGS_PRODUCCION_ENTORNO As String = "Pharma360ConnectionStringEntornoP360Produccion"
    Private Const SETTINGS_PRUEBAS As String = "Pharma360ConnectionStringEntornoP360Pruebas"
    Private Const SETTINGS_SEGURIDAD As String = "Pharma360SeguridadConnectionString"

    ''' <summary>
    ''' This is set only after a run finishes without an exception, so a failed run is retried on
    ''' the next call.
    ''' </summary>
    Private _initialized As Boolean = False

    ''' <summary>
    ''' Inicializa la inyección de cadenas de conexión leyendo las variables de entorno
    ''' y sobrescribiendo los valores en App.config si existen.
    ''' Este método debe llamarse al inicio de la aplicación.
    ''' </summary>
    Public Sub Initialize()
        If _initialized Then Return

        ' Anything overwritten before a failure stays overwritten. The catch only means the
        ' remaining App.config values are kept.
        Try
            ' Leer variables de entorno del sistema
            Dim connPrincipal As String = If(System.Environment.GetEnvironmentVariable(ENV_CONNECTION_PRINCIPAL, System.EnvironmentVariableTarget.Machine), System.Environment.GetEnvironmentVariable(ENV_CONNECTION_PRINCIPAL))
            Dim connPruebas As String = If(System.Environment.GetEnvironmentVariable(ENV_CONNECTION_PRUEBAS, System.EnvironmentVariableTarget.Machine), System.Environment.GetEnvironmentVariable(ENV_CONNECTION_PRUEBAS))
            Dim connSeguridad As String = If(System.Environment.GetEnvironmentVariable(ENV_CONNECTION_SEGURIDAD, System.EnvironmentVariableTarget.Machine), System.Environment.GetEnvironmentVariable(ENV_CONNECTION_SEGURIDAD))

            ' Solo procesar si existen variables de entorno
            If Not String.IsNullOrEmpty(connPrincipal) Then
                ' Each variable is applied on its own, and a missing or empty one leaves its
                ' App.config value untouched.
                OverwriteConnectionString(CONFIG_PRODUCCION, connPrincipal)
                OverwriteConnectionString(CONFIG_PRODUCCION_ENTORNO, connPrincipal)
            End If

            If Not String.IsNullOrEmpty(connPruebas) Then
                OverwriteConnectionString(CONFIG_PRUEBAS, connPruebas)
            End If

            If Not String.IsNullOrEmpty(connSeguridad) Then
                OverwriteConnectionString(CONFIG_SEGURIDAD, connSeguridad)
            End If

            ' Actualizar también las Settings de la aplicación
            If Not String.IsNullOrEmpty(connPrincipal) Then
                ' My.Settings keeps its own copies, so they are updated separately from
                ' ConfigurationManager. An undefined setting name throws here and leaves
                ' _initialized False.
                My.Settings(SETTINGS_PRODUCCION) = connPrincipal
                My.Settings(SETTINGS_PRODUCCION_ENTORNO) = connPrincipal
            End If

            If Not String.IsNullOrEmpty(connPruebas) Then
                My.Settings(SETTINGS_PRUEBAS) = connPruebas
            End If

            If Not String.IsNullOrEmpty(connSeguridad) Then
                My.Settings(SETTINGS_SEGURIDAD) = connSeguridad
            End If

            _initialized = True
        Catch ex As System.Exception
            ' No interrumpir la aplicación si falla la inyección
            ' Los valores originales de App.config se mantendrán
        End Try
    End Sub

    ''' <summary>
    ''' Sobrescribe un ConnectionString en la configuración en tiempo de ejecución.
    ''' </summary>
    Private Sub OverwriteConnectionString(name As String, connectionString As String)
        Try
            ' This is Nothing when the name is absent from App.config, and then no change is made.
            Dim connSettings As ConnectionStringSettings = ConfigurationManager.ConnectionStrings(name)

            If connSettings IsNot Nothing Then
                ' Remover el atributo de solo lectura
                Dim fieldInfo As FieldInfo = GetType(ConfigurationElement).GetField("_bReadOnly", BindingFlags.Instance Or BindingFlags.NonPublic)
                ' This affects only the in-memory configuration of this process; App.config on
                ' disk is not rewritten.
                fieldInfo.SetValue(connSettings, False)

                ' Asignar el nuevo connection string
                connSettings.ConnectionString = connectionString
            End If
        Catch ex As System.Exception
            ' Silenciosamente ignorar errores
        End Try
    End Sub

    ''' <summary>
    ''' Verifica si se están usando variables de entorno.
    ''' Útil para logging y diagnóstico.
    ''' </summary>
    Public ReadOnly Property IsUsingEnvironmentVariables As Boolean
        Get
            ' Only the principal variable counts, so the test or security variable alone reports
            ' False.
            Return Not String.IsNullOrEmpty(System.Environment.GetEnvironmentVariable(ENV_CONNECTION_PRINCIPAL, System.EnvironmentVariableTarget.Machine))
        End Get
    End Property

    ''' <summary>
    ''' Obtiene un resumen de qué fuente de datos está utilizando la aplicación.
    ''' </summary>
    Public Function GetConnectionInfo() As String
        Dim info As New System.Text.StringBuilder()
        info.AppendLine("=== Estado de Conexiones P360 ===")
        info.AppendLine($"Usando Variables de Entorno: {IsUsingEnvironmentVariables}")
        info.AppendLine()

        If IsUsingEnvironmentVariables Then
            info.AppendLine("Variables detectadas:")
            info.AppendLine($"  {ENV_CONNECTION_PRINCIPAL}: {GetVariableStatus(ENV_CONNECTION_PRINCIPAL)}")
            info.AppendLine($"  {ENV_CONNECTION_PRUEBAS}:   {GetVariableStatus(ENV_CONNECTION_PRUEBAS)}")
            info.AppendLine($"  {ENV_CONNECTION_SEGURIDAD}: {GetVariableStatus(ENV_CONNECTION_SEGURIDAD)}")
        Else
            info.AppendLine("Usando conexiones de App.config")
            info.AppendLine("(No se detectaron variables de entorno P360_CONNECTION_*)")
        End If

        Return info.ToString()
    End Function

    ''' <summary>
    ''' This reports presence only, never the value, so the summary never prints a connection
    ''' string.
    ''' </summary>
    Private Function GetVariableStatus(variableName As String) As String
        If String.IsNullOrEmpty(System.Environment.GetEnvironmentVariable(variableName, System.EnvironmentVariableTarget.Machine)) Then
            Return "(no definida)"
        Else
            Return "(definida)"
        End If
    End Function

    ''' <summary>
    ''' Garantiza que las conexiones estén configuradas antes de iniciar la aplicación.
    ''' Si no existe configuración previa, solicita al usuario el código de instancia y
    ''' configura las conexiones correspondientes. Reinicia la aplicación al finalizar.
    ''' </summary>
    Public Sub GarantizarConfiguracionConexiones()
        ' The principal variable alone decides whether to prompt. If it is set, missing test or
        ' security variables are not filled in.
        Dim connPrincipal As String = If(System.Environment.GetEnvironmentVariable(ENV_CONNECTION_PRINCIPAL, System.EnvironmentVariableTarget.Machine), System.Environment.GetEnvironmentVariable(ENV_CONNECTION_PRINCIPAL))

        If String.IsNullOrEmpty(connPrincipal) Then
            ' InputBox returns an empty string on Cancel, so Cancel, blank and whitespace-only
            ' input all end the application.
            Dim InstanceCode As String = InputBox("Configurador de Conexiones P360" & vbNewLine & vbNewLine &
                                                  "Ingrese el código de instancia (ej: XYZ):",
                                                  "Configuración Inicial de Instancia", "")

            Dim cleanCode As String = InstanceCode.Trim()
            If String.IsNullOrEmpty(cleanCode) Then
                End
            End If

            Try
                ' 1. Construcción de Datos
                Dim sServer As String
                Dim sDbPrincipal, sDbPruebas, sDbSeguridad As String
                Dim sUser As String
                Dim connP, connT, connS As String
                Dim upperCode As String = cleanCode.ToUpper()
                Dim lowerCode As String = cleanCode.ToLower()

                ' Matching is case-insensitive because it compares the upper-cased code.
                If upperCode = "CLI" OrElse upperCode = "CLIE" Then
                    sServer = "192.168.12.5\MSSQLSERVER_PROD"
                    sUser = "User ID=p360app;Password=<DB_PASSWORD>;Persist Security Info=true"
                    sDbPrincipal = "pharma360CLI"
                    sDbPruebas = "pharma360CLI_PRUEBAS"
                    sDbSeguridad = "SEGURIDAD"
                Else
                    ' The host uses the lower-cased code and the database names use the
                    ' upper-cased one. For example, "xyz" gives pharma360XYZ, pharma360XYZ_PRUEBAS
                    ' and pharma360XYZ_SEGURIDAD.
                    sServer = $"db.p360-{lowerCode}.vendor.example"
                    sUser = $"User ID={lowerCode}.pharma360.vendor.principal_licence;Password=<DB_PASSWORD>;Persist Security Info=true;Connect Timeout=600;Encrypt=False"
                    sDbPrincipal = $"pharma360{upperCode}"
                    sDbPruebas = $"pharma360{upperCode}_PRUEBAS"
                    sDbSeguridad = $"pharma360{upperCode}_SEGURIDAD"
                End If

                ' The three strings share server and credentials and differ only in Initial
                ' Catalog.
                connP = $"Data Source={sServer};Initial Catalog={sDbPrincipal};{sUser}"
                connT = $"Data Source={sServer};Initial Catalog={sDbPruebas};{sUser}"
                connS = $"Data Source={sServer};Initial Catalog={sDbSeguridad};{sUser}"

                ' 2. Persistencia y Configuración
                System.Environment.SetEnvironmentVariable(ENV_CONNECTION_PRINCIPAL, connP, System.EnvironmentVariableTarget.Machine)
                System.Environment.SetEnvironmentVariable(ENV_CONNECTION_PRUEBAS, connT, System.EnvironmentVariableTarget.Machine)
                System.Environment.SetEnvironmentVariable(ENV_CONNECTION_SEGURIDAD, connS, System.EnvironmentVariableTarget.Machine)

                ' The strings are also applied in memory so code running before the restart sees
                ' them.
                OverwriteConnectionString(CONFIG_PRODUCCION, connP)
                OverwriteConnectionString(CONFIG_PRODUCCION_ENTORNO, connP)
                OverwriteConnectionString(CONFIG_PRUEBAS, connT)
                OverwriteConnectionString(CONFIG_SEGURIDAD, connS)

                My.Settings(SETTINGS_PRODUCCION) = connP
                My.Settings(SETTINGS_PRODUCCION_ENTORNO) = connP
                My.Settings(SETTINGS_PRUEBAS) = connT
                My.Settings(SETTINGS_SEGURIDAD) = connS

                ' 3. Registrar en el log de conexión para dejar trazabilidad
                Dim currentIp As String = "127.0.0.1"
                Dim md As String = System.Environment.MachineName
                Dim msgLog, userLog As String
                Try
                    Dim mn As String = System.Net.Dns.GetHostName()
                    Dim IPs() As System.Net.IPAddress = System.Net.Dns.GetHostAddresses(mn)
                    ' The first IPv4 address is taken and IPv6 entries are skipped.
                    For Each ip As System.Net.IPAddress In IPs
                        If ip.AddressFamily = System.Net.Sockets.AddressFamily.InterNetwork Then
                            currentIp = ip.ToString()
                            Exit For
                        End If
                    Next
                Catch
                End Try

                ' Only database and server names are logged, not the full strings, so credentials
                ' stay out of the log.
                msgLog = $"Se crearon en el equipo local ({currentIp}/{md}) las variables de conexión:" & vbNewLine &
                         $"P360_CONNECTION_PRINCIPAL={sDbPrincipal} [{sServer}]" & vbNewLine &
                         $"P360_CONNECTION_PRUEBAS={sDbPruebas} [{sServer}]" & vbNewLine &
                         $"P360_CONNECTION_SEGURIDAD={sDbSeguridad} [{sServer}]"

                ' The log always receives a non-empty user name.
                userLog = If(String.IsNullOrEmpty(vg_usuario), "SYSTEM_INIT", vg_usuario)
                registraLogConeccionyAccion(userLog, msgLog)

                MsgBox("Configuración aplicada exitosamente para " & upperCode & "." & vbNewLine & "La aplicación se reiniciará para completar el proceso.", MsgBoxStyle.Information)
                ' Restart launches a new instance, and End then stops this one.
                System.Windows.Forms.Application.Restart()
                End

            Catch ex As System.Exception
                ' Variables already written stay set, so after a failure in a later step the next
                ' start skips the prompt.
                MsgBox("Error en configuración: " & ex.Message, MsgBoxStyle.Critical)
                End
            End Try
        End If
    End Sub
End Module
