' El login (frmLogin) contra el sustituto de SQL Server, en el ambiente de pruebas: catálogos propios
' de estas pruebas creados desde src/Database, con el administrador sembrado (admin / Pharma360!).
<Collection("VariablesGlobalesP360")>
Public Class LoginTests
    Implements IDisposable

    ''' <summary>
    ''' Holds the test-environment connection string as the settings had it when xUnit created this
    ''' instance, before NuevoLogin overwrites it, so Dispose can put it back.
    ''' </summary>
    Private ReadOnly pruebas As String = CStr(Pharma360.My.MySettings.Default("Pharma360ConnectionStringEntornoP360Pruebas"))
    ''' <summary>
    ''' The security connection string is kept the same way, for the same restore.
    ''' </summary>
    Private ReadOnly seguridad As String = CStr(Pharma360.My.MySettings.Default("Pharma360SeguridadConnectionString"))

    ' Las demás pruebas siguen en el ambiente productivo, como tras un login normal.
    Public Sub Dispose() Implements IDisposable.Dispose
        Pharma360.My.MySettings.Default("Pharma360ConnectionStringEntornoP360Pruebas") = pruebas
        Pharma360.My.MySettings.Default("Pharma360SeguridadConnectionString") = seguridad
        ' Recomputes the global connection string from the restored settings. Without this step,
        ' vg_connectionStringP360 would still name this class's login catalog for the tests that
        ' run next.
        Pharma360.vg_connectionStringP360 = Pharma360.GetConnectionStringySeteaAmbienteP360(True)
    End Sub

    Private Shared Function NuevoLogin(usuario As String, clave As String) As Pharma360.frmLogin
        ' Both settings are switched to this class's own catalogs before the form is created and
        ' before any connect call. Dispose undoes it after each test.
        Pharma360.My.MySettings.Default("Pharma360ConnectionStringEntornoP360Pruebas") = "Data Source=127.0.0.1,14330;Initial Catalog=Pharma360_Tests_Login;User ID=sa;Password=P360Local;Encrypt=False"
        Pharma360.My.MySettings.Default("Pharma360SeguridadConnectionString") = "Data Source=127.0.0.1,14330;Initial Catalog=Pharma360_Tests_LoginSeguridad;User ID=sa;Password=P360Local;Encrypt=False"
        Dim login As New Pharma360.frmLogin()
        ' Production is switched off, so the connect goes to the test environment. The admin test
        ' checks this through vg_ambiente_produccion_conectar being False and the connection
        ' string naming the login catalog.
        login.ToggleSwitchAmbienteProduccion.IsOn = False
        login.TextEditUsuario.Text = usuario
        login.TextEditClave.Text = clave
        Return login
    End Function

    <Fact>
    Public Sub ElAdministradorEntraConSusPermisosYLasVariablesDelAmbiente()
        Using login As Pharma360.frmLogin = NuevoLogin("admin", "Pharma360!")
            Dim conectado As Boolean = EsperarTarea(login.conectarseaP360Async())
            ' The wait form is closed right after the wait and before any assertion.
            Pharma360.cerrarP360WaitForm()
            Assert.True(conectado)
        End Using
        ' These globals are checked after the form is disposed, so they must outlive it.
        Assert.Equal("admin", Pharma360.vg_usuario)
        Assert.Equal("admin", CStr(Pharma360.vg_user_info_hash_table("UserName")))
        Assert.True(Pharma360.oRetrieveSecurity.CheckSecurityPermission2("MenuPrincipalFunc"))
        Assert.False(Pharma360.vg_ambiente_produccion_conectar)
        Assert.Contains("Pharma360_Tests_Login;", Pharma360.vg_connectionStringP360)
        Assert.Equal(Date.Now.Day, Pharma360.vg_day)
        ' cargadas de T_PARAMETROS del ambiente conectado
        Assert.True(Pharma360.vg_variablesGlobalesConfiguradasP360)
        Assert.Equal("LOCAL", Pharma360.vg_laboratorio_implementacion)
        Assert.Equal(31, Pharma360.vg_dia_maximo_cambio)
        Assert.Equal("http://127.0.0.1:18080", Pharma360.vg_url_ws_coneccion_p360desktop_p360mobile_backend)
    End Sub

    <Fact>
    Public Sub UnaClaveErroneaSeRechazaConLaAlerta()
        ' La alerta es modal: se cierra sola para que la prueba siga.
        Dim cerrados As Integer, conectado As Boolean
        Using login As Pharma360.frmLogin = NuevoLogin("admin", "clave-erronea")
            ' The connect runs inside CerrarVentanasDurante, whose result is the count checked at
            ' the end. A count above zero is taken as proof that the alert was shown.
            cerrados = CerrarVentanasDurante(Sub() conectado = EsperarTarea(login.conectarseaP360Async()))
            Assert.False(conectado)
            ' A rejected password also leaves the password box empty.
            Assert.Equal(String.Empty, login.TextEditClave.Text)
        End Using
        Assert.True(cerrados > 0, "no se mostró la alerta de clave no válida")
    End Sub

End Class
