Imports System.Security.Principal
Imports Seguridad.RetrieveSecurity

''' <summary>
''' Login de la plataforma P360° (formulario principal de My.Application). Valida usuario y clave en
''' la base de seguridad, carga la información del usuario y sus permisos, y abre frmPharma360, cuyo
''' Load cierra este formulario y el formulario de espera que se deja abierto al conectar.
''' </summary>
Public Class frmLogin

    Dim OriginalPrincipal As IPrincipal

    Private Sub frmLogin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = My.Resources.recurso_titulo_GeneralAplicacion & "Login"
        Me.LabelControlVersion.Text = "Vers.: " & My.Resources.versionPharma360
        Me.ToggleSwitchAmbienteProduccion.IsOn = vg_ambiente_produccion_conectar
    End Sub

    Private Sub frmLogin_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Me.Activate()
        Me.TextEditUsuario.Focus()
    End Sub

    Private Async Sub SimpleButtonConectar_Click(sender As Object, e As EventArgs) Handles SimpleButtonConectar.Click
        Me.SimpleButtonConectar.Enabled = False
        Try
            If Await conectarseaP360Async() Then
                'el formulario de espera queda abierto: frmPharma360_Load lo cierra junto con el login.
                abrirP360WaitForm(My.Resources.mensaje_conectandoP360)
                frmPharma360.Show()
            End If
        Catch busEx As BusinessP360Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, busEx.errorP360Mensaje, String.Empty, "sinred")
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            If Not Me.IsDisposed Then Me.SimpleButtonConectar.Enabled = True
        End Try
    End Sub

    Private Sub SimpleButtonSalir_Click(sender As Object, e As EventArgs) Handles SimpleButtonSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Conecta al usuario en el ambiente elegido. Devuelve False, tras mostrar la alerta, cuando falta
    ''' un dato, la clave no es válida o el usuario no tiene el permiso del menú principal.
    ''' </summary>
    Friend Async Function conectarseaP360Async() As Task(Of Boolean)
        Dim usuario As String = Me.TextEditUsuario.Text.Trim()
        Dim clave As String = Me.TextEditClave.Text
        Dim lError As Integer

        If String.IsNullOrEmpty(usuario) OrElse String.IsNullOrEmpty(clave) Then
            despliegaAlertaP360yMessageBox(Me, DataLayer.GetString(MessageCaption), DataLayer.GetString(NoValidUserNameOrPassword), String.Empty, "ValidacionData")
            Return False
        End If

        'ambiente al que se conecta: también fija la conexión de los TableAdapters.
        vg_ambiente_produccion_conectar = Me.ToggleSwitchAmbienteProduccion.IsOn
        vg_connectionStringP360 = GetConnectionStringySeteaAmbienteP360(vg_ambiente_produccion_conectar)

        abrirP360WaitForm(My.Resources.mensaje_conectandoP360)

        If Not DataLayer.CheckUserNameAndPassword(usuario, clave, lError) Then
            despliegaAlertaP360yMessageBox(Me, DataLayer.GetString(MessageCaption), DataLayer.GetString(WrongUserNameAndPassword), String.Empty, "Alerta")
            Me.TextEditClave.Text = String.Empty
            Return False
        End If

        Dim htInstancias As Hashtable = Nothing
        Dim securityInformation As Hashtable = Nothing
        DataLayer.RetrieveSecurityInformation(lError, htInstancias, securityInformation)

        Dim userInformation As Hashtable = Nothing
        DataLayer.RetrieveUserInformation(lError, userInformation)

        vg_user_info_hash_table = userInformation
        OriginalPrincipal = SecurityPrincipal.SetSecurityPrincipal(htInstancias, securityInformation, userInformation)

        If Not oRetrieveSecurity.CheckSecurityPermission2(vg_menu_principal_funcion) Then
            despliegaAlertaP360yMessageBox(Me, DataLayer.GetString(MessageCaption), DataLayer.GetString(HasNotPermission), String.Empty, "Alerta")
            Return False
        End If

        vg_usuario = usuario
        Dim ahora As Date = Date.Now
        vg_year = ahora.Year
        vg_Month = ahora.Month
        vg_day = ahora.Day
        vg_hour = ahora.Hour
        vg_minute = ahora.Minute
        vg_second = ahora.Second

        registraLogConeccionyAccion(usuario, "Login" & getAmbienteP360(vg_ambiente_produccion_conectar))

        'las variables globales del ambiente conectado deben estar cargadas antes de abrir la plataforma.
        Await configuraVariablesGlobalesP360Async()

        Return True
    End Function

End Class
