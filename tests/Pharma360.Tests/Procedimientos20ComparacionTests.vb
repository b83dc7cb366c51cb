' Opción de comparación de periodos de los cubos y medidas de los resúmenes por periodos de los reportes del centro
' (src/Database/Principal/07_procedures_20.sql), por los TableAdapters del programa contra el sustituto de SQL Server,
' sobre filas propias de cada prueba (años 9000 a 9491, códigos únicos).
<Collection("VariablesGlobalesP360")>
Public Class Procedimientos20ComparacionTests

    Private ReadOnly n As Integer = NumeroUnico()
    Private ReadOnly anio As Integer = 9002 + n Mod 490

    Sub New()
        Pharma360.vg_connectionStringP360 = Pharma360.GetConnectionStringySeteaAmbienteP360(True)
    End Sub

    ' El colaborador n, que visita la población CP n en la versión vigente, y en cada mes dado venta, rotación, RX y DDD
    ' del valor dado.
    Private Sub Hechos(meses As IEnumerable(Of (Fecha As Date, Valor As Decimal)))
        Ejecutar("INSERT INTO dbo.T_COLABORADOR (COD_COLAB, T_C_COD_COLAB, CODIGO, NOMBRE, COD_TIPO) VALUES (@p0, @p0, 'C' + CAST(@p0 AS varchar(10)), 'REP ' + CAST(@p0 AS varchar(10)), 1)", n)
        Ejecutar("INSERT INTO dbo.T_POBLACIONXREPRESXVISITA (ANIO, MES, COD_SUP, COD_COLAB, COD_POB, TIPO) " &
                 "SELECT CAST(a.valor AS int), m.valor, @p0, @p0, @p1, 'SEDE' FROM dbo.T_PARAMETROS a, dbo.T_PARAMETROS m " &
                 "WHERE a.parametro = 'ANIO_POBLACIONES_X_COLABORADOR_VIGENTE' AND m.parametro = 'MES_POBLACIONES_X_COLABORADOR_VIGENTE'", n, "CP" & n)
        For Each m In meses
            Ejecutar("INSERT INTO dbo.T_VENTASREAL (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, POBL_COD, COD_COLAB, UNIDADES, VALOR_VENTA_NETO) VALUES (@p0, YEAR(@p0), 'M', @p1, @p2, @p3, @p4, 1, @p5); " &
                     "INSERT INTO dbo.T_ROTACION_FACT (ANIO, MES, fecha_ord, COD_ITEM, COD_CLIDISTRIB, POBL_COD, UNIDADES, VALORES) VALUES (YEAR(@p0), 'M', @p0, @p1, @p2, @p3, 1, @p5); " &
                     "INSERT INTO prescr.T_FACT_AUDITRX (ANIO, MES, fecha_ord, cod_medico_auditoria, cod_presentacion, COD_SEG, COD_COLAB, PRESCRIPCIONES) VALUES (YEAR(@p0), 'M', @p0, @p1, -1, -1, @p4, @p5); " &
                     "INSERT INTO ddd.T_FACT_AUDITVTA (ANIO, MES, fecha_ord, cod_brick, cod_presentacion, COD_SEG, COD_COLAB, TIPOVISITA, UNIDADES, VALORES) VALUES (YEAR(@p0), 'M', @p0, @p1, -1, -1, @p4, 'SEDE', 1, @p5)",
                     m.Fecha, "CI" & n, "CC" & n, "CP" & n, n, m.Valor)
        Next
    End Sub

    ' El filtro como lo escribe el panel de filtros: el colaborador, el mes marcado y la opción de comparación.
    Private Function Filtro(mes As Date, opcion As String) As DataTable
        Dim t = Pharma360.Module_FiltrosReportes.crearTablaFiltroReportes()
        For Each c In {({"cod_rep", n.ToString}), ({"fecha", mes.ToString("yyyy-MM-dd")}), ({"opcion_comparacion", opcion})}
            Pharma360.Module_FiltrosGeneralesCubos.registraCampoenTablaFiltroReportesDesdeCampo(1, t, c(0), c(1))
        Next
        Return t
    End Function

    Private Shared Function Suma(t As DataTable, columna As String) As Decimal
        Return CDec(t.Compute("SUM(" & columna & ")", ""))
    End Function

    ' Un valor por mes en tres años (1 en enero del primero a 36 en diciembre del último) y mayo del último marcado: en los
    ' cinco cubos cada opción suma su periodo hasta mayo y el periodo con que se compara (MAT los doce meses anteriores,
    ' YTD, QTD y MLY los mismos meses del año anterior, TRI los tres meses anteriores, MTD el mes anterior), mostrado en
    ' los meses del periodo actual.
    <Fact>
    Public Sub CubosComparanElPeriodoDeLaOpcionElegida()
        Hechos(Enumerable.Range(1, 36).Select(Function(j) (New Date(anio - 2, 1, 1).AddMonths(j - 1), CDec(j))))
        Dim mayo = New Date(anio, 5, 1)
        For Each c In {("MAT", 282D, 138D, 12), ("YTD", 135D, 75D, 5), ("QTD", 57D, 33D, 2), ("TRI", 84D, 75D, 3), ("MTD", 29D, 28D, 1), ("MLY", 29D, 17D, 1)}
            Dim ventas As New Pharma360.DS_SP_GetFactSELLIN.SP_GetFactSELLINDataTable()
            Call New Pharma360.DS_SP_GetFactSELLINTableAdapters.SP_GetFactSELLINTableAdapter().Fill(ventas, Filtro(mayo, c.Item1))
            Dim rotacion As New Pharma360.DS_SP_GetFactSELLOUT.SP_GetFactSELLOUTDataTable()
            Call New Pharma360.DS_SP_GetFactSELLOUTTableAdapters.SP_GetFactSELLOUTTableAdapter().Fill(rotacion, Filtro(mayo, c.Item1))
            Dim rx As New Pharma360.DS_SP_GetFactAuditRX.SP_GetFactAuditRXDataTable()
            Call New Pharma360.DS_SP_GetFactAuditRXTableAdapters.SP_GetFactAuditRXTableAdapter().Fill(rx, Filtro(mayo, c.Item1))
            Dim ddd As New Pharma360.DS_SP_GetFactAuditVTA.SP_GetFactAuditVTADataTable()
            Call New Pharma360.DS_SP_GetFactAuditVTATableAdapters.SP_GetFactAuditVTATableAdapter().Fill(ddd, Filtro(mayo, c.Item1))
            Dim mix As New Pharma360.DS_SP_GetFactP360MIX.SP_GetFactP360MIXDataTable()
            Call New Pharma360.DS_SP_GetFactP360MIXTableAdapters.SP_GetFactP360MIXTableAdapter().Fill(mix, Filtro(mayo, c.Item1))
            Assert.Equal(Enumerable.Repeat({c.Item2, c.Item3}, 8).SelectMany(Function(x) x),
                         {Suma(ventas, "valor_venta_neto"), Suma(ventas, "valor_venta_neto_ant"), Suma(rotacion, "venta_valores"), Suma(rotacion, "venta_valores_ant"),
                          Suma(rx, "prescripciones_mdo_act"), Suma(rx, "prescripciones_mdo_ant"), Suma(ddd, "ventas_mdo_act"), Suma(ddd, "ventas_mdo_ant"),
                          Suma(mix, "sellin_vta_act_valores"), Suma(mix, "sellin_vta_ant_valores"), Suma(mix, "sellout_rot_act_valores"), Suma(mix, "sellout_rot_ant_valores"),
                          Suma(mix, "auditrx_mdo_act_unidades"), Suma(mix, "auditrx_mdo_ant_unidades"), Suma(mix, "auditventas_mdo_act_valores"), Suma(mix, "auditventas_mdo_ant_valores")})
            Assert.Equal(Enumerable.Range(1 - c.Item4, c.Item4).Select(Function(i) mayo.AddMonths(i)), ventas.Select(Function(f) f.fecha_ord).Distinct().OrderBy(Function(f) f))
        Next
    End Sub

    ' Resúmenes de venta y de rotación por periodos de los reportes gerencial y tácticos, con una venta de abril sin plan,
    ' sin venta del año anterior ni del mes de corte (mayo): cada medida vuelve como número.
    <Fact>
    Public Sub ReportesPorPeriodosDevuelvenCadaMedidaComoNumero()
        Hechos({(New Date(anio, 4, 1), 10D)})
        Dim corte = New Date(anio, 5, 20), filtro = Pharma360.Module_FiltrosReportes.crearTablaFiltroReportes()
        Pharma360.Module_FiltrosGeneralesCubos.registraCampoenTablaFiltroReportesDesdeCampo(1, filtro, "cod_rep", n.ToString)
        Dim ventas As New Pharma360.DS_SP_GetFactReporteSELLINPeriodos.SP_GetFactReporteSELLINPeriodosDataTable()
        Call New Pharma360.DS_SP_GetFactReporteSELLINPeriodosTableAdapters.SP_GetFactReporteSELLINPeriodosTableAdapter().Fill(ventas, corte, "MAT", String.Empty, "region,linea,fecha_ord", filtro)
        Dim rotacion As New Pharma360.DS_SP_GetFactReporteSELLOUTPeriodos.SP_GetFactReporteSELLOUTPeriodosDataTable()
        Call New Pharma360.DS_SP_GetFactReporteSELLOUTPeriodosTableAdapters.SP_GetFactReporteSELLOUTPeriodosTableAdapter().Fill(rotacion, corte, "MAT", "region,linea,producto,fecha_ord", filtro)
        For Each t As DataTable In {ventas, rotacion}
            Assert.Equal(10D, Suma(t, "valor_venta_neto"))
            Assert.Empty(t.Columns.Cast(Of DataColumn)().Where(Function(col) t.Rows(0).IsNull(col)).Select(Function(col) col.ColumnName))
        Next
    End Sub

End Class
