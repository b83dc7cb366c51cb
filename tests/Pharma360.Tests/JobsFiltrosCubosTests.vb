Imports System.Windows.Forms

' Trabajos de la ventana principal que descansan en el sustituto de DevExpress: la lista de módulos de la barra de
' estado, el panel de filtros y el cubo de ventas, las apariencias, el enlace B2B del centro de reportes y las
' versiones del fichero médico; hechos como el usuario, sobre filas propias de cada prueba.
<Collection("VariablesGlobalesP360")>
Public Class JobsFiltrosCubosTests
    Implements IClassFixture(Of VentanaPrincipal1Fixture)

    Private ReadOnly f As Pharma360.frmPharma360
    Private ReadOnly n As Integer = NumeroUnico()

    Sub New(fixture As VentanaPrincipal1Fixture)
        f = fixture.Form
    End Sub

    ' Ejecuta la acción aceptando cada cuadro modal; devuelve título y texto de los cuadros vistos.
    Private Shared Function Responder(accion As Action) As List(Of String)
        Return AyudasComunes.Responder(Sub()
                                           accion()
                                           Application.DoEvents()
                                       End Sub, DialogResult.OK)
    End Function

    ' Marca en el árbol del panel de filtros, como el usuario, el nodo cuyo campo tiene el valor dado.
    Private Shared Sub Marcar(arbol As Control, campo As String, valor As Object)
        Dim tv = TodosLosControles(arbol).OfType(Of TreeView)().Single()
        Dim nodos = tv.Nodes.Cast(Of TreeNode)().SelectMany(Function(t) {t}.Concat(t.Nodes.Cast(Of TreeNode)()))
        nodos.Single(Function(t) Equals(CType(t.Tag, DevExpress.XtraTreeList.Nodes.TreeListNode).GetValue(campo), valor)).Checked = True
    End Sub

    ' Barra de estado, "Módulos P360": abrir la ventana no abre ningún módulo; el elegido se abre una vez, sin errores.
    <Fact>
    Public Sub ModulosP360_AbreSoloElModuloElegidoUnaVez()
        Ejecutar("INSERT INTO dbo.T_P360_MODULES (module_name, module_tags, module_type, module_uri) VALUES (@p0, 'pedidos', 'form', 'frmGestionPedidos')", "Pedidos " & n)
        Dim pedidos = Function() Application.OpenForms.OfType(Of Pharma360.frmGestionPedidos)().ToList()
        Dim antes = pedidos()
        Dim p As Pharma360.frmPharma360 = Nothing
        Try
            Assert.Empty(Responder(Sub()
                                       p = New Pharma360.frmPharma360()
                                       p.Show()
                                   End Sub))
            Assert.Empty(pedidos().Except(antes))
            Dim lista = CType(TodosLosControles(p).OfType(Of ToolStrip)().SelectMany(Function(t) t.Items.OfType(Of ToolStripControlHost)()).First(Function(h) h.Tag Is p.BarEditItemP360ModulesList).Control, ComboBox)
            Assert.Empty(Responder(Sub() lista.SelectedIndex = lista.FindStringExact("Pedidos " & n)))
            Assert.Single(pedidos().Except(antes))
        Finally
            pedidos().Except(antes).ToList().ForEach(Sub(x) x.Close())
            If p IsNot Nothing Then p.Close()
        End Try
    End Sub

    ' Barra de estado, apariencias: la elegida en la galería pasa a ser la del programa.
    <Fact>
    Public Sub Apariencias_LaElegidaEnLaBarraDeEstadoSeAplica()
        Dim galeria = TodosLosControles(f).OfType(Of ToolStrip)().SelectMany(Function(t) t.Items.OfType(Of ToolStripDropDownItem)()).First(Function(i) i.Tag Is f.SkinRibbonGalleryBarItemLookandFeelP360)
        Dim otra = galeria.DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text <> DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName)
        otra.PerformClick()
        Assert.Equal(otra.Text, DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName)
    End Sub

    ' Centro de reportes: con la funcionalidad MSU activa se ve el enlace B2B, que elige su reporte.
    <Fact>
    Public Sub CentroReportes_ConMSUMuestraElEnlaceB2B()
        Dim msu = Pharma360.vg_aplica_funcionalidad_msu
        Pharma360.vg_aplica_funcionalidad_msu = True
        Try
            Using ventana As New Form()
                Dim centro As New Pharma360.UserControlAnaliticsBIP360() With {.Dock = DockStyle.Fill}
                ventana.Controls.Add(centro)
                Responder(Sub() ventana.Show())
                Dim b2b = centro.NavBar_Item_GeneracionInformacionB2B
                Dim enlace = TodosLosControles(centro.barraNavegacionReportes).OfType(Of LinkLabel)().Single(Function(l) l.Text = b2b.Caption)
                Responder(Sub() CType(enlace.Tag, DevExpress.XtraNavBar.NavBarItemLink).PerformClick())
                Assert.Equal(b2b.Caption, centro.LabelControlNombreReporteVigente.Text)
            End Using
        Finally
            Pharma360.vg_aplica_funcionalidad_msu = msu
        End Try
    End Sub

    ' Ficheros médicos: cada versión del fichero es un botón que muestra su panel.
    <Fact>
    Public Sub FicherosMedicos_CadaVersionMuestraSuPanel()
        Dim cod = CInt(Ejecutar("INSERT INTO prescr.T_FICHERO (nombre, descripcion, valido_desde, valido_hasta, vigente) VALUES (@p0, 'v', '2030-01-01', '2030-12-31', 0); SELECT CAST(SCOPE_IDENTITY() AS int)", "Panel " & n))
        Ejecutar("INSERT INTO dbo.T_PANEL_MEDICO (cod_medico_auditoria, cod_medico_fichero, nombre_medico) VALUES (@p0, @p0, @p1)", "FM" & n, "Dra. " & n)
        Ejecutar("INSERT INTO prescr.T_CRUCE_FICHERO (cod_fichero, cod_visitado, tipo_visitado, cod_colab) VALUES (@p0, @p1, 'MEDICO', 1)", cod, "FM" & n)
        Using v As New Pharma360.frmGestionFicherosPanelyCiclos()
            Responder(Sub() v.Show())
            Dim boton = TodosLosControles(v).OfType(Of Button)().Single(Function(b) b.Text = "Panel " & n & " [" & cod & "]")
            Responder(Sub() boton.PerformClick())
            Assert.Equal("Dra. " & n, v.GridView_FicheroPanelMedico.GetRowCellValue(0, "nombre_medico"))
            Assert.Equal(1, v.GridView_FicheroPanelMedico.RowCount)
        End Using
    End Sub

    ' Panel de filtros y cubo de ventas: con un mes y un segmento marcados y MAT elegido, el cubo trae solo ese mes y
    ' segmento, rotula sus columnas con MAT, calcula el % de cumplimiento y el tipo de reporte muestra sus columnas.
    <Fact>
    Public Sub CuboVentas_FiltraPorMesYSegmentoYCalculaElCumplimiento()
        Dim anio = 2200 + n Mod 700, lin = n.ToString("X5")
        Ejecutar("INSERT INTO dbo.T_LINEAS (COD_LINEA, NOMBRE) VALUES (@p0, 'LINEA ' + @p0)", lin)
        For Each s In {"A", "B"}
            Dim seg = CInt(Ejecutar("INSERT INTO ddd.T_SEGMENTOS (CORE, APOYO, DES_SEGMENTO, COD_LINEA) VALUES (1, 0, @p0, @p1); SELECT CAST(SCOPE_IDENTITY() AS int)", "SEG" & s & n, lin))
            Ejecutar("INSERT INTO dbo.T_ITEMS (ITEM_COD, ITEM_ID, ITEM, DES_COD, COD_PRODUCTO) VALUES (@p0, @p0, @p0, 'U', @p1)", s & n, seg)
            For Each mes In {3, 4}
                Ejecutar("INSERT INTO dbo.T_VENTASREAL (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, POBL_COD, UNIDADES, VALOR_VENTA_NETO) VALUES (@p0, @p1, @p2, @p3, 'K', 'P', 1, 900)", New Date(anio, mes, 1), anio, "M" & mes, s & n)
                Ejecutar("INSERT INTO distrib.T_PRESUPUESTO_DISTRIBUIDO ([PLAN], ANIO, MES, FECHA_ORD, COD_ITEM, COD_CLIDISTRIB, COD_POB, UNIDADES, VALORES) VALUES ('VENTA DIRECTA', @p0, @p1, @p2, @p3, 'K', 'P', 1, 1000)", anio, "M" & mes, New Date(anio, mes, 1), s & n)
            Next
        Next
        For Each mes In {3, 4}
            Ejecutar("INSERT INTO dbo.T_EJECUCIONES_PROCESOS (PROCESO, ANIO, MES, fecha_ord) VALUES ('FACT_VENTAS', @p0, @p1, @p2)", anio, mes.ToString("00"), New Date(anio, mes, 1))
        Next
        Dim uc = f.UserControlFiltrosGeneralesPrincipal
        MostrarPagina(uc)
        uc.CargaDatosArbolesComunes()
        Responder(Sub() uc.btnFiltrosVentas.PerformClick())
        Marcar(uc.TreeList_FechasEjecucionesProcesos, "FECHAHIJA", New Date(anio, 3, 1))
        uc.CheckEdit_SegmentosCompetitivos.Checked = True
        Marcar(uc.TreeList_SegmentosCompetitivos, "DESC_COMPLETASEGMENTOPRODUCTO", "LINEA " & lin & " - SEGA" & n)
        uc.RadioGroupOpcionComparacionPeriodo.EditValue = "MAT"
        Assert.Empty(Responder(Sub() f.btnEjecutarfiltroCubos.PerformClick()))
        Dim filas = f.DS_SP_GetFactSELLIN.SP_GetFactSELLIN.Rows.Cast(Of DataRow)().ToList()
        Assert.NotEmpty(filas)
        Assert.All(filas, Sub(r) Assert.Equal(New Date(anio, 3, 1), CDate(r("fecha_ord"))))
        Assert.All(filas, Sub(r) Assert.Equal("SEGA" & n, CStr(r("producto"))))
        Dim vista = Cubo()
        Assert.Contains("Total %C($) MAT", vista.Headers)
        Assert.Equal(0.9D, CType(vista.Rows.Single(Function(r) Equals(r(0), "Total general"))(vista.Headers.IndexOf("Total %C($) MAT")), DevExpress.XtraPrinting.PlainCell).Value)
        ' tipo de reporte: Línea, cliente, población, producto y presentación pasan a las columnas
        Dim tipo = CType(GetType(Pharma360.frmPharma360).GetProperty("rgReportFACTVentas", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), DevExpress.XtraEditors.RadioGroup)
        tipo.SelectedIndex = 0
        Assert.Contains(Cubo().Headers, Function(h) h.StartsWith("LINEA " & lin & " | "))
    End Sub

    ' Lo que muestra el cubo de ventas: sus encabezados y filas.
    Private Function Cubo() As DevExpress.XtraPrinting.PlainBlock
        Application.DoEvents()
        Dim doc As New DevExpress.XtraPrinting.PlainDocument()
        CType(f.PivotGridControl_VentasFACT, DevExpress.XtraPrinting.IPlainPrintable).AddToDocument(doc)
        Return doc.Blocks.Single()
    End Function

End Class
