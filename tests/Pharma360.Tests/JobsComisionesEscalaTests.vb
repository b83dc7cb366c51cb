' Comisiones en la escala de las pantallas: los pesos, rangos y pagos se teclean en porcentaje con las máscaras "p" de sus
' editores (un 80 tecleado se guarda 0,8 y se muestra "80,00 %") y los procedimientos de comisiones los leen como
' fracciones (1 = 100 %); hecho como el usuario con el administrador conectado, contra el sustituto de SQL Server, sobre
' filas propias de cada prueba (años de un rango propio).
<Collection("VariablesGlobalesP360")>
Public Class JobsComisionesEscalaTests
    Implements IClassFixture(Of JobsVentanaPrincipal2Tests.VentanaPrincipal)

    Private ReadOnly principal As JobsVentanaPrincipal2Tests.VentanaPrincipal
    Private ReadOnly n As Integer = NumeroUnico()
    Private ReadOnly anio As Integer = 9750 + n Mod 240
    Private Shared conectado As Boolean

    Sub New(principal As JobsVentanaPrincipal2Tests.VentanaPrincipal)
        Me.principal = principal
        ConectarAdministrador(conectado)
    End Sub

    ' Pesos de comisiones: el usuario teclea 60 y 40 en el "% Venta Base-Ajustado" de los dos segmentos del colaborador y
    ' graba; se guardan 0,6 y 0,4, la grilla muestra "60,00 %" y "40,00 %" y la validación los acepta (suman 100 %).
    <Fact>
    Public Sub PesosComisiones_TecleadosEnPorcentajeSeGuardanComoFraccionYSumanCien()
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture, diaMaximo = Pharma360.vg_dia_maximo_cambio
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-EC")
        Pharma360.vg_dia_maximo_cambio = 31
        For Each s In {n, n + 1}
            Ejecutar("INSERT INTO incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO (ANIO, MES, COD_COLAB, COD_PRODUCTO, USUARIO) VALUES (@p0, 'Marzo', @p1, @p2, 'admin')", anio, n, s)
        Next
        Try
            Using f = Abrir(New Pharma360.frmPesosPorcentualesRubrosModeloComisionesFFVV(), aceptarDialogos:=True)
                Dim cmb = f.cmbVersionPesosRubrosComisionesFFVV
                Responder(Sub() cmb.SelectedIndex = cmb.FindStringExact("Marzo-" & anio))
                Dim v = f.GridViewPesosRubrosModeloComisiones
                Dim fila = Function(s As Integer) Enumerable.Range(0, v.RowCount).Single(Function(h) CInt(v.GetRowCellValue(h, "COD_PRODUCTO")) = s)
                For Each peso In {({n, "60"}), ({n + 1, "40"})}
                    v.FocusedRowHandle = fila(CInt(peso(0)))
                    v.FocusedColumn = v.Columns("PESO_RELATIVO_VENTA_BASE")
                    v.ShowEditor()
                    v.ActiveEditor.Text = CStr(peso(1))
                Next
                Responder(Sub() f.ToolStripBtnGrabarSegmentosxColaborador.PerformClick())
                Dim grilla = f.GridControlPesosRubrosModeloComisiones.Controls.OfType(Of Windows.Forms.DataGridView)().Single()
                Dim columna = grilla.Columns(f.colPesoscomisiones_pesoVentaBaseAjustado.Name).Index
                Assert.Equal({"60,00 %", "40,00 %"}, {n, n + 1}.Select(Function(s) grilla.Rows(fila(s)).Cells(columna).FormattedValue.ToString()))
                f.chk_RegistrosProblemasValidacion.Checked = True
                Dim vistos = Responder(Sub() f.btnRefreshPesosPorcentuales.PerformClick())
                Assert.True(v.RowCount = 0, String.Join(" | ", vistos))
            End Using
            Assert.Equal({0.6D, 0.4D}, {n, n + 1}.Select(Function(s) CDec(Ejecutar("SELECT PESO_RELATIVO_VENTA_BASE FROM incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO WHERE ANIO = @p0 AND COD_COLAB = @p1 AND COD_PRODUCTO = @p2", anio, n, s))))
            Assert.Equal(2, CInt(Ejecutar("SELECT SUM(VALIDACION) FROM incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO WHERE ANIO = @p0 AND COD_COLAB = @p1", anio, n)))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = cultura
            Pharma360.vg_dia_maximo_cambio = diaMaximo
        End Try
    End Sub

    ' Comisiones (Central › Procesar) de marzo con ventas y plan en una población de sede y otra de gira, recetas y mercado
    ' frente a marzo del año anterior, pesos del 100 % y cuatro rangos de pago: cada rubro cobra el pago de su rango y los
    ' modelos 2 y 3 dan las cifras calculadas a mano con sus tarjetas.
    <Fact>
    Public Sub Comisiones_CadaRubroCobraSuRangoYLosModelosDosYTresDanLoCalculado()
        Dim tipo = "TE" & n, item = "IE" & n, cli = "KE" & n, sede = "PB" & n, gira = "PG" & n
        Dim tabla = CInt(Ejecutar("INSERT INTO incentivos.T_TABLA_PAGOS (descripcionCorta) VALUES (@p0); SELECT SCOPE_IDENTITY()", tipo))
        ' rangos de cumplimiento o índice, y su pago de ventas (porc), RX y mercado (ddd)
        For Each r In {({0D, 0.8D, 0D, 0D, 0D}), ({0.8D, 1D, 0.5D, 0.4D, 0.3D}), ({1D, 1.1D, 1D, 0.9D, 0.8D}), ({1.1D, 10D, 1.2D, 1.1D, 1.05D})}
            Ejecutar("INSERT INTO dbo.T_RANGOS_PAGOS (tipo, rangoinferior, rangosuperior, porc, rx, ddd) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)", tipo, r(0), r(1), r(2), r(3), r(4))
        Next
        Dim version = CInt(Ejecutar("INSERT INTO incentivos.T_VERSION_PAGOS (vigente, version, descripcion) VALUES (0, @p0, 'escala'); SELECT SCOPE_IDENTITY()", "VE" & n))
        Dim seg = CInt(Ejecutar("INSERT INTO ddd.T_SEGMENTOS (CORE, APOYO, DES_SEGMENTO) VALUES (1, 0, @p0); SELECT CAST(SCOPE_IDENTITY() AS int)", "SEG " & n))
        ' modelo 2: el segmento pesa 100 %, su mercado 30 % y sus recetas 70 %; modelo 3: ventas 50 % (sede 60 %, gira 40 %),
        ' RX 30 % y mercado 20 % sobre una base fija de 1000
        Ejecutar("INSERT INTO incentivos.T_PESO_PRODUCTOS (cod_versionpagos, cod_seg, cod_tablapagos, pesosegmento, pesorelativo_ie_ddd, pesorelativo_ie_rx) VALUES (@p0, @p1, @p2, 1, 0.3, 0.7)", version, seg, tabla)
        Ejecutar("INSERT INTO incentivosModAcr.T_PESO_PRODUCTOS_MODACR (cod_versionpagos, cod_tablapagos, baseFijaIncentivos, pesoPorcentual_Ventas, pesoPorcentual_RX, pesoPorcentual_MDO, SubPesoPorcentualSede_Ventas, SubPesoPorcentualGira_Ventas) VALUES (@p0, @p1, 1000, 0.5, 0.3, 0.2, 0.6, 0.4)", version, tabla)
        Ejecutar("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, T_C_COD_COLAB, NOMBRE, COD_TIPO, cod_tablapagos) VALUES (@p0, @p0, @p1, 1, @p2)", n, "REP " & n, tabla)
        Ejecutar("INSERT INTO dbo.T_ITEMS (ITEM_COD, ITEM_ID, ITEM, DES_COD, COD_PRODUCTO, COD_PRESENTACION_RX, COD_PRESENTACION_DDD) VALUES (@p0, @p0, 'ITEM', 'D', @p1, @p1, @p1)", item, seg)
        Ejecutar("INSERT INTO incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO (anio, mes, cod_colab, cod_producto, peso_relativo_venta_base, peso_relativo_venta_gira, peso_relativo_auditoria_rx, peso_relativo_auditoria_mdo) " &
                 "SELECT CAST(a.valor AS int), m.valor, @p0, @p1, 1, 1, 1, 1 FROM dbo.T_PARAMETROS a, dbo.T_PARAMETROS m WHERE a.parametro = 'ANIO_PESOS_TABLA_COMISIONES_VIGENTE' AND m.parametro = 'MES_PESOS_TABLA_COMISIONES_VIGENTE'", n, seg)
        ' ventas de marzo frente al plan: sede 999,96 de 1000 (99,996 %, apenas bajo el 100 %), gira 600 de 500 (120 %); en total 1599,96 de 1500
        For Each v In {({sede, "SEDE", 999.96D, 1000}), ({gira, "GIRA", 600, 500})}
            Ejecutar("INSERT INTO dbo.T_POBLACIONXREPRESXVISITA (ANIO, MES, COD_SUP, COD_COLAB, COD_POB, TIPO) SELECT CAST(a.valor AS int), m.valor, @p0, @p0, @p1, @p2 FROM dbo.T_PARAMETROS a, dbo.T_PARAMETROS m " &
                     "WHERE a.parametro = 'ANIO_POBLACIONES_X_COLABORADOR_VIGENTE' AND m.parametro = 'MES_POBLACIONES_X_COLABORADOR_VIGENTE'", n, v(0), v(1))
            Ejecutar("INSERT INTO dbo.T_VENTASREAL (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, POBL_COD, COD_COLAB, VALOR_VENTA_NETO) VALUES (DATEFROMPARTS(@p0, 3, 10), @p0, 'Marzo', @p1, @p2, @p3, @p4, @p5)", anio, item, cli, v(0), n, v(2))
            Ejecutar("INSERT INTO distrib.T_PRESUPUESTO_DISTRIBUIDO ([plan], anio, mes, fecha_ord, cod_item, cod_clidistrib, cod_pob, valores) VALUES ('VENTA DIRECTA', @p0, 'Marzo', DATEFROMPARTS(@p0, 3, 1), @p1, @p2, @p3, @p4)", anio, item, cli, v(0), v(3))
        Next
        ' recetas propias 12 de 100 frente a 10 de 100 el año anterior (índice 120 %); mercado 45 de 100 frente a 50 de 100 (90 %)
        For Each r In {({anio, seg, 12, 45}), ({anio, -seg, 88, 55}), ({anio - 1, seg, 10, 50}), ({anio - 1, -seg, 90, 50})}
            Ejecutar("INSERT INTO prescr.T_FACT_AUDITRX (ANIO, MES, fecha_ord, cod_medico_auditoria, cod_presentacion, COD_SEG, COD_COLAB, PRESCRIPCIONES) VALUES (@p0, 'Marzo', DATEFROMPARTS(@p0, 3, 1), 'M', @p1, @p2, @p3, @p4)", r(0), r(1), seg, n, r(2))
            Ejecutar("INSERT INTO ddd.T_FACT_AUDITVTA (ANIO, MES, fecha_ord, cod_brick, cod_presentacion, COD_SEG, COD_COLAB, UNIDADES) VALUES (@p0, 'Marzo', DATEFROMPARTS(@p0, 3, 1), 'B', @p1, @p2, @p3, @p4)", r(0), r(1), seg, n, r(3))
        Next
        For Each proceso In {"FACT_RX", "FACT_VENTAS"}
            Ejecutar("EXEC dbo.SP_RegistrarEjecucionProceso @p0, @p1, 3, 'pruebas'", proceso, anio)
        Next

        Dim p = principal.Ventana
        MostrarPagina(p.btnProcesaIncentivos)
        Responder(Sub() p.btnCalcularInformacionIncentivos.PerformClick())
        Responder(Sub() p.cmbVersionData_Comisiones.SelectedItem = "Marzo-" & anio)
        p.cmbVersionModelo_Comisiones.SelectedItem = p.cmbVersionModelo_Comisiones.Items.Cast(Of Pharma360.ListadeItems)().Single(Function(i) i.ID = version)
        p.cmbVersionPlanesExclusion_Comisiones.SelectedIndex = 0
        p.cmbTipoProcesoModelo_Comisiones.SelectedIndex = 0
        Dim vistos = Responder(Sub() p.btnProcesaIncentivos.PerformClick())

        ' VTA 106,66 % → 1; sede 99,996 % → 0,5; gira 120 % → 1,2; RX 120 % → 1,1; mercado 90 % → 0,3;
        ' modelo 2: 1 × (0,3 × 0,3 + 0,7 × 1,1) = 0,86; modelo 3: 0,5 × (0,6 × 0,5 + 0,4 × 1,2) + 0,3 × 1,1 + 0,2 × 0,3 = 0,78
        Const pago = "SELECT PORCENTAJE_PAGO FROM incentivos.T_RESULTADO_COMISIONES WHERE ANIO = @p0 AND COD_COLAB = @p1 AND RUBRO = @p2 AND TIPO_PROCESO = 'P'"
        Dim pagos = {"VTA", "VTA_BASE", "VTA_GIRA", "RX", "MDO", "MODELO2", "MODELO3"}.Select(Function(r) Ejecutar(pago, anio, n, r)).ToArray()
        Assert.True({1D, 0.5D, 1.2D, 1.1D, 0.3D, 0.86D, 0.78D}.Cast(Of Object)().SequenceEqual(pagos), String.Join(" ", pagos) & " | " & String.Join(" | ", vistos))
        Assert.Equal(780D, CDec(Ejecutar("SELECT VALOR_REAL FROM incentivos.T_RESULTADO_COMISIONES WHERE ANIO = @p0 AND COD_COLAB = @p1 AND RUBRO = 'MODELO3' AND TIPO_PROCESO = 'P'", anio, n)))
    End Sub

End Class
