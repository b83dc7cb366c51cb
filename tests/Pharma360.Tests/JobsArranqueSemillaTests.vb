Imports System.Windows.Forms

' Lo que los procesos necesitan del arranque y de la semilla: la lista de módulos y el catálogo de dashboards, la cultura
' española con la que start.sh corre el programa, las versiones vigentes cargadas al conectarse, la empresa del
' administrador, la carpeta de los archivos B2B y el dashboard del perfil prescriptivo del médico; ejecutados por su propio
' código como los une el programa, con el administrador conectado, contra el sustituto de SQL Server.
<Collection("VariablesGlobalesP360")>
Public Class JobsArranqueSemillaTests
    Implements IClassFixture(Of JobsVentanaPrincipal2Tests.VentanaPrincipal)

    Private ReadOnly principal As JobsVentanaPrincipal2Tests.VentanaPrincipal
    Private ReadOnly n As Integer = NumeroUnico()
    Private Shared conectado As Boolean
    ' La carpeta del programa, desde la que start.sh lo ejecuta (rutas relativas de dashboards y archivos B2B).
    Private Shared ReadOnly carpetaPrograma As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "src", "bin", "Debug", "net48"))

    Sub New(principal As JobsVentanaPrincipal2Tests.VentanaPrincipal)
        Me.principal = principal
        ConectarAdministrador(conectado)
    End Sub

    Private Shared Sub Esperar(condicion As Func(Of Boolean), Optional segundos As Integer = 20)
        Dim fin = DateTime.Now.AddSeconds(segundos)
        While Not condicion() AndAlso DateTime.Now < fin
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ' La acción en la cultura con la que start.sh corre el programa (es-EC) y desde la carpeta del programa.
    Private Shared Sub ComoStartSh(accion As Action)
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture, carpeta = Environment.CurrentDirectory
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-EC")
        Environment.CurrentDirectory = carpetaPrograma
        Try
            accion()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = cultura
            Environment.CurrentDirectory = carpeta
        End Try
    End Sub

    ' El usuario abre las pestañas que contienen el control y lo pulsa.
    Private Shared Sub Pulsar(boton As Control)
        MostrarPagina(boton)
        CType(boton, IButtonControl).PerformClick()
    End Sub

    ' Manejador de un botón de una página del asistente que no está a la vista.
    Private Shared Sub Clic(objeto As Object, nombre As String)
        Llamar(objeto, nombre, objeto, EventArgs.Empty)
    End Sub

    Private Shared Function Abierta(nombreTipo As String) As Form
        Return Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.GetType().Name = nombreTipo)
    End Function

    ' Lista "Módulos P360" de una base nueva: cada formulario de la semilla se abre por su nombre, como lo hace la lista;
    ' el slider de dashboards abre el diseñador y el reporte BI de sus filas.
    <Fact>
    Public Sub Modulos_LaListaYElSliderAbrenSusFormularios()
        Dim modulos As New Pharma360.DS_V_P360_MODULES()
        Call New Pharma360.DS_V_P360_MODULESTableAdapters.V_P360_MODULESTableAdapter().Fill(modulos.V_P360_MODULES)
        Dim esperados = {"frmGestionPedidos", "frmAjustesForecastAccuracy", "frmGestionFicherosPanelyCiclos", "frmGestionTiempoNoPromocional",
                         "frmDataFactMultidimensional_P360", "frmPharma360DashboardsLanding", "pruebaIntegralWS"}
        For Each nombre In esperados
            Dim fila = modulos.V_P360_MODULES.Select("module_uri = '" & nombre & "'").Single()
            Assert.Equal("form", fila("module_type"))
            Responder(Sub() Pharma360.ShowFormByName(CStr(fila("module_uri"))))
            Dim f = Abierta(nombre)
            Assert.True(f IsNot Nothing, nombre & " no se abrió")
            f.Close()
        Next
        Using host As New Form(), slider As New Pharma360.UserControlSliderDashboards()
            host.Controls.Add(slider)
            host.Show()
            For Each tipo In {New With {.Tipo = "P360_DASHBOARD_DESIGNER", .Forma = "frmDashboardDesignerP360"}, New With {.Tipo = "P360_REPORT", .Forma = "frmAnalyticBI"}}
                Dim items = slider.ImageListBoxControlDashboardsP360.Items
                Dim i = Enumerable.Range(0, items.Count).Single(Function(k) TryCast(items(k).Tag, Pharma360.Module_ClasesP360.entidadDashboardsTAG)?.tipoDashboard = tipo.Tipo)
                slider.ImageSliderDashboardsP360.CurrentImageIndex = i
                Responder(Sub()
                              Dim t = slider.EjecutarDashboardSeleccionadoAsync()
                              Esperar(Function() t.IsCompleted)
                          End Sub)
                Esperar(Function() Abierta(tipo.Forma) IsNot Nothing, 5)
                Dim f = Abierta(tipo.Forma)
                Assert.True(f IsNot Nothing, tipo.Forma & " no se abrió")
                f.Close()
            Next
        End Using
    End Sub

    ' En la cultura del programa se leen los archivos de mercado (MDO) y de prescripciones (RX) del mes elegido por su nombre
    ' en español, como los previsualiza la pantalla de carga, y la redistribución arma sus fechas desde los meses elegidos.
    <Fact>
    Public Sub CulturaEspanola_AuditoriasYRedistribucionLeenLosMeses()
        Dim anio = 6000 + n Mod 3000
        Dim carpeta = Path.Combine(Path.GetTempPath(), "auditorias-" & n)
        Directory.CreateDirectory(carpeta)
        Pharma360.GestorConfigETL.Inicializar(Path.Combine(carpetaPrograma, "EstructuraContratoServiciosETL.json"))
        Try
            File.WriteAllText(Path.Combine(carpeta, "mdo.csv"), "PERIODO,COD_BRICK,COD_PRESENTACION,UNIDADES,VALORES" & vbLf & $"{anio}03,B1,P{n},5,50" & vbLf & $"{anio}04,B1,P{n},6,60" & vbLf)
            File.WriteAllText(Path.Combine(carpeta, "rx.csv"), "PERIODO,COD_MEDICO,COD_PRESENTACION,RECETAS" & vbLf & $"{anio}03,M{n},R{n},7" & vbLf & $"{anio}02,M{n},R{n},8" & vbLf)
            For Each archivo In {New With {.Codigo = "MDO", .Nombre = "mdo.csv"}, New With {.Codigo = "RX", .Nombre = "rx.csv"}}
                Dim fuente = Pharma360.GestorConfigETL.ObtenerPorCodigo(archivo.Codigo)
                Dim tabla As DataTable = Nothing
                ComoStartSh(Sub() tabla = Pharma360.leeInformacionycreatablaDesdeArchivo(fuente.NombreFuente, anio.ToString(), "Marzo", "", archivo.Nombre, carpeta, True, "CSVDelimited"))
                Assert.Equal($"{anio}03", CStr(tabla.Rows.Cast(Of DataRow)().Single()("periodo")))
            Next
        Finally
            Pharma360.GestorConfigETL.Inicializar(Nothing)
            Directory.Delete(carpeta, True)
        End Try

        Ejecutar("INSERT INTO dbo.T_ROTACION_FACT (ANIO, MES, fecha_ord, COD_ITEM, COD_CLIDISTRIB, POBL_COD, UNIDADES, VALORES) VALUES (@p0, 'Febrero', DATEFROMPARTS(@p0, 2, 1), @p1, 'C', @p2, 3, 30)", anio, "I" & n, "P" & n)
        Ejecutar("INSERT INTO dbo.T_VENTASREAL (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, UNIDADES, VALOR_VENTA_NETO) VALUES (DATEFROMPARTS(@p0, 3, 1), @p0, 'Marzo', @p1, 'C', 8, 80)", anio, "I" & n)
        Dim p = principal.Ventana
        p.RadioGroupTipoVentas.SelectedIndex = 1
        p.cmbVersionDataSellIn_Redistribucion.Text = "Marzo-" & anio
        p.cmbVersionDataSellOut_Redistribucion.Text = "Febrero-" & anio
        Dim vistos As List(Of String) = Nothing
        ComoStartSh(Sub() vistos = Responder(Sub() Pulsar(p.btnReDistribuirVentas)))
        Assert.Contains(vistos, Function(t) t.Contains("Proceso de redistribución finalizado"))
        Assert.Equal("P" & n, Ejecutar("SELECT POBL_COD FROM dbo.T_VENTASREAL WHERE COD_ITEM = @p0", "I" & n))
    End Sub

    ' Zonas de visita: con colaboradores en la lista, la pantalla abre sin cuadros de error y muestra la versión vigente de los
    ' parámetros, cargada al conectarse.
    <Fact>
    Public Sub ZonasDeVisita_AbreConLaVersionVigente()
        Ejecutar("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, NOMBRE, COD_TIPO, ESTADO, T_C_COD_COLAB) VALUES (@p0, @p1, 1, 1, 1)", n, "Colaborador " & n)
        Dim vigente = CStr(Ejecutar("SELECT valor FROM dbo.T_PARAMETROS WHERE parametro = 'MES_POBLACIONES_X_COLABORADOR_VIGENTE'")) & "-" &
                      CStr(Ejecutar("SELECT valor FROM dbo.T_PARAMETROS WHERE parametro = 'ANIO_POBLACIONES_X_COLABORADOR_VIGENTE'"))
        Dim f As New Pharma360.frmColaboradoresxPoblacion()
        Using f
            Assert.Empty(Responder(Sub()
                                       f.Show()
                                       Application.DoEvents()
                                   End Sub))
            Assert.Equal("Versión vigente: " & vigente, f.lblAnioMesVigente.Text)
        End Using
    End Sub

    ' Seguridad: el nombre del administrador se edita en la grilla de usuarios y se graba (sin conflicto de concurrencia).
    <Fact>
    Public Sub Usuarios_ElNombreDelAdministradorSeGraba()
        Dim seguridad = Pharma360.My.MySettings.Default.Pharma360SeguridadConnectionString
        Dim p = principal.Ventana
        Responder(Sub() Pulsar(p.btnrefrescar_Seguridad_Usuarios))
        Dim v = p.GridView_SeguridadUsuarios
        Dim h = Enumerable.Range(0, v.RowCount).Single(Function(i) CStr(v.GetRowCellValue(i, "UserName")) = "admin")
        v.FocusedRowHandle = h
        v.SetRowCellValue(h, "FirstName", "Admin " & n)
        Assert.True(v.UpdateCurrentRow())
        Try
            Dim vistos = Responder(Sub() p.btnGrabarSeguridad_Usuarios.PerformClick())
            Assert.DoesNotContain(vistos, Function(t) t.Contains("Concurrency"))
            Assert.Equal("Admin " & n, EjecutarEn(seguridad, "SELECT FirstName FROM dbo.Users WHERE UserName = 'admin'"))
        Finally
            EjecutarEn(seguridad, "UPDATE dbo.Users SET FirstName = 'Administrador' WHERE UserName = 'admin'")
        End Try
    End Sub

    ' B2B: los cuatro archivos exportados quedan dentro de la carpeta del parámetro PATH_GENERACION_ARCHIVOS_B2B.
    <Fact>
    Public Sub B2B_LosArchivosQuedanEnSuCarpeta()
        Dim corte As New Date(2090 + n Mod 9, 5, 31)
        Dim carpetaB2B = Path.Combine(carpetaPrograma, "ArchivosB2B")
        Dim nombres = {"fact_", "prod_", "stor_", "srep_"}.Select(Function(x) $"{x}{Pharma360.vg_laboratorio_implementacion}_{corte:yyyyMMdd}.txt").ToList()
        Using f As New Pharma360.frmB2BInfoDesigner()
            f.Show()
            f.DateEditFechaInicioDatosB2B.EditValue = corte.AddDays(-30)
            f.DateEditFechaFinDatosB2B.EditValue = corte
            Responder(Sub() Clic(f, "SimpleButtonGenerarInformacion_Click"))
            ComoStartSh(Sub() Responder(Sub() Clic(f, "SimpleButtonExportarInformacion_Click")))
        End Using
        Try
            For Each nombre In nombres
                Assert.True(File.Exists(Path.Combine(carpetaB2B, nombre)), nombre & " no está en " & carpetaB2B)
            Next
        Finally
            For Each nombre In nombres
                File.Delete(Path.Combine(carpetaB2B, nombre))
                File.Delete(Path.Combine(carpetaPrograma, "ArchivosB2B" & nombre))
            Next
        End Try
    End Sub

    ' B2B: tras generar, cambiar solo la fecha de fin vuelve a habilitar Generar para el nuevo rango.
    <Fact>
    Public Sub B2B_CambiarLaFechaFinHabilitaGenerar()
        Using f As New Pharma360.frmB2BInfoDesigner()
            f.Show()
            f.DateEditFechaInicioDatosB2B.EditValue = New Date(2090, 1, 1)
            f.DateEditFechaFinDatosB2B.EditValue = New Date(2090, 1, 31)
            Responder(Sub() Clic(f, "SimpleButtonGenerarInformacion_Click"))
            Assert.False(f.SimpleButtonGenerarInformacion.Enabled)
            f.DateEditFechaFinDatosB2B.EditValue = New Date(2090, 2, 28)
            Assert.True(f.SimpleButtonGenerarInformacion.Enabled)
        End Using
    End Sub

    ' Perfil prescriptivo: el dashboard del médico (archivo de Dashboards) muestra las prescripciones de ese médico del último
    ' año hasta el corte de la última ejecución RX, y no las de otro médico.
    <Fact>
    Public Sub PerfilPrescriptivo_MuestraLasPrescripcionesDelMedico()
        Dim medico = "M" & n, otro = "O" & n
        Ejecutar("INSERT INTO dbo.T_PANEL_MEDICO (cod_medico_auditoria, cod_medico_fichero, nombre_medico) VALUES (@p0, @p0, @p1)", medico, "Médico " & n)
        Dim pres = CInt(Ejecutar("INSERT INTO prescr.T_PRESENTACION_RX (cod_presentacion_auditoria, producto, presentacion) VALUES (@p0, @p1, 'TAB 10'); SELECT CAST(SCOPE_IDENTITY() AS int)", "R" & n, "Producto " & n))
        Ejecutar("IF NOT EXISTS (SELECT 1 FROM dbo.T_EJECUCIONES_PROCESOS WHERE PROCESO = 'FACT_RX' AND ANIO = 9998) INSERT INTO dbo.T_EJECUCIONES_PROCESOS (PROCESO, ANIO, MES, fecha_ord) VALUES ('FACT_RX', 9998, '06', '9998-06-01')")
        For Each x In {New With {.Medico = medico, .Fecha = #5/1/9998#, .Rx = 12}, New With {.Medico = otro, .Fecha = #5/1/9998#, .Rx = 40}, New With {.Medico = medico, .Fecha = #5/1/9997#, .Rx = 99}}
            Ejecutar("INSERT INTO prescr.T_FACT_AUDITRX (ANIO, MES, fecha_ord, cod_medico_auditoria, cod_presentacion, COD_COLAB, PRESCRIPCIONES) VALUES (@p0, 'Mayo', @p1, @p2, @p3, 1, @p4)", x.Fecha.Year, x.Fecha, x.Medico, pres, x.Rx)
        Next
        Dim f As New Pharma360.frmPerfilPrescriptivoMedico()
        Using f
            ComoStartSh(Sub()
                            f.Show(medico, "Médico " & n)
                            Esperar(Function() f.MyDashboardViewer.DashboardCargado)
                        End Sub)
            Assert.True(f.MyDashboardViewer.DashboardCargado, "el dashboard del perfil prescriptivo no se cargó")
            Dim filas = TodosLosControles(f).OfType(Of DataGridView)().Select(Function(g) TryCast(g.DataSource, DataTable)).
                Where(Function(t) t IsNot Nothing AndAlso t.Columns.Contains("producto")).SelectMany(Function(t) t.Rows.Cast(Of DataRow)()).ToList()
            Assert.Equal({"Producto " & n}, filas.Select(Function(r) CStr(r("producto"))).ToArray())
            Assert.Equal(12D, Convert.ToDecimal(filas.Single()("prescripciones")))
        End Using
    End Sub

End Class
