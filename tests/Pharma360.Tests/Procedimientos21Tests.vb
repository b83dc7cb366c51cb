' Procedimientos de distribución del presupuesto, forecast accuracy y despacho de pedidos
' (src/Database/Principal/07_procedures_21.sql), llamados por las rutinas de Module_CapaAccesoDatos contra el sustituto de
' SQL Server en 127.0.0.1,14330 (catálogo de My.Settings), sobre filas propias de cada prueba (años y códigos únicos).

<Collection("VariablesGlobalesP360")>
Public Class Procedimientos21Tests

    ''' <summary>
    ''' Exercises the budget-distribution, growth-projection, plan-recording, forecast-accuracy and
    ''' order-dispatch routines of Module_CapaAccesoDatos end to end against the database. Each test
    ''' inserts its own rows through Ejecutar, calls one routine, then reads the resulting tables
    ''' back and compares them with values worked out by hand from the inserted data. Row isolation
    ''' rests on the per-instance fields: n suffixes every code, and base/anio give every instance
    ''' its own pair of years, because the procedures act on the whole year and plan. Plan is the
    ''' only plan name used throughout.
    ''' </summary>
    Private Const Plan As String = "VENTA DIRECTA"
    Private ReadOnly n As Integer = NumeroUnico()
    ' Años base y de plan propios de cada prueba: los procedimientos trabajan sobre todo el año.
    Private Shared siguienteAnio As Integer = 2200 + New Random().Next(3000) * 2
    ''' <summary>
    ''' Interlocked.Add returns the incremented value, so concurrent instances each get a distinct
    ''' base; stepping by 2 keeps every base/anio pair (base, base + 1) clear of other instances'
    ''' years.
    ''' </summary>
    Private ReadOnly base As Integer = Threading.Interlocked.Add(siguienteAnio, 2), anio As Integer = base + 1
    Private ReadOnly itemA As String = "TA" & n, itemB As String = "TB" & n

    Sub New()
        TrabajarComo("pruebas21")
    End Sub

    ''' <summary>
    ''' Builds the year filter table the procedures receive as their base years; called with no
    ''' arguments it yields an empty table, which the rejection cases use.
    ''' </summary>
    Private Shared Function Anios(ParamArray lista As Integer()) As DataTable
        Dim t = Pharma360.Module_FiltrosReportes.crearTablaFiltroReportes()
        For Each a In lista
            Pharma360.Module_FiltrosGeneralesCubos.registraCampoenTablaFiltroReportesDesdeCampo(1, t, "anio", a.ToString)
        Next
        Return t
    End Function

    ' Poblaciones P1 y P2 en la ciudad C1, P3 en C2.
    Private Sub Poblaciones()
        For Each p In {({"P1", "C1"}), ({"P2", "C1"}), ({"P3", "C2"})}
            ' Population code and name are the same value; P1 and P2 share city C1 and P3 sits in
            ' C2, which the city-level percentages below depend on.
            Ejecutar("INSERT INTO dbo.T_POBLACION (POBL_COD, POBLACION, CIUDAD, DIS_COD) VALUES (@p0, @p0, @p1, 'D')", p(0) & n, p(1) & n)
        Next
    End Sub

    Private Sub Venta(fecha As Date, item As String, cli As String, pob As String, unidades As Decimal, valor As Decimal)
        ' ANIO is taken from the date and MES is always 'Marzo', so only fecha_ord differs for the
        ' April sale; client and population codes get the n suffix here, item codes already carry
        ' it.
        Ejecutar("INSERT INTO dbo.T_VENTASREAL (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, POBL_COD, UNIDADES, VALOR_VENTA_NETO) VALUES (@p0, YEAR(@p0), 'Marzo', @p1, @p2, @p3, @p4, @p5)",
                 fecha, item, cli & n, pob & n, unidades, valor)
    End Sub

    Private Sub Porcentaje(item As String, cli As String, pob As String, pct As Decimal)
        ' Writes a distribution row for the plan year anio with the same percentage for units and
        ' values.
        Ejecutar("INSERT INTO distrib.T_porcentajes_distribucion (anio, [PLAN], cod_item, cod_clidistri, cod_pob, porcentaje_unidades, porcentaje_valores) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p5)",
                 anio, Plan, item, cli & n, pob & n, pct)
    End Sub

    ''' <summary>
    ''' Converts the scalar from Ejecutar with CDec so assertions compare exact Decimals such as
    ''' 0.5D.
    ''' </summary>
    Private Function Valor(sql As String, ParamArray valores As Object()) As Decimal
        Return CDec(Ejecutar(sql, valores))
    End Function

    <Fact>
    Public Sub DistribuirPresupuestoRepartePorClientePoblacionYCiudadDesdeLaHistoriaYAplicaEspejos()
        Poblaciones()
        ' itemA history: 10 units/100 in P1, 10/100 in P2, 20/300 in P3, giving totals of 40 units
        ' and 500 in value.
        Venta(New Date(base, 3, 1), itemA, "K1", "P1", 10, 100) : Venta(New Date(base, 4, 1), itemA, "K2", "P2", 10, 100) : Venta(New Date(base, 3, 1), itemA, "K3", "P3", 20, 300)
        ' itemB history lies only in P3, so any itemB share outside P3 must come from the mirror
        ' of itemA.
        Venta(New Date(base, 3, 1), itemB, "K1", "P3", 5, 50)
        Ejecutar("INSERT INTO distrib.T_COPIAESPEJO_ITEMS (anio, cod_item_base, cod_item_nuevo, [PLAN]) VALUES (@p0, @p1, @p2, @p3)", anio, itemA, itemB, Plan)
        Pharma360.Module_CapaAccesoDatos.DB_SP_DistribuirPresupuesto(Plan, anio, 1, Anios(base))
        Const pct = "SELECT porcentaje_{0} FROM distrib.T_porcentajes_distribucion WHERE anio = @p0 AND [PLAN] = @p1 AND cod_item = @p2 AND cod_pob = @p3"
        ' P3 share of itemA units: 20 / 40 = 0.5.
        Assert.Equal(0.5D, Valor(String.Format(pct, "unidades"), anio, Plan, itemA, "P3" & n))
        ' P3 share of itemA value: 300 / 500 = 0.6, showing units and values are split
        ' independently.
        Assert.Equal(0.6D, Valor(String.Format(pct, "valores"), anio, Plan, itemA, "P3" & n))
        ' City C1 holds P1 and P2: (10 + 10) / 40 = 0.5.
        Assert.Equal(0.5D, Valor("SELECT porcentaje_unidades FROM distrib.T_porcentajes_distribucion_region_ciudad WHERE anio = @p0 AND [PLAN] = @p1 AND cod_item = @p2 AND ciudad = @p3 AND tipo = 'CIUDAD'", anio, Plan, itemA, "C1" & n))
        ' el ítem espejo toma el distributivo de su ítem base en lugar de su propia historia
        Assert.Equal(3, CInt(Ejecutar("SELECT COUNT(*) FROM distrib.T_porcentajes_distribucion WHERE anio = @p0 AND [PLAN] = @p1 AND cod_item = @p2", anio, Plan, itemB)))
        ' itemB gets itemA's P1 share 10 / 40 = 0.25, although its own history has nothing in P1;
        ' the count of 3 matches itemA's three client/population pairs.
        Assert.Equal(0.25D, Valor(String.Format(pct, "unidades"), anio, Plan, itemB, "P1" & n))
    End Sub

    <Fact>
    Public Sub PlanNoDistribuidoSaleDeLaHistoriaDelAnioBaseYSinAniosBaseSeRechaza()
        ' Base-year March history for itemA: 30 units and 300 in value, i.e. 10 per unit.
        Venta(New Date(base, 3, 1), itemA, "K1", "P1", 10, 100) : Venta(New Date(base, 3, 1), itemA, "K2", "P2", 20, 200)
        ' itemB has a not-yet-distributed plan row but no history at all.
        Ejecutar("INSERT INTO distrib.T_PLAN_VENTAS ([PLAN], ANIO, MES, FECHA_ORD, ITM_COD, QTY, DISTRIBUIDO) VALUES (@p0, @p1, 'Mayo', @p2, @p3, 99, 0)", Plan, anio, New Date(anio, 5, 1), itemB)
        Pharma360.Module_CapaAccesoDatos.DB_SP_DistribuirPresupuestoBasadoenHistorico(Plan, anio, Anios(base))
        ' The March plan quantity in the plan year is the base-year March total 10 + 20 = 30.
        Assert.Equal(30D, Valor("SELECT QTY FROM distrib.T_PLAN_VENTAS WHERE [PLAN] = @p0 AND ANIO = @p1 AND ITM_COD = @p2 AND MONTH(FECHA_ORD) = 3 AND DISTRIBUIDO = 0", Plan, anio, itemA))
        ' NUR is expected as value over units: 300 / 30 = 10.
        Assert.Equal(10D, Valor("SELECT NUR FROM distrib.T_PLAN_VENTAS WHERE [PLAN] = @p0 AND ANIO = @p1 AND ITM_COD = @p2", Plan, anio, itemA))
        ' The undistributed itemB row is expected gone, since it has no history to rebuild it
        ' from.
        Assert.Equal(0, CInt(Ejecutar("SELECT COUNT(*) FROM distrib.T_PLAN_VENTAS WHERE [PLAN] = @p0 AND ANIO = @p1 AND ITM_COD = @p2", Plan, anio, itemB)))
        ' An empty base-year table must be refused with the business exception.
        Assert.Throws(Of Pharma360.BusinessP360Exception)(Sub() Pharma360.Module_CapaAccesoDatos.DB_SP_DistribuirPresupuestoBasadoenHistorico(Plan, anio, Anios()))
    End Sub

    <Fact>
    Public Sub CopiaEspejoDaAlItemNuevoElDistributivoDeSuBaseYRechazaBasesSinDistributivo()
        ' itemA splits 0.3 in P1 and 0.7 in P3; itemB starts with its own single row at P2.
        Porcentaje(itemA, "K1", "P1", 0.3D) : Porcentaje(itemA, "K3", "P3", 0.7D) : Porcentaje(itemB, "K9", "P2", 1D)
        Ejecutar("INSERT INTO distrib.T_COPIAESPEJO_ITEMS (anio, cod_item_base, cod_item_nuevo, [PLAN]) VALUES (@p0, @p1, @p2, @p3)", anio, itemA, itemB, Plan)
        Pharma360.Module_CapaAccesoDatos.DB_CopiaEspejo_SP_DistribuirPresupuesto(Plan, CShort(anio))
        ' itemB now carries itemA's 0.7 at P3.
        Assert.Equal(0.7D, Valor("SELECT porcentaje_unidades FROM distrib.T_porcentajes_distribucion WHERE anio = @p0 AND [PLAN] = @p1 AND cod_item = @p2 AND cod_pob = @p3", anio, Plan, itemB, "P3" & n))
        ' Only itemA's two rows remain for itemB, so its own P2 row was replaced rather than kept
        ' alongside.
        Assert.Equal(2, CInt(Ejecutar("SELECT COUNT(*) FROM distrib.T_porcentajes_distribucion WHERE anio = @p0 AND [PLAN] = @p1 AND cod_item = @p2", anio, Plan, itemB)))
        ' A mirror pair whose base item has no distribution rows; the whole call is expected to
        ' fail.
        Ejecutar("INSERT INTO distrib.T_COPIAESPEJO_ITEMS (anio, cod_item_base, cod_item_nuevo, [PLAN]) VALUES (@p0, @p1, @p2, @p3)", anio, "TX" & n, "TY" & n, Plan)
        Assert.Throws(Of Pharma360.BusinessP360Exception)(Sub() Pharma360.Module_CapaAccesoDatos.DB_CopiaEspejo_SP_DistribuirPresupuesto(Plan, CShort(anio)))
    End Sub

    <Fact>
    Public Sub ProyeccionAplicaElCrecimientoDelMetodoElegidoYSinAuditoriaAlCorteSeRechaza()
        ' Segment and item rows tie itemA's presentation code n to segment n, which the growth
        ' method groups by.
        Ejecutar("INSERT INTO ddd.T_SEGMENTOS (COD_SEG, DES_SEGMENTO, COD_LINEA) VALUES (@p0, 'SEG', 'L')", n)
        Ejecutar("INSERT INTO dbo.T_ITEMS (ITEM_COD, ITEM_ID, ITEM, DES_COD, COD_PRODUCTO, COD_PRESENTACION_DDD) VALUES (@p0, @p0, 'ITEM', 'D', @p1, @p1)", itemA, n)
        ' laboratorio 100 -> 120 y mercado 200 -> 240 en marzo: crecimiento del laboratorio 1,2 e índice de evolución 1
        For Each f In {({base, n, 120}), ({base, n + 1, 120}), ({base - 1, n, 100}), ({base - 1, n + 1, 100})}
            Ejecutar("INSERT INTO ddd.T_FACT_AUDITVTA (ANIO, MES, fecha_ord, cod_brick, cod_presentacion, COD_SEG, UNIDADES, VALORES) VALUES (@p0, 'Marzo', @p1, 'B', @p2, @p3, @p4, 0)",
                     f(0), New Date(f(0), 3, 1), f(1), n, f(2))
        Next
        ' Plan row with quantity 100 and unit price NUR 2 in the plan year's March.
        Ejecutar("INSERT INTO distrib.T_PLAN_VENTAS ([PLAN], ANIO, MES, FECHA_ORD, ITM_COD, QTY, NUR, DISTRIBUIDO) VALUES (@p0, @p1, 'Marzo', @p2, @p3, 100, 2, 0)", Plan, anio, New Date(anio, 3, 1), itemA)
        Const ajustado = "SELECT QTY_AJUSTADO FROM distrib.T_PLAN_VENTAS WHERE [PLAN] = @p0 AND ANIO = @p1 AND ITM_COD = @p2"
        Pharma360.Module_CapaAccesoDatos.DB_ProyectaPresupuestoBasadoMetodosCrecimiento(Plan, anio, "+/- Crec LAB", "MES vs MES(ant)", New Date(base, 3, 1), "Segmento", "pruebas21")
        ' Laboratory growth 120 / 100 = 1.2 applied to 100 gives 120.
        Assert.Equal(120D, Valor(ajustado, Plan, anio, itemA))
        ' Adjusted value is the adjusted quantity times NUR: 120 × 2 = 240.
        Assert.Equal(240D, Valor("SELECT USD_AJUSTADO FROM distrib.T_PLAN_VENTAS WHERE [PLAN] = @p0 AND ANIO = @p1 AND ITM_COD = @p2", Plan, anio, itemA))
        Pharma360.Module_CapaAccesoDatos.DB_ProyectaPresupuestoBasadoMetodosCrecimiento(Plan, anio, "IE", "MATvsMATant", New Date(base, 3, 1), "Segmento", "pruebas21")
        ' Index of evolution is lab growth over market growth, 1.2 / 1.2 = 1, so the quantity
        ' stays at 100 and overwrites the previous 120.
        Assert.Equal(100D, Valor(ajustado, Plan, anio, itemA))
        ' The cut date falls in base + 1, where no audit rows exist, so the projection is refused.
        Assert.Throws(Of Pharma360.BusinessP360Exception)(Sub() Pharma360.Module_CapaAccesoDatos.DB_ProyectaPresupuestoBasadoMetodosCrecimiento(Plan, anio, "CREC_LAB", "MESvsMESant", New Date(base + 1, 3, 1), "Segmento", "pruebas21"))
    End Sub

    <Fact>
    Public Sub GrabarPresupuestoRepartePlanAjustadoConLosPorcentajesDeCiudadYSinDistributivoDa50000()
        Poblaciones()
        Porcentaje(itemA, "K1", "P1", 0.25D) : Porcentaje(itemA, "K2", "P2", 0.25D) : Porcentaje(itemA, "K3", "P3", 0.5D)
        For Each c In {({"C1", 0.8D}), ({"C2", 0.2D})}
            Ejecutar("INSERT INTO distrib.T_porcentajes_distribucion_region_ciudad (anio, cod_item, ciudad, porcentaje_unidades, tipo, dis_cod, [PLAN]) VALUES (@p0, @p1, @p2, @p3, 'CIUDAD', 'D', @p4)",
                     anio, itemA, CStr(c(0)) & n, c(1), Plan)
        Next
        Ejecutar("INSERT INTO distrib.T_PLAN_VENTAS ([PLAN], ANIO, MES, FECHA_ORD, ITM_COD, QTY, NUR, QTY_AJUSTADO, USD_AJUSTADO, DISTRIBUIDO) VALUES (@p0, @p1, 'Marzo', @p2, @p3, 100, 2, 120, 240, 0)",
                 Plan, anio, New Date(anio, 3, 1), itemA)
        Venta(New Date(base, 3, 1), itemA, "K1", "P1", 7, 70)
        Pharma360.Module_CapaAccesoDatos.DB_GrabaPlanDistribuido(Plan, anio, True)
        Const dist = "SELECT {0} FROM distrib.T_PRESUPUESTO_DISTRIBUIDO WHERE [PLAN] = @p0 AND ANIO = @p1 AND COD_ITEM = @p2 AND COD_POB = @p3"
        Assert.Equal(48D, Valor(String.Format(dist, "UNIDADES"), Plan, anio, itemA, "P1" & n))
        Assert.Equal(24D, Valor(String.Format(dist, "UNIDADES"), Plan, anio, itemA, "P3" & n))
        Assert.Equal(96D, Valor(String.Format(dist, "VALORES"), Plan, anio, itemA, "P1" & n))
        Assert.Equal(7D, Valor(String.Format(dist, "UNIDADES_ANIO_N_1"), Plan, anio, itemA, "P1" & n))
        Assert.True(CBool(Ejecutar("SELECT DISTRIBUIDO FROM distrib.T_PLAN_VENTAS WHERE [PLAN] = @p0 AND ANIO = @p1 AND ITM_COD = @p2", Plan, anio, itemA)))
        Ejecutar("INSERT INTO distrib.T_PLAN_VENTAS ([PLAN], ANIO, MES, FECHA_ORD, ITM_COD, QTY, NUR, DISTRIBUIDO) VALUES (@p0, @p1, 'Abril', @p2, @p3, 10, 2, 0)", Plan, anio, New Date(anio, 4, 1), itemB)
        Dim ex = Assert.Throws(Of Pharma360.BusinessP360Exception)(Sub() Pharma360.Module_CapaAccesoDatos.DB_GrabaPlanDistribuido(Plan, anio, False))
        Assert.Equal("50000", ex.errorP360Code)
    End Sub

    ' Ítem de forecast con venta 100, auditoría 90 y plan proyectado 110 en marzo del año; devuelve el forecast generado.
    Private Function GenerarForecast() As Integer
        ' Item marked with an input-and-history forecast mode and tied to presentation n for the
        ' audit row below.
        Ejecutar("INSERT INTO dbo.T_ITEMS (ITEM_COD, ITEM_ID, ITEM, DES_COD, COD_PRESENTACION_DDD, FORECAST_MODALIDAD) VALUES (@p0, @p0, 'ITEM', 'D', @p1, 'forecast_InputandHistory')", itemA, n)
        Venta(New Date(base, 3, 1), itemA, "K1", "P1", 100, 1000)
        Ejecutar("INSERT INTO ddd.T_FACT_AUDITVTA (ANIO, MES, fecha_ord, cod_brick, cod_presentacion, UNIDADES, VALORES) VALUES (@p0, 'Marzo', @p1, 'B', @p2, 90, 0)", base, New Date(base, 3, 1), n)
        Ejecutar("INSERT INTO distrib.T_PLAN_VENTAS ([PLAN], ANIO, MES, FECHA_ORD, ITM_COD, QTY, QTY_AJUSTADO, NUR, DISTRIBUIDO) VALUES (@p0, @p1, 'Marzo', @p2, @p3, 100, 110, 2, 0)", Plan, base, New Date(base, 3, 1), itemA)
        ' Generates a new forecast from base-year data with 0.2 as the tolerance argument; the
        ' later checks judge accuracy against that 0.2.
        Pharma360.Module_CapaAccesoDatos.DB_ForecastAccuracyDataGenerationyCalculation("nuevo", 0, Anios(base), "Método: IE", "V" & n, "detalle", True, 0.2D, "pruebas21")
        ' Looks the forecast up by item alone, which finds one row because itemA is unique to the
        ' test instance.
        Return CInt(Ejecutar("SELECT forecast_id FROM forecast.T_FORECAST_ACCURACY_METRICS WHERE item_id = @p0", itemA))
    End Function

    Private Function Metrica(id As Integer, columna As String) As Object
        ' The column name is concatenated into the SQL, so callers pass only literal column names.
        Return Ejecutar("SELECT " & columna & " FROM forecast.T_FORECAST_ACCURACY_METRICS WHERE forecast_id = @p0 AND item_id = @p1", id, itemA)
    End Function

    <Fact>
    Public Sub GeneracionDelForecastMideElSugeridoContraElSellInYSinAniosSeRechaza()
        Dim id = GenerarForecast()
        Assert.True(CBool(Ejecutar("SELECT forecast_vigente FROM forecast.T_FORECAST_ACCURACY_HEADER WHERE forecast_id = @p0 AND forecast_tipo = 'principal'", id)))
        Assert.Equal(100, CInt(Metrica(id, "forecast_unidades_sellin")))
        Assert.Equal(90, CInt(Metrica(id, "forecast_unidades_auditoria_ventas")))
        Assert.Equal(110, CInt(Metrica(id, "forecast_unidades_sugerido")))
        ' Suggested versus sell-in: (110 − 100) / 100 = 0.1.
        Assert.Equal(0.1D, CDec(Metrica(id, "forecast_diferencial_del_sugerido")))
        ' 0.1 is within the 0.2 tolerance, so the suggestion counts as accurate.
        Assert.True(CBool(Metrica(id, "forecast_accuracy_del_sugerido")))
        Assert.Equal(9, CInt(Metrica(id, "forecast_accuracy_decil_del_sugerido")))
        Assert.Equal(3, CInt(Ejecutar("SELECT COUNT(*) FROM forecast.T_FORECAST_ACCURACY_DETAIL WHERE forecast_id = @p0 AND item_id = @p1", id, itemA)))
        ' No years given, so generation must be rejected before any other argument matters.
        Assert.Throws(Of Pharma360.BusinessP360Exception)(Sub() Pharma360.Module_CapaAccesoDatos.DB_ForecastAccuracyDataGenerationyCalculation("nuevo", 0, Anios(), "M", "V", "D", True, 0.2D, "pruebas21"))
    End Sub

    <Fact>
    Public Sub RecalculoMideElAjusteYMarcaLaFilaYUnForecastInexistenteSeRechaza()
        Dim id = GenerarForecast()
        ' Simulates a user adjustment of 150 units before recalculating.
        Ejecutar("UPDATE forecast.T_FORECAST_ACCURACY_METRICS SET forecast_unidades_ajustado = 150 WHERE forecast_id = @p0 AND item_id = @p1", id, itemA)
        Pharma360.Module_CapaAccesoDatos.DB_ForecastAccuracyRecalculation(id)
        ' (150 − 100) / 100 = 0.5, beyond the 0.2 tolerance, hence the False that follows.
        Assert.Equal(0.5D, CDec(Metrica(id, "forecast_diferencial_del_ajustado")))
        Assert.False(CBool(Metrica(id, "forecast_accuracy_del_ajustado")))
        Assert.True(CBool(Metrica(id, "forecast_recalculado")))
        Assert.True(CBool(Metrica(id, "forecast_cambiado")))
        ' An id far above any generated one stands for a forecast that does not exist.
        Assert.Throws(Of Pharma360.BusinessP360Exception)(Sub() Pharma360.Module_CapaAccesoDatos.DB_ForecastAccuracyRecalculation(2000000000))
    End Sub

    <Fact>
    Public Sub CierreGuardaElBranchCerradoYDevuelveLaAccionYNoSeRepite()
        Dim id = GenerarForecast()
        Dim accion = Pharma360.Module_CapaAccesoDatos.DB_ForecastAccuracyCierreBranches(id, "B" & n, "pruebas21")
        ' The closed branch is a new header row, not current, found by its description.
        Dim branch = CInt(Ejecutar("SELECT forecast_id FROM forecast.T_FORECAST_ACCURACY_HEADER WHERE forecast_tipo = 'branch' AND forecast_vigente = 0 AND descripcion = @p0", "B" & n))
        Assert.Contains("B" & n, accion)
        ' The returned action text names both the branch description and the new forecast id.
        Assert.Contains("forecast " & branch, accion)
        ' The branch copies the source forecast's metrics, including the suggested 110.
        Assert.Equal(110, CInt(Metrica(branch, "forecast_unidades_sugerido")))
        ' Closing a branch with the same description again must be refused.
        Assert.Throws(Of Pharma360.BusinessP360Exception)(Sub() Pharma360.Module_CapaAccesoDatos.DB_ForecastAccuracyCierreBranches(id, "B" & n, "pruebas21"))
    End Sub

    <Fact>
    Public Sub DespachoRegistraLotesYDejaElPedidoParcialLuegoDespachadoSinPasarElSaldo()
        ' SCOPE_IDENTITY returns the new order number, converted with CInt for later filters.
        Dim pedido = CInt(Ejecutar("INSERT INTO mobile.T_CABECERAPEDIDO_PED0001 (fecha_pedido, cod_colab, tipo_visitado, cod_visitado, despachador, estado_pedido) VALUES (@p0, 1, 'C', 'K1', 'D', 'registrado'); SELECT SCOPE_IDENTITY()", Date.Today))
        ' itemA ordered as 10 real units plus 2 bonus; itemB as 5 real units and no bonus.
        For Each d In {({itemA, 10, 2}), ({itemB, 5, 0})}
            Ejecutar("INSERT INTO mobile.T_DETALLEPEDIDO_PED0002 (cod_pedido, item_cod, unidades_reales, unidades_bonificadas) VALUES (@p0, @p1, @p2, @p3)", pedido, d(0), d(1), d(2))
        Next
        ' Lambda so each call re-reads the order state after a dispatch.
        Dim estado = Function() CStr(Ejecutar("SELECT estado_pedido FROM mobile.T_CABECERAPEDIDO_PED0001 WHERE cod_pedido = @p0", pedido))
        Dim primero As New Pharma360.Module_ClasesP360.claseItemsDespahoPedidos()
        ' First dispatch of itemA covers 6 real and all 2 bonus units, leaving 4 real pending.
        primero.AgregarItemADespachar(itemA, "F1", "L1", Date.Today.AddYears(1), 6, 2, "")
        primero.AgregarItemADespachar(itemB, "F1", "L2", Date.Today.AddYears(1), 5, 0, "")
        Pharma360.Module_CapaAccesoDatos.DB_GestionarDespachosPedidos(pedido, Date.Today, primero.ObtenerItemsDespachar(), "pruebas21")
        ' itemA is still short, so the order as a whole is only partial while itemB alone is
        ' complete.
        Assert.Equal("parcial", estado())
        Assert.Equal("despachado", CStr(Ejecutar("SELECT estado_item FROM mobile.T_DETALLEPEDIDO_PED0002 WHERE cod_pedido = @p0 AND item_cod = @p1", pedido, itemB)))
        Assert.Equal("L2", CStr(Ejecutar("SELECT numero_lote FROM mobile.T_DESPACHOSPEDIDO_PED0004 WHERE cod_pedido = @p0 AND cod_item = @p1", pedido, itemB)))
        Dim exceso As New Pharma360.Module_ClasesP360.claseItemsDespahoPedidos()
        exceso.AgregarItemADespachar(itemA, "F2", "L3", Date.Today.AddYears(1), 5, 0, "")
        ' 5 more units of itemA exceed the 4 still pending, so the dispatch is refused.
        Assert.Throws(Of Pharma360.BusinessP360Exception)(Sub() Pharma360.Module_CapaAccesoDatos.DB_GestionarDespachosPedidos(pedido, Date.Today, exceso.ObtenerItemsDespachar(), "pruebas21"))
        Dim resto As New Pharma360.Module_ClasesP360.claseItemsDespahoPedidos()
        resto.AgregarItemADespachar(itemA, "F2", "L3", Date.Today.AddYears(1), 4, 0, "")
        ' Exactly the 4 pending units complete the order.
        Pharma360.Module_CapaAccesoDatos.DB_GestionarDespachosPedidos(pedido, Date.Today, resto.ObtenerItemsDespachar(), "pruebas21")
        Assert.Equal("despachado", estado())
        ' 6 + 4 = 10 confirms the refused dispatch left no lot rows behind.
        Assert.Equal(10, CInt(Ejecutar("SELECT SUM(unidades_reales_despachadas) FROM mobile.T_DESPACHOSPEDIDO_PED0004 WHERE cod_pedido = @p0 AND cod_item = @p1", pedido, itemA)))
    End Sub

End Class
