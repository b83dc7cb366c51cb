Imports System.Windows.Forms
Imports Pharma360.Tests.JobsVentanaPrincipal2Tests

' Impresión de cubos y reportes: la vista previa del cubo de ventas y el PDF del reporte de productividad recetaria
' llevan lo que muestra la pantalla, por el código del programa, con el administrador conectado, sobre filas propias.
<Collection("VariablesGlobalesP360")>
Public Class JobsImpresionTests
    Implements IClassFixture(Of VentanaPrincipal)

    Private ReadOnly principal As VentanaPrincipal
    Private ReadOnly v As JobsVentanaPrincipal2Tests
    Private ReadOnly n As Integer

    Sub New(principal As VentanaPrincipal)
        Me.principal = principal
        v = New JobsVentanaPrincipal2Tests(principal)
        n = v.n
    End Sub

    ' Cubo de ventas filtrado al mes propio de la prueba; "Imprimir" de su barra de plantillas muestra la vista previa:
    ' el % de cumplimiento y la venta se leen como en pantalla (90,00 %, $900), no como sus valores (0,9 y 900).
    <Fact>
    Public Sub CuboVentas_LaVistaPreviaMuestraPorcentajesYMonedaComoLaPantalla()
        Dim f = principal.Ventana
        Dim anio = 9000 + n Mod 900, lin = n.ToString("X5")
        Ejecutar("INSERT INTO dbo.T_LINEAS (COD_LINEA, NOMBRE) VALUES (@p0, 'LINEA ' + @p0)", lin)
        Dim seg = CInt(Ejecutar("INSERT INTO ddd.T_SEGMENTOS (CORE, APOYO, DES_SEGMENTO, COD_LINEA) VALUES (1, 0, @p0, @p1); SELECT CAST(SCOPE_IDENTITY() AS int)", "SEGI" & n, lin))
        Ejecutar("INSERT INTO dbo.T_ITEMS (ITEM_COD, ITEM_ID, ITEM, DES_COD, COD_PRODUCTO) VALUES (@p0, @p0, @p0, 'U', @p1)", "I" & n, seg)
        Ejecutar("INSERT INTO dbo.T_VENTASREAL (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, POBL_COD, UNIDADES, VALOR_VENTA_NETO) VALUES (@p0, @p1, 'M3', @p2, 'K', 'P', 1, 900)", New Date(anio, 3, 1), anio, "I" & n)
        Ejecutar("INSERT INTO distrib.T_PRESUPUESTO_DISTRIBUIDO ([PLAN], ANIO, MES, FECHA_ORD, COD_ITEM, COD_CLIDISTRIB, COD_POB, UNIDADES, VALORES) VALUES ('VENTA DIRECTA', @p0, 'M3', @p1, @p2, 'K', 'P', 1, 1000)", anio, New Date(anio, 3, 1), "I" & n)
        Ejecutar("INSERT INTO dbo.T_EJECUCIONES_PROCESOS (PROCESO, ANIO, MES, fecha_ord) VALUES ('FACT_VENTAS', @p0, '03', @p1)", anio, New Date(anio, 3, 1))
        ' En la cultura con la que start.sh corre el programa (es-EC).
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-EC")
        Dim texto As String
        Try
            Dim uc = f.UserControlFiltrosGeneralesPrincipal
            MostrarPagina(uc)
            uc.CargaDatosArbolesComunes()
            Responder(Sub() uc.btnFiltrosVentas.PerformClick())
            Dim tv = TodosLosControles(uc.TreeList_FechasEjecucionesProcesos).OfType(Of TreeView)().Single()
            tv.Nodes.Cast(Of TreeNode)().SelectMany(Function(t) {t}.Concat(t.Nodes.Cast(Of TreeNode)())).Single(Function(t) Equals(CType(t.Tag, DevExpress.XtraTreeList.Nodes.TreeListNode).GetValue("FECHAHIJA"), New Date(anio, 3, 1))).Checked = True
            Responder(Sub() f.btnEjecutarfiltroCubos.PerformClick())
            Dim plantillas = f.UserControlRecuperaryGrabarPlantillaCubosInformacion_VentasFAC
            MostrarPagina(plantillas)
            Dim antes = Application.OpenForms.Cast(Of Form)().ToList()
            Responder(Sub() plantillas.SimpleButtonImprimirCubo.PerformClick())
            Dim vista = Application.OpenForms.Cast(Of Form)().Except(antes).Single()
            texto = vista.Controls(0).Text
            vista.Close()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = cultura
        End Try
        Assert.Matches("(?m)^Total general .*\$900 .*90,00 %", texto)
    End Sub

End Class
