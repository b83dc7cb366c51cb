' Procedimientos de procesamiento de cargas, validación integral, copias de versiones y sincronizaciones
' (src/Database/Principal/07_procedures_19.sql), llamados por las rutinas de Module_CapaAccesoDatos contra el sustituto de
' SQL Server en 127.0.0.1,14330 (catálogo de My.Settings), sobre filas propias de cada prueba (año y códigos únicos).

<Collection("VariablesGlobalesP360")>
Public Class Procedimientos19Tests

    ''' <summary>
    ''' Shared seed for the whole run: 8300 plus an even offset from 0 to 1398. The seed is
    ''' therefore an even year from 8300 to 9698 and differs between runs.
    ''' </summary>
    Private Shared siguienteAnio As Integer = 8300 + New Random().Next(700) * 2
    ''' <summary>
    ''' Interlocked.Add returns the new total, so each instance (one per test in xUnit) gets the
    ''' seed plus 2, plus 4, and so on. Every test thus owns a distinct even year, and the odd year
    ''' after it, which two tests use as anio + 1, belongs to no other test.
    ''' </summary>
    Private ReadOnly anio As Integer = Threading.Interlocked.Add(siguienteAnio, 2)
    ''' <summary>
    ''' Every code below is derived from n, so rows of different tests do not clash in the master
    ''' tables.
    ''' </summary>
    Private ReadOnly n As Integer = NumeroUnico()
    ''' <summary>
    ''' Supervisor and segment share n since they live in different tables. The representatives take
    ''' the next two numbers, e.g. n = 500 gives sup 500, rep1 501 and rep2 502.
    ''' </summary>
    Private ReadOnly seg As Integer = n, sup As Integer = n, rep1 As Integer = n + 1, rep2 As Integer = n + 2
    ''' <summary>
    ''' lin is n as five uppercase hex digits, e.g. 500 gives '001F4'. The item and client codes put
    ''' a letter before n.
    ''' </summary>
    Private ReadOnly lin As String = n.ToString("X5"), item As String = "I" & n, cli As String = "C" & n
    ''' <summary>
    ''' The two populations and the brick are told apart by their first letter.
    ''' </summary>
    Private ReadOnly pob1 As String = "P" & n, pob2 As String = "Q" & n, brick As String = "B" & n

    Sub New()
        ' Runs before each test, since xUnit creates a new instance for each. 'pruebas19' is the
        ' same name later passed to several procedures.
        TrabajarComo("pruebas19")
    End Sub

    Private Shared Function Numero(sql As String, ParamArray valores As Object()) As Decimal
        Dim v = Ejecutar(sql, valores)
        ' Nothing and DBNull both read as 0, so a SUM over no rows compares equal to 0D, and every
        ' number comes back as Decimal.
        Return If(v Is Nothing OrElse v Is DBNull.Value, 0D, Convert.ToDecimal(v))
    End Function

    ' Línea, segmento, ítem, dos poblaciones, supervisor con dos representantes (rep1 visita pob1, rep2 pob2, ambos con el
    ' segmento en la versión Enero del año de la prueba), cliente en pob1 y brick en pob1.
    Private Sub Maestros()
        Ejecutar("INSERT INTO dbo.T_LINEAS (COD_LINEA, NOMBRE) VALUES (@p0, 'LINEA')", lin)
        Ejecutar("INSERT INTO ddd.T_SEGMENTOS (COD_SEG, CORE, APOYO, DES_SEGMENTO, COD_LINEA) VALUES (@p0, 1, 0, 'SEG', @p1)", seg, lin)
        ' item is both ITEM_COD and ITEM_ID, and its product is the segment. Its brand is 'MARCA'
        ' + item, which the catalog check in the maintenance test looks for.
        Ejecutar("INSERT INTO dbo.T_ITEMS (ITEM_COD, ITEM_ID, ITEM, DES_COD, COD_PRODUCTO, MARCA) VALUES (@p0, @p0, 'ITEM', 'D', @p1, 'MARCA' + @p0)", item, seg)
        For Each p In {pob1, pob2}
            Ejecutar("INSERT INTO dbo.T_POBLACION (POBL_COD, POBLACION, PROVINCIA, CIUDAD) VALUES (@p0, 'POB', 'PROV', 'CIU')", p)
        Next
        ' The supervisor points at itself in T_C_COD_COLAB, and each representative below points
        ' at the supervisor.
        Ejecutar("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, T_C_COD_COLAB, NOMBRE, COD_TIPO) VALUES (@p0, @p0, 'SUP', 2)", sup)
        For Each r In {({rep1, pob1}), ({rep2, pob2})}
            Ejecutar("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, T_C_COD_COLAB, NOMBRE, COD_TIPO) VALUES (@p0, @p1, 'REP', 1)", r(0), sup)
            ' Visits and segment assignments are all dated Enero of the test year, the version
            ' that the processing calls below pass as origin.
            Ejecutar("INSERT INTO dbo.T_POBLACIONXREPRESXVISITA (ANIO, MES, COD_SUP, COD_COLAB, COD_POB, TIPO) VALUES (@p0, 'Enero', @p1, @p2, @p3, 'SEDE')", anio, sup, r(0), r(1))
            Ejecutar("INSERT INTO ddd.T_SEGMENTOSXCOLABORADOR (COD_SEG, COD_COLAB, ANIO, MES) VALUES (@p0, @p1, @p2, 'Enero')", seg, r(0), anio)
        Next
        ' The client lives in pob1. Its DISTRIBUIDOR is 'D' + cli, the key that the sell-out load
        ' test prepares and fills.
        Ejecutar("INSERT INTO dbo.T_CLIDISTRIB (COD_CLIDISTRIB, CODIGO, NOMBRE, TIPO, COD_NEGOCIO, POBL_COD, DISTRIBUIDOR) VALUES (@p0, @p0, 'CLI', 'F', 1, @p1, 'D' + @p0)", cli, pob1)
        ' The brick also lies in pob1, and the integral validation test relies on this to give the
        ' client back pob1.
        Ejecutar("INSERT INTO ddd.T_BRICK_DDD (cod_brick, brick, pobl_cod) VALUES (@p0, 'BRICK', @p1)", brick, pob1)
    End Sub

    ' Rotación de febrero: 3 unidades en pob1 y 1 en pob2.
    Private Sub RotacionFebrero()
        For Each r In {({pob1, 3}), ({pob2, 1})}
            ' Values are ten times the units: pob1 gets 3 units and 30, pob2 gets 1 unit and 10,
            ' all dated the first of February. This 3:1 split between pob1 and pob2 is what the
            ' redistribution test expects.
            Ejecutar("INSERT INTO dbo.T_ROTACION_FACT (ANIO, MES, fecha_ord, COD_ITEM, COD_CLIDISTRIB, POBL_COD, UNIDADES, VALORES) VALUES (@p0, 'Febrero', DATEFROMPARTS(@p0, 2, 1), @p1, @p2, @p3, @p4, @p4 * 10)",
                     anio, item, cli, r(0), r(1))
        Next
    End Sub

    Private Function Ejecuciones(proceso As String) As Integer
        ' Counts run-log rows for one process in the test year only, so runs logged by other
        ' tests, in other years, never enter the count.
        Return CInt(Numero("SELECT COUNT(*) FROM dbo.T_EJECUCIONES_PROCESOS WHERE PROCESO = @p0 AND ANIO = @p1", proceso, anio))
    End Function

    ' La versión vigente de poblaciones por colaborador pasa a ser la de la prueba mientras corre la acción.
    Private Sub VersionVigente(accion As Action)
        ' The current values are read before any change, so the Finally can restore them even when
        ' the action throws.
        Dim anioV = Ejecutar("SELECT valor FROM dbo.T_PARAMETROS WHERE parametro = 'ANIO_POBLACIONES_X_COLABORADOR_VIGENTE'")
        Dim mesV = Ejecutar("SELECT valor FROM dbo.T_PARAMETROS WHERE parametro = 'MES_POBLACIONES_X_COLABORADOR_VIGENTE'")
        Try
            Ejecutar("UPDATE dbo.T_PARAMETROS SET valor = @p0 WHERE parametro = 'ANIO_POBLACIONES_X_COLABORADOR_VIGENTE'", anio.ToString)
            Ejecutar("UPDATE dbo.T_PARAMETROS SET valor = 'Enero' WHERE parametro = 'MES_POBLACIONES_X_COLABORADOR_VIGENTE'")
            ' These parameters are shared by every test on the catalog. The collection attribute
            ' keeps the classes in it from running in parallel meanwhile.
            accion()
        Finally
            Ejecutar("UPDATE dbo.T_PARAMETROS SET valor = @p0 WHERE parametro = 'ANIO_POBLACIONES_X_COLABORADOR_VIGENTE'", anioV)
            Ejecutar("UPDATE dbo.T_PARAMETROS SET valor = @p0 WHERE parametro = 'MES_POBLACIONES_X_COLABORADOR_VIGENTE'", mesV)
        End Try
    End Sub

    <Fact>
    Public Sub CargaSellInMensual_PasaAVentasRegistraElPeriodoYSeBorra()
        Maestros()
        ' The load is prepared before its staging table is filled and processed. The same prepare,
        ' fill, process order holds for every load in these tests.
        Pharma360.DB_SP_PrepararCargaInformacion("SELLIN_MENSUAL", "")
        Dim t As New DataTable()
        t.Columns.Add("fecha_ord", GetType(Date)) : t.Columns.Add("cod_item") : t.Columns.Add("cod_clidistrib")
        t.Columns.Add("unidades", GetType(Decimal)) : t.Columns.Add("valor_venta_neto", GetType(Decimal))
        ' Two March rows: 4 + 6 units and 40 + 60 net value. The processed sale must therefore
        ' total 100 in pob1, the client's population.
        t.Rows.Add(New Date(anio, 3, 4), item, cli, 4D, 40D)
        t.Rows.Add(New Date(anio, 3, 20), item, cli, 6D, 60D)
        ' The copy's destination table is given through this global, so it is set just before
        ' DB_Copybulk.
        Pharma360.vg_NombreTablaDestino = "dbo.T_CARGA_SELLIN"
        Pharma360.DB_Copybulk("SELLIN_MENSUAL", "", t)
        Pharma360.DB_SP_ProcesarCargaInformacion("SELLIN_MENSUAL", "", 0, "")

        Assert.Equal(100D, Numero("SELECT SUM(VALOR_VENTA_NETO) FROM dbo.T_VENTASREAL WHERE COD_ITEM = @p0 AND POBL_COD = @p1 AND MES = 'Marzo'", item, pob1))
        Assert.Equal(1, Ejecuciones("FACT_VENTAS"))

        ' Deleting the March load of the test year removes both the sales and the run record.
        Pharma360.DB_BorrarInformacionCargasPrevias(anio.ToString, "Marzo", "SELLIN_MENSUAL")
        Assert.Equal(0D, Numero("SELECT COUNT(*) FROM dbo.T_VENTASREAL WHERE COD_ITEM = @p0", item))
        Assert.Equal(0, Ejecuciones("FACT_VENTAS"))

        ' A ROTACION budget row for June, processed as PRESUPUESTO_DIST with no prepare step,
        ' leaves one DATA_PLAN_VENTAROTACION run.
        Ejecutar("INSERT INTO distrib.T_PRESUPUESTO_DISTRIBUIDO ([PLAN], ANIO, MES, FECHA_ORD, COD_ITEM, COD_CLIDISTRIB, COD_POB, UNIDADES, VALORES) VALUES ('ROTACION', @p0, 'Junio', DATEFROMPARTS(@p0, 6, 1), @p1, @p2, @p3, 1, 10)", anio, item, cli, pob1)
        Pharma360.DB_SP_ProcesarCargaInformacion("PRESUPUESTO_DIST", "", 0, "")
        Assert.Equal(1, Ejecuciones("DATA_PLAN_VENTAROTACION"))
    End Sub

    <Fact>
    Public Sub CargaSellOut_ItemDesconocidoLanzaElPuntoDeValidacionQueListaLaInconsistencia()
        Maestros()
        ' The sell-out load is prepared for one distributor, the client's 'D' + cli.
        Pharma360.DB_SP_PrepararCargaInformacion("SELLOUT_STOCK", "D" & cli)
        Ejecutar("INSERT INTO dbo.T_CARGA_SELLOUT_STOCK (fecha_ord, COD_ITEM, COD_CLIDISTRIB, UNIDADES, VALORES, DISTRIBUIDOR) VALUES (DATEFROMPARTS(@p0, 2, 3), @p1, @p2, 2, 20, @p3)", anio, item, cli, "D" & cli)
        ' The second row's item is 'X' + item, which no catalog holds, so processing must stop.
        Ejecutar("INSERT INTO dbo.T_CARGA_SELLOUT_STOCK (fecha_ord, COD_ITEM, COD_CLIDISTRIB, UNIDADES, VALORES, DISTRIBUIDOR) VALUES (DATEFROMPARTS(@p0, 2, 3), 'X' + @p1, @p2, 2, 20, @p3)", anio, item, cli, "D" & cli)

        Dim ex = Assert.Throws(Of Pharma360.BusinessP360Exception)(Sub() Pharma360.DB_SP_ProcesarCargaInformacion("SELLOUT_STOCK", "D" & cli, 0, ""))
        ' The error was already reported through a validation point. Afterwards no load is left
        ' marked as processing, and not even the good row reached T_ROTACION_FACT.
        Assert.True(Pharma360.EsErrorYaControladoMedianteValidationPoint(ex))
        Assert.Equal(0D, Numero("SELECT COUNT(*) FROM dbo.T_CONTROLCARGAVENTAS WHERE PROCESANDO = 1"))
        Assert.Equal(0D, Numero("SELECT COUNT(*) FROM dbo.T_ROTACION_FACT WHERE COD_CLIDISTRIB = @p0", cli))

        ' Mode 0 only lists problems. The returned count equals the rows in the validation table,
        ' and one row names the unknown item.
        Dim errores = Pharma360.DB_ValidaConsistenciaIntegralInformacion(0, "VALIDACION_CARGAS_P360")
        Assert.Equal(CDec(errores), Numero("SELECT COUNT(*) FROM dbo.t_validaciones_Integrales_procesos"))
        Assert.Equal(1D, Numero("SELECT COUNT(*) FROM dbo.t_validaciones_Integrales_procesos WHERE valor_descriptivo = 'X' + @p0", item))

        ' With the bad row gone, the same load goes through: the remaining 2 units land on pob1,
        ' where the client lives.
        Ejecutar("DELETE FROM dbo.T_CARGA_SELLOUT_STOCK WHERE COD_ITEM = 'X' + @p0", item)
        Pharma360.DB_SP_ProcesarCargaInformacion("SELLOUT_STOCK", "D" & cli, 0, "")
        Assert.Equal(2D, Numero("SELECT SUM(UNIDADES) FROM dbo.T_ROTACION_FACT WHERE COD_CLIDISTRIB = @p0 AND POBL_COD = @p1", cli, pob1))
        Assert.Equal(1, Ejecuciones("DATA_ROTACION"))
    End Sub

    <Fact>
    Public Sub ProcesarSellOut_AtribuyeLaRotacionAlColaboradorDeCadaPoblacion()
        Maestros()
        RotacionFebrero()
        ' February rotation is attributed with the Enero population and segment versions of the
        ' test year, the ones Maestros filled.
        Pharma360.DB_ProcesaInformacionSellOut(anio, "Febrero", "0", anio.ToString, "Enero", anio.ToString, "Enero")
        ' rep1 visits pob1, so it receives pob1's 3 units with the segment; rep2 receives pob2's 1
        ' unit.
        Assert.Equal(3D, Numero("SELECT SUM(UNIDADES) FROM dbo.T_FACT_SELLOUT_COLABORADOR WHERE COD_ITEM = @p0 AND COD_COLAB = @p1 AND COD_SEG = @p2", item, rep1, seg))
        Assert.Equal(1D, Numero("SELECT SUM(UNIDADES) FROM dbo.T_FACT_SELLOUT_COLABORADOR WHERE COD_ITEM = @p0 AND COD_COLAB = @p1", item, rep2))
        Assert.Equal(1, Ejecuciones("FACT_ROTACION"))
        ' The test year has no June rotation, and the same call for June throws.
        Assert.Throws(Of Pharma360.BusinessP360Exception)(Sub() Pharma360.DB_ProcesaInformacionSellOut(anio, "Junio", "0", anio.ToString, "Enero", anio.ToString, "Enero"))
    End Sub

    <Fact>
    Public Sub AuditoriasDeMercadoYPrescripciones_SeCarganYSeAsignanAlColaborador()
        Maestros()
        Ejecutar("INSERT INTO ddd.T_PRESENTACION_DDD (cod_presentacion_auditoria, producto, presentacion) VALUES (@p0, 'PROD', 'PRES')", "D" & n)
        ' cod_presentacion is not supplied by the test. It is read back by the audit code and
        ' copied into the presentation-by-segment row.
        Ejecutar("INSERT INTO ddd.T_PRESENTACIONESXSEGMENTO_DDD (ANIO, MES, COD_PRESENTACION, COD_SEG) SELECT @p0, 'Enero', cod_presentacion, @p1 FROM ddd.T_PRESENTACION_DDD WHERE cod_presentacion_auditoria = @p2", anio, seg, "D" & n)
        ' This brick row ties rep1 and the segment to the brick in Enero, the version used when
        ' assigning the market audit.
        Ejecutar("INSERT INTO ddd.T_BRICK_REP_SEG (ANIO, MES, COD_COLAB, COD_SEG, COD_BRICK, TIPOVISITA) VALUES (@p0, 'Enero', @p1, @p2, @p3, 'SEDE')", anio, rep1, seg, brick)
        Pharma360.DB_SP_PrepararCargaInformacion("MDO", "")
        ' periodo is the year followed by '02', e.g. year 8304 gives '830402', February of the
        ' test year.
        Ejecutar("INSERT INTO ddd.T_CARGA_MDO (periodo, cod_brick, cod_presentacion_auditoria, UNIDADES, VALORES) VALUES (CAST(@p0 AS varchar(4)) + '02', @p1, @p2, 5, 50)", anio, brick, "D" & n)
        Pharma360.DB_SP_ProcesarCargaInformacion("MDO", "", anio, "Febrero")
        Pharma360.DB_SP_ProcesarInformacionAuditVTA(anio.ToString, "Febrero", anio.ToString, "Enero", anio.ToString, "Enero")
        ' The 5 units follow brick, representative and segment to rep1.
        Assert.Equal(5D, Numero("SELECT SUM(UNIDADES) FROM ddd.T_FACT_AUDITVTA WHERE cod_brick = @p0 AND COD_COLAB = @p1 AND COD_SEG = @p2", brick, rep1, seg))
        Assert.Equal(1, Ejecuciones("DATA_DDD"))
        Assert.Equal(1, Ejecuciones("FACT_DDD"))

        Ejecutar("INSERT INTO prescr.T_PRESENTACION_RX (cod_presentacion_auditoria, producto, presentacion) VALUES (@p0, 'PROD', 'PRES')", "R" & n)
        Ejecutar("INSERT INTO prescr.T_PRESENTACIONESXSEGMENTO_RX (ANIO, MES, cod_seg, cod_presentacion, presentacion) SELECT @p0, 'Enero', @p1, cod_presentacion, presentacion FROM prescr.T_PRESENTACION_RX WHERE cod_presentacion_auditoria = @p2", anio, seg, "R" & n)
        Ejecutar("INSERT INTO dbo.T_PANEL_MEDICO (cod_medico_auditoria, cod_medico_fichero, nombre_medico) VALUES (@p0, @p1, 'MED')", "MA" & n, "MF" & n)
        ' The statement inserts and then selects SCOPE_IDENTITY, so Numero returns the new file's
        ' key.
        Dim fichero = CInt(Numero("INSERT INTO prescr.T_FICHERO (nombre, descripcion, valido_desde, valido_hasta, vigente) VALUES (@p0, 'F', '2026-01-01', '2026-12-31', 1); SELECT SCOPE_IDENTITY()", "F" & n))
        ' The doctor is crossed with rep2 in this file, so the 7 prescriptions go to rep2, not to
        ' rep1 of the market audit.
        Ejecutar("INSERT INTO prescr.T_CRUCE_FICHERO (cod_fichero, cod_visitado, tipo_visitado, cod_colab, frecuencia) VALUES (@p0, @p1, 'MEDICO', @p2, 1)", fichero, "MA" & n, rep2)
        Pharma360.DB_SP_PrepararCargaInformacion("RX", "")
        Ejecutar("INSERT INTO prescr.T_CARGA_RX (periodo, cod_medico_auditoria, cod_presentacion_auditoria, PRESCRIPCIONES) VALUES (CAST(@p0 AS varchar(4)) + '02', @p1, @p2, 7)", anio, "MA" & n, "R" & n)
        Pharma360.DB_SP_ProcesarCargaInformacion("RX", "", anio, "Febrero")
        Pharma360.DB_SP_ProcesarInformacionAuditRX(anio.ToString, "Febrero", anio.ToString, "Enero", fichero)
        Assert.Equal(7D, Numero("SELECT SUM(PRESCRIPCIONES) FROM prescr.T_FACT_AUDITRX WHERE cod_medico_auditoria = @p0 AND COD_COLAB = @p1 AND COD_SEG = @p2", "MA" & n, rep2, seg))
        Assert.Equal(1, Ejecuciones("FACT_RX"))
        ' -1 is no file key created here, and the RX assignment throws.
        Assert.Throws(Of Pharma360.BusinessP360Exception)(Sub() Pharma360.DB_SP_ProcesarInformacionAuditRX(anio.ToString, "Febrero", anio.ToString, "Enero", -1))
    End Sub

    <Fact>
    Public Sub Redistribucion_RepartePorRotacionLaVentaMensualYLaDiaria()
        Maestros()
        ' Runs inside VersionVigente so the redistribution reads Enero of the test year as the
        ' current version. The parameters are restored even if an assertion fails.
        VersionVigente(AddressOf Redistribucion)
    End Sub

    Private Sub Redistribucion()
        RotacionFebrero()
        ' A March sale with no population or collaborator: 8 units and 80 to split by February
        ' rotation.
        Ejecutar("INSERT INTO dbo.T_VENTASREAL (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, UNIDADES, VALOR_VENTA_NETO) VALUES (DATEFROMPARTS(@p0, 3, 1), @p0, 'Marzo', @p1, @p2, 8, 80)", anio, item, cli)
        Pharma360.DB_redistribuirVentasMensualesBasadoenRotacion(New Date(anio, 2, 1), New Date(anio, 3, 1))
        ' With rotation 3:1, 8 × 3/4 = 6 units go to pob1 with rep1, and 8 × 1/4 = 2 go to pob2
        ' with rep2.
        Assert.Equal(6D, Numero("SELECT SUM(UNIDADES) FROM dbo.T_VENTASREAL WHERE COD_ITEM = @p0 AND MONTH(fecha_ord) = 3 AND POBL_COD = @p1 AND COD_COLAB = @p2", item, pob1, rep1))
        Assert.Equal(2D, Numero("SELECT SUM(UNIDADES) FROM dbo.T_VENTASREAL WHERE COD_ITEM = @p0 AND MONTH(fecha_ord) = 3 AND POBL_COD = @p1 AND COD_COLAB = @p2", item, pob2, rep2))

        ' A daily April sale of 4 units, to be split the same 3:1 way.
        Ejecutar("INSERT INTO dbo.T_VENTASREAL_DIARIA (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, UNIDADES, VALOR_VENTA_NETO) VALUES (DATEFROMPARTS(@p0, 4, 9), @p0, 'Abril', @p1, @p2, 4, 40)", anio, item, cli)
        Pharma360.DB_redistribuirVentasDiariasBasadoenRotacion(New Date(anio, 2, 1), New Date(anio, 4, 30), False)
        ' pob1 gets 4 × 3/4 = 3 of the daily units.
        Assert.Equal(3D, Numero("SELECT SUM(UNIDADES) FROM dbo.T_VENTASREAL_DIARIA WHERE COD_ITEM = @p0 AND POBL_COD = @p1", item, pob1))
        ' April had no monthly sale before the daily pass, yet the monthly table now totals the 4
        ' units for that month.
        Assert.Equal(4D, Numero("SELECT SUM(UNIDADES) FROM dbo.T_VENTASREAL WHERE COD_ITEM = @p0 AND MONTH(fecha_ord) = 4", item))
        Assert.Equal(1, Ejecuciones("FACT_VENTAS_DIARIAS"))
        ' A start date after the end date is rejected.
        Assert.Throws(Of Pharma360.BusinessP360Exception)(Sub() Pharma360.DB_redistribuirVentasMensualesBasadoenRotacion(New Date(anio, 7, 1), New Date(anio, 3, 1)))
    End Sub

    <Fact>
    Public Sub Comisiones_CumplimientoDeVentaFrenteAlPlanDelColaborador()
        Maestros()
        ' Wrapped in VersionVigente like the redistribution test.
        VersionVigente(AddressOf Comisiones)
    End Sub

    Private Sub Comisiones()
        ' A new payment version, not current (vigente 0), whose generated key is passed to the
        ' central process.
        Dim version = CInt(Numero("INSERT INTO incentivos.T_VERSION_PAGOS (vigente, version) VALUES (0, @p0); SELECT SCOPE_IDENTITY()", "V" & n))
        Ejecutar("INSERT INTO dbo.T_VENTASREAL (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, POBL_COD, COD_COLAB, UNIDADES, VALOR_VENTA_NETO) VALUES (DATEFROMPARTS(@p0, 5, 1), @p0, 'Mayo', @p1, @p2, @p3, @p4, 9, 90)", anio, item, cli, pob1, rep1)
        ' rep1 sold 9 units and 90 in May against a pob1 plan of 10 units and 120. 9/10 would give
        ' 0.9, while 90/120 = 0.75 is the asserted compliance, so compliance is measured on value.
        Ejecutar("INSERT INTO distrib.T_PRESUPUESTO_DISTRIBUIDO ([PLAN], ANIO, MES, FECHA_ORD, COD_ITEM, COD_CLIDISTRIB, COD_POB, UNIDADES, VALORES) VALUES ('VENTA DIRECTA', @p0, 'Mayo', DATEFROMPARTS(@p0, 5, 1), @p1, @p2, @p3, 10, 120)", anio, item, cli, pob1)
        Pharma360.DB_EjecutaProcesoCentralComisionesEIncentivos(anio.ToString, "Mayo", "pruebas19", version, "NORMAL", 0)
        Assert.Equal(0.75D, Numero("SELECT CUMPLIMIENTO FROM incentivos.T_RESULTADO_COMISIONES WHERE ANIO = @p0 AND COD_COLAB = @p1", anio, rep1))
        Assert.Equal(1, Ejecuciones("FACT_COMISIONES"))
        ' Version -1 is rejected.
        Assert.Throws(Of Pharma360.BusinessP360Exception)(Sub() Pharma360.DB_EjecutaProcesoCentralComisionesEIncentivos(anio.ToString, "Mayo", "pruebas19", -1, "NORMAL", 0))
    End Sub

    <Fact>
    Public Sub ValidacionIntegral_ListaElClienteSinPoblacionYLoCorrigeAlSincronizar()
        Maestros()
        ' The client gets a population that does not exist but keeps a brick lying in pob1.
        Ejecutar("UPDATE dbo.T_CLIDISTRIB SET POBL_COD = 'NOEXISTE', COD_BRICK = @p1 WHERE COD_CLIDISTRIB = @p0", cli, brick)
        ' Mode 0 lists problems: the count returned matches the validation table, and one row
        ' names the client.
        Dim errores = Pharma360.DB_ValidaConsistenciaIntegralInformacion(0, "VALIDACION_INTEGRAL_P360")
        Assert.Equal(CDec(errores), Numero("SELECT COUNT(*) FROM dbo.t_validaciones_Integrales_procesos"))
        Assert.Equal(1D, Numero("SELECT COUNT(*) FROM dbo.t_validaciones_Integrales_procesos WHERE valor_descriptivo = @p0", cli))
        ' Mode 1 also corrects. The client's population becomes pob1, the brick's population, and
        ' its validation row is gone.
        Pharma360.DB_ValidaConsistenciaIntegralInformacion(1, "VALIDACION_INTEGRAL_P360")
        Assert.Equal(pob1, Ejecutar("SELECT POBL_COD FROM dbo.T_CLIDISTRIB WHERE COD_CLIDISTRIB = @p0", cli))
        Assert.Equal(0D, Numero("SELECT COUNT(*) FROM dbo.t_validaciones_Integrales_procesos WHERE valor_descriptivo = @p0", cli))
    End Sub

    <Fact>
    Public Sub CopiasDeVersiones_PasanLasFilasDelPeriodoOrigenAlDestino()
        Maestros()
        Ejecutar("INSERT INTO ddd.T_BRICK_REP_SEG (ANIO, MES, COD_COLAB, COD_SEG, COD_BRICK, TIPOVISITA) VALUES (@p0, 'Enero', @p1, @p2, @p3, 'SEDE')", anio, rep1, seg, brick)
        Ejecutar("INSERT INTO incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO (ANIO, MES, COD_COLAB, COD_PRODUCTO, PESO_RELATIVO_VENTA_BASE) VALUES (@p0, 'Enero', @p1, @p2, 100)", anio, rep1, seg)
        Ejecutar("INSERT INTO dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION (ANIO, MES, COD_LINEA, COD_SEG, COD_POBL, COD_COLAB, COD_SUP, TIPO, PORCENTAJE_AJUSTADO) VALUES (@p0, 'Enero', @p1, @p2, @p3, @p4, @p5, 'SEDE', 100)", anio, lin, seg, pob1, rep1, sup)
        ' Origin is Enero of the test year; destination is anio + 1, an odd year that no other
        ' test's rows use.
        Dim a = anio.ToString, b = (anio + 1).ToString
        Pharma360.DB_DuplicarPlanRP(a, "Enero", b, "Marzo")
        Pharma360.DB_DuplicarPlanFV(a, "Enero", b, "Marzo")
        Pharma360.DB_DuplicarPlanBricks(a, "Enero", b, "Marzo")
        ' Unlike the other copies, this one goes from rep1 in Enero to rep2 in Abril of the
        ' destination year.
        Pharma360.DB_DuplicarPlanBricksxRepresentante(a, "Enero", rep1.ToString, b, "Abril", rep2.ToString)
        Pharma360.DB_DuplicaVersionPesosModeloComisionesFV(a, "Enero", b, "Marzo")
        Pharma360.DB_DuplicarPlanPesosPorcentualesColabobaroresSegmentosPoblacion(a, "Enero", b, "Marzo")
        ' Both representatives' visits and segment rows are copied, hence 2. The brick, weight and
        ' percentage rows exist only for rep1, hence 1 and the copied 100.
        Assert.Equal(2D, Numero("SELECT COUNT(*) FROM dbo.T_POBLACIONXREPRESXVISITA WHERE ANIO = @p0 AND MES = 'Marzo' AND COD_SUP = @p1", b, sup))
        Assert.Equal(2D, Numero("SELECT COUNT(*) FROM ddd.T_SEGMENTOSXCOLABORADOR WHERE ANIO = @p0 AND MES = 'Marzo' AND COD_SEG = @p1", b, seg))
        Assert.Equal(1D, Numero("SELECT COUNT(*) FROM ddd.T_BRICK_REP_SEG WHERE ANIO = @p0 AND MES = 'Marzo' AND COD_COLAB = @p1", b, rep1))
        Assert.Equal(1D, Numero("SELECT COUNT(*) FROM ddd.T_BRICK_REP_SEG WHERE ANIO = @p0 AND MES = 'Abril' AND COD_COLAB = @p1 AND COD_BRICK = @p2", b, rep2, brick))
        Assert.Equal(100D, Numero("SELECT PESO_RELATIVO_VENTA_BASE FROM incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO WHERE ANIO = @p0 AND MES = 'Marzo' AND COD_COLAB = @p1", b, rep1))
        Assert.Equal(100D, Numero("SELECT PORCENTAJE_AJUSTADO FROM dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION WHERE ANIO = @p0 AND MES = 'Marzo' AND COD_COLAB = @p1", b, rep1))

        ' Two new files; only f1 gets a cross row, with frequency 3, which the copy must carry
        ' over to f2.
        Dim f1 = CInt(Numero("INSERT INTO prescr.T_FICHERO (nombre, descripcion, valido_desde, valido_hasta, vigente) VALUES ('F1', 'F', '2026-01-01', '2026-12-31', 0); SELECT SCOPE_IDENTITY()"))
        Dim f2 = CInt(Numero("INSERT INTO prescr.T_FICHERO (nombre, descripcion, valido_desde, valido_hasta, vigente) VALUES ('F2', 'F', '2026-01-01', '2026-12-31', 0); SELECT SCOPE_IDENTITY()"))
        Ejecutar("INSERT INTO prescr.T_CRUCE_FICHERO (cod_fichero, cod_visitado, tipo_visitado, cod_colab, frecuencia) VALUES (@p0, @p1, 'MEDICO', @p2, 3)", f1, "MF" & n, rep1)
        Pharma360.DB_DuplicarFicheroMedico(f1.ToString, f2.ToString)
        Assert.Equal(3D, Numero("SELECT frecuencia FROM prescr.T_CRUCE_FICHERO WHERE cod_fichero = @p0 AND cod_colab = @p1", f2, rep1))

        ' Copying back from Julio of anio + 1, where this test wrote nothing, throws with code
        ' 50000 and leaves the two Enero visit rows in place.
        Dim ex = Assert.Throws(Of Pharma360.BusinessP360Exception)(Sub() Pharma360.DB_DuplicarPlanRP((anio + 1).ToString, "Julio", a, "Enero"))
        Assert.Equal("50000", ex.errorP360Code)
        Assert.Equal(2D, Numero("SELECT COUNT(*) FROM dbo.T_POBLACIONXREPRESXVISITA WHERE ANIO = @p0 AND MES = 'Enero' AND COD_SUP = @p1", a, sup))
    End Sub

    <Fact>
    Public Sub PlanDeExclusionYSectoresLogicos_SeDuplicanYCopian()
        Maestros()
        ' The exclusion code is supplied as the current maximum + 1, or 1 when the table is empty.
        Dim plan = CInt(Numero("SELECT ISNULL(MAX(COD_EXCLUSION), 0) + 1 FROM dbo.T_PLANEXCLUSION_ITEMS"))
        Ejecutar("INSERT INTO dbo.T_PLANEXCLUSION_ITEMS (COD_EXCLUSION, VERSION, DESCRIPCION) VALUES (@p0, 'V', 'PLAN')", plan)
        Ejecutar("INSERT INTO dbo.T_PLANEXCLUSION_ITEMS_DET (COD_EXCLUSION, ITEM_COD, MOTIVO) VALUES (@p0, @p1, 'M')", plan, item)
        ' The copy is found through its description 'COPIA ' + n and must carry the item detail.
        Pharma360.DB_DuplicarPlanExclusion(plan.ToString, "COPIA " & n)
        Assert.Equal(1D, Numero("SELECT COUNT(*) FROM dbo.T_PLANEXCLUSION_ITEMS_DET d INNER JOIN dbo.T_PLANEXCLUSION_ITEMS p ON p.COD_EXCLUSION = d.COD_EXCLUSION WHERE p.DESCRIPCION = @p0 AND d.ITEM_COD = @p1", "COPIA " & n, item))
        ' -5 names no plan created here, so the copy throws.
        Assert.Throws(Of Pharma360.BusinessP360Exception)(Sub() Pharma360.DB_DuplicarPlanExclusion("-5", "X"))

        ' The sector belongs to pob1, and its key comes back through SCOPE_IDENTITY.
        Dim sector = CInt(Numero("INSERT INTO ddd.T_SECTOR_BRICK (pobl_cod, sector) VALUES (@p0, 'S'); SELECT SCOPE_IDENTITY()", pob1))
        ' Copying pob1's bricks puts the Maestros brick into the sector.
        Pharma360.DB_CopiaBricksdePoblacionABricksxSector(sector, pob1, "pruebas19")
        Assert.Equal(1D, Numero("SELECT COUNT(*) FROM ddd.T_BRICKSXSECTOR WHERE cod_sector = @p0 AND cod_brick = @p1", sector, brick))
        ' The brick plan built from the sector for rep2 in Mayo carries the visit type passed,
        ' GIRA.
        Pharma360.DB_DuplicaPlanBricksDesdeSectoresLogicos(sector.ToString, seg.ToString, "GIRA", anio.ToString, "Mayo", rep2.ToString, "pruebas19")
        Assert.Equal("GIRA", Ejecutar("SELECT TIPOVISITA FROM ddd.T_BRICK_REP_SEG WHERE ANIO = @p0 AND MES = 'Mayo' AND COD_COLAB = @p1 AND COD_BRICK = @p2", anio, rep2, brick))
    End Sub

    <Fact>
    Public Sub PesosPorcentuales_SeValidanYSincronizan()
        Maestros()
        ' rep1 gets 0.3 for each of two segments, 0.6 in total, so validation alone fails.
        For Each p In {seg, seg + 1}
            Ejecutar("INSERT INTO incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO (ANIO, MES, COD_COLAB, COD_PRODUCTO, PESO_RELATIVO_VENTA_BASE) VALUES (@p0, 'Enero', @p1, @p2, 0.3)", anio, rep1, p)
        Next
        Assert.Throws(Of Pharma360.BusinessP360Exception)(Sub() Pharma360.DB_ValidaoSincronizaInformacionPesosPorcentualesIncentivos("solovalida", anio.ToString, "Enero"))
        ' Validate-and-sync scales the two rows so their normal weights sum to 1. It also marks
        ' both rows valid, so VALIDACION sums to 2.
        Pharma360.DB_ValidaoSincronizaInformacionPesosPorcentualesIncentivos("validaysincroniza", anio.ToString, "Enero")
        Assert.Equal(1D, Numero("SELECT SUM(PESO_RELATIVO_VENTA_BASE_NORMAL) FROM incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO WHERE ANIO = @p0 AND COD_COLAB = @p1", anio, rep1))
        Assert.Equal(2D, Numero("SELECT SUM(VALIDACION) FROM incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO WHERE ANIO = @p0 AND COD_COLAB = @p1", anio, rep1))

        ' Los dos representantes visitan pob1 con el segmento: la sincronización crea sus filas al 50 %.
        Ejecutar("INSERT INTO dbo.T_POBLACIONXREPRESXVISITA (ANIO, MES, COD_SUP, COD_COLAB, COD_POB, TIPO) VALUES (@p0, 'Enero', @p1, @p2, @p3, 'SEDE')", anio, sup, rep2, pob1)
        Pharma360.DB_ValidaoSincronizaInformacionPesosPorcentualesPlanVentaFFVV("validaysincroniza", "", anio.ToString, "Enero")
        Assert.Equal(0.5D, Numero("SELECT PORCENTAJE_AJUSTADO FROM dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION WHERE ANIO = @p0 AND COD_POBL = @p1 AND COD_COLAB = @p2 AND VALIDACION = 1", anio, pob1, rep2))
        ' Every pob1 row of the test year goes to 0.7, so the two representatives total 1.4 and
        ' validation alone throws.
        Ejecutar("UPDATE dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION SET PORCENTAJE_AJUSTADO = 0.7 WHERE ANIO = @p0 AND COD_POBL = @p1", anio, pob1)
        Assert.Throws(Of Pharma360.BusinessP360Exception)(Sub() Pharma360.DB_ValidaoSincronizaInformacionPesosPorcentualesPlanVentaFFVV("solovalida", "", anio.ToString, "Enero"))

        ' seg + 1 is added as a support segment (CORE 0, APOYO 1) with a 0.3 support weight from
        ' seg. After the update, rep1 has a pob1 row at that 0.3.
        Ejecutar("INSERT INTO ddd.T_SEGMENTOS (COD_SEG, CORE, APOYO, DES_SEGMENTO, COD_LINEA) VALUES (@p0, 0, 1, 'APOYADO', @p1)", seg + 1, lin)
        Ejecutar("INSERT INTO dbo.T_CONFIGURACION_SEGMENTOS_APOYO (COD_SEG_QUEAPOYA, COD_SEG_APOYADO, PESO_APOYO) VALUES (@p0, @p1, 0.3)", seg, seg + 1)
        Pharma360.DB_ActualizaPorcentajesSegmentosApoyoDistribucionRepsXPoblacion(anio.ToString, "Enero", 0, "TODOS")
        Assert.Equal(0.3D, Numero("SELECT PORCENTAJE_AJUSTADO FROM dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION WHERE ANIO = @p0 AND COD_POBL = @p1 AND COD_COLAB = @p2 AND COD_SEG_QUEAPOYA = @p3", anio, pob1, rep1, seg + 1))
    End Sub

    <Fact>
    Public Sub HeredarConfiguracion_CopiaAlDestinoYBorraDelOrigen()
        Maestros()
        Ejecutar("INSERT INTO ddd.T_BRICK_REP_SEG (ANIO, MES, COD_COLAB, COD_SEG, COD_BRICK, TIPOVISITA) VALUES (@p0, 'Enero', @p1, @p2, @p3, 'SEDE')", anio, rep1, seg, brick)
        ' Versions are written month-dash-year, e.g. 'Enero-8304'.
        Dim v = "Enero-" & anio
        ' Each 1 or 0 flag is followed by an origin and a destination version, and the flags set
        ' to 1 here carry the Enero version. With HEREDAYELIMINA, rep2 receives rep1's population
        ' and brick, and rep1's visits and segments are deleted.
        Pharma360.DB_HeredaConfiguracionColaboradores(rep1, rep2, 1, v, v, 1, v, v, 0, "", "", 0, "", "", 1, v, v, 0, "", "", "HEREDAYELIMINA_CONFIGURACION_COLABORADOR_BASE")
        Assert.Equal(pob1, Ejecutar("SELECT COD_POB FROM dbo.T_POBLACIONXREPRESXVISITA WHERE ANIO = @p0 AND COD_COLAB = @p1", anio, rep2))
        Assert.Equal(0D, Numero("SELECT COUNT(*) FROM dbo.T_POBLACIONXREPRESXVISITA WHERE ANIO = @p0 AND COD_COLAB = @p1", anio, rep1))
        Assert.Equal(1D, Numero("SELECT COUNT(*) FROM ddd.T_BRICK_REP_SEG WHERE ANIO = @p0 AND COD_COLAB = @p1 AND COD_BRICK = @p2", anio, rep2, brick))
        Assert.Equal(0D, Numero("SELECT COUNT(*) FROM ddd.T_SEGMENTOSXCOLABORADOR WHERE ANIO = @p0 AND COD_COLAB = @p1", anio, rep1))
        ' -9 as destination is rejected, here in the keep-origin mode.
        Assert.Throws(Of Pharma360.BusinessP360Exception)(Sub() Pharma360.DB_HeredaConfiguracionColaboradores(rep1, -9, 1, v, v, 0, "", "", 0, "", "", 0, "", "", 0, "", "", 0, "", "", "HEREDAYMANTIENE_CONFIGURACION_COLABORADOR_BASE"))
    End Sub

    <Fact>
    Public Sub Mantenimiento_CostosCodigoHistoricoCatalogosPlantillasYModoCopia()
        Maestros()
        ' The sync gives the Maestros item one cost row for the test year.
        Pharma360.DB_SincronizarSKUS_CyveTixCostosVenta(anio)
        Assert.Equal(1D, Numero("SELECT COUNT(*) FROM dbo.T_NUR_Y_COSTO_VENTAS WHERE ANIO = @p0 AND ITEM_ID = @p1", anio, item))

        ' 'N' + item must exist first, since a target missing from T_ITEMS is rejected, as the
        ' throw below shows.
        Ejecutar("INSERT INTO dbo.T_ITEMS (ITEM_COD, ITEM_ID, ITEM, DES_COD, COD_PRODUCTO) VALUES (@p0, @p0, 'NUEVO', 'D', @p1)", "N" & item, seg)
        Ejecutar("INSERT INTO dbo.T_VENTASREAL (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, UNIDADES, VALOR_VENTA_NETO) VALUES (DATEFROMPARTS(@p0, 1, 1), @p0, 'Enero', @p1, @p2, 1, 10)", anio, item, cli)
        ' Moves the history to the new code: the January sale now carries 'N' + item.
        Pharma360.DB_ActualizaCodigoHistoricoItem(item, "N" & item)
        Assert.Equal(1D, Numero("SELECT COUNT(*) FROM dbo.T_VENTASREAL WHERE COD_ITEM = @p0", "N" & item))
        Assert.Throws(Of Pharma360.BusinessP360Exception)(Function() Pharma360.DB_ActualizaCodigoHistoricoItem(item, "NOEXISTE" & n))

        ' The combo catalog gains the brand built in Maestros, 'MARCA' + item.
        Pharma360.DB_CreaInformacionCatalogosCombosP360()
        Assert.Equal(1D, Numero("SELECT COUNT(*) FROM dbo.t_catalogos WHERE nombretabla = 'T_ITEMS' AND nombrecampo = 'MARCA' AND itemcombo = 'MARCA' + @p0", item))

        ' Code 0 with NUEVO creates the template. Its key is then read back by cube name and used
        ' with ACTUALIZAR to replace the content {1, 2, 3} with {9, 9}.
        Pharma360.DB_registraoActualizarPlantillaCubosInformacion(0, "PL" & n, "CUBO" & n, New IO.MemoryStream({1, 2, 3}), "pruebas19", "CUBO" & n, "NUEVO")
        Dim codigo = CInt(Numero("SELECT COD_PLANTILLA FROM dbo.T_PLANTILLAS_CUBOS_INFORMACION WHERE CUBO = @p0", "CUBO" & n))
        Pharma360.DB_registraoActualizarPlantillaCubosInformacion(codigo, "PL" & n, "CUBO" & n, New IO.MemoryStream({9, 9}), "pruebas19", "CUBO" & n, "ACTUALIZAR")
        Assert.Equal(New Byte() {9, 9}, CType(Ejecutar("SELECT PLANTILLA FROM dbo.T_PLANTILLAS_CUBOS_INFORMACION WHERE COD_PLANTILLA = @p0", codigo), Byte()))

        Dim b = (anio + 1).ToString
        ' With bulk-copy mode on, the copy to Mayo writes no audit rows. With it off again, the
        ' same copy logs an INSERTADO audit row for rep1.
        Pharma360.DB_HabilitamodoCopiaBulk_PobRep()
        Pharma360.DB_DuplicarPlanRP(anio.ToString, "Enero", b, "Mayo")
        Pharma360.DB_DesHabilitamodoCopiaBulk_PobRep()
        Assert.Equal(0D, Numero("SELECT COUNT(*) FROM dbo.T_POBLACIONXREPRESXVISITA_AUDIT WHERE ANIO = @p0 AND COD_COLAB = @p1", b, rep1))
        Pharma360.DB_DuplicarPlanRP(anio.ToString, "Enero", b, "Mayo")
        Assert.Equal(1D, Numero("SELECT COUNT(*) FROM dbo.T_POBLACIONXREPRESXVISITA_AUDIT WHERE ANIO = @p0 AND COD_COLAB = @p1 AND OPERACION = 'INSERTADO'", b, rep1))
    End Sub

    ' El selector de colaboradores se llena con los nombres de T_COLABORADOR, sin marcar, y no con los de las líneas.
    <Fact>
    Public Sub SelectorColaboradores_ListaLosColaboradoresYNoLasLineas()
        ' Line and collaborator names share the suffix n, so the list shows at once whether line
        ' names slipped in.
        Ejecutar("INSERT INTO dbo.T_LINEAS (COD_LINEA, NOMBRE) VALUES (@p0, @p1)", lin, "LINEA " & n)
        Ejecutar("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, NOMBRE, COD_TIPO) VALUES (@p0, @p1, 1)", rep1, "COLABORADOR " & n)
        Dim combo As New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Pharma360.LLenaSelector_XtraCheckedComboBoxEdit_Colaboradores(combo)
        ' Each item's Value is read as the displayed name.
        Dim nombres = combo.Properties.Items.Select(Function(i) CStr(i.Value)).ToList()
        Assert.Contains("COLABORADOR " & n, nombres)
        Assert.DoesNotContain("LINEA " & n, nombres)
        Assert.True(combo.Properties.Items.All(Function(i) i.CheckState = System.Windows.Forms.CheckState.Unchecked))
    End Sub

End Class
