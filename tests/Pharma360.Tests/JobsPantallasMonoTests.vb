Imports System.Windows.Forms

' Pantallas que bajo Mono no se dejaban usar: la búsqueda ATC de las presentaciones RX y DDD (su fuente encadenada
' perdía el DataMember) y la ventana MIX maximizada (la rutina de redimensionar amontonaba sus controles); por la
' propia pantalla, con el administrador conectado, sobre filas propias de cada prueba.
<Collection("VariablesGlobalesP360")>
Public Class JobsPantallasMonoTests
    Implements IClassFixture(Of JobsVentanaPrincipal2Tests.VentanaPrincipal)

    Private ReadOnly principal As JobsVentanaPrincipal2Tests.VentanaPrincipal
    Private ReadOnly n As Integer = NumeroUnico()
    Private Shared conectado As Boolean

    Sub New(principal As JobsVentanaPrincipal2Tests.VentanaPrincipal)
        Me.principal = principal
        ConectarAdministrador(conectado)
    End Sub

    ' Presentaciones RX y DDD (Settings): en la fila de la presentación se elige la clase ATC por su nombre en la
    ' columna ATC y se graba con su id_atc.
    <Fact>
    Public Sub PresentacionesRXyDDD_GrabanLaClaseATCElegida()
        Ejecutar("INSERT INTO dbo.T_CLASIFICACION_ATC (id_atc, codigo_atc_level1, descripcion_atc_level1, codigo_atc_level5, descripcion_atc_level5) VALUES (@p0, 'N', 'Nervioso', @p1, @p2)", n, "N" & n, "Clase " & n)
        Ejecutar("INSERT INTO prescr.T_PRESENTACION_RX (cod_presentacion_auditoria, presentacion) VALUES (@p0, 'TAB 10')", "R" & n)
        Ejecutar("INSERT INTO ddd.T_PRESENTACION_DDD (cod_presentacion_auditoria, presentacion) VALUES (@p0, 'TAB 10')", "D" & n)
        Dim p = principal.Ventana
        For Each caso In {(p.GridView13, p.btnRefrescarPresentacionesRX, p.btnGrabarPresentacionesRX, "R" & n, "prescr.T_PRESENTACION_RX"),
                          (p.GridView14, p.btnRefrescarPresentacionesDDD, p.btnGrabarPresentacionesDDD, "D" & n, "ddd.T_PRESENTACION_DDD")}
            Dim v = caso.Item1
            MostrarPagina(v.GridControl)
            Responder(Sub() caso.Item2.PerformClick())
            v.FocusedRowHandle = Enumerable.Range(0, v.RowCount).Single(Function(h) CStr(v.GetRowCellValue(h, "cod_presentacion_auditoria")) = caso.Item4)
            v.FocusedColumn = v.Columns("id_atc")
            v.ShowEditor()
            v.ActiveEditor.Text = "N" & n & " Clase " & n & " (N Nervioso)"
            Dim vistos = Responder(Sub() caso.Item3.PerformClick())
            Assert.True(n = CInt(Ejecutar("SELECT ISNULL(id_atc, 0) FROM " & caso.Item5 & " WHERE cod_presentacion_auditoria = @p0", caso.Item4)), caso.Item5 & ": " & String.Join(" | ", vistos))
        Next
    End Sub

    ' El control se ve entero: visible y dentro del área de cada contenedor que lo rodea, hasta la ventana.
    Private Shared Function SeVeEntero(c As Control) As Boolean
        Dim r = c.RectangleToScreen(c.ClientRectangle)
        Dim x = c
        While x.Parent IsNot Nothing
            x = x.Parent
            If Not x.RectangleToScreen(x.ClientRectangle).Contains(r) Then Return False
        End While
        Return c.Visible
    End Function

    ' Cubo MIX, con una venta propia: maximizado, sus casillas, los análisis rápidos y las plantillas se ven dentro de la
    ' ventana, cada uno en su lugar y con letra legible; la casilla "RX" muestra las columnas de prescripciones.
    <Fact>
    Public Sub Mix_MaximizadoMuestraSusControlesYLaCasillaRX()
        Ejecutar("INSERT INTO dbo.T_VENTASREAL (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, POBL_COD, UNIDADES, VALOR_VENTA_NETO) VALUES (@p0, @p1, 'Marzo', @p2, @p2, 'P', 1, 1)", New Date(9000 + n Mod 900, 3, 1), 9000 + n Mod 900, "MX" & n)
        Using m As New Pharma360.frmPharma360Mix()
            Responder(Sub() m.Show(Pharma360.Module_FiltrosReportes.crearTablaFiltroReportes(), "PHARMA360_MIX", "MAT", False))
            Dim radio = m.Controls.Find("rgAnalisisRapidoPharmaMIX", True).Single()
            Dim controles = m.Controls.Find("PanelControl2", True).Single().Controls.Cast(Of Control)().Concat(radio.Controls.Cast(Of Control)()).Concat(m.Controls.Find("UserControlRecuperaryGrabarPlantillaCubosInformacion_P360MIX", True)).ToList()
            For Each c In controles
                Assert.True(SeVeEntero(c) AndAlso c.Font.SizeInPoints >= 7 AndAlso c.Font.SizeInPoints <= 12, c.Name & " " & c.Text & ": " & c.RectangleToScreen(c.ClientRectangle).ToString() & ", letra " & c.Font.SizeInPoints)
            Next
            Assert.Equal(controles.Count, controles.Select(Function(c) c.Bounds).Distinct().Count())
            ' El usuario quita y vuelve a marcar "RX" con un clic: las columnas [RX] se van y vuelven.
            Dim rx = CType(m.Controls.Find("chk_Prescripciones", True).Single(), CheckBox)
            Dim grilla = m.PivotGridControlP360MIX.Controls.OfType(Of DataGridView)().Single()
            For Each marcada In {False, True}
                Responder(Sub() Llamar(rx, "OnClick", EventArgs.Empty))
                Assert.Equal(marcada, grilla.Columns.Cast(Of DataGridViewColumn)().Any(Function(c) c.HeaderText.Contains("[RX]")))
            Next
        End Using
    End Sub
    ' Cubo MIX, análisis rápido "Linea Negocio": la línea, el segmento y el producto van a las filas.
    <Fact>
    Public Sub Mix_AnalisisRapidoPorLineaPoneLaLineaEnLasFilas()
        Using m As New Pharma360.frmPharma360Mix()
            Responder(Sub() m.Show(Pharma360.Module_FiltrosReportes.crearTablaFiltroReportes(), "PHARMA360_MIX", "MAT", False))
            Dim linea = m.Controls.Find("rgAnalisisRapidoPharmaMIX", True).Single().Controls.OfType(Of RadioButton)().Single(Function(r) r.Text = "Linea Negocio")
            Responder(Sub() linea.Checked = True)
            Dim filas = m.PivotGridControlP360MIX.Fields.Cast(Of DevExpress.XtraPivotGrid.PivotGridField)().Where(Function(f) f.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea)
            Assert.Equal({m.fieldP360MIX_Linea, m.fieldP360MIX_Segmento, m.fieldP360MIX_Producto}, filas.OrderBy(Function(f) f.AreaIndex).ToArray())
        End Using
    End Sub

    ' Cubo MIX con ventas de marzo y abril de un año: el campo "Año" en las filas muestra ese año una sola vez.
    <Fact>
    Public Sub Mix_ElAnioEnLasFilasJuntaLosMesesDelAnio()
        Dim anio = 9000 + n Mod 900
        For Each mes In {3, 4}
            Ejecutar("INSERT INTO dbo.T_VENTASREAL (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, POBL_COD, UNIDADES, VALOR_VENTA_NETO) VALUES (@p0, @p1, 'Marzo', @p2, @p2, 'P', 1, 1)", New Date(anio, mes, 1), anio, "MA" & n)
        Next
        Using m As New Pharma360.frmPharma360Mix()
            Responder(Sub() m.Show(Pharma360.Module_FiltrosReportes.crearTablaFiltroReportes(), "PHARMA360_MIX", "MAT", False))
            Dim cubo = m.PivotGridControlP360MIX
            For Each f In cubo.Fields.Cast(Of DevExpress.XtraPivotGrid.PivotGridField)().Where(Function(x) x.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea).ToList()
                f.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
            Next
            m.fieldAnio.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
            Responder(Sub() cubo.RefreshData())
            Dim filas = cubo.Controls.OfType(Of DataGridView)().Single().Rows.Cast(Of DataGridViewRow)()
            Assert.Single(filas.Where(Function(r) CStr(r.Cells(0).Value) = anio.ToString()))
        End Using
    End Sub
End Class
