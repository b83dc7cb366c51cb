Imports System.Text.RegularExpressions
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

    ' Productividad recetaria (unas 60 columnas) enviada en PDF: las columnas que no caben siguen en las páginas
    ' siguientes, cada una con el médico otra vez, y cada celda lleva su número entero (12, 0,25).
    <Fact>
    Public Sub ProductividadRecetaria_ElPdfSigueEnOtrasPaginasConLasCeldasEnteras()
        v.RecetasDeLinea(n.ToString("X5"), "RI" & n, "RP" & n, "MD" & n, #3/1/2031#, "Marzo", 3, 9)
        v.EnviarReporteEnPdf(Pharma360.My.Resources.recurso_reporte_ProductividadRecetaria_nombre)
        Dim mensaje = MailTests.CorreoRecibido("reporte" & n & "@localhost")
        Dim parte = Regex.Match(mensaje, "(?i)content-type: application/pdf[\s\S]*?\r?\n\r?\n([A-Za-z0-9+/=\r\n]+)")
        Dim paginas As New List(Of List(Of String))
        Using s As New MemoryStream(Convert.FromBase64String(Regex.Replace(parte.Groups(1).Value, "\s", "")))
            For Each pagina As PdfSharp.Pdf.PdfPage In PdfSharp.Pdf.IO.PdfReader.Open(s, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import).Pages
                paginas.Add(PdfSharp.Pdf.Content.ContentReader.ReadContent(pagina).OfType(Of PdfSharp.Pdf.Content.Objects.COperator)().SelectMany(Function(o) o.Operands.OfType(Of PdfSharp.Pdf.Content.Objects.CString)()).Select(Function(c) c.Value).ToList())
            Next
        End Using
        Assert.True(paginas.Where(Function(p) p.Contains("MD" & n)).Count() > 1, "el médico está en una sola página")
        Assert.Contains("12", paginas.SelectMany(Function(p) p))
        Assert.Contains(paginas.SelectMany(Function(p) p), Function(c) c = "0.25" OrElse c = "0,25")
    End Sub

    ' Reporte gerencial desde el botón de ejecución de la plataforma de reportes, con la línea y la región propias y su
    ' rotación (sell out) de febrero (222) y marzo de 2031 (555), corte a marzo: en la rotación por región el mes de corte
    ' lleva plan 0, plan del mes 0, rotación 555 y rotación del mes 555 (esta leía la columna de la venta y quedaba vacía).
    <Fact>
    Public Sub HubGerencial_LaRotacionDelMesSeImprimeEnSuCelda()
        Dim lin = n.ToString("X5"), pob = "GP" & n, item = "GI" & n
        v.VentaDeLinea(lin, item, pob)
        For Each par In {({#2/1/2031#, 222}), ({#3/1/2031#, 555})}
            Ejecutar("INSERT INTO dbo.T_ROTACION_FACT (ANIO, MES, fecha_ord, COD_ITEM, COD_CLIDISTRIB, POBL_COD, UNIDADES, VALORES) VALUES (2031, 'M', @p0, @p1, 'C', @p2, 5, @p3)", par(0), item, pob, par(1))
        Next
        Dim texto = EjecutarEnHub(principal.Ventana.UserControlAnaliticsBIP3601.NavBar_Item_ReporteGerencialVentasRotacion, lin, pob)
        Assert.Matches("(?m)^LINEA " & lin & " +REGION " & pob & " +LINEA " & lin & " +SEG " & lin & " .*? 0 +0 +555 +555 ", texto)
    End Sub

    ' Reporte gerencial desde la plataforma de reportes con una línea sin ventas: tras la alerta de que no hay resultados
    ' la vista previa no imprime el reporte a medio llenar.
    <Fact>
    Public Sub HubGerencial_SinVentasDeLaLineaNoSeImprimeElReporte()
        Dim lin = n.ToString("X5"), pob = "GS" & n
        v.VentaDeLinea(lin, "GS" & n, pob)
        Ejecutar("DELETE FROM dbo.T_VENTASREAL WHERE COD_ITEM = @p0", "GS" & n)
        Dim texto = EjecutarEnHub(principal.Ventana.UserControlAnaliticsBIP3601.NavBar_Item_ReporteGerencialVentasRotacion, lin, pob)
        Assert.DoesNotContain("Reporte generado con corte a:", texto)
    End Sub

    ' Ejecuta el reporte desde la plataforma de reportes (JobsVentanaPrincipal2Tests.EjecutarEnHub: corte a marzo de 2031,
    ' enviado al colaborador n) con la línea y la región de la población pob, y devuelve los textos de sus vistas previas.
    Private Function EjecutarEnHub(reporte As DevExpress.XtraNavBar.NavBarItem, lin As String, pob As String) As String
        Dim uc = principal.Ventana.UserControlAnaliticsBIP3601
        Return String.Join(vbLf, v.EjecutarEnHub(reporte, Sub()
                                                              Marcar(uc.ListBox_LineasNegocio_Reportes, "COD_LINEA", lin)
                                                              Marcar(uc.ListBox_Regiones_Reportes, "REGION", "REGION " & pob)
                                                          End Sub))
    End Function

    ' Los textos del PDF del reporte que le llega al colaborador n, unidos por "|".
    Private Function PdfDelHub(reporte As DevExpress.XtraNavBar.NavBarItem, lin As String, pob As String) As String
        EjecutarEnHub(reporte, lin, pob)
        Dim parte = Regex.Match(MailTests.CorreoRecibido("reporte" & n & "@localhost"), "(?i)content-type: application/pdf[\s\S]*?\r?\n\r?\n([A-Za-z0-9+/=\r\n]+)")
        Dim textos As New List(Of String)
        Using s As New MemoryStream(Convert.FromBase64String(Regex.Replace(parte.Groups(1).Value, "\s", "")))
            For Each pagina As PdfSharp.Pdf.PdfPage In PdfSharp.Pdf.IO.PdfReader.Open(s, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import).Pages
                textos.AddRange(PdfSharp.Pdf.Content.ContentReader.ReadContent(pagina).OfType(Of PdfSharp.Pdf.Content.Objects.COperator)().SelectMany(Function(o) o.Operands.OfType(Of PdfSharp.Pdf.Content.Objects.CString)()).Select(Function(c) c.Value))
            Next
        End Using
        Return String.Join("|", textos)
    End Function

    ' Fuerza de ventas sin DDD desde la plataforma de reportes, con 3 prescripciones del laboratorio y 9 de otro en marzo de
    ' 2031 para el colaborador: el gráfico de auditoría RX imprime el mercado (12) y el laboratorio (3) del mes (no tenía series).
    <Fact>
    Public Sub HubFuerzaVentasSinDDD_ElGraficoRXImprimeLaboratorioYMercado()
        Dim lin = n.ToString("X5"), pob = "XP" & n
        v.RecetasDeLinea(lin, "XI" & n, pob, "MX" & n, #3/1/2031#, "Marzo", 3, 9)
        Dim textos = PdfDelHub(principal.Ventana.UserControlAnaliticsBIP3601.NavBar_Item_ReporteFFVV_Integral_sinDDD, lin, pob)
        Assert.Matches("\|RX Mdo MTD\|RX Lab MTD\|[^|]*\|12\|3\|", textos)
    End Sub

    ' Fuerza de ventas sin DDD desde la plataforma de reportes para un colaborador con venta y sin prescripciones: el
    ' reporte se genera y llega en PDF (la auditoría RX vacía no lo detiene).
    <Fact>
    Public Sub HubFuerzaVentasSinDDD_SinPrescripcionesSeGeneraYSeEnvia()
        Dim lin = n.ToString("X5"), pob = "XS" & n
        v.VentaDeLinea(lin, "XS" & n, pob)
        Dim textos = PdfDelHub(principal.Ventana.UserControlAnaliticsBIP3601.NavBar_Item_ReporteFFVV_Integral_sinDDD, lin, pob)
        Assert.Contains("|Reporte fuerza de ventas panel de productos sin DDD|", textos)
    End Sub

    ' Fuerza de ventas desde la plataforma de reportes, con 3 prescripciones del laboratorio y 9 de otro en marzo de 2030 y
    ' ninguna en marzo de 2031: la auditoría RX imprime el crecimiento del laboratorio y del mercado en -100 %, no en 0 %.
    <Fact>
    Public Sub HubFuerzaVentas_SinPrescripcionesEsteAnioElCrecimientoRXEsMenos100()
        Dim lin = n.ToString("X5"), pob = "FP" & n
        v.RecetasDeLinea(lin, "FI" & n, pob, "MF" & n, #3/1/2030#, "Marzo", 3, 9)
        Ejecutar("INSERT INTO dbo.T_POBLACIONXREPRESXVISITA (ANIO, MES, COD_SUP, COD_COLAB, COD_POB, TIPO) SELECT CAST(a.valor AS int), m.valor, @p0, @p0, @p1, 'V' FROM dbo.T_PARAMETROS a, dbo.T_PARAMETROS m WHERE a.parametro = 'ANIO_POBLACIONES_X_COLABORADOR_VIGENTE' AND m.parametro = 'MES_POBLACIONES_X_COLABORADOR_VIGENTE'", n, pob)
        Ejecutar("INSERT INTO dbo.T_ROTACION_FACT (ANIO, MES, fecha_ord, COD_ITEM, COD_CLIDISTRIB, POBL_COD, UNIDADES, VALORES) VALUES (2031, 'Marzo', @p0, @p1, 'C', @p2, 5, 50)", #3/1/2031#, "FI" & n, pob)
        Dim textos = PdfDelHub(principal.Ventana.UserControlAnaliticsBIP3601.NavBar_Item_ReporteFFVV_Integral, lin, pob)
        Assert.Matches("\|SEG " & lin & "\|-100[.,]0 ?%\|-100[.,]0 ?%\|", textos)
    End Sub

    ' Táctico 2 desde la plataforma de reportes, con venta de 1000 en enero y de 100 en marzo de 2031 (30 en enero y 50 en
    ' marzo de 2030) y plan de 2000 y 200: las tablas del mes (por región y por marca) imprimen la venta (100), el plan (200)
    ' y la venta anterior (50) de marzo junto a su cumplimiento (50 %) y su crecimiento (100 %), no los del año (1100, 2200, 80).
    <Fact>
    Public Sub HubTactico2_LasTablasDelMesImprimenLaVentaYElPlanDelMes()
        Dim lin = n.ToString("X5"), pob = "TP" & n, item = "TI" & n
        v.VentaDeLinea(lin, item, pob)
        For Each par In {({#1/1/2031#, 1000}), ({#1/1/2030#, 30}), ({#3/1/2030#, 50})}
            Ejecutar("INSERT INTO dbo.T_VENTASREAL (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, POBL_COD, UNIDADES, VALOR_VENTA_NETO) VALUES (@p0, 2031, 'M', @p1, @p2, @p3, 10, @p4)", par(0), item, "C" & pob, pob, par(1))
        Next
        For Each par In {({#1/1/2031#, 2000}), ({#3/1/2031#, 200})}
            Ejecutar("INSERT INTO distrib.T_PRESUPUESTO_DISTRIBUIDO ([PLAN], ANIO, MES, FECHA_ORD, COD_ITEM, COD_CLIDISTRIB, COD_POB, UNIDADES, VALORES) VALUES ('VENTA DIRECTA', 2031, @p5, @p0, @p1, @p2, @p3, 1, @p4)", par(0), item, "C" & pob, pob, par(1), CDate(par(0)).Month)
        Next
        Dim textos = PdfDelHub(principal.Ventana.UserControlAnaliticsBIP3601.NavBar_Item_ReporteCyritia_Cyritia2, lin, pob)
        Assert.Matches("\|REGION " & pob & "\|REGION " & pob & "\|SEG " & lin & "\|200\|100\|50[.,]00 ?%\|100[.,]00 ?%\|", textos)
        Assert.Matches("\|SEG " & lin & "\|50\|200\|100\|50[.,]00 ?%\|100[.,]00 ?%\|", textos)
    End Sub

    ' Táctico 1 desde la plataforma de reportes con las 10 líneas que admite, cada una con venta en la región propia: las
    ' columnas de la tabla de la décima línea llevan el período (PLAN MAT, VENTA MAT), no el nombre de su campo.
    <Fact>
    Public Sub HubTactico1_LaDecimaLineaTitulaSusColumnasConElPeriodo()
        Dim pob = "UP" & n, lineas = Enumerable.Range(n, 10).Select(Function(i) i.ToString("X5")).ToList()
        v.VentaDeLinea(lineas(0), "UI" & n, pob)
        For i = 1 To 9
            Dim seg = v.LineaConSegmento(lineas(i))
            Ejecutar("INSERT INTO dbo.T_ITEMS (ITEM_COD, ITEM_ID, ITEM, DES_COD, COD_PRODUCTO) VALUES (@p0, @p0, 'ITEM ' + @p0, 'D', @p1); INSERT INTO dbo.T_VENTASREAL (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, POBL_COD, UNIDADES, VALOR_VENTA_NETO) VALUES (@p2, 2031, 'Marzo', @p0, @p3, @p4, 10, 100)", "U" & i & n, seg, #3/1/2031#, "C" & pob, pob)
        Next
        Dim uc = principal.Ventana.UserControlAnaliticsBIP3601
        Dim texto = String.Join(vbLf, v.EjecutarEnHub(uc.NavBar_Item_ReporteCyritia_Cyritia1, Sub()
                                                                                                 lineas.ForEach(Sub(lin) Marcar(uc.ListBox_LineasNegocio_Reportes, "COD_LINEA", lin))
                                                                                                 Marcar(uc.ListBox_Regiones_Reportes, "REGION", "REGION " & pob)
                                                                                             End Sub))
        Assert.Matches("(?m)^GeneracionPresupuesto_Linea_P10 +ciudad_P10 +VENTA MAT +VENTA MAT ANT +PLAN MAT ", texto)
    End Sub

End Class
