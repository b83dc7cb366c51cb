Imports System.Windows.Forms

' Vistas y procedimientos de src/Database cuyos resultados muestran las pantallas (estado de procesos, comisiones,
' auditoría de zonas de visita, reportes de fuerza de ventas, cubo mix, panel del fichero), ejecutados desde las
' pantallas del programa con el administrador conectado, contra el sustituto de SQL Server, sobre filas propias de cada prueba.
<Collection("VariablesGlobalesP360")>
Public Class ProcedimientosResultadosTests

    ''' <summary>
    ''' Per-instance number from NumeroUnico; xUnit builds a new instance for each test, so each
    ''' test gets its own n. It serves as the code of the test's collaborator and as the seed of
    ''' Anio, which keeps rows inserted by different tests apart.
    ''' </summary>
    Private ReadOnly n As Integer = NumeroUnico()

    ''' <summary>
    ''' Runs before every test and leaves the administrator logged into the productive environment,
    ''' so each screen opened afterwards finds the session and globals already set.
    ''' </summary>
    Sub New()
        Entrar(True)
    End Sub

    ' El administrador entra por frmLogin al ambiente de pruebas y luego al productivo, que recarga la configuración global
    ' (fichero vigente, versiones).
    Private Shared Sub Conectar()
        Entrar(False)
        Entrar(True)
    End Sub

    ''' <summary>
    ''' The login is followed by a new read of the global connection string, so screens and data
    ''' code opened afterwards use the value computed for the environment just entered.
    ''' </summary>
    Private Shared Sub Entrar(produccion As Boolean)
        EntrarComoAdministrador(produccion)
        Pharma360.vg_connectionStringP360 = Pharma360.GetConnectionStringySeteaAmbienteP360(True)
    End Sub

    ' Ejecuta la acción del usuario respondiendo Sí/OK a cada cuadro modal; devuelve las alertas P360° (no modales) que abrió.
    Private Shared Function Responder(accion As Action) As List(Of String)
        ' Snapshot of the open forms, so only the windows that the action itself opens are treated
        ' as alerts.
        Dim antes = Application.OpenForms.Cast(Of Form)().ToList()
        AyudasComunes.Responder(accion)
        ' Modal boxes are answered inside AyudasComunes.Responder; what remains open and new with
        ' a FixedToolWindow border is counted as a P360 alert.
        Dim alertas = Application.OpenForms.Cast(Of Form)().Except(antes).Where(Function(f) f.FormBorderStyle = FormBorderStyle.FixedToolWindow).ToList()
        ' Each alert becomes its title, a colon and all its label texts joined by spaces, for
        ' example "Aviso: Sin datos".
        Dim textos = alertas.Select(Function(f) f.Text & ": " & String.Join(" ", f.Controls.OfType(Of Label)().Select(Function(l) l.Text))).ToList()
        ' Closing the alerts keeps them out of the snapshot of the next call and out of the
        ' following tests.
        alertas.ForEach(Sub(f) f.Close())
        Return textos
    End Function

    Private ReadOnly Property Anio As Integer
        Get
            ' Mod binds tighter than +, so the year is always in 3000..5999; n = 4321 gives 3000 +
            ' 1321 = 4321. Marzo-4321 is then a period that no other data uses.
            Return 3000 + n Mod 3000
        End Get
    End Property

    ' Comisiones (Central › Procesar) con los pesos por rubro del colaborador (versión vigente), los pesos del modelo 3 y los
    ' rangos de su tabla de pagos: el resultado cambia con las recetas y con el peso; la ejecución queda en el estado de procesos.
    <Fact>
    Public Sub Comisiones_CambianConRecetasYPesosYLaEjecucionSeListaEnElEstadoDeProcesos()
        ' The new payment table's identity is linked to the model weights and the collaborator;
        ' its short description "TP"&n is also the tipo of the pay ranges inserted next.
        Dim tabla = CInt(Ejecutar("INSERT INTO incentivos.T_TABLA_PAGOS (descripcionCorta) VALUES (@p0); SELECT SCOPE_IDENTITY()", "TP" & n))
        ' Two pay ranges for that table: 0 to 1 pays rate 0.5 and 1 to 1000 pays rate 1. The
        ' asserted 1000 and 500 match these rates applied to the base of 1000.
        Ejecutar("INSERT INTO dbo.T_RANGOS_PAGOS (tipo, rangoinferior, rangosuperior, rx) VALUES (@p0, 0, 1, 0.5); INSERT INTO dbo.T_RANGOS_PAGOS (tipo, rangoinferior, rangosuperior, rx) VALUES (@p0, 1, 1000, 1)", "TP" & n)
        ' The version is inserted as not current (vigente 0). The screen later picks it by its
        ' identity, not by being current.
        Dim version = CInt(Ejecutar("INSERT INTO incentivos.T_VERSION_PAGOS (vigente, version, descripcion) VALUES (0, @p0, 'comisiones'); SELECT SCOPE_IDENTITY()", "V" & n))
        ' Fixed base of 1000 with the whole percentage weight on RX, and sales and MDO at 0, so
        ' only the prescriptions inserted below should move the MODELO3 result.
        Ejecutar("INSERT INTO incentivosModAcr.T_PESO_PRODUCTOS_MODACR (cod_versionpagos, cod_tablapagos, baseFijaIncentivos, pesoPorcentual_Ventas, pesoPorcentual_RX, pesoPorcentual_MDO, SubPesoPorcentualSede_Ventas, SubPesoPorcentualGira_Ventas) VALUES (@p0, @p1, 1000, 0, 1, 0, 1, 0)", version, tabla)
        Ejecutar("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, T_C_COD_COLAB, NOMBRE, COD_TIPO, cod_tablapagos) VALUES (@p0, @p0, 'REP ' + CAST(@p0 AS varchar(10)), 1, @p1)", n, tabla)
        ' The segment identity is reused as the item's product and RX presentation code. Its
        ' negative is used for a competing presentation in the same segment.
        Dim seg = CInt(Ejecutar("INSERT INTO ddd.T_SEGMENTOS (CORE, APOYO, DES_SEGMENTO) VALUES (1, 0, @p0); SELECT CAST(SCOPE_IDENTITY() AS int)", "SEG " & n))
        Ejecutar("INSERT INTO dbo.T_ITEMS (ITEM_COD, ITEM_ID, ITEM, DES_COD, COD_PRODUCTO, COD_PRESENTACION_RX) VALUES (@p0, @p0, 'ITEM', 'D', @p1, @p1)", "CI" & n, seg)
        ' The cross join of the two parameter rows writes one weight row for the year and month
        ' that T_PARAMETROS marks as current. If either parameter is missing, nothing is inserted.
        Ejecutar("INSERT INTO incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO (anio, mes, cod_colab, cod_producto, peso_relativo_auditoria_rx) " &
                 "SELECT CAST(a.valor AS int), m.valor, @p0, @p1, 1 FROM dbo.T_PARAMETROS a, dbo.T_PARAMETROS m WHERE a.parametro = 'ANIO_PESOS_TABLA_COMISIONES_VIGENTE' AND m.parametro = 'MES_PESOS_TABLA_COMISIONES_VIGENTE'", n, seg)
        ' recetas de marzo y de marzo del año anterior: la presentación propia (la del ítem) y la de la competencia
        For Each r In {({Anio, seg, 12}), ({Anio, -seg, 88}), ({Anio - 1, seg, 10}), ({Anio - 1, -seg, 90})}
            ' Each tuple is year, presentation and prescriptions. Own share is 12 of 100 this
            ' March and 10 of 100 last March.
            Ejecutar("INSERT INTO prescr.T_FACT_AUDITRX (ANIO, MES, fecha_ord, cod_medico_auditoria, cod_presentacion, COD_SEG, COD_COLAB, PRESCRIPCIONES) VALUES (@p0, 'Marzo', DATEFROMPARTS(@p0, 3, 1), 'M', @p1, @p2, @p3, @p4)", r(0), r(1), seg, n, r(2))
        Next
        For Each proceso In {"FACT_RX", "FACT_VENTAS"}
            ' Registers the FACT_RX and FACT_VENTAS runs for the test year and month 3, the period
            ' later chosen as "Marzo-" & Anio.
            Ejecutar("EXEC dbo.SP_RegistrarEjecucionProceso @p0, @p1, 3, 'pruebas'", proceso, Anio)
        Next

        Using p As New Pharma360.frmPharma360()
            Responder(Sub() p.Show())
            ' The wait form opened by loading the main screen is closed before any button is
            ' driven.
            Pharma360.cerrarP360WaitForm()
            ' Repeats the whole screen path on every call, so each data change below is really
            ' reprocessed. It returns the stored MODELO3 amount of process type P for the
            ' collaborator.
            Dim procesar = Function() As Decimal
                               MostrarPagina(p.btnProcesaIncentivos)
                               Responder(Sub() p.btnCalcularInformacionIncentivos.PerformClick())
                               Responder(Sub() p.cmbVersionData_Comisiones.SelectedItem = "Marzo-" & Anio)
                               ' Single fails the test if the inserted version is not offered in
                               ' the combo or is offered twice.
                               p.cmbVersionModelo_Comisiones.SelectedItem = p.cmbVersionModelo_Comisiones.Items.Cast(Of Pharma360.ListadeItems)().Single(Function(i) i.ID = version)
                               p.cmbVersionPlanesExclusion_Comisiones.SelectedIndex = 0
                               p.cmbTipoProcesoModelo_Comisiones.SelectedIndex = 0
                               Responder(Sub() p.btnProcesaIncentivos.PerformClick())
                               Return CDec(Ejecutar("SELECT VALOR_REAL FROM incentivos.T_RESULTADO_COMISIONES WHERE COD_COLAB = @p0 AND RUBRO = 'MODELO3' AND TIPO_PROCESO = 'P'", n))
                           End Function
            ' índice de evolución RX 120 (participación 12 % frente a 10 %): rango de pago 100 % sobre la base fija de 1000
            Assert.Equal(1000D, procesar())
            ' Own prescriptions drop to 8, so the share becomes 8 of 96, about 8.3 %, against 10 %
            ' a year earlier. The expected payment falls to 500, the base times the 0.5 rate.
            Ejecutar("UPDATE prescr.T_FACT_AUDITRX SET PRESCRIPCIONES = 8 WHERE COD_COLAB = @p0 AND ANIO = @p1 AND cod_presentacion = @p2", n, Anio, seg)
            Assert.Equal(500D, procesar())
            ' With the relative RX weight raised to 2 on the same prescriptions, the full 1000 is
            ' expected again, which shows the weight takes part in the result.
            Ejecutar("UPDATE incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO SET peso_relativo_auditoria_rx = 2 WHERE cod_colab = @p0", n)
            Assert.Equal(1000D, procesar())

            MostrarPagina(p.GridControlInformacionProcesos)
            Responder(Sub() p.btnRefrescarInformacionProcesos.PerformClick())
            Dim v = p.GridView39
            ' The process status grid must hold a FACT_COMISIONES row whose detail names the
            ' period, for example "Periodo 4321-03".
            Assert.Contains(Enumerable.Range(0, v.RowCount), Function(h) CStr(v.GetRowCellValue(h, "Proceso")) = "FACT_COMISIONES" AndAlso CStr(v.GetRowCellValue(h, "DetalleProceso")) = "Periodo " & Anio & "-03")
        End Using
    End Sub

    ' Zonas de visita: el cambio grabado en la grilla de regiones aparece en la auditoría con el valor anterior y el nuevo.
    <Fact>
    Public Sub ZonasDeVisita_ElCambioGrabadoApareceEnLaAuditoria()
        Ejecutar("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, NOMBRE, COD_TIPO, ESTADO, T_C_COD_COLAB) VALUES (@p0, @p1, 1, 1, 1)", n, "Colaborador " & n)
        ' Initial assignment to population P1 as SEDE. The audit row later must report exactly
        ' these as the previous values.
        Ejecutar("INSERT INTO dbo.T_POBLACIONXREPRESXVISITA (ANIO, MES, COD_SUP, COD_COLAB, COD_POB, TIPO, USUARIO) VALUES (@p0, 'Marzo', 1, @p1, 'P1', 'SEDE', 'admin')", Anio, n)
        Using f As New Pharma360.frmColaboradoresxPoblacion()
            Responder(Sub() f.Show())
            ' FindStringExact returns -1 when the period is not listed. The selection would then
            ' be cleared and the edit of row 0 would find no data.
            Responder(Sub() f.cmbVersionRegionesVisita.SelectedIndex = f.cmbVersionRegionesVisita.FindStringExact("Marzo-" & Anio))
            Responder(Sub() f.paramColaborador.SelectedValue = n)
            Dim v = f.GridViewAsignacionPoblacionesFuerzaVentas
            ' The row must be focused so that UpdateCurrentRow commits the edited TIPO into the
            ' grid's data source. The assertion checks that commit succeeded.
            v.FocusedRowHandle = 0
            v.SetRowCellValue(0, "TIPO", "GIRA")
            Assert.True(v.UpdateCurrentRow())
            Responder(Sub() f.bnGrabarPoblacionesxColaborador.PerformClick())
        End Using
        Using f As New Pharma360.frmColaboradoresxPoblacionAuditoria()
            Responder(Sub() f.Show())
            ' Single requires exactly one audit row for this collaborator, which holds because n
            ' is unique to the test.
            Dim fila = f.RepsxPoblacAuditDataSet.V_APP_POBLACIONXREPRESXVISITA_AUDIT.Select("COD_COLAB = " & n).Single()
            Assert.Equal({"GIRA", "MODIFICADO, ANTES: P1 SEDE", "admin"}, {fila("TIPO"), fila("OPERACION"), fila("USUARIO")})
            ' Only the date part is compared, because the audit time is set at save.
            Assert.Equal(Date.Today, CDate(fila("FECHA")).Date)
        End Using
    End Sub

    ' Panel del fichero: el médico asignado desde su perfil (código de auditoría distinto del código del fichero) aparece.
    <Fact>
    Public Sub PanelDelFichero_MuestraElMedicoAsignadoDesdeSuPerfil()
        ' A current file is inserted before logging in again, so the reload done by Conectar finds
        ' it as the current file for the assignment.
        Ejecutar("INSERT INTO prescr.T_FICHERO (nombre, descripcion, valido_desde, valido_hasta, vigente) VALUES (@p0, 'd', '2020-01-01', '2020-06-30', 1)", "F" & n)
        Ejecutar("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, T_C_COD_COLAB, NOMBRE, COD_TIPO) VALUES (@p0, @p0, 'REP PANEL', 1)", n)
        ' The audit code MA and the file code MF differ on purpose: the panel must find the doctor
        ' by the audit code used in the profile.
        Ejecutar("INSERT INTO dbo.T_PANEL_MEDICO (cod_medico_auditoria, cod_medico_fichero, nombre_medico) VALUES (@p0, @p1, @p2)", "MA" & n, "MF" & n, "Dra. " & n)
        Conectar()
        Using f As New Pharma360.frmPerfilPrescriptivoMedico()
            Responder(Sub() f.Show("MA" & n, "Dra. " & n))
            Dim lista = f.CheckedListBoxControlListadoColaboradores
            ' Checks the one list item whose value is n. Single fails if the collaborator is not
            ' listed.
            lista.SetItemChecked(Enumerable.Range(0, lista.ItemCount).Single(Function(k) CInt(lista.GetItemValue(k)) = n), True)
            Responder(Sub() f.BarButtonItemAsignarMedicosFicheroVigente.PerformClick())
        End Using
        Using f As New Pharma360.frmGestionFicherosPanelyCiclos()
            Responder(Sub() f.Show())
            Dim fila = f.DS_V_APP_FICHERO_MEDICO.V_APP_FICHERO_MEDICO.Select("cod_medico_auditoria = 'MA" & n & "'").Single()
            Assert.Equal("Dra. " & n, fila("nombre_medico"))
        End Using
    End Sub

    ' Reportes de fuerza de ventas del centro de reportes para un colaborador con venta y sin plan: sin alertas.
    <Theory>
    <InlineData("recurso_reporte_FuerzaVentasPanelProductos_nombre")>
    <InlineData("recurso_reporte_FuerzaVentasPanelProductos_sinDDD_nombre")>
    Public Sub ReporteFuerzaVentas_ColaboradorSinPlanSinAlertas(recurso As String)
        Ejecutar("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, T_C_COD_COLAB, NOMBRE, COD_TIPO) VALUES (@p0, @p0, 'REP SIN PLAN', 1)", n)
        ' Sales, rotation and prescriptions all fall in March 2031, the month that contains the
        ' report dates passed below.
        Ejecutar("INSERT INTO dbo.T_VENTASREAL (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, POBL_COD, COD_COLAB, UNIDADES, VALOR_VENTA_NETO) VALUES (@p0, 2031, 'Marzo', @p1, 'C', @p1, @p2, 10, 100)", #3/1/2031#, "SP" & n, n)
        Ejecutar("INSERT INTO dbo.T_ROTACION_FACT (ANIO, MES, fecha_ord, COD_ITEM, COD_CLIDISTRIB, POBL_COD, UNIDADES, VALORES) VALUES (2031, 'Marzo', @p0, @p1, 'C', @p1, 5, 50)", #3/1/2031#, "SP" & n)
        Ejecutar("INSERT INTO prescr.T_FACT_AUDITRX (ANIO, MES, fecha_ord, cod_medico_auditoria, cod_presentacion, COD_SEG, COD_COLAB, PRESCRIPCIONES) VALUES (2031, 'Marzo', @p0, 'M', 1, 1, @p1, 6)", #3/1/2031#, n)
        Ejecutar("INSERT INTO dbo.T_POBLACIONXREPRESXVISITA (ANIO, MES, COD_SUP, COD_COLAB, COD_POB, TIPO) SELECT CAST(a.valor AS int), m.valor, @p0, @p0, @p1, 'SEDE' FROM dbo.T_PARAMETROS a, dbo.T_PARAMETROS m " &
                 "WHERE a.parametro = 'ANIO_POBLACIONES_X_COLABORADOR_VIGENTE' AND m.parametro = 'MES_POBLACIONES_X_COLABORADOR_VIGENTE'", n, "SP" & n)
        Dim contactos As New DataTable()
        For Each c In {"CODIGO", "NOMBRE", "email"} : contactos.Columns.Add(c) : Next
        contactos.Rows.Add(n.ToString(), "REP SIN PLAN", "")
        ' The report reads its collaborators from this global: a single row view with code n and
        ' an empty email.
        Pharma360.vg_array_colaboradoresaenviarmail = New DataRowView() {New DataView(contactos).Item(0)}
        Pharma360.tablaFiltrosSeleccionadosenUserControlAnaliticsBIP360 = Pharma360.Module_FiltrosReportes.crearTablaFiltroReportes()
        ' Snapshot used by the Finally block to close any viewer the report leaves open.
        Dim antes = Application.OpenForms.Cast(Of Form)().ToList()
        Try
            Dim alertas = Responder(Sub() Pharma360.ejecutaReporteCrystaloDevexpress("Devexpress", Pharma360.My.Resources.ResourceManager.GetString(recurso), #3/20/2031#, #3/20/2031#, "MAT", False))
            Assert.Empty(alertas)
        Finally
            ' Resetting the global and closing new windows even when the assertion fails keeps
            ' later tests in the shared collection unaffected.
            Pharma360.vg_array_colaboradoresaenviarmail = Nothing
            Application.OpenForms.Cast(Of Form)().Except(antes).ToList().ForEach(Sub(f) f.Close())
        End Try
    End Sub

    ' Cubo mix con recetas y ventas del mismo mes: la ventana se abre sin alertas.
    <Fact>
    Public Sub CuboMix_SeAbreSinAlertas()
        Dim seg = CInt(Ejecutar("INSERT INTO ddd.T_SEGMENTOS (CORE, APOYO, DES_SEGMENTO) VALUES (1, 0, @p0); SELECT CAST(SCOPE_IDENTITY() AS int)", "MIX " & n))
        Ejecutar("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, T_C_COD_COLAB, NOMBRE, COD_TIPO) VALUES (@p0, @p0, 'REP MIX', 1)", n)
        Ejecutar("INSERT INTO prescr.T_FACT_AUDITRX (ANIO, MES, fecha_ord, cod_medico_auditoria, cod_presentacion, COD_SEG, COD_COLAB, PRESCRIPCIONES) VALUES (@p0, 'Marzo', DATEFROMPARTS(@p0, 3, 1), 'M', @p1, @p1, @p2, 5)", Anio, seg, n)
        Ejecutar("INSERT INTO dbo.T_VENTASREAL (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, COD_COLAB, UNIDADES, VALOR_VENTA_NETO) VALUES (DATEFROMPARTS(@p0, 3, 1), @p0, 'Marzo', 'X', 'C', @p1, 10, 100)", Anio, n)
        Dim filtro = Pharma360.Module_FiltrosReportes.crearTablaFiltroReportes()
        ' The filters are written as text: the representative code and the first day of March of
        ' the test year, for example "4321-03-01".
        Pharma360.Module_FiltrosGeneralesCubos.registraCampoenTablaFiltroReportesDesdeCampo(1, filtro, "cod_rep", n.ToString())
        Pharma360.Module_FiltrosGeneralesCubos.registraCampoenTablaFiltroReportesDesdeCampo(1, filtro, "fecha", Anio & "-03-01")
        Using f As New Pharma360.frmPharma360Mix()
            Assert.Empty(Responder(Sub() f.Show(filtro, "PHARMA360_MIX", "MTD", False)))
            ' One prescription row and one sales row were inserted for this representative and
            ' month. The procedure's table must hold exactly two rows.
            Assert.Equal(2, f.DS_SP_GetFactP360MIX.SP_GetFactP360MIX.Rows.Count)
        End Using
    End Sub

End Class
