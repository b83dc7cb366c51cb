Imports System.Windows.Forms

' Editores y celdas de las pantallas tal como los usa la mano: el motivo de anulación de un pedido se elige con un clic
' en su lista, el primer ítem grabado de un plan de exclusión queda como una sola fila de su grilla, un porcentaje se
' teclea en por ciento, los botones se ven enteros en la letra de DevExpress y el PDF lleva los títulos enteros; con el
' administrador conectado, sobre filas propias de cada prueba.
<Collection("VariablesGlobalesP360")>
Public Class JobsCeldasEditoresTests
    Implements IClassFixture(Of JobsVentanaPrincipal2Tests.VentanaPrincipal)

    Private ReadOnly principal As JobsVentanaPrincipal2Tests.VentanaPrincipal
    Private ReadOnly n As Integer = NumeroUnico()
    Private Shared conectado As Boolean

    Sub New(principal As JobsVentanaPrincipal2Tests.VentanaPrincipal)
        Me.principal = principal
        ConectarAdministrador(conectado)
    End Sub

    ' Anular un pedido: un clic en el motivo abre su lista con los motivos de anulación.
    <Fact>
    Public Sub MotivoAnulacion_UnClicAbreLaListaDeMotivos()
        Ejecutar("INSERT INTO mobile.T_CATALOGOS_MOBILE (Catalog_type_code, Catalog_type, Catalog_name) VALUES (@p0, 'ANULACION', @p1)", Pharma360.vg_catalogTypeCodeMotivosAnulacionPedido, "Motivo " & n)
        Using f As New Pharma360.frmMotivosAnulacionDevolucion("anulado")
            f.Show()
            Application.DoEvents()
            Dim motivo = f.LookUpEditMotivo
            Llamar(motivo, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, motivo.Width - 8, motivo.Height \ 2, 0))
            Assert.True(motivo.DroppedDown, "la lista de motivos no se abrió")
            Assert.Contains("Motivo " & n, motivo.Items.Cast(Of Object)().Select(Function(c) motivo.GetItemText(c)))
            motivo.DroppedDown = False
        End Using
    End Sub

    ' Planes de exclusión: el primer ítem de un plan, grabado, es la única fila de la grilla de ítems (sin fila en blanco).
    <Fact>
    Public Sub PlanExclusion_ElPrimerItemGrabadoNoDejaFilaEnBlanco()
        Ejecutar("INSERT INTO dbo.T_PLANEXCLUSION_ITEMS (COD_EXCLUSION, VERSION, DESCRIPCION) VALUES (@p0, 'V', 'Plan')", n)
        Using f As New Pharma360.frmAdministracionPlanExclusion()
            Responder(Sub() f.Show())
            Dim planes = f.GridViewControlPlanesExclusion
            planes.FocusedRowHandle = Enumerable.Range(0, planes.RowCount).First(Function(h) CInt(planes.GetRowCellValue(h, "COD_EXCLUSION")) = n)
            Dim v = f.DataGridView_planescomerciales_tabla
            f.ToolStripButton50.PerformClick()
            v.SetRowCellValue(v.FocusedRowHandle, "ITEM_COD", "IA" & n)
            v.SetRowCellValue(v.FocusedRowHandle, "MOTIVO", "Motivo " & n)
            Responder(Sub() v.UpdateCurrentRow())
            Responder(Sub() f.btngrabarDetallePlanExclusion.PerformClick())
            Application.DoEvents()
            Assert.Equal(1, f.GridControlControlPlanesExclusionItemsaExcluir.Controls.OfType(Of DataGridView)().Single().Rows.Count)
        End Using
        Assert.Equal(1, CInt(Ejecutar("SELECT COUNT(*) FROM dbo.T_PLANEXCLUSION_ITEMS_DET WHERE COD_EXCLUSION = @p0", n)))
    End Sub

    ' Presupuesto › distribución por ciudad: el usuario teclea 60 en el porcentaje de unidades de la ciudad (editor de cálculo
    ' con la máscara "p" dada en MaskSettings) y graba; se guarda 0,6 y la grilla muestra "60,00 %".
    <Fact>
    Public Sub DistribucionCiudad_SesentaTecleadoSeGuardaComoFraccion()
        Dim f = principal.Ventana, cultura = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-EC")
        Ejecutar("INSERT INTO distrib.T_porcentajes_distribucion_region_ciudad (anio, [PLAN], cod_item, ciudad, tipo, dis_cod, porcentaje_unidades) VALUES (2027, 'ROTACION', @p0, 'QUITO', 'CIUDAD', 'D1', 1)", "IC" & n)
        Try
            MostrarPagina(f.PivotGridControl_SP_DistribuirPresupuesto_Ajuste)
            ElegirPlan(f)
            Responder(Sub() f.btnRefrescaPlantillaDistribucion.PerformClick())
            Dim v = f.GRView_GeneraDistribucion
            Dim fila = Function() Enumerable.Range(0, v.RowCount).Single(Function(h) CStr(v.GetRowCellValue(h, "cod_item")) = "IC" & n)
            v.FocusedRowHandle = fila()
            Escribir(v, "porcentaje_unidades", "60")
            v.UpdateCurrentRow()
            Responder(Sub() f.btnGrabarSP_DistribuirPresupuesto.PerformClick())
            Dim grilla = Celdas(f.PivotGridControl_SP_DistribuirPresupuesto_Ajuste)
            Assert.Equal("60,00 %", grilla.Rows(fila()).Cells(f.colporcentaje_unidades.Name).FormattedValue)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = cultura
        End Try
        Assert.Equal(0.6D, CDec(Ejecutar("SELECT porcentaje_unidades FROM distrib.T_porcentajes_distribucion_region_ciudad WHERE anio = 2027 AND cod_item = @p0", "IC" & n)))
    End Sub

    ' Plantillas de los cubos en la letra por defecto de DevExpress (Tahoma 8,25): el botón "Imprimir cubo" se ve entero en el
    ' cubo de rotación (sell out) y en la ventana MIX de 1920 px, donde el análisis rápido "Mcdo.  Competencia" se lee entero.
    <Fact>
    Public Sub PlantillasCubos_ElBotonImprimirSeVeEntero()
        Dim uc = principal.Ventana.UserControlRecuperaryGrabarPlantillaCubosINFORMACION_ROTACIONFAC
        MostrarPagina(uc)
        Assert.True(uc.ClientRectangle.Contains(uc.SimpleButtonImprimirCubo.Bounds), uc.SimpleButtonImprimirCubo.Bounds.ToString() & " fuera de " & uc.ClientRectangle.ToString())
        Using m As New Pharma360.frmPharma360Mix()
            Responder(Sub() m.Show(Pharma360.Module_FiltrosReportes.crearTablaFiltroReportes(), "PHARMA360_MIX", "MAT", False))
            Dim b = m.UserControlRecuperaryGrabarPlantillaCubosInformacion_P360MIX.SimpleButtonImprimirCubo
            ' la ventana como maximizada en una pantalla de 1920 x 1080 (la de las pruebas es más chica)
            m.WindowState = FormWindowState.Normal
            m.AutoSize = False
            m.Size = New Drawing.Size(1920, 1080)
            Assert.True(b.Parent.ClientRectangle.Contains(b.Bounds) AndAlso m.RectangleToScreen(m.ClientRectangle).Contains(b.RectangleToScreen(b.ClientRectangle)), b.RectangleToScreen(b.ClientRectangle).ToString())
            Dim mcdo = m.Controls.Find("rgAnalisisRapidoPharmaMIX", True).Single().Controls.OfType(Of RadioButton)().Single(Function(r) r.Text = "Mcdo.  Competencia")
            Assert.True(TextRenderer.MeasureText(mcdo.Text, mcdo.Font).Width + 16 <= mcdo.Width, mcdo.Width & " px")
        End Using
    End Sub

    ' Reporte táctico 2 enviado en PDF: sus tablas, más angostas que la página, llevan enteros los títulos de sus columnas.
    <Fact>
    Public Sub ReporteTactico2_ElPdfLlevaLosTitulosEnteros()
        Dim v As New JobsVentanaPrincipal2Tests(principal)
        Pharma360.tablaFiltrosSeleccionadosenUserControlAnaliticsBIP360 = Pharma360.Module_FiltrosReportes.crearTablaFiltroReportes()
        v.EnviarReporteEnPdf(Pharma360.My.Resources.recurso_reporte_Cyritia2_nombre)
        Dim parte = Text.RegularExpressions.Regex.Match(MailTests.CorreoRecibido("reporte" & v.n & "@localhost"), "(?i)content-type: application/pdf[\s\S]*?\r?\n\r?\n([A-Za-z0-9+/=\r\n]+)")
        Dim textos As New List(Of String)
        Using s As New MemoryStream(Convert.FromBase64String(Text.RegularExpressions.Regex.Replace(parte.Groups(1).Value, "\s", "")))
            For Each pagina As PdfSharp.Pdf.PdfPage In PdfSharp.Pdf.IO.PdfReader.Open(s, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import).Pages
                textos.AddRange(PdfSharp.Pdf.Content.ContentReader.ReadContent(pagina).OfType(Of PdfSharp.Pdf.Content.Objects.COperator)().SelectMany(Function(o) o.Operands.OfType(Of PdfSharp.Pdf.Content.Objects.CString)()).Select(Function(c) c.Value))
            Next
        End Using
        Assert.Contains("valorventanetoanterior_P01", textos)
    End Sub

End Class
