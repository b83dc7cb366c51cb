Imports System.Windows.Forms
Imports Pharma360.Tests.JobsVentanaPrincipal2Tests

' Centro de reportes (Analytics BI › Plataforma de Reportes), reporte de productividad recetaria y pegado desde Excel
' en la ventana principal, por su propio código como los une el programa, con el administrador conectado, sobre filas
' propias de cada prueba (las de venta, línea y colaborador de JobsVentanaPrincipal2Tests).
<Collection("VariablesGlobalesP360")>
Public Class JobsReportesHubTests
    Implements IClassFixture(Of VentanaPrincipal)

    Private ReadOnly principal As VentanaPrincipal
    Private ReadOnly v As JobsVentanaPrincipal2Tests
    Private ReadOnly n As Integer

    Sub New(principal As VentanaPrincipal)
        Me.principal = principal
        v = New JobsVentanaPrincipal2Tests(principal)
        n = v.n
    End Sub

    Private ReadOnly Property P As Pharma360.frmPharma360
        Get
            Return principal.Ventana
        End Get
    End Property

    ' Reporte gerencial desde la plataforma de reportes: se muestra su botón de ejecución y, con la línea y la región de
    ' la venta propia marcadas, se genera y llega en PDF al colaborador.
    <Fact>
    Public Sub Hub_ReporteGerencialSeEjecutaYSeEnviaEnPdf()
        Dim lin = n.ToString("X5"), pob = "HP" & n
        v.VentaDeLinea(lin, "HI" & n, pob)
        Dim uc = P.UserControlAnaliticsBIP3601
        Dim vistas = v.EjecutarEnHub(uc.NavBar_Item_ReporteGerencialVentasRotacion, Sub()
                                                                                     Marcar(uc.ListBox_LineasNegocio_Reportes, "COD_LINEA", lin)
                                                                                     Marcar(uc.ListBox_Regiones_Reportes, "REGION", "REGION " & pob)
                                                                                 End Sub)
        Assert.Contains(vistas, Function(t) t.Contains("Regiones: REGION " & pob))
    End Sub

    ' Reporte gerencial desde la plataforma de reportes, con la línea y la región marcadas y el envío por correo, por un
    ' usuario sin el permiso de operador: ve que no tiene permiso y ningún aviso de reporte generado o enviado.
    <Fact>
    Public Sub Hub_SinPermisoDeOperadorNoSeAnunciaElReporteEnviado()
        Dim lin = n.ToString("X5"), pob = "HN" & n
        v.VentaDeLinea(lin, "HN" & n, pob)
        Ejecutar("INSERT INTO prescr.T_FICHERO (nombre, descripcion, valido_desde, valido_hasta, vigente) VALUES (@p0, 'F', @p1, @p1, 1)", "Fichero " & n, #3/1/2031#)
        Dim uc = P.UserControlAnaliticsBIP3601
        MostrarPagina(uc)
        Responder(Sub() uc.ButtonRefresh.PerformClick())
        Responder(Sub() Call New DevExpress.XtraNavBar.NavBarItemLink(uc.NavBar_Item_ReporteGerencialVentasRotacion).PerformClick())
        uc.ComboBox_fechaCorteInicio_Reportes.Text = #3/20/2031#.ToShortDateString()
        Marcar(uc.ListBox_LineasNegocio_Reportes, "COD_LINEA", lin)
        Marcar(uc.ListBox_Regiones_Reportes, "REGION", "REGION " & pob)
        Marcar(uc.ListBox_ColaboradoresContactosNotificaciones, "CODIGO", n)
        uc.CheckBox_enviaMail_Reportes.Checked = True
        Dim admin = Seguridad.RetrieveSecurity.SecurityPrincipal.PrincipalActual, vistos As List(Of String)
        Seguridad.RetrieveSecurity.SecurityPrincipal.PrincipalActual = New Seguridad.RetrieveSecurity.SecurityPrincipal("sinoperador" & n, Nothing, Nothing)
        Try
            vistos = Responder(Sub() uc.btnCentralEjecucionReportes.PerformClick())
        Finally
            Seguridad.RetrieveSecurity.SecurityPrincipal.PrincipalActual = admin
            uc.ListBox_ColaboradoresContactosNotificaciones.UnCheckAll()
        End Try
        Assert.Contains(vistos, Function(t) t.Contains("No tiene Permiso"))
        Assert.DoesNotContain(vistos, Function(t) t.Contains(Pharma360.My.Resources.mensaje_mensaje_informacionEnviadaexitosamenteDetalle))
    End Sub

    ' Comisiones por colaborador (Crystal) desde la plataforma de reportes: el reporte de ventas del colaborador se carga
    ' de su archivo, muestra su nombre y los parámetros que le da el programa y llega en PDF.
    <Fact>
    Public Sub Hub_ReporteCrystalDeComisionesSeMuestraConSusParametrosYSeEnvia()
        v.VentaDeLinea(n.ToString("X5"), "CI" & n, "CP" & n)
        Dim vistas = v.EjecutarEnHub(P.UserControlAnaliticsBIP3601.NavBar_Item_ReporteFFVVComisionesColaboradores_Modelo3)
        Dim ventas = vistas.Single(Function(t) t.Contains("rpt_IncentivoPreviewResumenModeloNORREFEN_VentasxColaborador"))
        Assert.Contains("p_codColaborador: " & n, ventas)
        Assert.Contains("p_anio: 2031", ventas)
        Assert.Contains("p_mes: Marzo", ventas)
    End Sub

    ' Productividad recetaria: el reporte del colaborador imprime por médico sus prescripciones del laboratorio (3) y del
    ' mercado (3 + 9); el código del colaborador no se suma como una medida.
    <Fact>
    Public Sub ProductividadRecetaria_ImprimeLasPrescripcionesDelColaborador()
        v.RecetasDeLinea(n.ToString("X5"), "RI" & n, "RP" & n, "MD" & n, #3/1/2031#, "Marzo", 3, 9)
        Dim vistas As New List(Of String)
        v.EnviarReporteEnPdf(Pharma360.My.Resources.recurso_reporte_ProductividadRecetaria_nombre, vistas)
        Assert.Matches("MD" & n & " +0 +3 +12 +0[.,]25 ", vistas.Single())
        Assert.DoesNotContain("codcolab", vistas.Single())
    End Sub

    ' Productividad recetaria desde la plataforma de reportes: un médico que receta 30 de las 40 prescripciones de enero,
    ' primer mes del año fiscal (PERIODO_FISCAL_INICIO 1), imprime en las columnas del mes inicial 40, 30 y 75,0 %.
    <Fact>
    Public Sub Hub_ProductividadRecetariaImprimeElMesInicialDelAnioFiscal()
        v.RecetasDeLinea(n.ToString("X5"), "RE" & n, "RF" & n, "ME" & n, #1/1/2031#, "Enero", 30, 10)
        Ejecutar("INSERT INTO prescr.T_CAMPANAS_PANELMEDICO (CODIGO_CAMPANA, NOMBRE_CAMPANA, FECHAINICIO, FECHAFINAL) VALUES (@p0, @p1, @p2, @p3)", n, "Campana " & n, #1/1/2031#, #12/31/2031#)
        Dim uc = P.UserControlAnaliticsBIP3601
        Dim vistas = v.EjecutarEnHub(uc.NavBar_Item_ReporteProductividadFFVV, Sub() Marcar(uc.ListBox_CampanasMedicas_Reportes, "CODIGO_CAMPANA", n))
        Assert.Matches("ME" & n & " +40 +30 +40 +0[.,]75 +30 +75[.,]0 ?% ", vistas.Single(Function(t) t.Contains("ME" & n)))
    End Sub

    ' Pegar desde Excel (Ctrl+V en la grilla de ítems): la fila copiada con la celda numérica COD_PRODUCTO vacía se pega
    ' entera y "Grabar" la guarda.
    <Fact>
    Public Sub PegarDesdeExcel_LaFilaConUnaCeldaVaciaSeGraba()
        MostrarPagina(P.GridControl_Items)
        Clipboard.SetText(String.Join(vbTab, "PX" & n, "PX" & n, "Pegado " & n, "", "", "", "D"))
        Dim vistos = Responder(Sub() Llamar(P, "GridControl_Items_ProcessGridKey", P.GridControl_Items, New KeyEventArgs(Keys.Control Or Keys.V)))
        Assert.Empty(vistos)
        Responder(Sub() P.btnGrabarPresentacionesItems.PerformClick())
        Assert.Equal("Pegado " & n, CStr(Ejecutar("SELECT ITEM FROM dbo.T_ITEMS WHERE ITEM_COD = @p0", "PX" & n)))
        Assert.True(IsDBNull(Ejecutar("SELECT COD_PRODUCTO FROM dbo.T_ITEMS WHERE ITEM_COD = @p0", "PX" & n)))
    End Sub

    ' Dashboard Excel desde la plataforma de reportes: el botón de ejecución abre sin mensajes, en Excel, el libro que nombra
    ' el parámetro DashboardVentas1, el que se entrega junto al programa; el registro de Excel nombra su ruta y su hoja.
    <Fact>
    Public Sub Hub_DashboardExcelAbreElLibroEnExcel()
        Dim uc = P.UserControlAnaliticsBIP3601, junto = AppDomain.CurrentDomain.BaseDirectory
        Ejecutar("INSERT INTO prescr.T_FICHERO (nombre, descripcion, valido_desde, valido_hasta, vigente) VALUES (@p0, 'F', @p1, @p1, 1)", "Fichero X" & n, #3/1/2031#)
        File.Delete(Path.Combine(junto, "Excel.log"))
        MostrarPagina(uc)
        Responder(Sub() uc.ButtonRefresh.PerformClick())
        Responder(Sub() Call New DevExpress.XtraNavBar.NavBarItemLink(uc.NavBar_Item_ReporteEstrategico_DashBoardExcel1).PerformClick())
        Dim directorio = Environment.CurrentDirectory
        Environment.CurrentDirectory = junto
        Try
            Assert.Empty(Responder(Sub() uc.btnCentralEjecucionReportes.PerformClick()))
        Finally
            Environment.CurrentDirectory = directorio
        End Try
        Assert.Contains("Open " & Path.Combine(junto, "Dashboards", "DashboardVentas1.xlsx") & ": Dashboard de ventas", File.ReadAllText(Path.Combine(junto, "Excel.log")))
    End Sub

End Class
