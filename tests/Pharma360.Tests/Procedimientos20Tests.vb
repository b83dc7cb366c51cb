' Procedimientos de los cubos, los reportes por periodos, el B2B y las consultas de bricks y poblaciones
' (src/Database/Principal/07_procedures_20.sql), llamados por los TableAdapters del programa contra el sustituto de
' SQL Server en 127.0.0.1,14330 (catálogo de My.Settings), sobre filas propias de cada prueba (año 2031, códigos únicos).
Imports System.Data.SqlClient

''' <summary>
''' Tests in the same xUnit collection run one after another, so setting the shared connection
''' string in the constructor does not race with the other class that writes it.
''' </summary>
<Collection("VariablesGlobalesP360")>
Public Class Procedimientos20Tests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own n, and every code below
    ''' is derived from it to tell this test's rows apart from rows left by others.
    ''' </summary>
    Private ReadOnly n As Integer = NumeroUnico()
    ''' <summary>
    ''' colab is n and sup is n + 1 (for n = 40, rep 40 and supervisor 41); both are set in the
    ''' constructor, so they can stay ReadOnly.
    ''' </summary>
    Private ReadOnly colab As Integer, sup As Integer
    ''' <summary>
    ''' Not ReadOnly because Maestros fills it from the identity the database generates; it stays 0
    ''' until Maestros runs, so Auditorias and the brick test must call Maestros first.
    ''' </summary>
    Private seg As Integer
    ''' <summary>
    ''' lin is n as five hex digits (n = 255 gives "000FF"); the others prefix n, as in pob =
    ''' "TP255".
    ''' </summary>
    Private ReadOnly lin As String, pob As String, prov As String, item As String, cli As String, brick As String

    Sub New()
        Pharma360.vg_connectionStringP360 = Pharma360.GetConnectionStringySeteaAmbienteP360(True)
        colab = n : sup = n + 1
        lin = n.ToString("X5") : pob = "TP" & n : prov = "PV" & n : item = "TI" & n : cli = "TC" & n : brick = "TB" & n
    End Sub

    ' Línea, segmento, ítem propio, población, supervisor y colaborador (que visita la población en la versión vigente) y cliente.
    Private Sub Maestros()
        Ejecutar("INSERT INTO dbo.T_LINEAS (COD_LINEA, NOMBRE) VALUES (@p0, 'LINEA ' + @p0)", lin)
        ' Ejecutar returns the scalar of the last SELECT, so SCOPE_IDENTITY yields the new segment
        ' id; its description 'SEG ' + lin is what later comes back as producto and segmento.
        seg = CInt(Ejecutar("INSERT INTO ddd.T_SEGMENTOS (CORE, APOYO, DES_SEGMENTO, COD_LINEA) VALUES (1, 0, 'SEG ' + @p0, @p0); SELECT CAST(SCOPE_IDENTITY() AS int)", lin))
        ' Product, RX presentation and DDD presentation of the item all get the segment id, so
        ' audit rows with cod_presentacion = seg count as the laboratory's own and other
        ' presentations as market only.
        Ejecutar("INSERT INTO dbo.T_ITEMS (ITEM_COD, ITEM_ID, ITEM, DES_COD, COD_PRODUCTO, COD_PRESENTACION_RX, COD_PRESENTACION_DDD) VALUES (@p0, @p0, 'ITEM ' + @p0, 'D', @p1, @p1, @p1)", item, seg)
        Ejecutar("INSERT INTO dbo.T_POBLACION (POBL_COD, POBLACION, PAIS, REGION, PROV_COD, PROVINCIA, CIUDAD, DISTRITO) VALUES (@p0, 'POB ' + @p0, 'PAIS', 'REG ' + @p0, @p1, 'PROV ' + @p1, 'CIU ' + @p0, 'D')", pob, prov)
        Ejecutar("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, T_C_COD_COLAB, CODIGO, NOMBRE, COD_TIPO) VALUES (@p0, @p0, 'S' + CAST(@p0 AS varchar(10)), 'SUP ' + CAST(@p0 AS varchar(10)), 2)", sup)
        Ejecutar("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, T_C_COD_COLAB, CODIGO, NOMBRE, COD_TIPO) VALUES (@p0, @p1, 'R' + CAST(@p0 AS varchar(10)), 'REP ' + CAST(@p0 AS varchar(10)), 1)", colab, sup)
        Ejecutar("INSERT INTO dbo.T_CLIDISTRIB (COD_CLIDISTRIB, CODIGO, NOMBRE, TIPO, COD_NEGOCIO, POBL_COD, COD_COLAB, DISTRIBUIDOR, GRUPO_CADENA) VALUES (@p0, @p0, 'CLI ' + @p0, 'F', 1, @p1, @p2, 'DIST', 'CAD')", cli, pob, colab)
        ' Year and month come from the cross join of two T_PARAMETROS rows, so the visit lands in
        ' whichever version is current; if either parameter row is missing, nothing is inserted.
        Ejecutar("INSERT INTO dbo.T_POBLACIONXREPRESXVISITA (ANIO, MES, COD_SUP, COD_COLAB, COD_POB, TIPO) " &
                 "SELECT CAST(a.valor AS int), m.valor, @p0, @p1, @p2, 'SEDE' FROM dbo.T_PARAMETROS a, dbo.T_PARAMETROS m " &
                 "WHERE a.parametro = 'ANIO_POBLACIONES_X_COLABORADOR_VIGENTE' AND m.parametro = 'MES_POBLACIONES_X_COLABORADOR_VIGENTE'", sup, colab, pob)
    End Sub

    Private Function Filtro(columna As String, valor As String, Optional fecha As String = Nothing) As DataTable
        Dim t = Pharma360.Module_FiltrosReportes.crearTablaFiltroReportes()
        Pharma360.Module_FiltrosGeneralesCubos.registraCampoenTablaFiltroReportesDesdeCampo(1, t, columna, valor)
        Pharma360.Module_FiltrosGeneralesCubos.registraCampoenTablaFiltroReportesDesdeCampo(1, t, "fecha", fecha)
        Return t
    End Function

    ' Venta real y plan de venta directa, rotación y plan de rotación de marzo de 2031 y de marzo de 2030.
    Private Sub VentasYRotacion()
        ' Rows: two in March 2031 (10/100 and 5/50) and one in March 2030 (7/70), so the cubes
        ' expect 15 units and 150 current value and 70 for the year before.
        For Each v In {({"2031-03-01", "10", "100"}), ({"2031-03-01", "5", "50"}), ({"2030-03-01", "7", "70"})}
            Ejecutar("INSERT INTO dbo.T_VENTASREAL (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, POBL_COD, COD_COLAB, UNIDADES, VALOR_VENTA_NETO) VALUES (@p0, YEAR(@p0), 'Marzo', @p1, @p2, @p3, @p4, @p5, @p6)",
                     CDate(v(0)), item, cli, pob, colab, CDec(v(1)), CDec(v(2)))
            Ejecutar("INSERT INTO dbo.T_ROTACION_FACT (ANIO, MES, fecha_ord, COD_ITEM, COD_CLIDISTRIB, POBL_COD, UNIDADES, VALORES) VALUES (YEAR(@p0), 'Marzo', @p0, @p1, @p2, @p3, @p4, @p5)",
                     CDate(v(0)), item, cli, pob, CDec(v(1)) / 5, CDec(v(2)) / 5)
        Next
        ' Plans exist only for March 2031: direct sale 20/200 and rotation 8/80; there is no plan
        ' for 2030.
        For Each p In {({"VENTA DIRECTA", "20", "200"}), ({"ROTACION", "8", "80"})}
            Ejecutar("INSERT INTO distrib.T_PRESUPUESTO_DISTRIBUIDO ([PLAN], ANIO, MES, FECHA_ORD, COD_ITEM, COD_CLIDISTRIB, COD_POB, UNIDADES, VALORES) VALUES (@p0, 2031, 'Marzo', @p1, @p2, @p3, @p4, @p5, @p6)",
                     p(0), #3/1/2031#, item, cli, pob, CDec(p(1)), CDec(p(2)))
        Next
    End Sub

    ' Auditorías RX y DDD de marzo de 2031 y 2030: presentación propia (la del ítem) y una de la competencia.
    Private Sub Auditorias()
        Ejecutar("INSERT INTO dbo.T_PANEL_MEDICO (cod_medico_auditoria, cod_medico_fichero, nombre_medico, pobl_cod) VALUES (@p0, @p0, 'DR ' + @p0, @p1)", "TM" & n, pob)
        Ejecutar("INSERT INTO ddd.T_BRICK_DDD (cod_brick, brick, ciudad, provincia, pobl_cod) VALUES (@p0, 'BRICK ' + @p0, 'CIU', 'PROV ' + @p1, @p2)", brick, prov, pob)
        ' Own presentation in 2031 with 6, competitor in 2031 with 4 (the negated segment id
        ' stands for another presentation) and own in 2030 with 3; so RX gives lab 6, market 10
        ' and previous lab 3.
        For Each f In {({"2031-03-01", seg.ToString, "6"}), ({"2031-03-01", (-seg).ToString, "4"}), ({"2030-03-01", seg.ToString, "3"})}
            Ejecutar("INSERT INTO prescr.T_FACT_AUDITRX (ANIO, MES, fecha_ord, cod_medico_auditoria, cod_presentacion, COD_SEG, COD_COLAB, PRESCRIPCIONES) VALUES (YEAR(@p0), 'Marzo', @p0, @p1, @p2, @p3, @p4, @p5)",
                     CDate(f(0)), "TM" & n, CInt(f(1)), seg, colab, CDec(f(2)))
            Ejecutar("INSERT INTO ddd.T_FACT_AUDITVTA (ANIO, MES, fecha_ord, cod_brick, cod_presentacion, COD_SEG, COD_COLAB, TIPOVISITA, UNIDADES, VALORES) VALUES (YEAR(@p0), 'Marzo', @p0, @p1, @p2, @p3, @p4, 'SEDE', @p5, @p5 * 10)",
                     CDate(f(0)), brick, CInt(f(1)), seg, colab, CDec(f(2)) * 10)
        Next
    End Sub

    <Fact>
    Public Sub CubosDeVentaRotacionYPlanFiltranYComparanConElAnioAnterior()
        ' Masters go first because the fact rows use their codes.
        Maestros() : VentasYRotacion()
        Dim ventas As New Pharma360.DS_SP_GetFactSELLIN.SP_GetFactSELLINDataTable()
        Dim aVentas As New Pharma360.DS_SP_GetFactSELLINTableAdapters.SP_GetFactSELLINTableAdapter()
        aVentas.Fill(ventas, Filtro("cod_rep", colab.ToString, "2031-03-01"))
        ' Single works because the two March 2031 sales collapse into one row and the 2030 sale
        ' appears only as valor_venta_neto_ant.
        Dim v = ventas.Single()
        Assert.Equal({15D, 150D, 20D, 200D, 70D}, {v.unidades_reales, v.valor_venta_neto, v.unidades_plan, v.valor_plan, v.valor_venta_neto_ant})
        Assert.Equal({"REP " & colab, "SUP " & sup, "SEG " & lin, item}, {v.nombre_colab, v.nombres_sup, v.producto, v.item_id})

        Dim rotacion As New Pharma360.DS_SP_GetFactSELLOUT.SP_GetFactSELLOUTDataTable()
        Dim aRotacion As New Pharma360.DS_SP_GetFactSELLOUTTableAdapters.SP_GetFactSELLOUTTableAdapter()
        ' Rotation is filtered by population rather than rep; its rows carry no COD_COLAB, and the
        ' colaborador column still resolves to this rep.
        aRotacion.Fill(rotacion, Filtro("cod_poblacion", pob, "2031-03-01"))
        Dim r = rotacion.Single()
        Assert.Equal({3D, 30D, 8D, 80D, 14D}, {r.unidades_reales, r.venta_valores, r.unidades_plan, r.plan_valores, r.venta_valores_ant})
        Assert.Equal("REP " & colab, r.colaborador)

        Dim plan As New Pharma360.DS_SP_GetFactPresupuestoSELLINySELLOUT.SP_GetFactPresupuestoSELLINySELLOUTDataTable()
        Dim aPlan As New Pharma360.DS_SP_GetFactPresupuestoSELLINySELLOUTTableAdapters.SP_GetFactPresupuestoSELLINySELLOUTTableAdapter()
        aPlan.Fill(plan, "TODOS", Filtro("cod_poblacion", pob))
        Assert.Equal({"ROTACION", "VENTA DIRECTA"}, plan.Select(Function(p) p.origen_informacion).OrderBy(Function(x) x).ToArray())
        ' Single relies on the generated adapter clearing the table before each Fill, so only the
        ' ROTACION plan (80) remains.
        aPlan.Fill(plan, "ROTACION", Filtro("cod_poblacion", pob))
        Assert.Equal(80D, plan.Single().valor_plan)
        ' A plan name other than the known ones must make the procedure raise error number 50000
        ' rather than return an empty table.
        Dim ex = Assert.Throws(Of SqlException)(Sub() aPlan.Fill(plan, "OTRO PLAN", Filtro("cod_poblacion", pob)))
        Assert.Equal(50000, ex.Number)
    End Sub

    <Fact>
    Public Sub CubosDeAuditoriaYMixSeparanLaboratorioYMercado()
        ' Auditorias needs seg and pob from Maestros, so this order is required.
        Maestros() : VentasYRotacion() : Auditorias()
        Dim rx As New Pharma360.DS_SP_GetFactAuditRX.SP_GetFactAuditRXDataTable()
        Call New Pharma360.DS_SP_GetFactAuditRXTableAdapters.SP_GetFactAuditRXTableAdapter().Fill(rx, Filtro("cod_rep", colab.ToString, "2031-03-01"))
        Assert.Equal(6D, rx.Sum(Function(f) f.prescripciones_lab_act))
        Assert.Equal(10D, rx.Sum(Function(f) f.prescripciones_mdo_act))
        ' Previous-year lab prescriptions are null on rows that have no 2030 match, so those rows
        ' are skipped before summing the 3.
        Assert.Equal(3D, rx.Where(Function(f) Not f.Isprescripciones_lab_antNull).Sum(Function(f) f.prescripciones_lab_ant))

        Dim vta As New Pharma360.DS_SP_GetFactAuditVTA.SP_GetFactAuditVTADataTable()
        Call New Pharma360.DS_SP_GetFactAuditVTATableAdapters.SP_GetFactAuditVTATableAdapter().Fill(vta, Filtro("producto", seg.ToString, "2031-03-01"))
        Assert.Equal({60D, 100D, 600D}, {vta.Sum(Function(f) f.unidades_lab_act), vta.Sum(Function(f) f.unidades_mdo_act), vta.Sum(Function(f) f.ventas_lab_act)})
        ' The brick column carries the brick's name, 'BRICK ' + code, not its code.
        Assert.All(vta, Sub(f) Assert.Equal("BRICK " & brick, f.brick))

        Dim mix As New Pharma360.DS_SP_GetFactP360MIX.SP_GetFactP360MIXDataTable()
        Call New Pharma360.DS_SP_GetFactP360MIXTableAdapters.SP_GetFactP360MIXTableAdapter().Fill(mix, Filtro("cod_rep", colab.ToString, "2031-03-01"))
        ' The mix cube returns one row per source, with the four sources filled by the data above.
        Assert.Equal({"AUDIT RX", "AUDIT VENTAS", "SELLIN", "SELLOUT"}, mix.Select(Function(f) f.fuente).OrderBy(Function(x) x).ToArray())
        Dim sellin = mix.Single(Function(f) f.fuente = "SELLIN")
        Assert.Equal({150D, 200D, 70D}, {sellin.sellin_vta_act_valores, sellin.sellin_plan_act_valores, sellin.sellin_vta_ant_valores})
        Assert.Equal(6D, mix.Single(Function(f) f.fuente = "AUDIT RX").auditrx_lab_act_unidades)
    End Sub

    <Fact>
    Public Sub ReportesDeFuerzaDeVentasCalculanElPeriodoDelColaborador()
        Maestros() : VentasYRotacion() : Auditorias()
        Dim corte = #3/20/2031#
        Dim rxG As New Pharma360.DS_SP_GetFactAuditRXReporteGrafico.SP_GetFactAuditRXReporteGraficoDataTable()
        Dim aRxG As New Pharma360.DS_SP_GetFactAuditRXReporteGraficoTableAdapters.SP_GetFactAuditRXReporteGraficoTableAdapter()
        ' The graphic RX report takes the prefixed code 'R' + colab. With lab 6/3 and market 10/3,
        ' share is 6/10×100 = 60, lab growth (6−3)/3×100 = 100 and ie (6/3)/(10/3)×100 = 60.
        aRxG.Fill(rxG, corte, "R" & colab, "MAT")
        Dim g = rxG.Single()
        Assert.Equal({6D, 10D, 3D, 3D, 60D, 100D, 60D}, {g.lq_0, g.mq_0, g.lq_1, g.mq_1, g.participacion_q0, g.crecimientolaboratorio, g.ie})
        Dim rxS As New Pharma360.DS_SP_GetFactAuditRXReporteStandard.SP_GetFactAuditRXReporteStandardDataTable()
        ' The standard reports take the bare collaborator number instead of the prefixed code.
        Call New Pharma360.DS_SP_GetFactAuditRXReporteStandardTableAdapters.SP_GetFactAuditRXReporteStandardTableAdapter().Fill(rxS, corte, colab.ToString, "MTD")
        Assert.Equal("SEG " & lin, rxS.Single().segmento)

        Dim vtaG As New Pharma360.DS_SP_GetFactAuditVTAReporteGrafico.SP_GetFactAuditVTAReporteGraficoDataTable()
        ' The supervisor code reaches the rep's audits; YTD to 20 March gives DDD units lab 60,
        ' market 100, and 30 for both in the year before, since the 2030 row is own presentation
        ' only.
        Call New Pharma360.DS_SP_GetFactAuditVTAReporteGraficoTableAdapters.SP_GetFactAuditVTAReporteGraficoTableAdapter().Fill(vtaG, corte, "S" & sup, "YTD")
        Assert.Equal({60D, 100D, 30D, 30D}, {vtaG.Single().lq_0, vtaG.Single().mq_0, vtaG.Single().lq_1, vtaG.Single().mq_1})
        Dim vtaS As New Pharma360.DS_SP_GetFactAuditVTAReporteStandard.SP_GetFactAuditVTAReporteStandardDataTable()
        Call New Pharma360.DS_SP_GetFactAuditVTAReporteStandardTableAdapters.SP_GetFactAuditVTAReporteStandardTableAdapter().Fill(vtaS, corte, colab.ToString, "QTD")
        Assert.Equal(100D, vtaS.Single().mq_0)

        Dim rotG As New Pharma360.DS_SP_GetFactSELLOUTReporteGrafico.SP_GetFactSELLOUTReporteGraficoDataTable()
        Call New Pharma360.DS_SP_GetFactSELLOUTReporteGraficoTableAdapters.SP_GetFactSELLOUTReporteGraficoTableAdapter().Fill(rotG, corte, colab.ToString, "MAT")
        ' Compliance is value over plan: 30/80×100 = 37.5.
        Assert.Equal({30D, 80D, 37.5D}, {rotG.Single().valor_venta_neto, rotG.Single().valor_plan, rotG.Single().cump_valores})
        Dim rotS As New Pharma360.DS_SP_GetFactSELLOUTReporteStandard.SP_GetFactSELLOUTReporteStandardDataTable()
        Call New Pharma360.DS_SP_GetFactSELLOUTReporteStandardTableAdapters.SP_GetFactSELLOUTReporteStandardTableAdapter().Fill(rotS, corte, colab.ToString, "MAT")
        ' All sales fall in March, the month of the cut date, so the MTD value equals the MAT
        ' value of 30.
        Assert.Equal({30D, 14D, 30D}, {rotS.Single().valor_venta_neto, rotS.Single().valor_venta_neto_anterior, rotS.Single().valor_venta_mtd})
        Assert.Equal("REP " & colab, rotS.Single().representante)

        ' An unknown period option and an unknown collaborator code must each raise error 50000.
        Assert.Equal(50000, Assert.Throws(Of SqlException)(Sub() aRxG.Fill(rxG, corte, colab.ToString, "SEMANA")).Number)
        Assert.Equal(50000, Assert.Throws(Of SqlException)(Sub() aRxG.Fill(rxG, corte, "NADIE" & n, "MAT")).Number)
    End Sub

    <Fact>
    Public Sub ReportesPorPeriodosAgrupanPorLosCamposPedidos()
        Maestros() : VentasYRotacion()
        Dim corte = #3/20/2031#
        Dim ventas As New Pharma360.DS_SP_GetFactReporteSELLINPeriodos.SP_GetFactReporteSELLINPeriodosDataTable()
        Dim aVentas As New Pharma360.DS_SP_GetFactReporteSELLINPeriodosTableAdapters.SP_GetFactReporteSELLINPeriodosTableAdapter()
        ' Only the listed fields are grouped; region and client come back as empty strings, not
        ' null.
        aVentas.Fill(ventas, corte, "MAT", colab.ToString, "producto,fecha_ord", Filtro("cod_poblacion", pob))
        Dim v = ventas.Single()
        Assert.Equal({"SEG " & lin, "", ""}, {v.producto, v._region, v.cliente})
        ' March is the cut month, so MTD value and units (150, 15) equal the period totals; the
        ' yearly unit plan is the 20 of the direct-sale plan.
        Assert.Equal({150D, 200D, 70D, 150D, 15D, 20D}, {v.valor_venta_neto, v.valor_plan, v.valor_venta_neto_anterior, v.valor_venta_mtd, v.unidades_mtd, v.unidades_plan_anio_actual})
        ' An empty collaborator string leaves the rep unrestricted, and periodo echoes the option
        ' passed.
        aVentas.Fill(ventas, corte, "YTD", String.Empty, "region", Filtro("cod_poblacion", pob))
        Assert.Equal({"REG " & pob, "YTD"}, {ventas.Single()._region, ventas.Single().periodo})

        Dim rot As New Pharma360.DS_SP_GetFactReporteSELLOUTPeriodos.SP_GetFactReporteSELLOUTPeriodosDataTable()
        Call New Pharma360.DS_SP_GetFactReporteSELLOUTPeriodosTableAdapters.SP_GetFactReporteSELLOUTPeriodosTableAdapter().Fill(rot, corte, "MAT", "region,linea,producto,fecha_ord", Filtro("cod_poblacion", pob))
        Dim r = rot.Single()
        ' Grouping by fecha_ord yields anio and mes as text, "2031" and "Marzo".
        Assert.Equal({"REG " & pob, "LINEA " & lin, "2031", "Marzo"}, {r._region, r.linea, r.anio, r.mes})
        Assert.Equal({30D, 80D, 14D}, {r.valor_venta_neto, r.valor_plan, r.valor_venta_neto_anterior})
    End Sub

    <Fact>
    Public Sub B2BArmaLasVentasDiariasYSusArchivos()
        Maestros()
        Dim dia = New Date(2031, 7, n Mod 28 + 1), usuario = "p20_" & n
        ' Two daily rows of 2 and 1 units at ten per unit sum to 3 units and 30.
        For Each u In {2D, 1D}
            Ejecutar("INSERT INTO dbo.T_VENTASREAL_DIARIA (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, POBL_COD, COD_COLAB, UNIDADES, VALOR_VENTA_NETO) VALUES (@p0, 2031, 'Julio', @p1, @p2, @p3, @p4, @p5, @p5 * 10)",
                     dia, item, cli, pob, colab, u)
        Next
        Dim sellin As New Pharma360.DS_SP_GetB2BSELLIN.SP_GetB2BSELLINDataTable()
        Call New Pharma360.DS_SP_GetB2BSELLINTableAdapters.SP_GetB2BSELLINTableAdapter().Fill(sellin, dia, dia, usuario)
        ' Other tests may have rows for the same day, so the row is picked by this test's client
        ' code.
        Dim s = sellin.Single(Function(f) f.STORE_CODE = cli)
        Assert.Equal({3D, 30D}, {s.INDIRECT_SHIPMENTS_CUSTOMER_UNITS, s.INDIRECT_SHIPMENTS_AMOUNT})
        Assert.Equal(dia, s.FECHA_ORD)

        Dim b2b As New Pharma360.DS_SP_GetB2B.SP_GetB2BDataTable()
        Dim aB2b As New Pharma360.DS_SP_GetB2BTableAdapters.SP_GetB2BTableAdapter()
        aB2b.Fill(b2b, "VENTAS DIARIAS", dia, dia, usuario)
        ' The first row is a header; data rows are pipe-separated, with the date as yyyyMMdd.
        Assert.StartsWith("FECHA|", b2b(0).INFORMACION)
        Assert.Contains(dia.ToString("yyyyMMdd") & "|" & cli & "|" & item & "|3|30", b2b.Select(Function(f) f.INFORMACION))
        aB2b.Fill(b2b, "FUERZA VENTAS", dia, dia, usuario)
        Assert.Contains(colab & "|REP " & colab & "|" & sup & "|SUP " & sup, b2b.Select(Function(f) f.INFORMACION))
        ' Exactly two log rows whose action starts with 'B2B ' must exist for this user after the
        ' calls above.
        Assert.Equal(2, CInt(Ejecutar("SELECT COUNT(*) FROM dbo.T_LOG_CONECCIONYACCIONES WHERE USUARIO = @p0 AND ACCION LIKE 'B2B %'", usuario)))
        ' The rejected file type comes after the count, so any log row it might write cannot
        ' change that assertion.
        Assert.Equal(50000, Assert.Throws(Of SqlException)(Sub() aB2b.Fill(b2b, "STOCK", dia, dia, usuario)).Number)
    End Sub

    <Fact>
    Public Sub BricksYPoblacionesSeparanAsociadosDeNoAsociados()
        Maestros()
        ' Both bricks sit in this test's population and province; only brick A is assigned to the
        ' rep below.
        Ejecutar("INSERT INTO ddd.T_BRICK_DDD (cod_brick, brick, ciudad, provincia, pobl_cod) VALUES (@p0, 'BRICK A', 'CIU', 'PROV', @p1)", brick & "A", pob)
        Ejecutar("INSERT INTO ddd.T_BRICK_DDD (cod_brick, brick, ciudad, provincia, pobl_cod) VALUES (@p0, 'BRICK B', 'CIU', 'PROV', @p1)", brick & "B", pob)
        Ejecutar("INSERT INTO ddd.T_BRICK_REP_SEG (ANIO, MES, COD_COLAB, COD_SEG, COD_BRICK, TIPOVISITA) " &
                 "SELECT CAST(a.valor AS int), m.valor, @p0, @p1, @p2, 'SEDE' FROM dbo.T_PARAMETROS a, dbo.T_PARAMETROS m " &
                 "WHERE a.parametro = 'ANIO_BRICKS_X_COLABORADOR_VIGENTE' AND m.parametro = 'MES_BRICKS_X_COLABORADOR_VIGENTE'", colab, seg, brick & "A")
        ' The current brick version is read back so the associated/non-associated query asks for
        ' the same year and month as the assignment.
        Dim anio = CStr(Ejecutar("SELECT valor FROM dbo.T_PARAMETROS WHERE parametro = 'ANIO_BRICKS_X_COLABORADOR_VIGENTE'"))
        Dim mes = CStr(Ejecutar("SELECT valor FROM dbo.T_PARAMETROS WHERE parametro = 'MES_BRICKS_X_COLABORADOR_VIGENTE'"))

        Dim libres As New Pharma360.DS_SP_GetBricksNoAsociadosxProvincia.SP_GetBricksNoAsociadosxProvinciaDataTable()
        ' The unassigned list for the province must hold only brick B.
        Call New Pharma360.DS_SP_GetBricksNoAsociadosxProvinciaTableAdapters.SP_GetBricksNoAsociadosxProvinciaTableAdapter().Fill(libres, prov)
        Assert.Equal({brick & "B"}, libres.Select(Function(f) f.cod_brick).ToArray())

        Dim bricks As New Pharma360.DS_SP_GetBricksAsociadosyNoAsociadosxColaborador.SP_GetBricksAsociadosyNoAsociadosxColaboradorDataTable()
        Call New Pharma360.DS_SP_GetBricksAsociadosyNoAsociadosxColaboradorTableAdapters.SP_GetBricksAsociadosyNoAsociadosxColaboradorTableAdapter().Fill(bricks, prov, colab.ToString, anio, mes)
        ' Ordered by code, the "A" brick comes before "B", giving ASOCIADO then NO ASOCIADO.
        Assert.Equal({"ASOCIADO", "NO ASOCIADO"}, bricks.OrderBy(Function(f) f.cod_brick).Select(Function(f) f.asociado).ToArray())

        Dim poblaciones As New Pharma360.RepsxPoblacionNoAsocDataSet.SP_GetPoblacionesNoAsociadasxProvinciaDataTable()
        Dim aPob As New Pharma360.RepsxPoblacionNoAsocDataSetTableAdapters.SP_GetPoblacionesNoAsociadasxProvinciaTableAdapter()
        ' The population was assigned to the rep in the current population version by Maestros, so
        ' it is associated.
        aPob.Fill(poblaciones, prov, colab.ToString, CStr(Ejecutar("SELECT valor FROM dbo.T_PARAMETROS WHERE parametro = 'ANIO_POBLACIONES_X_COLABORADOR_VIGENTE'")),
                  CStr(Ejecutar("SELECT valor FROM dbo.T_PARAMETROS WHERE parametro = 'MES_POBLACIONES_X_COLABORADOR_VIGENTE'")))
        Assert.Equal("ASOCIADO", poblaciones.Single().asociado)
        ' The supervisor has no assignment in 1999/Enero, so the same population comes back not
        ' associated.
        aPob.Fill(poblaciones, prov, sup.ToString, "1999", "Enero")
        Assert.Equal("NO ASOCIADO", poblaciones.Single().asociado)
    End Sub

    <Fact>
    Public Sub PivoteMultidimensionalSumaLasMedidasMultiperiodo()
        Maestros() : VentasYRotacion()
        Dim dimensiones As New DataTable()
        ' Column names, including QueryDimentionName, are the ones ObtenerDatosParaPivotGrid
        ' reads; the alias becomes the result column.
        dimensiones.Columns.Add("QueryDimentionName", GetType(String)) : dimensiones.Columns.Add("QueryDimentionNameAlias", GetType(String))
        dimensiones.Rows.Add("PRODUCTO", "Producto") : dimensiones.Rows.Add("COLABORADOR", "Colaborador")
        Dim medidas As New DataTable()
        medidas.Columns.Add("AggregationName", GetType(String)) : medidas.Columns.Add("QueryMeasureName", GetType(String)) : medidas.Columns.Add("QueryMeasureAlias", GetType(String))
        ' Each measure pairs an aggregation with the result column it fills, for example MAT_0
        ' into MatAct.
        medidas.Rows.Add("MAT_0", "MatAct", "MAT") : medidas.Rows.Add("MAT_1", "MatAnt", "MAT-1") : medidas.Rows.Add("MONTH_1", "Mes_1", "Mes -1")
        Dim datos = Pharma360.ObtenerDatosParaPivotGrid("dbo.VENTAS_FACT_PRUEBA", #3/1/2031#, dimensiones, medidas)
        Dim fila = datos.Tables(0).AsEnumerable().Single(Function(f) f("COLABORADOR").ToString() = "REP " & colab)
        ' For March 2031, MAT holds the 150 of 2031, the previous MAT the 70 of 2030, and the
        ' month before (February) has no sales, so 0.
        Assert.Equal({150D, 70D, 0D}, {CDec(fila("MatAct")), CDec(fila("MatAnt")), CDec(fila("Mes_1"))})
        Dim ex = Assert.Throws(Of Pharma360.BusinessP360Exception)(Sub() Pharma360.ObtenerDatosParaPivotGrid("dbo.NO_EXISTE_" & n, #3/1/2031#, dimensiones, medidas))
        ' A missing table surfaces as a BusinessP360Exception whose code is the text "50000", not
        ' a SqlException.
        Assert.Equal("50000", ex.errorP360Code)
    End Sub

End Class
