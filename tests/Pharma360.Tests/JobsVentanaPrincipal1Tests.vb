Imports System.Windows.Forms

' Una sola ventana principal por clase: se abre tras conectar al administrador sembrado como lo hace frmLogin.
Public Class VentanaPrincipal1Fixture
    Implements IDisposable
    Public ReadOnly Form As Pharma360.frmPharma360
    Public ReadOnly Linea As String = "L" & (1000 + Math.Abs(Guid.NewGuid().GetHashCode() Mod 9000))

    Sub New()
        EntrarComoAdministrador()
        Ejecutar("INSERT INTO dbo.T_LINEAS (COD_LINEA, NOMBRE) VALUES (@p0, @p1)", Linea, "Linea " & Linea)
        Form = New Pharma360.frmPharma360()
        Form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Close()
        Form.Dispose()
    End Sub
End Class

' Procesos de la ventana principal (parte 1: sesión, cubos históricos, comisiones, central de procesamiento,
' settings, RX, presupuesto), ejecutados por los manejadores del propio formulario contra el sustituto de SQL Server.
<Collection("VariablesGlobalesP360")>
Public Class JobsVentanaPrincipal1Tests
    Implements IClassFixture(Of VentanaPrincipal1Fixture)

    Private ReadOnly fx As VentanaPrincipal1Fixture
    Private ReadOnly f As Pharma360.frmPharma360
    Private ReadOnly n As Integer = NumeroUnico()

    Sub New(fixture As VentanaPrincipal1Fixture)
        fx = fixture
        f = fixture.Form
    End Sub

    ' Como el usuario: abre las pestañas que contienen al control y lo pulsa.
    Private Shared Sub Pulsar(boton As Control)
        Dim c As Control = boton
        Dim paginas As New List(Of Control)
        While c IsNot Nothing
            If c.GetType().Name = "XtraTabPage" Then paginas.Insert(0, c)
            c = c.Parent
        End While
        For Each pagina As Object In paginas
            pagina.Parent.SelectedTabPage = pagina
        Next
        Application.DoEvents()
        If TypeOf boton Is IButtonControl Then DirectCast(boton, Object).PerformClick()
    End Sub

    ' Un control privado del formulario (campo WithEvents).
    Private Function Privado(nombre As String) As Object
        Const b = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance
        Return GetType(Pharma360.frmPharma360).GetProperty(nombre, b).GetValue(f)
    End Function

    Private Sub Clic(nombre As String)
        Dim m = GetType(Pharma360.frmPharma360).GetMethod(nombre, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance)
        m.Invoke(f, {f, EventArgs.Empty})
    End Sub

    Private Shared Function Fila(tabla As DataTable, ParamArray valores As Object()) As DataRow
        Dim r = tabla.NewRow()
        For i = 0 To valores.Length - 1 Step 2
            r(CStr(valores(i))) = valores(i + 1)
        Next
        tabla.Rows.Add(r)
        Return r
    End Function

    ' J1: la ventana abre con la sesión en la barra de estado, las tablas maestras cargadas y las páginas según permisos.
    <Fact>
    Public Sub Abrir_MuestraSesionCargaMaestrosYAplicaPermisos()
        Assert.Contains("ADMIN", f.BarStaticItemStatusConeccionP360.Caption)
        Assert.Single(f.DS_lineas_ADM.T_LINEAS.Select("COD_LINEA = '" & fx.Linea & "'"))
        Assert.True(f.tp_Incentivos.PageVisible)
        Assert.True(f.btnGrabarVersionPagosIncentivos.Enabled)
        Assert.False(f.btnVisualiza.Enabled)
    End Sub

    ' Líneas y segmentos (manejadores en src/frmPharma360.VistasConfiguracionSistema.vb): el refresco trae lo de la base y la edición se graba.
    <Fact>
    Public Sub LineasYSegmentos_RefrescanYGraban()
        Pulsar(f.btnRefreshLineas)
        Dim linea = f.DS_lineas_ADM.T_LINEAS.Select("COD_LINEA = '" & fx.Linea & "'").Single()
        linea("NOMBRE") = "Linea editada " & n
        Responder(Sub() f.btnGrabarLineas.PerformClick())
        Assert.Equal("Linea editada " & n, Ejecutar("SELECT NOMBRE FROM dbo.T_LINEAS WHERE COD_LINEA = @p0", fx.Linea))
        Ejecutar("INSERT INTO ddd.T_SEGMENTOS (COD_SEG, DES_SEGMENTO, COD_LINEA) VALUES (@p0, 'SEG', @p1)", n, fx.Linea)
        Pulsar(f.btnRefrescarSegmentos)
        Dim segmento = f.DS_Segmentos_ADMIN.T_SEGMENTOS.Select("COD_SEG = " & n).Single()
        segmento("DES_SEGMENTO") = "SEG " & n
        Responder(Sub() f.btnGrabarSegmentos.PerformClick())
        Assert.Equal("SEG " & n, Ejecutar("SELECT DES_SEGMENTO FROM ddd.T_SEGMENTOS WHERE COD_SEG = @p0", n))
    End Sub

    ' J15: una versión de pagos nueva se graba en incentivos.T_VERSION_PAGOS al confirmar.
    <Fact>
    Public Sub VersionPagos_GrabaLaVersionNueva()
        Fila(f.DS_t_version_pagos_ADMIN.T_VERSION_PAGOS, "vigente", False, "version", "V" & n, "descripcion", "Prueba")
        Dim vistos = Responder(Sub() f.btnGrabarVersionPagosIncentivos.PerformClick())
        Assert.Single(vistos)
        Assert.Equal("Prueba", Ejecutar("SELECT descripcion FROM incentivos.T_VERSION_PAGOS WHERE version = @p0", "V" & n))
    End Sub

    ' J16: el refresco trae los rangos de la base y el rango editado se graba en T_RANGOS_PAGOS.
    <Fact>
    Public Sub RangosPagos_RefrescaYGrabaElRango()
        Ejecutar("INSERT INTO dbo.T_RANGOS_PAGOS (tipo, rangoinferior, rangosuperior, porc) VALUES (@p0, 0, 50, 1)", "T" & n)
        Pulsar(f.btnRefrescaRangosPagos)
        Dim r = f.DS_t_rangos_pagos_ADMIN.T_RANGOS_PAGOS.Select("tipo = 'T" & n & "'").Single()
        r("porc") = 7.5D
        Fila(f.DS_t_rangos_pagos_ADMIN.T_RANGOS_PAGOS, "tipo", "T" & n, "rangoinferior", 50D, "rangosuperior", 100D, "porc", 9D)
        Responder(Sub() f.ToolStripbtnGrabaRangosPagos.PerformClick())
        Assert.Equal(7.5D, CDec(Ejecutar("SELECT porc FROM dbo.T_RANGOS_PAGOS WHERE tipo = @p0 AND rangoinferior = 0", "T" & n)))
        Assert.Equal(9D, CDec(Ejecutar("SELECT porc FROM dbo.T_RANGOS_PAGOS WHERE tipo = @p0 AND rangoinferior = 50", "T" & n)))
    End Sub

    ' Grabar: un error SQL (clave repetida) se muestra y deja la edición pendiente; responder No la descarta.
    <Fact>
    Public Sub RangosPagos_ErrorSqlConservaLaEdicionYNoLaDescarta()
        Ejecutar("INSERT INTO dbo.T_RANGOS_PAGOS (tipo, rangoinferior, rangosuperior, porc) VALUES (@p0, 0, 50, 1)", "E" & n)
        Dim t = f.DS_t_rangos_pagos_ADMIN.T_RANGOS_PAGOS
        Dim r = Fila(t, "tipo", "E" & n, "rangoinferior", 0D, "rangosuperior", 50D, "porc", 2D)
        Dim vistos = Responder(Sub() f.ToolStripbtnGrabaRangosPagos.PerformClick())
        Assert.Contains(vistos, Function(v) v.Contains("Error SQL"))
        Assert.Equal(DataRowState.Added, r.RowState)
        Responder(Sub() f.ToolStripbtnGrabaRangosPagos.PerformClick(), DialogResult.No)
        Assert.Equal(DataRowState.Detached, r.RowState)
        Assert.Equal(1D, CDec(Ejecutar("SELECT porc FROM dbo.T_RANGOS_PAGOS WHERE tipo = @p0", "E" & n)))
    End Sub

    ' Grabar: con un rango editado y otro agregado sin tipo, el error (no SQL) se muestra y el rango editado sigue pendiente.
    <Fact>
    Public Sub RangosPagos_ErrorNoSqlConservaLaEdicion()
        Ejecutar("INSERT INTO dbo.T_RANGOS_PAGOS (tipo, rangoinferior, rangosuperior, porc) VALUES (@p0, 0, 50, 1)", "N" & n)
        Pulsar(f.btnRefrescaRangosPagos)
        Dim r = f.DS_t_rangos_pagos_ADMIN.T_RANGOS_PAGOS.Select("tipo = 'N" & n & "'").Single()
        r("porc") = 7.5D
        Try
            Responder(Sub() f.BindingNavigator10.AddNewItem.PerformClick())
            Dim vistos = Responder(Sub() f.ToolStripbtnGrabaRangosPagos.PerformClick())
            Assert.Contains(vistos, Function(v) v.Contains("'tipo'"))
            Assert.Equal(DataRowState.Modified, r.RowState)
            Assert.Equal(7.5D, CDec(r("porc")))
        Finally
            f.TRANGOSPAGOSBindingSource.CancelEdit()
            f.DS_t_rangos_pagos_ADMIN.T_RANGOS_PAGOS.RejectChanges()
        End Try
    End Sub

    ' J31: el refresco trae las metas de prescripción y la meta editada se graba.
    <Fact>
    Public Sub MetasPrescripcion_RefrescaYGrabaLaMeta()
        Ejecutar("INSERT INTO prescr.T_TRAZANDO_METAS_PRESCRIPCIONES (COD_COLAB, ANIO, participacion_objetivo) VALUES (@p0, 2030, 10)", n)
        Pulsar(f.btnRefrescarTrazadoMetas)
        Dim r = f.DS_T_TRAZANDO_METAS_PRESCRIPCIONES.T_TRAZANDO_METAS_PRESCRIPCIONES.Select("COD_COLAB = " & n).Single()
        r("participacion_objetivo") = 12.5D
        Responder(Sub() f.btnGrabarTrazadoMetasProductividadRecetaria.PerformClick())
        Assert.Equal(12.5D, CDec(Ejecutar("SELECT participacion_objetivo FROM prescr.T_TRAZANDO_METAS_PRESCRIPCIONES WHERE COD_COLAB = @p0", n)))
    End Sub

    ' J32: una campaña nueva se graba en prescr.T_CAMPANAS_PANELMEDICO y queda en la grilla tras el refresco.
    <Fact>
    Public Sub Campanas_GrabaLaCampanaNueva()
        Fila(f.DS_T_CAMPANAS_PANELMEDICO.T_CAMPANAS_PANELMEDICO, "CODIGO_CAMPANA", n, "NOMBRE_CAMPANA", "Campana " & n, "FECHAINICIO", #1/1/2030#, "FECHAFINAL", #12/31/2030#)
        Responder(Sub() f.btnGrabarCampanasProductividad.PerformClick())
        Assert.Equal("Campana " & n, Ejecutar("SELECT NOMBRE_CAMPANA FROM prescr.T_CAMPANAS_PANELMEDICO WHERE CODIGO_CAMPANA = @p0", n))
        Assert.Single(f.DS_T_CAMPANAS_PANELMEDICO.T_CAMPANAS_PANELMEDICO.Select("CODIGO_CAMPANA = " & n))
    End Sub

    ' J28: la correspondencia ítem × distribuidor nueva se graba.
    <Fact>
    Public Sub ItemsxDistribuidor_GrabaLaCorrespondencia()
        Fila(f.DS_t_correspondencia_item_x_distribuidor.T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR, "ITEM_COD_DISTRIBUIDOR", "D" & n, "DISTRIBUIDOR", "DIST" & n, "ITEM_COD", "I" & n, "ITEM_DISTRIBUIDOR", "Item dist")
        Responder(Sub() f.btnGrabarItemsxDistribuidor.PerformClick())
        Assert.Equal("I" & n, Ejecutar("SELECT ITEM_COD FROM dbo.T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR WHERE ITEM_COD_DISTRIBUIDOR = @p0", "D" & n))
    End Sub

    ' Presupuesto ROTACION 2027 generado desde un año base propio: el ítem vendió 30 unidades en la población 1 y 10 en la 2.
    Private Function PrepararPresupuesto() As String
        Dim item = "I" & n
        Dim anioBase = 1901 + n Mod 98
        For Each p In {New With {.Pob = "P1" & n, .Uni = 30}, New With {.Pob = "P2" & n, .Uni = 10}}
            Ejecutar("INSERT INTO dbo.T_POBLACION (POBL_COD, CIUDAD, DIS_COD) VALUES (@p0, @p1, 'D1')", p.Pob, "C" & p.Pob)
            Ejecutar("INSERT INTO dbo.T_ROTACION_FACT (ANIO, MES, fecha_ord, COD_ITEM, POBL_COD, UNIDADES, VALORES) VALUES (@p0, 'JANUARY', @p1, @p2, @p3, @p4, @p4)",
                     anioBase, New Date(anioBase, 1, 15), item, p.Pob, p.Uni)
        Next
        ElegirPlan(f)
        f.ChkcmbBoxEdit_AnioBaseSP_DistribuirPresupuesto.EditValue = anioBase.ToString()
        f.chk_RemplazarItemsEspejo.Checked = False
        Dim vistos = Responder(Sub() Pulsar(f.btnCopiar))
        Assert.Equal(2, vistos.Count)
        Return item
    End Function

    ' J34/J35: el tipo ROTACION lista los años base de la rotación y el distributivo se genera desde el año base elegido.
    <Fact>
    Public Sub Presupuesto_GeneraElDistributivoDesdeElAnioBase()
        Dim item = PrepararPresupuesto()
        Assert.Equal("ROTACION", Pharma360.vg_plan_version)
        Assert.Equal(0.75D, CDec(Ejecutar("SELECT porcentaje_unidades FROM distrib.T_porcentajes_distribucion WHERE anio = 2027 AND [PLAN] = 'ROTACION' AND cod_item = @p0 AND cod_pob = @p1", item, "P1" & n)))
        Assert.Equal(0.25D, CDec(Ejecutar("SELECT porcentaje_unidades FROM distrib.T_porcentajes_distribucion WHERE anio = 2027 AND [PLAN] = 'ROTACION' AND cod_item = @p0 AND cod_pob = @p1", item, "P2" & n)))
    End Sub

    ' Sin año base el proceso se niega y no llama al procedimiento.
    <Fact>
    Public Sub Presupuesto_SinAnioBaseSeNiega()
        ElegirPlan(f)
        f.ChkcmbBoxEdit_AnioBaseSP_DistribuirPresupuesto.EditValue = ""
        Ejecutar("INSERT INTO distrib.T_porcentajes_distribucion (anio, [PLAN], cod_item, cod_clidistri, cod_pob, porcentaje_unidades) VALUES (2027, 'ROTACION', @p0, '', 'X', 1)", "S" & n)
        Dim vistos = Responder(Sub() Pulsar(f.btnCopiar))
        Assert.Equal(2, vistos.Count)
        Assert.Equal(1, CInt(Ejecutar("SELECT COUNT(*) FROM distrib.T_porcentajes_distribucion WHERE anio = 2027 AND [PLAN] = 'ROTACION' AND cod_item = @p0", "S" & n)))
    End Sub

    ' J37: el porcentaje por ciudad ajustado en la grilla se graba en T_porcentajes_distribucion_region_ciudad.
    <Fact>
    Public Sub Presupuesto_GrabaElAjustePorCiudad()
        Dim item = PrepararPresupuesto()
        Pulsar(f.btnRefrescaPlantillaDistribucion)
        Dim r = f.DS_T_porcentajes_distribucion_region_ciudad.T_porcentajes_distribucion_region_ciudad.Select("cod_item = '" & item & "' AND ciudad = 'CP1" & n & "'").Single()
        Assert.Equal(0.75D, CDec(r("porcentaje_unidades")))
        r("porcentaje_unidades") = 0.5D
        Assert.StartsWith("Distribucion Porcentual", Responder(Sub() Pulsar(f.btnGrabarSP_DistribuirPresupuesto)).Single())
        Assert.Equal(0.5D, CDec(Ejecutar("SELECT porcentaje_unidades FROM distrib.T_porcentajes_distribucion_region_ciudad WHERE anio = 2027 AND [PLAN] = 'ROTACION' AND cod_item = @p0 AND ciudad = @p1", item, "CP1" & n)))
    End Sub

    ' J36: el ítem espejo escrito en la grilla se graba y el ítem nuevo recibe el distributivo del ítem base.
    <Fact>
    Public Sub Presupuesto_AplicaElItemEspejo()
        Dim item = PrepararPresupuesto()
        Ejecutar("DELETE FROM distrib.T_COPIAESPEJO_ITEMS WHERE anio = 2027 AND [PLAN] = 'ROTACION'")
        Fila(f.DS_CopiaEspejo_Items.T_COPIAESPEJO_ITEMS, "anio", 2027, "PLAN", "ROTACION", "cod_item_base", item, "cod_item_nuevo", "N" & n)
        Responder(Sub() Pulsar(f.btnCopiaEspejo_SP_DistribuirPresupuesto))
        Assert.Equal(0.75D, CDec(Ejecutar("SELECT porcentaje_unidades FROM distrib.T_porcentajes_distribucion WHERE anio = 2027 AND [PLAN] = 'ROTACION' AND cod_item = @p0 AND cod_pob = @p1", "N" & n, "P1" & n)))
        Assert.Same(f.xtp_GeneraDistribucion, f.xtb_GeneradorDistribucion.SelectedTabPage)
    End Sub

    ' J39/J42: el plan no distribuido se muestra y se graba como presupuesto distribuido según el distributivo.
    <Fact>
    Public Sub Presupuesto_GrabaElPlanDistribuido()
        Dim item = PrepararPresupuesto()
        Ejecutar("DELETE FROM distrib.T_PLAN_VENTAS WHERE [PLAN] = 'ROTACION' AND ANIO = 2027")
        Ejecutar("INSERT INTO distrib.T_PLAN_VENTAS ([PLAN], ANIO, MES, FECHA_ORD, ITM_COD, QTY, NUR, DISTRIBUIDO) VALUES ('ROTACION', 2027, 'January', '2027-01-01', @p0, 100, 2, 0)", item)
        Pulsar(f.btnRefrescaPlanNoDistribuido)
        Assert.Single(f.DS_V_APP_PLAN_VENTAS_SIN_DISTRIBUIR.V_APP_PLAN_VENTAS_SIN_DISTRIBUIR.Select("ITM_COD = '" & item & "'"))
        f.ToggleSwitchModalidadCargaPresupuesto.IsOn = True
        Responder(Sub() Pulsar(f.btnProcesaResultadosDefinitivosDistribucionaPlan))
        Assert.Equal(75D, CDec(Ejecutar("SELECT UNIDADES FROM distrib.T_PRESUPUESTO_DISTRIBUIDO WHERE [PLAN] = 'ROTACION' AND ANIO = 2027 AND COD_ITEM = @p0 AND COD_POB = @p1", item, "P1" & n)))
    End Sub

    ' J42: un ítem del plan sin distributivo hace fallar el procedimiento; se valida la consistencia y se muestra el error.
    <Fact>
    Public Sub Presupuesto_PlanSinDistributivoMuestraElError()
        PrepararPresupuesto()
        Ejecutar("DELETE FROM distrib.T_PLAN_VENTAS WHERE [PLAN] = 'ROTACION' AND ANIO = 2027")
        Ejecutar("INSERT INTO distrib.T_PLAN_VENTAS ([PLAN], ANIO, MES, FECHA_ORD, ITM_COD, QTY, NUR, DISTRIBUIDO) VALUES ('ROTACION', 2027, 'January', '2027-01-01', @p0, 100, 2, 0)", "Z" & n)
        Dim vistos = Responder(Sub() Pulsar(f.btnProcesaResultadosDefinitivosDistribucionaPlan))
        For Each v As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Name = "frmValidaConsistenciaIntegralInformacion").ToList()
            v.Close()
        Next
        Assert.Contains(vistos, Function(v) v.Contains("Z" & n) AndAlso v.Contains("distributivo"))
        Assert.Equal(0, CInt(Ejecutar("SELECT COUNT(*) FROM distrib.T_PRESUPUESTO_DISTRIBUIDO WHERE [PLAN] = 'ROTACION' AND ANIO = 2027 AND COD_ITEM = @p0", "Z" & n)))
    End Sub

    Private Shared Function Textos(combo As ComboBox) As List(Of String)
        Return combo.Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToList()
    End Function

    ' J14: preparar comisiones lista los meses con RX y ventas procesados, los modelos de pago y los tipos de proceso.
    <Fact>
    Public Sub Comisiones_CargaLosSelectoresDelProceso()
        Dim anio = 2100 + n Mod 100
        For Each p In {"FACT_RX", "FACT_VENTAS"}
            Ejecutar("INSERT INTO dbo.T_EJECUCIONES_PROCESOS (PROCESO, ANIO, MES, fecha_ord) VALUES (@p0, @p1, '03', @p2)", p, anio, New Date(anio, 3, 1))
        Next
        Ejecutar("INSERT INTO dbo.T_EJECUCIONES_PROCESOS (PROCESO, ANIO, MES, fecha_ord) VALUES ('FACT_RX', @p0, '04', @p1)", anio, New Date(anio, 4, 1))
        Ejecutar("INSERT INTO incentivos.T_VERSION_PAGOS (vigente, version, descripcion) VALUES (0, @p0, 'Modelo')", "M" & n)
        Pulsar(f.btnCalcularInformacionIncentivos)
        Assert.Contains("Marzo-" & anio, Textos(f.cmbVersionData_Comisiones))
        Assert.DoesNotContain("Abril-" & anio, Textos(f.cmbVersionData_Comisiones))
        Assert.Contains("M" & n & " - Modelo", Textos(f.cmbVersionModelo_Comisiones))
        Assert.Equal({"P", "R"}, Textos(f.cmbTipoProcesoModelo_Comisiones))
        Assert.False(f.btnVisualizarGridData.Visible)
    End Sub

    ' J19: preparar la rotación lista los meses de datos de rotación cargados y los planes de exclusión.
    <Fact>
    Public Sub Rotacion_CargaLosSelectoresDelProceso()
        Dim anio = 2100 + n Mod 800
        Ejecutar("INSERT INTO dbo.T_EJECUCIONES_PROCESOS (PROCESO, ANIO, MES, fecha_ord) VALUES ('DATA_ROTACION', @p0, '05', @p1)", anio, New Date(anio, 5, 1))
        Pulsar(f.btnRefrescarInformacionRotacion)
        Assert.Contains("Mayo-" & anio, Textos(f.cmbVersionData_SellOut))
        Assert.Equal(0, f.cmbVersionPlanesExclusion_SellOut.SelectedIndex)
    End Sub

    ' J21: preparar RX lista los meses de datos RX y los ficheros médicos, con el vigente elegido.
    <Fact>
    Public Sub RX_CargaLosSelectoresDelProceso()
        Dim anio = 2100 + n Mod 800
        Ejecutar("INSERT INTO dbo.T_EJECUCIONES_PROCESOS (PROCESO, ANIO, MES, fecha_ord) VALUES ('DATA_RX', @p0, '06', @p1)", anio, New Date(anio, 6, 1))
        Pulsar(f.btnRefrescarInformacionRX)
        Assert.Contains("Junio-" & anio, Textos(f.cmbVersionData_RX))
    End Sub

    ' J21: sin versión de presentaciones por segmento, RX avisa y se procesa con la fecha de los datos.
    <Fact>
    Public Sub RX_SinVersionDeSegmentosProcesaConLaFechaDeLosDatos()
        Dim anio = 2100 + n Mod 800
        Ejecutar("INSERT INTO dbo.T_EJECUCIONES_PROCESOS (PROCESO, ANIO, MES, fecha_ord) VALUES ('DATA_RX', @p0, '02', @p1)", anio, New Date(anio, 2, 1))
        Ejecutar("INSERT INTO prescr.T_DATA_AUDITRX (ANIO, MES, fecha_ord, cod_medico_auditoria, cod_presentacion_auditoria, PRESCRIPCIONES) VALUES (@p0, 'Febrero', @p1, 'MA', 'R', 7)", anio, New Date(anio, 2, 1))
        Dim fichero = CInt(Ejecutar("INSERT INTO prescr.T_FICHERO (nombre, descripcion, valido_desde, valido_hasta, vigente) VALUES (@p0, 'F', '2026-01-01', '2026-12-31', 0); SELECT SCOPE_IDENTITY()", "F" & n))
        Pulsar(f.btnRefrescarInformacionRX)
        f.cmbVersionData_RX.SelectedIndex = f.cmbVersionData_RX.FindStringExact("Febrero-" & anio)
        f.cmbVersionSegmentos_RX.SelectedIndex = -1
        f.cmbVersionSegmentos_RX.Text = ""
        f.cmbVersionFicheroMedico_RX.SelectedItem = f.cmbVersionFicheroMedico_RX.Items.Cast(Of Pharma360.ListadeItems)().Single(Function(i) i.ID = fichero)
        Responder(Sub() f.btnProcesaInformacionRX.PerformClick())
        Assert.Equal(1, CInt(Ejecutar("SELECT COUNT(*) FROM dbo.T_EJECUCIONES_PROCESOS WHERE PROCESO = 'FACT_RX' AND ANIO = @p0 AND MES = '02'", anio)))
    End Sub

    ' J11: el cubo del presupuesto muestra lo distribuido para el mes siguiente.
    <Fact>
    Public Sub CuboPlan_MuestraElPresupuestoDelMesSiguiente()
        Dim seg = CInt(Ejecutar("INSERT INTO ddd.T_SEGMENTOS (DES_SEGMENTO) VALUES (@p0); SELECT CAST(SCOPE_IDENTITY() AS int)", "Seg " & n))
        Ejecutar("INSERT INTO dbo.T_ITEMS (ITEM_COD, ITEM_ID, ITEM, DES_COD, COD_PRODUCTO) VALUES (@p0, @p0, 'Item plan', 'Unidad', @p1)", "Q" & n, seg)
        Dim mes = New Date(Date.Today.Year, Date.Today.Month, 1).AddMonths(1)
        Ejecutar("INSERT INTO distrib.T_PRESUPUESTO_DISTRIBUIDO ([PLAN], ANIO, MES, FECHA_ORD, COD_ITEM, COD_CLIDISTRIB, COD_POB, UNIDADES, VALORES) VALUES ('ROTACION', @p0, 'x', @p1, @p2, 'C', 'P', 42, 84)", mes.Year, mes, "Q" & n)
        ' Su página (xtp_partHist_plan) nace deshabilitada y nada la habilita: el manejador se llama directamente.
        Clic("btnRefrescarPlan_Click")
        Dim r = f.DS_V_PLAN_SIGUIENTE_MES.V_PLAN_SIGUIENTE_MES.Select("presentacion = 'Item plan (Q" & n & ")'").Single()
        Assert.Equal(42D, CDec(r("unidades_plan")))
        Assert.Equal("Seg " & n, r("producto"))
    End Sub

    ' J6: el tipo de reporte del cubo de rotación coloca sus campos en columnas y el resto en filtros.
    <Fact>
    Public Sub CuboRotacion_ReorganizaPorTipoDeReporte()
        f.XtraTab_MenuPrincipal.SelectedTabPage = f.tp_VentaRotacion_Historica
        Privado("rgReportFACTRotacion").SelectedIndex = 3
        Application.DoEvents()
        Assert.Equal(DevExpress.XtraPivotGrid.PivotArea.ColumnArea, f.fieldFactRotacion_SUPERVISOR.Area)
        Assert.Equal(0, f.fieldFactRotacion_SUPERVISOR.AreaIndex)
        Assert.Equal(1, f.fieldFactRotacion_REPRESENTANTE.AreaIndex)
        Assert.Equal(DevExpress.XtraPivotGrid.PivotArea.FilterArea, f.fieldFactRotacion_LINEA.Area)
    End Sub

    ' J27: el ítem nuevo se graba en T_ITEMS y sus valores pasan a los catálogos de los combos.
    <Fact>
    Public Sub Items_GrabaElItemYActualizaCatalogos()
        Fila(f.DS_t_items_ADMIN.T_ITEMS, "ITEM_COD", "K" & n, "ITEM_ID", "K" & n, "ITEM", "Item " & n, "DES_COD", "Unidad", "MARCA", "Marca" & n)
        Dim vistos = Responder(Sub() f.btnGrabarPresentacionesItems.PerformClick())
        Assert.Single(vistos)
        Assert.Equal("Item " & n, Ejecutar("SELECT ITEM FROM dbo.T_ITEMS WHERE ITEM_ID = @p0", "K" & n))
        Assert.Equal(1, CInt(Ejecutar("SELECT COUNT(*) FROM dbo.t_catalogos WHERE nombretabla = 'T_ITEMS' AND nombrecampo = 'MARCA' AND itemcombo = @p0", "Marca" & n)))
    End Sub

    ' J27: refrescar los clientes tras los ítems deja los valores de los combos de ítems.
    <Fact>
    Public Sub Items_RefrescoDeClientesConservaLosCatalogosDeItems()
        Ejecutar("INSERT INTO dbo.t_catalogos (nombretabla, nombrecampo, itemcombo) VALUES ('T_ITEMS', 'MARCA', @p0)", "Marca" & n)
        Pulsar(f.btnrefreshItems)
        Pulsar(f.ButtonRefresh_ClientesDistribuidores)
        Assert.Single(f.DS_catalogos.t_catalogos.Select("nombretabla = 'T_ITEMS' AND nombrecampo = 'MARCA' AND itemcombo = 'Marca" & n & "'"))
    End Sub

    ' J30: el colaborador nuevo se graba en T_COLABORADOR.
    <Fact>
    Public Sub Colaboradores_GrabaElColaborador()
        Fila(f.DS_Colaborador_ADMIN.T_COLABORADOR, "COD_COLAB", n, "CODIGO", "C" & n, "NOMBRE", "Colab " & n)
        Responder(Sub() f.btnGrabarColaboradores.PerformClick())
        Assert.Equal("Colab " & n, Ejecutar("SELECT NOMBRE FROM dbo.T_COLABORADOR WHERE COD_COLAB = @p0", n))
    End Sub

    ' J38: los resultados preliminares muestran el distributivo generado del plan y año.
    <Fact>
    Public Sub Presupuesto_MuestraLosResultadosPreliminares()
        Dim item = PrepararPresupuesto()
        Pulsar(f.btnRefrescaResultadosDistribucion)
        Dim r = f.DS_V_porcentajes_distribucion.V_porcentajes_distribucion.Select("cod_item = '" & item & "' AND cod_pob = 'P1" & n & "'").Single()
        Assert.Equal(0.75D, CDec(r("porcentaje_unidades")))
    End Sub

    ' J41: la vista del presupuesto por aplicar muestra lo distribuido del plan y año.
    <Fact>
    Public Sub Presupuesto_MuestraElPresupuestoPorAplicar()
        ElegirPlan(f)
        Ejecutar("INSERT INTO distrib.T_PRESUPUESTO_DISTRIBUIDO ([PLAN], ANIO, MES, FECHA_ORD, COD_ITEM, COD_CLIDISTRIB, COD_POB, UNIDADES, VALORES) VALUES ('ROTACION', 2027, 'x', '2027-02-01', @p0, 'C', 'P', 33, 66)", "A" & n)
        Pulsar(f.btnRefrescarAplicacionSP_DistribuirPresupuesto)
        Assert.Equal(33D, CDec(f.DS_v_APP_aplicacion_porcentajes_distribucion.v_APP_aplicacion_porcentajes_distribucion.Select("cod_item = 'A" & n & "'").Single()("unidades")))
    End Sub

    ' J29: el refresco de parámetros trae sólo los editables desde la interfaz.
    <Fact>
    Public Sub Parametros_RefrescaLosEditables()
        Ejecutar("INSERT INTO dbo.T_PARAMETROS (parametro, valor, EditableInterfase) VALUES (@p0, 'x', 1), (@p1, 'y', 0)", "PE" & n, "PN" & n)
        Pulsar(f.btnrefrescarParametrosyBases)
        Dim t = f.DS_t_parametros_ADMIN.T_PARAMETROS
        Assert.Single(t.Select("parametro = 'PE" & n & "'"))
        Assert.Empty(t.Select("parametro = 'PN" & n & "'"))
    End Sub

    ' J20: preparar mercado (DDD) lista los meses de datos de auditoría cargados.
    <Fact>
    Public Sub Mercado_CargaLosSelectoresDelProceso()
        Dim anio = 2100 + n Mod 800
        Ejecutar("INSERT INTO dbo.T_EJECUCIONES_PROCESOS (PROCESO, ANIO, MES, fecha_ord) VALUES ('DATA_DDD', @p0, '07', @p1)", anio, New Date(anio, 7, 1))
        Pulsar(f.btnRefrescarInformacionDDD)
        Assert.Contains("Julio-" & anio, Textos(f.cmbVersionData_Mercado))
    End Sub

    ' J7: el tipo de reporte del cubo de ventas coloca sus campos en columnas.
    <Fact>
    Public Sub CuboVentas_ReorganizaPorTipoDeReporte()
        f.XtraTab_MenuPrincipal.SelectedTabPage = f.tp_VentaRotacion_Historica
        Privado("rgReportFACTVentas").SelectedIndex = 2
        Application.DoEvents()
        Assert.Equal(DevExpress.XtraPivotGrid.PivotArea.ColumnArea, f.fieldFactVentas_REPRESENTANTE.Area)
        Assert.Equal(0, f.fieldFactVentas_REPRESENTANTE.AreaIndex)
        Assert.Equal(1, f.fieldFactVentas_POBLACION.AreaIndex)
    End Sub

    ' J7: tras "Análisis General", que oculta todos los campos, otro tipo de reporte vuelve a mostrar las medidas.
    <Fact>
    Public Sub CuboVentas_OtroTipoTrasAnalisisGeneralMuestraLasMedidas()
        f.XtraTab_MenuPrincipal.SelectedTabPage = f.tp_VentaRotacion_Historica
        Privado("rgReportFACTVentas").SelectedIndex = 5
        Application.DoEvents()
        Privado("rgReportFACTVentas").SelectedIndex = 0
        Application.DoEvents()
        Assert.True(f.fieldFactVentas_VENTA.Visible)
    End Sub

    ' J22-J25: los botones de administración de la central abren sus pantallas.
    <Fact>
    Public Sub Central_AbreLasPantallasDeAdministracion()
        Dim botones As New Dictionary(Of String, Control) From {
            {"frmColaboradoresxSegmento", f.btnAdminFVentas}, {"frmColaboradoresxPoblacion", f.btnAdminPoblacxRepresentantes},
            {"frmAdministracionPlanExclusion", f.btnAdminPlanes}, {"frmColaboradoresxBrickxSegmento", f.btnBricksxrep}}
        For Each b In botones
            Responder(Sub() Pulsar(b.Value))
            Dim abierta = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.GetType().Name = b.Key)
            Assert.True(abierta IsNot Nothing, b.Key & " no se abrió")
            abierta.Close()
        Next
    End Sub

    ' J40: el plan no distribuido se proyecta con el crecimiento del mercado del segmento (mes vs mismo mes del año anterior).
    <Fact>
    Public Sub Presupuesto_ProyectaElForecastConCrecimientoDelMercado()
        ElegirPlan(f)
        Dim seg = CInt(Ejecutar("INSERT INTO ddd.T_SEGMENTOS (DES_SEGMENTO) VALUES (@p0); SELECT CAST(SCOPE_IDENTITY() AS int)", "Seg " & n))
        Ejecutar("INSERT INTO dbo.T_ITEMS (ITEM_COD, ITEM_ID, ITEM, DES_COD, COD_PRODUCTO, COD_PRESENTACION_DDD) VALUES (@p0, @p0, 'Item', 'Unidad', @p1, @p2)", "F" & n, seg, n)
        Dim corte As New Date(2950 + n Mod 40, 5, 1)
        For Each a In {New With {.Fecha = corte, .Uni = 120}, New With {.Fecha = corte.AddYears(-1), .Uni = 100}}
            Ejecutar("INSERT INTO ddd.T_FACT_AUDITVTA (ANIO, MES, fecha_ord, cod_brick, cod_presentacion, COD_SEG, UNIDADES) VALUES (@p0, 'Mayo', @p1, 'B', @p2, @p3, @p4)", a.Fecha.Year, a.Fecha, n, seg, a.Uni)
        Next
        Ejecutar("DELETE FROM distrib.T_PLAN_VENTAS WHERE [PLAN] = 'ROTACION' AND ANIO = 2027")
        Ejecutar("INSERT INTO distrib.T_PLAN_VENTAS ([PLAN], ANIO, MES, FECHA_ORD, ITM_COD, QTY, NUR, DISTRIBUIDO) VALUES ('ROTACION', 2027, 'January', '2027-01-01', @p0, 100, 2, 0)", "F" & n)
        f.RadioGroup_ForecastingMetodo.EditValue = "CREC_MDO"
        f.RadioGroup_ForecastingPeriodo.EditValue = "MESvsMESant"
        f.RadioGroup_ForecastingDesagregacion.EditValue = "Segmento"
        f.cmbVersion_ForecastingCorteAuditoriaMercado.Items.Add("Mayo-" & corte.Year)
        f.cmbVersion_ForecastingCorteAuditoriaMercado.SelectedItem = "Mayo-" & corte.Year
        ' El selector de corte muestra los meses en español, como el servidor de la aplicación.
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-EC")
        Try
            Dim vistos = Responder(Sub()
                                       Pulsar(f.RadioGroup_ForecastingMetodo)
                                       f.btnProyectarPresupuestoyForecasting.Checked = Not f.btnProyectarPresupuestoyForecasting.Checked
                                   End Sub)
            Assert.Equal(2, vistos.Count)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = cultura
        End Try
        Assert.Equal(120D, CDec(Ejecutar("SELECT QTY_AJUSTADO FROM distrib.T_PLAN_VENTAS WHERE [PLAN] = 'ROTACION' AND ANIO = 2027 AND ITM_COD = @p0", "F" & n)))
        Assert.Equal(120D, CDec(f.DS_V_APP_PLAN_VENTAS_SIN_DISTRIBUIR.V_APP_PLAN_VENTAS_SIN_DISTRIBUIR.Select("ITM_COD = 'F" & n & "'").Single()("QTY_AJUSTADO")))
    End Sub

    ' J12: la impresión del ajuste de distribución lleva cabecera y pie con el título del cubo y el laboratorio.
    <Fact>
    Public Sub ImpresionCubo_LlevaCabeceraYPieDelLaboratorio()
        PrepararPresupuesto()
        Pulsar(f.btnRefrescaPlantillaDistribucion)
        Dim antes = Application.OpenForms.Cast(Of Form)().ToList()
        Responder(Sub() f.btnimpAjusteSP_DistribuirPresupuesto.Checked = Not f.btnimpAjusteSP_DistribuirPresupuesto.Checked)
        For Each v In Application.OpenForms.Cast(Of Form)().Except(antes).ToList()
            v.Close()
        Next
        Dim doc = f.PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_Ajuste.PrintingSystemBase.Document
        Assert.Contains(Pharma360.My.Resources.recurso_titulo_Pivot_AjusteSP_DistribuirPresupuesto & " - " & Pharma360.vg_laboratorio_implementacion, String.Join(vbLf, doc.HeaderLines))
        Assert.Contains(Pharma360.vg_laboratorio_implementacion & " - " & Pharma360.My.Resources.recurso_Galteria_paginaWebGalteria, String.Join(vbLf, doc.FooterLines))
    End Sub
End Class
