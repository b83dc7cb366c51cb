' Runs the startup sequence when the application starts. It injects connection settings from
' environment variables, then configures DevExpress rendering, creates the wait-form splash
' manager and loads global variables, and finally makes sure the Windows event-log source key
' exists in the registry. The three steps run strictly in that order because the handler awaits
' the middle step before starting the third. Each step handles its own exceptions, and only a
' BusinessP360Exception ends the process.
Option Explicit On
Option Strict On
Imports System.Threading.Tasks

Namespace My

    Partial Friend Class MyApplication

        Private Const REGISTRY_EVENTLOG_PATH As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\services\eventlog\Application\P360"
        Private Const REGISTRY_EVENTMESSAGEFILE_NAME As String = "EventMessageFile"
        Private Const REGISTRY_EVENTMESSAGEFILE_VALUE As String = "C:\Windows\Microsoft.NET\Framework\v2.0.50727\EventLogMessages.dll"
        Private Const MSG_STARTUP_NORMAL As String = "Startup de una nueva instancia de la aplicación P360°"
        Private Const MSG_REGISTRY_CREATED As String = "Se creó satisfactoriamente la clave de registro para gestión de LOGs de la plataforma P360°"
        Private Const LOG_EVENT_NAME As String = "Startup nueva instancia P360°"

        ''' <summary>
        ''' Failures here are logged and swallowed, so startup always goes on to the DevExpress
        ''' step, even without working connections.
        ''' </summary>
        Private Sub InyectarConexionesDesdeVariablesDeEntorno()
            Try
                P360ConnectionInyection.GarantizarConfiguracionConexiones()
                P360ConnectionInyection.Initialize()
            Catch exEnv As Exception
                ' The log call may itself need the connections that just failed, so its own
                ' exception is discarded.
                Try
                    registraLogConeccionyAccion(vg_usuario, $"Error al inyectar conexiones desde variables de entorno: {exEnv.Message}")
                Catch
                End Try
            End Try
        End Sub

        ''' <summary>
        ''' Creates the EventMessageFile value on first run, or just logs a normal startup if it
        ''' already exists.
        ''' </summary>
        Private Sub ConfigurarRegistroEventLog()
            Dim mensaje As String = ""
            Try
                ' With Nothing as the default, GetValue returns Nothing when either the key or the
                ' value is missing, so both cases count as a first run.
                Dim registryValueP360 As Object = My.Computer.Registry.GetValue(REGISTRY_EVENTLOG_PATH, REGISTRY_EVENTMESSAGEFILE_NAME, Nothing)
                If registryValueP360 Is Nothing Then
                    ' Writing under HKEY_LOCAL_MACHINE needs elevated rights; without them
                    ' SetValue throws and the catch tells the user to run as administrator.
                    My.Computer.Registry.SetValue(REGISTRY_EVENTLOG_PATH, REGISTRY_EVENTMESSAGEFILE_NAME, REGISTRY_EVENTMESSAGEFILE_VALUE)
                    mensaje = MSG_REGISTRY_CREATED
                    LogEventViewerP360(LOG_EVENT_NAME, mensaje, "SUCCESSAUDIT")
                    registraLogConeccionyAccion(vg_usuario, mensaje)
                    ' The alert is shown only when the key is created, not on a normal startup.
                    despliegaAlertaP360(MainForm, "Clave de registro plataforma P360°", mensaje, String.Empty, My.Resources.info_icon32)
                Else
                    mensaje = MSG_STARTUP_NORMAL
                    LogEventViewerP360(LOG_EVENT_NAME, mensaje, "SUCCESSAUDIT")
                End If
            Catch ex As Exception
                mensaje = "No se pudo crear el registro [HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\services\eventlog\Application\P360] para el registro de los LOGS de la plataforma. P360° no ha sido iniciado como administrador en este equipo en su primera instancia."
                registraLogConeccionyAccion(vg_usuario, mensaje + " - Error: " + ex.Message)
                despliegaAlertaP360yMessageBox(MainForm, "Error al crear la clave de registro plataforma P360°", mensaje + vbCrLf + "Ejecute P360° como administrador para crear dicha clave.", String.Empty, "alerta")
            Finally
                ' Runs on success and on failure, so the wait form is closed either way.
                cerrarP360WaitForm()
            End Try
        End Sub

        ''' <summary>
        ''' Because this handler is an Async Sub, control returns to the framework at the first
        ''' incomplete Await, and the registry step starts only after the DevExpress task finishes.
        ''' </summary>
        Private Async Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Me.InyectarConexionesDesdeVariablesDeEntorno()
            Await Me.ConfigurarDevExpressYDirectX()
            Me.ConfigurarRegistroEventLog()
        End Sub

        Private Async Function ConfigurarDevExpressYDirectX() As Task
            Dim strLog As String = ""
            Dim splashFormP360 As DevExpress.XtraSplashScreen.SplashFormProperties
            Dim objBusinessP360Exception As BusinessP360Exception
            Dim objException As Exception
            Try
                ' Activar DirectX y skins antes de crear formularios.
                DevExpress.XtraEditors.WindowsFormsSettings.ForceDirectXPaint()
                DevExpress.XtraEditors.WindowsFormsSettings.EnableFormSkins()
                DevExpress.XtraEditors.WindowsFormsSettings.SetDPIAware()
                DevExpress.XtraEditors.WindowsFormsSettings.SetPerMonitorDpiAware()

                'Creación objeto WaitFormP360 
                splashFormP360 = New DevExpress.XtraSplashScreen.SplashFormProperties()
                splashFormP360.UseFadeInEffect = True
                oSplashScreenManagerP360 = New DevExpress.XtraSplashScreen.SplashScreenManager(GetType(frmWaitFormP360), splashFormP360)
                strLog = MSG_STARTUP_NORMAL
                registraLogConeccionyAccion(vg_usuario, strLog)
                'inicializacion objetos y variables globales
                If vg_variablesGlobalesConfiguradasP360 = False Then Await configuraVariablesGlobalesP360Async()
            Catch busEx As BusinessP360Exception
                objBusinessP360Exception = busEx
                despliegaAlertaP360yMessageBox(Me.MainForm, My.Resources.mensaje_errorEjecucionProceso, objBusinessP360Exception.errorP360Mensaje, String.Empty, "sinred")
                ' A business error ends the process with exit code 1, so no later startup step
                ' runs.
                Environment.Exit(1)
            Catch ex As Exception
                objException = ex
                despliegaAlertaP360yMessageBox(Me.MainForm, "Error al habilitar los componentes de DirectX en Pharma360", My.Resources.mensaje_versionPharma360NoLicenciada, "atención configuración DirectX requerida", "Error")
                ' Unlike the business error, this returns normally, so the registry step still
                ' runs after the DirectX failure.
                Exit Function
            Finally
                cerrarP360WaitForm()
            End Try
        End Function

    End Class
End Namespace
