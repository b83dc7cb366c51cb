-- Procedimientos de los cubos de hechos, los reportes por periodos, el B2B y las consultas de bricks y poblaciones.

-- Hechos de la auditoría de prescripciones (RX) por médico y presentación, con el segmento y el colaborador asignados
-- al procesarla (prescr.SP_ProcesarInformacionAuditRX).
IF OBJECT_ID('prescr.T_FACT_AUDITRX') IS NULL
CREATE TABLE [prescr].[T_FACT_AUDITRX] (
    [ANIO] int NOT NULL,
    [MES] varchar(12) NOT NULL,
    [fecha_ord] datetime NOT NULL,
    [cod_medico_auditoria] varchar(20) NOT NULL,
    [cod_presentacion] int NOT NULL,
    [COD_SEG] int,
    [COD_COLAB] int,
    [PRESCRIPCIONES] decimal(18,4),
    [fechaTransaccion] datetime DEFAULT GETDATE(),
    [usuario] varchar(12)
)
GO

-- Hechos de la auditoría de ventas de mercado (DDD) por brick y presentación (ddd.SP_ProcesarInformacionAuditVTA).
IF OBJECT_ID('ddd.T_FACT_AUDITVTA') IS NULL
CREATE TABLE [ddd].[T_FACT_AUDITVTA] (
    [ANIO] int NOT NULL,
    [MES] varchar(12) NOT NULL,
    [fecha_ord] datetime NOT NULL,
    [cod_brick] varchar(20) NOT NULL,
    [cod_presentacion] int NOT NULL,
    [COD_SEG] int,
    [COD_COLAB] int,
    [TIPOVISITA] varchar(4),
    [UNIDADES] decimal(18,4),
    [VALORES] decimal(18,4),
    [fechaTransaccion] datetime DEFAULT GETDATE(),
    [usuario] varchar(12)
)
GO

-- Vista de ventas que frmDataFactMultidimensional_P360 consulta por omisión.
CREATE VIEW [dbo].[VENTAS_FACT_PRUEBA] AS
SELECT v.fecha_ord AS FECHA_ORD, l.NOMBRE AS LINEA, s.DES_SEGMENTO AS PRODUCTO, i.ITEM AS ITEM, c.NOMBRE AS COLABORADOR,
       p.REGION, p.CIUDAD, v.UNIDADES, v.VALOR_VENTA_NETO AS VALOR
FROM dbo.T_VENTASREAL v
LEFT JOIN dbo.T_ITEMS i ON i.ITEM_ID = v.COD_ITEM
LEFT JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = i.COD_PRODUCTO
LEFT JOIN dbo.T_LINEAS l ON l.COD_LINEA = s.COD_LINEA
LEFT JOIN dbo.T_COLABORADOR c ON c.COD_COLAB = v.COD_COLAB
LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = v.POBL_COD
GO

-- Conjuntos de dimensiones que dejan pasar los filtros de reportes: meses (#f_meses, año*12+mes), segmentos (#f_seg),
-- ítems (#f_items), poblaciones (#f_pobl) y colaboradores (#f_colab, con el equipo de un supervisor elegido).
-- Quien llama crea las tablas; una tabla vacía significa que esa dimensión no se filtra. Los meses son los del periodo
-- de opcion_comparacion que termina en cada mes marcado (MAT los doce meses hasta él, YTD desde enero, QTD desde el
-- inicio de su trimestre, TRI los tres meses hasta él, MTD y MLY el mes solo), y @p_desfase los meses que lo separan del
-- periodo con que se compara (MTD 1, TRI 3, los demás 12).
CREATE PROCEDURE [dbo].[SP_FiltrosReportesDimensiones]
    @p_tablaFiltroReportes dbo.Type_TablaFiltroReportes READONLY,
    @p_desfase int = 12 OUTPUT
AS
BEGIN
    DECLARE @opcion varchar(20), @i int;
    SELECT @opcion = MAX(opcion_comparacion) FROM @p_tablaFiltroReportes;
    SET @p_desfase = CASE @opcion WHEN 'MTD' THEN 1 WHEN 'TRI' THEN 3 ELSE 12 END;
    SET @i = 0;
    WHILE @i < 12
    BEGIN
        INSERT INTO #f_meses (k) SELECT DISTINCT YEAR(fecha) * 12 + MONTH(fecha) - @i FROM @p_tablaFiltroReportes
        WHERE fecha IS NOT NULL AND @i <= CASE @opcion WHEN 'MAT' THEN 11 WHEN 'YTD' THEN MONTH(fecha) - 1 WHEN 'QTD' THEN (MONTH(fecha) - 1) % 3 WHEN 'TRI' THEN 2 ELSE 0 END;
        SET @i = @i + 1;
    END
    IF EXISTS (SELECT 1 FROM @p_tablaFiltroReportes WHERE producto IS NOT NULL OR cod_linea IS NOT NULL OR linea IS NOT NULL)
    BEGIN
        INSERT INTO #f_seg (cod)
        SELECT s.COD_SEG FROM ddd.T_SEGMENTOS s LEFT JOIN dbo.T_LINEAS l ON l.COD_LINEA = s.COD_LINEA
        WHERE (NOT EXISTS (SELECT 1 FROM @p_tablaFiltroReportes WHERE producto IS NOT NULL)
               OR CAST(s.COD_SEG AS varchar(20)) IN (SELECT producto FROM @p_tablaFiltroReportes WHERE producto IS NOT NULL)
               OR s.DES_SEGMENTO IN (SELECT producto FROM @p_tablaFiltroReportes WHERE producto IS NOT NULL))
          AND (NOT EXISTS (SELECT 1 FROM @p_tablaFiltroReportes WHERE cod_linea IS NOT NULL)
               OR s.COD_LINEA IN (SELECT cod_linea FROM @p_tablaFiltroReportes WHERE cod_linea IS NOT NULL))
          AND (NOT EXISTS (SELECT 1 FROM @p_tablaFiltroReportes WHERE linea IS NOT NULL)
               OR l.NOMBRE IN (SELECT linea FROM @p_tablaFiltroReportes WHERE linea IS NOT NULL));
        IF NOT EXISTS (SELECT 1 FROM #f_seg) INSERT INTO #f_seg (cod) VALUES (-1);
    END
    IF EXISTS (SELECT 1 FROM @p_tablaFiltroReportes WHERE cod_item IS NOT NULL OR item IS NOT NULL) OR EXISTS (SELECT 1 FROM #f_seg)
    BEGIN
        INSERT INTO #f_items (id)
        SELECT i.ITEM_ID FROM dbo.T_ITEMS i
        WHERE (NOT EXISTS (SELECT 1 FROM #f_seg) OR i.COD_PRODUCTO IN (SELECT cod FROM #f_seg))
          AND (NOT EXISTS (SELECT 1 FROM @p_tablaFiltroReportes WHERE cod_item IS NOT NULL)
               OR i.ITEM_ID IN (SELECT cod_item FROM @p_tablaFiltroReportes WHERE cod_item IS NOT NULL)
               OR i.ITEM_COD IN (SELECT cod_item FROM @p_tablaFiltroReportes WHERE cod_item IS NOT NULL))
          AND (NOT EXISTS (SELECT 1 FROM @p_tablaFiltroReportes WHERE item IS NOT NULL)
               OR i.ITEM IN (SELECT item FROM @p_tablaFiltroReportes WHERE item IS NOT NULL));
        IF NOT EXISTS (SELECT 1 FROM #f_items) INSERT INTO #f_items (id) VALUES ('');
    END
    IF EXISTS (SELECT 1 FROM @p_tablaFiltroReportes WHERE cod_poblacion IS NOT NULL OR poblacion IS NOT NULL OR ciudad IS NOT NULL OR region IS NOT NULL OR provincia IS NOT NULL)
    BEGIN
        INSERT INTO #f_pobl (cod)
        SELECT p.POBL_COD FROM dbo.T_POBLACION p
        WHERE (NOT EXISTS (SELECT 1 FROM @p_tablaFiltroReportes WHERE cod_poblacion IS NOT NULL)
               OR p.POBL_COD IN (SELECT cod_poblacion FROM @p_tablaFiltroReportes WHERE cod_poblacion IS NOT NULL))
          AND (NOT EXISTS (SELECT 1 FROM @p_tablaFiltroReportes WHERE poblacion IS NOT NULL)
               OR p.POBLACION IN (SELECT poblacion FROM @p_tablaFiltroReportes WHERE poblacion IS NOT NULL))
          AND (NOT EXISTS (SELECT 1 FROM @p_tablaFiltroReportes WHERE ciudad IS NOT NULL)
               OR p.CIUDAD IN (SELECT ciudad FROM @p_tablaFiltroReportes WHERE ciudad IS NOT NULL))
          AND (NOT EXISTS (SELECT 1 FROM @p_tablaFiltroReportes WHERE region IS NOT NULL)
               OR p.REGION IN (SELECT region FROM @p_tablaFiltroReportes WHERE region IS NOT NULL))
          AND (NOT EXISTS (SELECT 1 FROM @p_tablaFiltroReportes WHERE provincia IS NOT NULL)
               OR p.PROVINCIA IN (SELECT provincia FROM @p_tablaFiltroReportes WHERE provincia IS NOT NULL));
        IF NOT EXISTS (SELECT 1 FROM #f_pobl) INSERT INTO #f_pobl (cod) VALUES ('');
    END
    IF EXISTS (SELECT 1 FROM @p_tablaFiltroReportes WHERE cod_rep IS NOT NULL OR representante IS NOT NULL OR supervisor IS NOT NULL)
    BEGIN
        INSERT INTO #f_colab (cod)
        SELECT c.COD_COLAB FROM dbo.T_COLABORADOR c LEFT JOIN dbo.T_COLABORADOR s ON s.COD_COLAB = c.T_C_COD_COLAB
        WHERE (NOT EXISTS (SELECT 1 FROM @p_tablaFiltroReportes WHERE cod_rep IS NOT NULL)
               OR CAST(c.COD_COLAB AS varchar(20)) IN (SELECT cod_rep FROM @p_tablaFiltroReportes WHERE cod_rep IS NOT NULL)
               OR CAST(c.T_C_COD_COLAB AS varchar(20)) IN (SELECT cod_rep FROM @p_tablaFiltroReportes WHERE cod_rep IS NOT NULL))
          AND (NOT EXISTS (SELECT 1 FROM @p_tablaFiltroReportes WHERE representante IS NOT NULL)
               OR c.NOMBRE IN (SELECT representante FROM @p_tablaFiltroReportes WHERE representante IS NOT NULL))
          AND (NOT EXISTS (SELECT 1 FROM @p_tablaFiltroReportes WHERE supervisor IS NOT NULL)
               OR s.NOMBRE IN (SELECT supervisor FROM @p_tablaFiltroReportes WHERE supervisor IS NOT NULL));
        IF NOT EXISTS (SELECT 1 FROM #f_colab) INSERT INTO #f_colab (cod) VALUES (-1);
    END
END
GO

-- Meses del periodo de un reporte (año*12+mes, de @kIni a @kFin): MTD el mes de corte, QTD el trimestre hasta el corte,
-- YTD el año hasta el corte, MAT los doce meses hasta el corte; y el colaborador de @p_agrupamiento (código, CODIGO o
-- nombre; vacío = todos). Un periodo o un colaborador que no existen son un error.
CREATE PROCEDURE [dbo].[SP_VentanaReportes]
    @p_fechaCorte datetime,
    @p_periodo varchar(20),
    @p_agrupamiento varchar(100),
    @kIni int OUTPUT,
    @kFin int OUTPUT,
    @colab int OUTPUT
AS
BEGIN
    SET @colab = NULL;
    SET @kFin = YEAR(@p_fechaCorte) * 12 + MONTH(@p_fechaCorte);
    SET @kIni = CASE UPPER(ISNULL(@p_periodo, '')) WHEN 'MAT' THEN @kFin - 11 WHEN 'YTD' THEN YEAR(@p_fechaCorte) * 12 + 1
                     WHEN 'QTD' THEN @kFin - (MONTH(@p_fechaCorte) - 1) % 3 WHEN 'MTD' THEN @kFin WHEN '' THEN @kFin END;
    IF @p_fechaCorte IS NULL OR @kIni IS NULL
    BEGIN
        SET @kIni = NULL;
        RAISERROR('Periodo no válido: %s. Use MTD, QTD, YTD o MAT con una fecha de corte.', 16, 1, @p_periodo);
        RETURN;
    END
    IF ISNULL(@p_agrupamiento, '') <> ''
    BEGIN
        SELECT @colab = MIN(COD_COLAB) FROM dbo.T_COLABORADOR
        WHERE CAST(COD_COLAB AS varchar(20)) = @p_agrupamiento OR CODIGO = @p_agrupamiento OR NOMBRE = @p_agrupamiento;
        IF @colab IS NULL
        BEGIN
            SET @kIni = NULL;
            RAISERROR('El colaborador %s no existe.', 16, 1, @p_agrupamiento);
            RETURN;
        END
    END
END
GO

-- Cubo de ventas (sell in): venta real (dbo.T_VENTASREAL) y plan de venta directa (distrib.T_PRESUPUESTO_DISTRIBUIDO)
-- de los meses, ítems, poblaciones y colaboradores del filtro, junto a la venta y el plan del periodo con que se comparan.
CREATE PROCEDURE [dbo].[SP_GetFactSELLIN]
    @p_tablaFiltroReportes dbo.Type_TablaFiltroReportes READONLY
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @inicioFiscal int, @desfase int;
    SELECT @inicioFiscal = CAST(valor AS int) FROM dbo.T_PARAMETROS WHERE parametro = 'PERIODO_FISCAL_INICIO';
    SET @inicioFiscal = ISNULL(@inicioFiscal, 1);
    IF OBJECT_ID('tempdb..#f_meses') IS NOT NULL OR OBJECT_ID('#f_meses') IS NOT NULL DROP TABLE #f_meses;
    IF OBJECT_ID('tempdb..#f_seg') IS NOT NULL OR OBJECT_ID('#f_seg') IS NOT NULL DROP TABLE #f_seg;
    IF OBJECT_ID('tempdb..#f_items') IS NOT NULL OR OBJECT_ID('#f_items') IS NOT NULL DROP TABLE #f_items;
    IF OBJECT_ID('tempdb..#f_pobl') IS NOT NULL OR OBJECT_ID('#f_pobl') IS NOT NULL DROP TABLE #f_pobl;
    IF OBJECT_ID('tempdb..#f_colab') IS NOT NULL OR OBJECT_ID('#f_colab') IS NOT NULL DROP TABLE #f_colab;
    IF OBJECT_ID('tempdb..#u') IS NOT NULL OR OBJECT_ID('#u') IS NOT NULL DROP TABLE #u;
    CREATE TABLE #f_meses (k int);
    CREATE TABLE #f_seg (cod int);
    CREATE TABLE #f_items (id varchar(20));
    CREATE TABLE #f_pobl (cod varchar(12));
    CREATE TABLE #f_colab (cod int);
    EXEC dbo.SP_FiltrosReportesDimensiones @p_tablaFiltroReportes, @desfase OUTPUT;
    IF NOT EXISTS (SELECT 1 FROM #f_meses)
        INSERT INTO #f_meses (k) SELECT DISTINCT YEAR(fecha_ord) * 12 + MONTH(fecha_ord) FROM dbo.T_VENTASREAL;
    CREATE TABLE #u (fecha_ord datetime, item_id varchar(20), cod_clidistrib varchar(20), pobl_cod varchar(12), cod_colab int,
                     un decimal(18,4), vn decimal(18,4), up decimal(18,4), vp decimal(18,4), vn_ant decimal(18,4), vp_ant decimal(18,4), cpv decimal(18,4));
    INSERT INTO #u (fecha_ord, item_id, cod_clidistrib, pobl_cod, cod_colab, un, vn)
    SELECT DATEFROMPARTS(YEAR(v.fecha_ord), MONTH(v.fecha_ord), 1), v.COD_ITEM, v.COD_CLIDISTRIB, v.POBL_COD, v.COD_COLAB, v.UNIDADES, v.VALOR_VENTA_NETO
    FROM dbo.T_VENTASREAL v WHERE YEAR(v.fecha_ord) * 12 + MONTH(v.fecha_ord) IN (SELECT k FROM #f_meses);
    INSERT INTO #u (fecha_ord, item_id, cod_clidistrib, pobl_cod, cod_colab, vn_ant)
    SELECT DATEADD(month, @desfase, DATEFROMPARTS(YEAR(v.fecha_ord), MONTH(v.fecha_ord), 1)), v.COD_ITEM, v.COD_CLIDISTRIB, v.POBL_COD, v.COD_COLAB, v.VALOR_VENTA_NETO
    FROM dbo.T_VENTASREAL v WHERE YEAR(v.fecha_ord) * 12 + MONTH(v.fecha_ord) + @desfase IN (SELECT k FROM #f_meses);
    INSERT INTO #u (fecha_ord, item_id, cod_clidistrib, pobl_cod, cod_colab, up, vp, cpv)
    SELECT DATEFROMPARTS(YEAR(d.FECHA_ORD), MONTH(d.FECHA_ORD), 1), d.COD_ITEM, d.COD_CLIDISTRIB, d.COD_POB,
           (SELECT c.COD_COLAB FROM dbo.T_CLIDISTRIB c WHERE c.COD_CLIDISTRIB = d.COD_CLIDISTRIB), d.UNIDADES, d.VALORES, d.PRESUPUESTO_COSTO_VENTAS
    FROM distrib.T_PRESUPUESTO_DISTRIBUIDO d
    WHERE d.[PLAN] = 'VENTA DIRECTA' AND YEAR(d.FECHA_ORD) * 12 + MONTH(d.FECHA_ORD) IN (SELECT k FROM #f_meses);
    INSERT INTO #u (fecha_ord, item_id, cod_clidistrib, pobl_cod, cod_colab, vp_ant)
    SELECT DATEADD(month, @desfase, DATEFROMPARTS(YEAR(d.FECHA_ORD), MONTH(d.FECHA_ORD), 1)), d.COD_ITEM, d.COD_CLIDISTRIB, d.COD_POB,
           (SELECT c.COD_COLAB FROM dbo.T_CLIDISTRIB c WHERE c.COD_CLIDISTRIB = d.COD_CLIDISTRIB), d.VALORES
    FROM distrib.T_PRESUPUESTO_DISTRIBUIDO d
    WHERE d.[PLAN] = 'VENTA DIRECTA' AND YEAR(d.FECHA_ORD) * 12 + MONTH(d.FECHA_ORD) + @desfase IN (SELECT k FROM #f_meses);

    SELECT g.fecha_ord, ISNULL(l.NOMBRE, '') AS linea, ISNULL(s.DES_SEGMENTO, '') AS producto, CAST(NULL AS varchar(30)) AS linea_queapoya,
           CAST(NULL AS varchar(20)) AS segmento_queapoya, ISNULL(i.ITEM, '') AS item, ISNULL(p.PAIS, '') AS pais, ISNULL(p.REGION, '') AS region,
           ISNULL(p.PROVINCIA, '') AS provincia, ISNULL(p.CIUDAD, '') AS ciudad, ISNULL(c.NOMBRE, '') AS cliente, ISNULL(c.GRUPO, '') AS grupo_cliente,
           ISNULL(c.CATEGORIA_CLIENTE, '') AS categoria_cliente, ISNULL(co.NOMBRE, '') AS nombre_colab, ISNULL(sp.NOMBRE, '') AS nombres_sup,
           (SELECT MAX(r.TIPO) FROM dbo.T_POBLACIONXREPRESXVISITA r WHERE r.COD_COLAB = g.cod_colab AND r.COD_POB = g.pobl_cod) AS tipogira,
           ISNULL(p.POBLACION, '') AS poblacion, g.up AS unidades_plan, g.vp AS valor_plan, g.un AS unidades_reales, 0 AS unidades_bonificadas,
           g.vn AS valor_venta, 0 AS valor_descuento, g.vn AS valor_venta_neto, g.vp_ant AS valor_plan_ant, g.vn_ant AS valor_venta_neto_ant,
           c.GRUPO_CADENA AS grupo_cadena, CAST(NULL AS decimal(18,4)) AS valor_venta_msu, CAST(NULL AS decimal(18,4)) AS valor_plan_msu,
           i.MARCA AS marca, i.VERSION AS version, i.CATEGORIA AS categoria, i.FAMILIA1 AS familia1, i.FAMILIA2 AS familia2, i.FAMILIA3 AS familia3,
           i.EAN_COD AS ean_cod, i.UPC_COD AS upc_cod,
           CASE WHEN g.item_id IN (SELECT ITEM_ID_COMBO FROM dbo.T_DETALLE_COMBOSYPACKS) THEN 'COMBO/PACK' ELSE 'INDIVIDUAL' END AS tipo_item,
           c.CUENTA_CLAVE AS cuenta_clave, CAST(NULL AS decimal(18,4)) AS valor_venta_msu_ant, CAST(NULL AS decimal(18,4)) AS valor_plan_msu_ant,
           g.up * ISNULL(i.FACTOR_CONVERSION, 1) AS plan_unidades_msu_act, g.un * ISNULL(i.FACTOR_CONVERSION, 1) AS unidades_reales_msu_act,
           ISNULL(g.cod_clidistrib, '') AS cod_clidistrib, g.item_id,
           CAST(YEAR(DATEADD(month, 1 - @inicioFiscal, g.fecha_ord)) AS varchar(6)) AS anio_fiscal,
           c.ATRIBUTO1 AS cliente_atributo1, c.ATRIBUTO2 AS cliente_atributo2, c.ATRIBUTO3 AS cliente_atributo3, c.ATRIBUTO4 AS cliente_atributo4,
           i.ITEM_COD AS item_cod, i.ATRIBUTO1 AS item_atributo1, i.ATRIBUTO2 AS item_atributo2, i.ATRIBUTO3 AS item_atributo3, i.ATRIBUTO4 AS item_atributo4,
           CAST(NULL AS varchar(20)) AS item_id_padre, CAST(NULL AS varchar(20)) AS item_cod_padre, CAST(NULL AS varchar(100)) AS item_padre,
           g.un * n.NUR_VENTA AS costo_venta_metodo1_act, g.un * n.COSTO_UNITARIO_VENTA_METODO2 AS costo_venta_metodo2_act, g.cpv AS presupuesto_costo_ventas_act
    FROM (SELECT fecha_ord, item_id, cod_clidistrib, pobl_cod, cod_colab, SUM(un) AS un, SUM(vn) AS vn, SUM(up) AS up, SUM(vp) AS vp,
                 SUM(vn_ant) AS vn_ant, SUM(vp_ant) AS vp_ant, SUM(cpv) AS cpv
          FROM #u
          WHERE (NOT EXISTS (SELECT 1 FROM #f_items) OR item_id IN (SELECT id FROM #f_items))
            AND (NOT EXISTS (SELECT 1 FROM #f_pobl) OR pobl_cod IN (SELECT cod FROM #f_pobl))
            AND (NOT EXISTS (SELECT 1 FROM #f_colab) OR cod_colab IN (SELECT cod FROM #f_colab))
          GROUP BY fecha_ord, item_id, cod_clidistrib, pobl_cod, cod_colab) g
    LEFT JOIN dbo.T_ITEMS i ON i.ITEM_ID = g.item_id
    LEFT JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = i.COD_PRODUCTO
    LEFT JOIN dbo.T_LINEAS l ON l.COD_LINEA = s.COD_LINEA
    LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = g.pobl_cod
    LEFT JOIN dbo.T_CLIDISTRIB c ON c.COD_CLIDISTRIB = g.cod_clidistrib
    LEFT JOIN dbo.T_COLABORADOR co ON co.COD_COLAB = g.cod_colab
    LEFT JOIN dbo.T_COLABORADOR sp ON sp.COD_COLAB = co.T_C_COD_COLAB
    LEFT JOIN dbo.T_NUR_Y_COSTO_VENTAS n ON n.ANIO = YEAR(g.fecha_ord) AND n.ITEM_ID = g.item_id
    ORDER BY g.fecha_ord, g.item_id;
    IF OBJECT_ID('tempdb..#u') IS NOT NULL OR OBJECT_ID('#u') IS NOT NULL DROP TABLE #u;
END
GO

-- Cubo de rotación (sell out): rotación (dbo.T_ROTACION_FACT) y plan de rotación (distrib.T_PRESUPUESTO_DISTRIBUIDO) de los
-- meses, ítems y poblaciones del filtro, con los del periodo con que se comparan; el colaborador es el que visita la
-- población en la versión vigente de poblaciones por colaborador (T_PARAMETROS).
CREATE PROCEDURE [dbo].[SP_GetFactSELLOUT]
    @p_tablaFiltroReportes dbo.Type_TablaFiltroReportes READONLY
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @anioV int, @mesV varchar(12), @inicioFiscal int, @desfase int;
    SELECT @anioV = CAST(valor AS int) FROM dbo.T_PARAMETROS WHERE parametro = 'ANIO_POBLACIONES_X_COLABORADOR_VIGENTE';
    SELECT @mesV = valor FROM dbo.T_PARAMETROS WHERE parametro = 'MES_POBLACIONES_X_COLABORADOR_VIGENTE';
    SELECT @inicioFiscal = CAST(valor AS int) FROM dbo.T_PARAMETROS WHERE parametro = 'PERIODO_FISCAL_INICIO';
    SET @inicioFiscal = ISNULL(@inicioFiscal, 1);
    IF OBJECT_ID('tempdb..#f_meses') IS NOT NULL OR OBJECT_ID('#f_meses') IS NOT NULL DROP TABLE #f_meses;
    IF OBJECT_ID('tempdb..#f_seg') IS NOT NULL OR OBJECT_ID('#f_seg') IS NOT NULL DROP TABLE #f_seg;
    IF OBJECT_ID('tempdb..#f_items') IS NOT NULL OR OBJECT_ID('#f_items') IS NOT NULL DROP TABLE #f_items;
    IF OBJECT_ID('tempdb..#f_pobl') IS NOT NULL OR OBJECT_ID('#f_pobl') IS NOT NULL DROP TABLE #f_pobl;
    IF OBJECT_ID('tempdb..#f_colab') IS NOT NULL OR OBJECT_ID('#f_colab') IS NOT NULL DROP TABLE #f_colab;
    IF OBJECT_ID('tempdb..#u') IS NOT NULL OR OBJECT_ID('#u') IS NOT NULL DROP TABLE #u;
    CREATE TABLE #f_meses (k int);
    CREATE TABLE #f_seg (cod int);
    CREATE TABLE #f_items (id varchar(20));
    CREATE TABLE #f_pobl (cod varchar(12));
    CREATE TABLE #f_colab (cod int);
    EXEC dbo.SP_FiltrosReportesDimensiones @p_tablaFiltroReportes, @desfase OUTPUT;
    IF NOT EXISTS (SELECT 1 FROM #f_meses)
        INSERT INTO #f_meses (k) SELECT DISTINCT YEAR(fecha_ord) * 12 + MONTH(fecha_ord) FROM dbo.T_ROTACION_FACT;
    CREATE TABLE #u (fecha_ord datetime, item_id varchar(20), cod_clidistrib varchar(20), pobl_cod varchar(12),
                     un decimal(18,4), vn decimal(18,4), up decimal(18,4), vp decimal(18,4), vn_ant decimal(18,4), vp_ant decimal(18,4));
    INSERT INTO #u (fecha_ord, item_id, cod_clidistrib, pobl_cod, un, vn)
    SELECT DATEFROMPARTS(YEAR(r.fecha_ord), MONTH(r.fecha_ord), 1), r.COD_ITEM, r.COD_CLIDISTRIB, r.POBL_COD, r.UNIDADES, r.VALORES
    FROM dbo.T_ROTACION_FACT r WHERE YEAR(r.fecha_ord) * 12 + MONTH(r.fecha_ord) IN (SELECT k FROM #f_meses);
    INSERT INTO #u (fecha_ord, item_id, cod_clidistrib, pobl_cod, vn_ant)
    SELECT DATEADD(month, @desfase, DATEFROMPARTS(YEAR(r.fecha_ord), MONTH(r.fecha_ord), 1)), r.COD_ITEM, r.COD_CLIDISTRIB, r.POBL_COD, r.VALORES
    FROM dbo.T_ROTACION_FACT r WHERE YEAR(r.fecha_ord) * 12 + MONTH(r.fecha_ord) + @desfase IN (SELECT k FROM #f_meses);
    INSERT INTO #u (fecha_ord, item_id, cod_clidistrib, pobl_cod, up, vp)
    SELECT DATEFROMPARTS(YEAR(d.FECHA_ORD), MONTH(d.FECHA_ORD), 1), d.COD_ITEM, d.COD_CLIDISTRIB, d.COD_POB, d.UNIDADES, d.VALORES
    FROM distrib.T_PRESUPUESTO_DISTRIBUIDO d
    WHERE d.[PLAN] = 'ROTACION' AND YEAR(d.FECHA_ORD) * 12 + MONTH(d.FECHA_ORD) IN (SELECT k FROM #f_meses);
    INSERT INTO #u (fecha_ord, item_id, cod_clidistrib, pobl_cod, vp_ant)
    SELECT DATEADD(month, @desfase, DATEFROMPARTS(YEAR(d.FECHA_ORD), MONTH(d.FECHA_ORD), 1)), d.COD_ITEM, d.COD_CLIDISTRIB, d.COD_POB, d.VALORES
    FROM distrib.T_PRESUPUESTO_DISTRIBUIDO d
    WHERE d.[PLAN] = 'ROTACION' AND YEAR(d.FECHA_ORD) * 12 + MONTH(d.FECHA_ORD) + @desfase IN (SELECT k FROM #f_meses);

    SELECT g.fecha_ord, CAST(YEAR(DATEADD(month, 1 - @inicioFiscal, g.fecha_ord)) AS varchar(12)) AS anio_fiscal,
           ISNULL(l.NOMBRE, '') AS linea, ISNULL(s.DES_SEGMENTO, '') AS producto, CAST(NULL AS varchar(30)) AS linea_queapoya,
           CAST(NULL AS varchar(20)) AS segmento_queapoya, ISNULL(g.tipogira, '') AS tipogira, ISNULL(p.PAIS, '') AS pais,
           ISNULL(p.PROVINCIA, '') AS provincia, ISNULL(p.DISTRITO, '') AS distrito, ISNULL(p.REGION, '') AS region,
           ISNULL(co.NOMBRE, '') AS colaborador, ISNULL(sp.NOMBRE, '') AS supervisor, i.MARCA AS marca,
           CASE WHEN g.item_id IN (SELECT ITEM_ID_COMBO FROM dbo.T_DETALLE_COMBOSYPACKS) THEN 'COMBO/PACK' ELSE 'INDIVIDUAL' END AS tipo_item,
           i.CATEGORIA AS categoria, i.VERSION AS version, i.FAMILIA1 AS familia1, i.FAMILIA2 AS familia2, i.FAMILIA3 AS familia3,
           i.EAN_COD AS ean_cod, i.UPC_COD AS upc_cod, g.item_id, ISNULL(i.ITEM, '') AS presentacion, ISNULL(g.cod_clidistrib, '') AS cod_clidistrib,
           dg.GRUPO AS grupo_distribuidor, dg.CATEGORIA_CLIENTE AS categoria_distribuidor, ISNULL(c.DISTRIBUIDOR, '') AS distribuidor,
           ISNULL(c.GRUPO_CADENA, '') AS grupo_cadena, ISNULL(p.POBLACION, '') AS poblacion, ISNULL(p.CIUDAD, '') AS ciudad,
           'ROTACION' AS tipotransaccion, g.up AS unidades_plan, g.un AS unidades_reales, 0 AS unidades_bonificadas,
           g.vp AS plan_valores, g.vn AS venta_valores, g.vp_ant AS plan_valores_ant, g.vn_ant AS venta_valores_ant,
           CAST(NULL AS decimal(18,4)) AS unidades_stock_act, CAST(NULL AS decimal(18,4)) AS valores_stock_act,
           ISNULL(c.CODIGO, '') AS cod_cliente_cod_canal, c.NOMBRE AS cliente, c.GRUPO_CADENA AS grupo_cadena_cliente,
           c.GRUPO AS grupo_cliente, c.CATEGORIA_CLIENTE AS categoria_cliente
    FROM (SELECT x.*, (SELECT MIN(r.TIPO) FROM dbo.T_POBLACIONXREPRESXVISITA r WHERE r.COD_POB = x.pobl_cod AND r.COD_COLAB = x.cod_colab AND r.ANIO = @anioV AND r.MES = @mesV) AS tipogira
          FROM (SELECT fecha_ord, item_id, cod_clidistrib, pobl_cod,
                       (SELECT MIN(r.COD_COLAB) FROM dbo.T_POBLACIONXREPRESXVISITA r WHERE r.COD_POB = u.pobl_cod AND r.ANIO = @anioV AND r.MES = @mesV) AS cod_colab,
                       SUM(un) AS un, SUM(vn) AS vn, SUM(up) AS up, SUM(vp) AS vp, SUM(vn_ant) AS vn_ant, SUM(vp_ant) AS vp_ant
                FROM #u u
                WHERE (NOT EXISTS (SELECT 1 FROM #f_items) OR item_id IN (SELECT id FROM #f_items))
                  AND (NOT EXISTS (SELECT 1 FROM #f_pobl) OR pobl_cod IN (SELECT cod FROM #f_pobl))
                GROUP BY fecha_ord, item_id, cod_clidistrib, pobl_cod) x
          WHERE NOT EXISTS (SELECT 1 FROM #f_colab) OR x.cod_colab IN (SELECT cod FROM #f_colab)) g
    LEFT JOIN dbo.T_ITEMS i ON i.ITEM_ID = g.item_id
    LEFT JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = i.COD_PRODUCTO
    LEFT JOIN dbo.T_LINEAS l ON l.COD_LINEA = s.COD_LINEA
    LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = g.pobl_cod
    LEFT JOIN dbo.T_CLIDISTRIB c ON c.COD_CLIDISTRIB = g.cod_clidistrib
    LEFT JOIN dbo.T_CLIDISTRIB dg ON dg.COD_CLIDISTRIB = c.DISTRIBUIDOR
    LEFT JOIN dbo.T_COLABORADOR co ON co.COD_COLAB = g.cod_colab
    LEFT JOIN dbo.T_COLABORADOR sp ON sp.COD_COLAB = co.T_C_COD_COLAB
    ORDER BY g.fecha_ord, g.item_id;
END
GO

-- Cubo del plan: presupuesto distribuido de venta directa, de rotación o de ambos (@p_versionPlan: VENTA DIRECTA, ROTACION
-- o TODOS, o su texto en el filtro), por mes, ítem, cliente y población, en los meses, ítems y poblaciones del filtro.
CREATE PROCEDURE [dbo].[SP_GetFactPresupuestoSELLINySELLOUT]
    @p_versionPlan varchar(20),
    @p_tablaFiltroReportes dbo.Type_TablaFiltroReportes READONLY
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @plan varchar(20);
    SET @plan = CASE WHEN @p_versionPlan IN ('VENTA DIRECTA', 'Ventas (Sell In)') THEN 'VENTA DIRECTA'
                     WHEN @p_versionPlan IN ('ROTACION', 'Rotación (Sell Out)') THEN 'ROTACION'
                     WHEN @p_versionPlan IN ('TODOS', 'Ventas y Rotación') OR ISNULL(@p_versionPlan, '') = '' THEN 'TODOS' END;
    IF @plan IS NULL
    BEGIN
        RAISERROR('Tipo de plan no válido: %s. Use VENTA DIRECTA, ROTACION o TODOS.', 16, 1, @p_versionPlan);
        RETURN;
    END
    IF OBJECT_ID('tempdb..#f_meses') IS NOT NULL OR OBJECT_ID('#f_meses') IS NOT NULL DROP TABLE #f_meses;
    IF OBJECT_ID('tempdb..#f_seg') IS NOT NULL OR OBJECT_ID('#f_seg') IS NOT NULL DROP TABLE #f_seg;
    IF OBJECT_ID('tempdb..#f_items') IS NOT NULL OR OBJECT_ID('#f_items') IS NOT NULL DROP TABLE #f_items;
    IF OBJECT_ID('tempdb..#f_pobl') IS NOT NULL OR OBJECT_ID('#f_pobl') IS NOT NULL DROP TABLE #f_pobl;
    IF OBJECT_ID('tempdb..#f_colab') IS NOT NULL OR OBJECT_ID('#f_colab') IS NOT NULL DROP TABLE #f_colab;
    IF OBJECT_ID('tempdb..#u') IS NOT NULL OR OBJECT_ID('#u') IS NOT NULL DROP TABLE #u;
    CREATE TABLE #f_meses (k int);
    CREATE TABLE #f_seg (cod int);
    CREATE TABLE #f_items (id varchar(20));
    CREATE TABLE #f_pobl (cod varchar(12));
    CREATE TABLE #f_colab (cod int);
    EXEC dbo.SP_FiltrosReportesDimensiones @p_tablaFiltroReportes;
    SELECT g.[PLAN] AS origen_informacion, g.ANIO AS anio, g.MES AS mes, g.FECHA_ORD AS fecha_ord, ISNULL(s.COD_LINEA, '') AS lin_cod,
           ISNULL(i.COD_PRODUCTO, 0) AS cod_seg, g.COD_ITEM AS item_id, g.COD_CLIDISTRIB AS cod_clidistrib, g.COD_POB AS pobl_cod,
           l.NOMBRE AS linea, s.DES_SEGMENTO AS producto, i.ITEM AS item, p.DISTRITO AS distrito, p.REGION AS region, p.PROVINCIA AS provincia,
           p.CIUDAD AS ciudad, p.POBLACION AS poblacion, c.NOMBRE AS cliente_distribuidor, g.unidades_plan, g.valor_plan, g.presupuesto_costo_ventas
    FROM (SELECT d.[PLAN], d.ANIO, d.MES, d.FECHA_ORD, d.COD_ITEM, d.COD_CLIDISTRIB, d.COD_POB, SUM(d.UNIDADES) AS unidades_plan,
                 SUM(d.VALORES) AS valor_plan, SUM(d.PRESUPUESTO_COSTO_VENTAS) AS presupuesto_costo_ventas
          FROM distrib.T_PRESUPUESTO_DISTRIBUIDO d
          WHERE (@plan = 'TODOS' OR d.[PLAN] = @plan)
            AND (NOT EXISTS (SELECT 1 FROM #f_meses) OR YEAR(d.FECHA_ORD) * 12 + MONTH(d.FECHA_ORD) IN (SELECT k FROM #f_meses))
            AND (NOT EXISTS (SELECT 1 FROM #f_items) OR d.COD_ITEM IN (SELECT id FROM #f_items))
            AND (NOT EXISTS (SELECT 1 FROM #f_pobl) OR d.COD_POB IN (SELECT cod FROM #f_pobl))
            AND (NOT EXISTS (SELECT 1 FROM #f_colab) OR d.COD_CLIDISTRIB IN (SELECT COD_CLIDISTRIB FROM dbo.T_CLIDISTRIB WHERE COD_COLAB IN (SELECT cod FROM #f_colab)))
          GROUP BY d.[PLAN], d.ANIO, d.MES, d.FECHA_ORD, d.COD_ITEM, d.COD_CLIDISTRIB, d.COD_POB) g
    LEFT JOIN dbo.T_ITEMS i ON i.ITEM_ID = g.COD_ITEM
    LEFT JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = i.COD_PRODUCTO
    LEFT JOIN dbo.T_LINEAS l ON l.COD_LINEA = s.COD_LINEA
    LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = g.COD_POB
    LEFT JOIN dbo.T_CLIDISTRIB c ON c.COD_CLIDISTRIB = g.COD_CLIDISTRIB
    ORDER BY g.FECHA_ORD, g.COD_ITEM;
END
GO

-- Cubo de prescripciones (auditoría RX): prescripciones del laboratorio (presentaciones de los ítems propios,
-- T_ITEMS.COD_PRESENTACION_RX) y del mercado por médico y presentación, del mes y del periodo con que se compara,
-- en los meses, segmentos, colaboradores y poblaciones (del médico) del filtro.
CREATE PROCEDURE [dbo].[SP_GetFactAuditRX]
    @p_tablaFiltroReportes dbo.Type_TablaFiltroReportes READONLY
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @desfase int;
    IF OBJECT_ID('tempdb..#f_meses') IS NOT NULL OR OBJECT_ID('#f_meses') IS NOT NULL DROP TABLE #f_meses;
    IF OBJECT_ID('tempdb..#f_seg') IS NOT NULL OR OBJECT_ID('#f_seg') IS NOT NULL DROP TABLE #f_seg;
    IF OBJECT_ID('tempdb..#f_items') IS NOT NULL OR OBJECT_ID('#f_items') IS NOT NULL DROP TABLE #f_items;
    IF OBJECT_ID('tempdb..#f_pobl') IS NOT NULL OR OBJECT_ID('#f_pobl') IS NOT NULL DROP TABLE #f_pobl;
    IF OBJECT_ID('tempdb..#f_colab') IS NOT NULL OR OBJECT_ID('#f_colab') IS NOT NULL DROP TABLE #f_colab;
    IF OBJECT_ID('tempdb..#u') IS NOT NULL OR OBJECT_ID('#u') IS NOT NULL DROP TABLE #u;
    CREATE TABLE #f_meses (k int);
    CREATE TABLE #f_seg (cod int);
    CREATE TABLE #f_items (id varchar(20));
    CREATE TABLE #f_pobl (cod varchar(12));
    CREATE TABLE #f_colab (cod int);
    EXEC dbo.SP_FiltrosReportesDimensiones @p_tablaFiltroReportes, @desfase OUTPUT;
    IF NOT EXISTS (SELECT 1 FROM #f_meses)
        INSERT INTO #f_meses (k) SELECT DISTINCT YEAR(fecha_ord) * 12 + MONTH(fecha_ord) FROM prescr.T_FACT_AUDITRX;
    CREATE TABLE #u (fecha_ord datetime, cod_medico varchar(20), cod_presentacion int, cod_seg int, cod_colab int,
                     lab_act decimal(18,4), mdo_act decimal(18,4), lab_ant decimal(18,4), mdo_ant decimal(18,4));
    INSERT INTO #u (fecha_ord, cod_medico, cod_presentacion, cod_seg, cod_colab, lab_act, mdo_act)
    SELECT DATEFROMPARTS(YEAR(f.fecha_ord), MONTH(f.fecha_ord), 1), f.cod_medico_auditoria, f.cod_presentacion, f.COD_SEG, f.COD_COLAB,
           CASE WHEN f.cod_presentacion IN (SELECT COD_PRESENTACION_RX FROM dbo.T_ITEMS WHERE COD_PRESENTACION_RX IS NOT NULL) THEN f.PRESCRIPCIONES ELSE 0 END,
           f.PRESCRIPCIONES
    FROM prescr.T_FACT_AUDITRX f WHERE YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) IN (SELECT k FROM #f_meses);
    INSERT INTO #u (fecha_ord, cod_medico, cod_presentacion, cod_seg, cod_colab, lab_ant, mdo_ant)
    SELECT DATEADD(month, @desfase, DATEFROMPARTS(YEAR(f.fecha_ord), MONTH(f.fecha_ord), 1)), f.cod_medico_auditoria, f.cod_presentacion, f.COD_SEG, f.COD_COLAB,
           CASE WHEN f.cod_presentacion IN (SELECT COD_PRESENTACION_RX FROM dbo.T_ITEMS WHERE COD_PRESENTACION_RX IS NOT NULL) THEN f.PRESCRIPCIONES ELSE 0 END,
           f.PRESCRIPCIONES
    FROM prescr.T_FACT_AUDITRX f WHERE YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) + @desfase IN (SELECT k FROM #f_meses);

    SELECT g.fecha_ord, DATENAME(month, g.fecha_ord) AS mes, lb.NOMBRE AS laboratorio, l.NOMBRE AS linea,
           CASE WHEN g.cod_presentacion IN (SELECT COD_PRESENTACION_RX FROM dbo.T_ITEMS WHERE COD_PRESENTACION_RX IS NOT NULL) THEN 'LABORATORIO' ELSE 'COMPETENCIA' END AS tipo_laboratorio,
           sp.NOMBRE AS supervisor, co.NOMBRE AS colaborador, m.nombre_medico AS medico, p.POBLACION AS poblacion, p.CIUDAD AS ciudad,
           p.PROVINCIA AS provincia, p.REGION AS region, p.DISTRITO AS distrito, s.DES_SEGMENTO AS segmento, ISNULL(pr.producto, '') AS producto,
           pr.presentacion, g.lab_act AS prescripciones_lab_act, g.mdo_act AS prescripciones_mdo_act, g.lab_ant AS prescripciones_lab_ant,
           g.mdo_ant AS prescripciones_mdo_ant, s.CORE AS core, CAST(YEAR(g.fecha_ord) AS varchar(30)) AS anio,
           CASE WHEN s.APOYO = 1 THEN 'MERCADO DE APOYO' ELSE 'MERCADO BASE' END AS tipo_mercado,
           CASE WHEN g.cod_presentacion IN (SELECT COD_PRESENTACION_RX FROM dbo.T_ITEMS WHERE COD_PRESENTACION_RX IS NOT NULL) THEN 'PRODUCTO PROPIO' ELSE 'PRODUCTO COMPETENCIA' END AS tipo_producto,
           CAST(NULL AS varchar(14)) AS origen_capital, g.cod_medico AS cod_medico_auditoria, a.descripcion_atc_level5 AS molecula
    FROM (SELECT fecha_ord, cod_medico, cod_presentacion, cod_seg, cod_colab, SUM(lab_act) AS lab_act, SUM(mdo_act) AS mdo_act,
                 SUM(lab_ant) AS lab_ant, SUM(mdo_ant) AS mdo_ant
          FROM #u u
          WHERE (NOT EXISTS (SELECT 1 FROM #f_seg) OR cod_seg IN (SELECT cod FROM #f_seg))
            AND (NOT EXISTS (SELECT 1 FROM #f_colab) OR cod_colab IN (SELECT cod FROM #f_colab))
            AND (NOT EXISTS (SELECT 1 FROM #f_pobl) OR cod_medico IN (SELECT cod_medico_auditoria FROM dbo.T_PANEL_MEDICO WHERE pobl_cod IN (SELECT cod FROM #f_pobl)))
          GROUP BY fecha_ord, cod_medico, cod_presentacion, cod_seg, cod_colab) g
    LEFT JOIN prescr.T_PRESENTACION_RX pr ON pr.cod_presentacion = g.cod_presentacion
    LEFT JOIN prescr.T_LABORATORIOS_RX lb ON lb.COD_LAB = pr.cod_lab
    LEFT JOIN dbo.T_CLASIFICACION_ATC a ON a.id_atc = pr.id_atc
    LEFT JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = g.cod_seg
    LEFT JOIN dbo.T_LINEAS l ON l.COD_LINEA = s.COD_LINEA
    LEFT JOIN dbo.T_PANEL_MEDICO m ON m.cod_medico_auditoria = g.cod_medico
    LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = m.pobl_cod
    LEFT JOIN dbo.T_COLABORADOR co ON co.COD_COLAB = g.cod_colab
    LEFT JOIN dbo.T_COLABORADOR sp ON sp.COD_COLAB = co.T_C_COD_COLAB
    ORDER BY g.fecha_ord, g.cod_medico;
END
GO

-- Cubo de mercado (auditoría de ventas DDD): ventas y unidades del laboratorio (presentaciones de los ítems propios,
-- T_ITEMS.COD_PRESENTACION_DDD) y del mercado por brick y presentación, del mes y del periodo con que se compara,
-- en los meses, segmentos, colaboradores y poblaciones (del brick) del filtro.
CREATE PROCEDURE [dbo].[SP_GetFactAuditVTA]
    @p_tablaFiltroReportes dbo.Type_TablaFiltroReportes READONLY
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @desfase int;
    IF OBJECT_ID('tempdb..#f_meses') IS NOT NULL OR OBJECT_ID('#f_meses') IS NOT NULL DROP TABLE #f_meses;
    IF OBJECT_ID('tempdb..#f_seg') IS NOT NULL OR OBJECT_ID('#f_seg') IS NOT NULL DROP TABLE #f_seg;
    IF OBJECT_ID('tempdb..#f_items') IS NOT NULL OR OBJECT_ID('#f_items') IS NOT NULL DROP TABLE #f_items;
    IF OBJECT_ID('tempdb..#f_pobl') IS NOT NULL OR OBJECT_ID('#f_pobl') IS NOT NULL DROP TABLE #f_pobl;
    IF OBJECT_ID('tempdb..#f_colab') IS NOT NULL OR OBJECT_ID('#f_colab') IS NOT NULL DROP TABLE #f_colab;
    IF OBJECT_ID('tempdb..#u') IS NOT NULL OR OBJECT_ID('#u') IS NOT NULL DROP TABLE #u;
    CREATE TABLE #f_meses (k int);
    CREATE TABLE #f_seg (cod int);
    CREATE TABLE #f_items (id varchar(20));
    CREATE TABLE #f_pobl (cod varchar(12));
    CREATE TABLE #f_colab (cod int);
    EXEC dbo.SP_FiltrosReportesDimensiones @p_tablaFiltroReportes, @desfase OUTPUT;
    IF NOT EXISTS (SELECT 1 FROM #f_meses)
        INSERT INTO #f_meses (k) SELECT DISTINCT YEAR(fecha_ord) * 12 + MONTH(fecha_ord) FROM ddd.T_FACT_AUDITVTA;
    CREATE TABLE #u (fecha_ord datetime, cod_brick varchar(20), cod_presentacion int, cod_seg int, cod_colab int, tipovisita varchar(4),
                     vl_act decimal(18,4), vm_act decimal(18,4), vl_ant decimal(18,4), vm_ant decimal(18,4),
                     ul_act decimal(18,4), um_act decimal(18,4), ul_ant decimal(18,4), um_ant decimal(18,4));
    INSERT INTO #u (fecha_ord, cod_brick, cod_presentacion, cod_seg, cod_colab, tipovisita, vl_act, vm_act, ul_act, um_act)
    SELECT DATEFROMPARTS(YEAR(f.fecha_ord), MONTH(f.fecha_ord), 1), f.cod_brick, f.cod_presentacion, f.COD_SEG, f.COD_COLAB, f.TIPOVISITA,
           CASE WHEN f.cod_presentacion IN (SELECT COD_PRESENTACION_DDD FROM dbo.T_ITEMS WHERE COD_PRESENTACION_DDD IS NOT NULL) THEN f.VALORES ELSE 0 END, f.VALORES,
           CASE WHEN f.cod_presentacion IN (SELECT COD_PRESENTACION_DDD FROM dbo.T_ITEMS WHERE COD_PRESENTACION_DDD IS NOT NULL) THEN f.UNIDADES ELSE 0 END, f.UNIDADES
    FROM ddd.T_FACT_AUDITVTA f WHERE YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) IN (SELECT k FROM #f_meses);
    INSERT INTO #u (fecha_ord, cod_brick, cod_presentacion, cod_seg, cod_colab, tipovisita, vl_ant, vm_ant, ul_ant, um_ant)
    SELECT DATEADD(month, @desfase, DATEFROMPARTS(YEAR(f.fecha_ord), MONTH(f.fecha_ord), 1)), f.cod_brick, f.cod_presentacion, f.COD_SEG, f.COD_COLAB, f.TIPOVISITA,
           CASE WHEN f.cod_presentacion IN (SELECT COD_PRESENTACION_DDD FROM dbo.T_ITEMS WHERE COD_PRESENTACION_DDD IS NOT NULL) THEN f.VALORES ELSE 0 END, f.VALORES,
           CASE WHEN f.cod_presentacion IN (SELECT COD_PRESENTACION_DDD FROM dbo.T_ITEMS WHERE COD_PRESENTACION_DDD IS NOT NULL) THEN f.UNIDADES ELSE 0 END, f.UNIDADES
    FROM ddd.T_FACT_AUDITVTA f WHERE YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) + @desfase IN (SELECT k FROM #f_meses);

    SELECT g.fecha_ord, YEAR(g.fecha_ord) AS anio, DATENAME(month, g.fecha_ord) AS mes, s.DES_SEGMENTO AS segmento, ISNULL(pr.producto, '') AS producto,
           s.CORE AS core, l.NOMBRE AS linea,
           CASE WHEN g.cod_presentacion IN (SELECT COD_PRESENTACION_DDD FROM dbo.T_ITEMS WHERE COD_PRESENTACION_DDD IS NOT NULL) THEN 'LABORATORIO' ELSE 'COMPETENCIA' END AS tipo_laboratorio,
           g.tipovisita, lb.NOMBRE AS laboratorio, pr.presentacion, b.brick, p.POBLACION AS poblacion, ISNULL(p.CIUDAD, b.ciudad) AS ciudad,
           ISNULL(p.PROVINCIA, b.provincia) AS provincia, p.REGION AS region, p.DISTRITO AS distrito, co.NOMBRE AS colaborador, sp.NOMBRE AS supervisor,
           tc.DESCRIPCION AS tipo_colaborador, g.vl_act AS ventas_lab_act, g.vm_act AS ventas_mdo_act, g.vl_ant AS ventas_lab_ant, g.vm_ant AS ventas_mdo_ant,
           g.ul_act AS unidades_lab_act, g.um_act AS unidades_mdo_act, g.ul_ant AS unidades_lab_ant, g.um_ant AS unidades_mdo_ant
    FROM (SELECT fecha_ord, cod_brick, cod_presentacion, cod_seg, cod_colab, MAX(tipovisita) AS tipovisita,
                 SUM(vl_act) AS vl_act, SUM(vm_act) AS vm_act, SUM(vl_ant) AS vl_ant, SUM(vm_ant) AS vm_ant,
                 SUM(ul_act) AS ul_act, SUM(um_act) AS um_act, SUM(ul_ant) AS ul_ant, SUM(um_ant) AS um_ant
          FROM #u u
          WHERE (NOT EXISTS (SELECT 1 FROM #f_seg) OR cod_seg IN (SELECT cod FROM #f_seg))
            AND (NOT EXISTS (SELECT 1 FROM #f_colab) OR cod_colab IN (SELECT cod FROM #f_colab))
            AND (NOT EXISTS (SELECT 1 FROM #f_pobl) OR cod_brick IN (SELECT cod_brick FROM ddd.T_BRICK_DDD WHERE pobl_cod IN (SELECT cod FROM #f_pobl)))
          GROUP BY fecha_ord, cod_brick, cod_presentacion, cod_seg, cod_colab) g
    LEFT JOIN ddd.T_PRESENTACION_DDD pr ON pr.cod_presentacion = g.cod_presentacion
    LEFT JOIN ddd.T_LABORATORIOS_DDD lb ON lb.COD_LAB = pr.cod_lab
    LEFT JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = g.cod_seg
    LEFT JOIN dbo.T_LINEAS l ON l.COD_LINEA = s.COD_LINEA
    LEFT JOIN ddd.T_BRICK_DDD b ON b.cod_brick = g.cod_brick
    LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = b.pobl_cod
    LEFT JOIN dbo.T_COLABORADOR co ON co.COD_COLAB = g.cod_colab
    LEFT JOIN dbo.T_COLABORADOR sp ON sp.COD_COLAB = co.T_C_COD_COLAB
    LEFT JOIN dbo.T_TIPOCOLABORADOR tc ON tc.COD_TIPO = co.COD_TIPO
    ORDER BY g.fecha_ord, g.cod_brick;
END
GO

-- Cubo mix: las cuatro fuentes (AUDIT VENTAS, AUDIT RX, SELLIN y SELLOUT con sus planes) por mes, segmento, colaborador y
-- región (textos al largo de las columnas del DataSet DS_SP_GetFactP360MIX), del mes y del periodo con que se compara,
-- en los meses, segmentos, colaboradores y poblaciones del filtro.
CREATE PROCEDURE [dbo].[SP_GetFactP360MIX]
    @p_tablaFiltroReportes dbo.Type_TablaFiltroReportes READONLY
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @anioV int, @mesV varchar(12), @laboratorio varchar(100), @desfase int;
    SELECT @anioV = CAST(valor AS int) FROM dbo.T_PARAMETROS WHERE parametro = 'ANIO_POBLACIONES_X_COLABORADOR_VIGENTE';
    SELECT @mesV = valor FROM dbo.T_PARAMETROS WHERE parametro = 'MES_POBLACIONES_X_COLABORADOR_VIGENTE';
    SELECT @laboratorio = valor FROM dbo.T_PARAMETROS WHERE parametro = 'LABORATORIO_IMPLEMENTACION';
    IF OBJECT_ID('tempdb..#f_meses') IS NOT NULL OR OBJECT_ID('#f_meses') IS NOT NULL DROP TABLE #f_meses;
    IF OBJECT_ID('tempdb..#f_seg') IS NOT NULL OR OBJECT_ID('#f_seg') IS NOT NULL DROP TABLE #f_seg;
    IF OBJECT_ID('tempdb..#f_items') IS NOT NULL OR OBJECT_ID('#f_items') IS NOT NULL DROP TABLE #f_items;
    IF OBJECT_ID('tempdb..#f_pobl') IS NOT NULL OR OBJECT_ID('#f_pobl') IS NOT NULL DROP TABLE #f_pobl;
    IF OBJECT_ID('tempdb..#f_colab') IS NOT NULL OR OBJECT_ID('#f_colab') IS NOT NULL DROP TABLE #f_colab;
    IF OBJECT_ID('tempdb..#u') IS NOT NULL OR OBJECT_ID('#u') IS NOT NULL DROP TABLE #u;
    CREATE TABLE #f_meses (k int);
    CREATE TABLE #f_seg (cod int);
    CREATE TABLE #f_items (id varchar(20));
    CREATE TABLE #f_pobl (cod varchar(12));
    CREATE TABLE #f_colab (cod int);
    EXEC dbo.SP_FiltrosReportesDimensiones @p_tablaFiltroReportes, @desfase OUTPUT;
    IF NOT EXISTS (SELECT 1 FROM #f_meses)
        INSERT INTO #f_meses (k) SELECT DISTINCT YEAR(fecha_ord) * 12 + MONTH(fecha_ord) FROM dbo.T_VENTASREAL;
    CREATE TABLE #u (fuente varchar(20), fecha_ord datetime, cod_seg int, cod_colab int, pobl_cod varchar(12), auditventas_lab_act_unidades decimal(18,4), auditventas_mdo_act_unidades decimal(18,4), auditventas_lab_ant_unidades decimal(18,4), auditventas_mdo_ant_unidades decimal(18,4), auditventas_lab_act_valores decimal(18,4), auditventas_mdo_act_valores decimal(18,4), auditventas_lab_ant_valores decimal(18,4), auditventas_mdo_ant_valores decimal(18,4), auditrx_lab_act_unidades decimal(18,4), auditrx_mdo_act_unidades decimal(18,4), auditrx_lab_ant_unidades decimal(18,4), auditrx_mdo_ant_unidades decimal(18,4), sellin_vta_act_unidades decimal(18,4), sellin_plan_act_unidades decimal(18,4), sellin_vta_ant_unidades decimal(18,4), sellin_plan_ant_unidades decimal(18,4), sellin_vta_act_valores decimal(18,4), sellin_plan_act_valores decimal(18,4), sellin_vta_ant_valores decimal(18,4), sellin_plan_ant_valores decimal(18,4), sellout_rot_act_unidades decimal(18,4), sellout_plan_act_unidades decimal(18,4), sellout_rot_ant_unidades decimal(18,4), sellout_plan_ant_unidades decimal(18,4), sellout_rot_act_valores decimal(18,4), sellout_plan_act_valores decimal(18,4), sellout_rot_ant_valores decimal(18,4), sellout_plan_ant_valores decimal(18,4));
    INSERT INTO #u (fuente, fecha_ord, cod_seg, cod_colab, pobl_cod, auditventas_lab_act_unidades, auditventas_mdo_act_unidades, auditventas_lab_act_valores, auditventas_mdo_act_valores)
    SELECT 'AUDIT VENTAS', DATEFROMPARTS(YEAR(f.fecha_ord), MONTH(f.fecha_ord), 1), f.COD_SEG, f.COD_COLAB, b.pobl_cod, CASE WHEN f.cod_presentacion IN (SELECT COD_PRESENTACION_DDD FROM dbo.T_ITEMS WHERE COD_PRESENTACION_DDD IS NOT NULL) THEN f.UNIDADES ELSE 0 END, f.UNIDADES, CASE WHEN f.cod_presentacion IN (SELECT COD_PRESENTACION_DDD FROM dbo.T_ITEMS WHERE COD_PRESENTACION_DDD IS NOT NULL) THEN f.VALORES ELSE 0 END, f.VALORES
    FROM ddd.T_FACT_AUDITVTA f LEFT JOIN ddd.T_BRICK_DDD b ON b.cod_brick = f.cod_brick WHERE YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) IN (SELECT k FROM #f_meses);
    INSERT INTO #u (fuente, fecha_ord, cod_seg, cod_colab, pobl_cod, auditventas_lab_ant_unidades, auditventas_mdo_ant_unidades, auditventas_lab_ant_valores, auditventas_mdo_ant_valores)
    SELECT 'AUDIT VENTAS', DATEADD(month, @desfase, DATEFROMPARTS(YEAR(f.fecha_ord), MONTH(f.fecha_ord), 1)), f.COD_SEG, f.COD_COLAB, b.pobl_cod, CASE WHEN f.cod_presentacion IN (SELECT COD_PRESENTACION_DDD FROM dbo.T_ITEMS WHERE COD_PRESENTACION_DDD IS NOT NULL) THEN f.UNIDADES ELSE 0 END, f.UNIDADES, CASE WHEN f.cod_presentacion IN (SELECT COD_PRESENTACION_DDD FROM dbo.T_ITEMS WHERE COD_PRESENTACION_DDD IS NOT NULL) THEN f.VALORES ELSE 0 END, f.VALORES
    FROM ddd.T_FACT_AUDITVTA f LEFT JOIN ddd.T_BRICK_DDD b ON b.cod_brick = f.cod_brick WHERE YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) + @desfase IN (SELECT k FROM #f_meses);
    INSERT INTO #u (fuente, fecha_ord, cod_seg, cod_colab, pobl_cod, auditrx_lab_act_unidades, auditrx_mdo_act_unidades)
    SELECT 'AUDIT RX', DATEFROMPARTS(YEAR(f.fecha_ord), MONTH(f.fecha_ord), 1), f.COD_SEG, f.COD_COLAB, m.pobl_cod, CASE WHEN f.cod_presentacion IN (SELECT COD_PRESENTACION_RX FROM dbo.T_ITEMS WHERE COD_PRESENTACION_RX IS NOT NULL) THEN f.PRESCRIPCIONES ELSE 0 END, f.PRESCRIPCIONES
    FROM prescr.T_FACT_AUDITRX f LEFT JOIN dbo.T_PANEL_MEDICO m ON m.cod_medico_auditoria = f.cod_medico_auditoria WHERE YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) IN (SELECT k FROM #f_meses);
    INSERT INTO #u (fuente, fecha_ord, cod_seg, cod_colab, pobl_cod, auditrx_lab_ant_unidades, auditrx_mdo_ant_unidades)
    SELECT 'AUDIT RX', DATEADD(month, @desfase, DATEFROMPARTS(YEAR(f.fecha_ord), MONTH(f.fecha_ord), 1)), f.COD_SEG, f.COD_COLAB, m.pobl_cod, CASE WHEN f.cod_presentacion IN (SELECT COD_PRESENTACION_RX FROM dbo.T_ITEMS WHERE COD_PRESENTACION_RX IS NOT NULL) THEN f.PRESCRIPCIONES ELSE 0 END, f.PRESCRIPCIONES
    FROM prescr.T_FACT_AUDITRX f LEFT JOIN dbo.T_PANEL_MEDICO m ON m.cod_medico_auditoria = f.cod_medico_auditoria WHERE YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) + @desfase IN (SELECT k FROM #f_meses);
    INSERT INTO #u (fuente, fecha_ord, cod_seg, cod_colab, pobl_cod, sellin_vta_act_unidades, sellin_vta_act_valores)
    SELECT 'SELLIN', DATEFROMPARTS(YEAR(f.fecha_ord), MONTH(f.fecha_ord), 1), i.COD_PRODUCTO, f.COD_COLAB, f.POBL_COD, f.UNIDADES, f.VALOR_VENTA_NETO
    FROM dbo.T_VENTASREAL f LEFT JOIN dbo.T_ITEMS i ON i.ITEM_ID = f.COD_ITEM WHERE YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) IN (SELECT k FROM #f_meses);
    INSERT INTO #u (fuente, fecha_ord, cod_seg, cod_colab, pobl_cod, sellin_vta_ant_unidades, sellin_vta_ant_valores)
    SELECT 'SELLIN', DATEADD(month, @desfase, DATEFROMPARTS(YEAR(f.fecha_ord), MONTH(f.fecha_ord), 1)), i.COD_PRODUCTO, f.COD_COLAB, f.POBL_COD, f.UNIDADES, f.VALOR_VENTA_NETO
    FROM dbo.T_VENTASREAL f LEFT JOIN dbo.T_ITEMS i ON i.ITEM_ID = f.COD_ITEM WHERE YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) + @desfase IN (SELECT k FROM #f_meses);
    INSERT INTO #u (fuente, fecha_ord, cod_seg, cod_colab, pobl_cod, sellin_plan_act_unidades, sellin_plan_act_valores, sellout_plan_act_unidades, sellout_plan_act_valores)
    SELECT CASE WHEN f.[PLAN] = 'ROTACION' THEN 'SELLOUT' ELSE 'SELLIN' END, DATEFROMPARTS(YEAR(f.fecha_ord), MONTH(f.fecha_ord), 1), i.COD_PRODUCTO, c.COD_COLAB, f.COD_POB,
           CASE WHEN f.[PLAN] = 'VENTA DIRECTA' THEN f.UNIDADES END, CASE WHEN f.[PLAN] = 'VENTA DIRECTA' THEN f.VALORES END,
           CASE WHEN f.[PLAN] = 'ROTACION' THEN f.UNIDADES END, CASE WHEN f.[PLAN] = 'ROTACION' THEN f.VALORES END
    FROM distrib.T_PRESUPUESTO_DISTRIBUIDO f LEFT JOIN dbo.T_ITEMS i ON i.ITEM_ID = f.COD_ITEM LEFT JOIN dbo.T_CLIDISTRIB c ON c.COD_CLIDISTRIB = f.COD_CLIDISTRIB
    WHERE f.[PLAN] IN ('VENTA DIRECTA', 'ROTACION') AND YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) IN (SELECT k FROM #f_meses);
    INSERT INTO #u (fuente, fecha_ord, cod_seg, cod_colab, pobl_cod, sellin_plan_ant_unidades, sellin_plan_ant_valores, sellout_plan_ant_unidades, sellout_plan_ant_valores)
    SELECT CASE WHEN f.[PLAN] = 'ROTACION' THEN 'SELLOUT' ELSE 'SELLIN' END, DATEADD(month, @desfase, DATEFROMPARTS(YEAR(f.fecha_ord), MONTH(f.fecha_ord), 1)), i.COD_PRODUCTO, c.COD_COLAB, f.COD_POB,
           CASE WHEN f.[PLAN] = 'VENTA DIRECTA' THEN f.UNIDADES END, CASE WHEN f.[PLAN] = 'VENTA DIRECTA' THEN f.VALORES END,
           CASE WHEN f.[PLAN] = 'ROTACION' THEN f.UNIDADES END, CASE WHEN f.[PLAN] = 'ROTACION' THEN f.VALORES END
    FROM distrib.T_PRESUPUESTO_DISTRIBUIDO f LEFT JOIN dbo.T_ITEMS i ON i.ITEM_ID = f.COD_ITEM LEFT JOIN dbo.T_CLIDISTRIB c ON c.COD_CLIDISTRIB = f.COD_CLIDISTRIB
    WHERE f.[PLAN] IN ('VENTA DIRECTA', 'ROTACION') AND YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) + @desfase IN (SELECT k FROM #f_meses);
    INSERT INTO #u (fuente, fecha_ord, cod_seg, cod_colab, pobl_cod, sellout_rot_act_unidades, sellout_rot_act_valores)
    SELECT 'SELLOUT', DATEFROMPARTS(YEAR(f.fecha_ord), MONTH(f.fecha_ord), 1), i.COD_PRODUCTO, (SELECT MIN(r.COD_COLAB) FROM dbo.T_POBLACIONXREPRESXVISITA r WHERE r.COD_POB = f.POBL_COD AND r.ANIO = @anioV AND r.MES = @mesV), f.POBL_COD, f.UNIDADES, f.VALORES
    FROM dbo.T_ROTACION_FACT f LEFT JOIN dbo.T_ITEMS i ON i.ITEM_ID = f.COD_ITEM WHERE YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) IN (SELECT k FROM #f_meses);
    INSERT INTO #u (fuente, fecha_ord, cod_seg, cod_colab, pobl_cod, sellout_rot_ant_unidades, sellout_rot_ant_valores)
    SELECT 'SELLOUT', DATEADD(month, @desfase, DATEFROMPARTS(YEAR(f.fecha_ord), MONTH(f.fecha_ord), 1)), i.COD_PRODUCTO, (SELECT MIN(r.COD_COLAB) FROM dbo.T_POBLACIONXREPRESXVISITA r WHERE r.COD_POB = f.POBL_COD AND r.ANIO = @anioV AND r.MES = @mesV), f.POBL_COD, f.UNIDADES, f.VALORES
    FROM dbo.T_ROTACION_FACT f LEFT JOIN dbo.T_ITEMS i ON i.ITEM_ID = f.COD_ITEM WHERE YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) + @desfase IN (SELECT k FROM #f_meses);

    SELECT g.fuente, g.fecha_ord, YEAR(g.fecha_ord) AS anio, LEFT(DATENAME(month, g.fecha_ord), 3) AS mes, LEFT(s.COD_LINEA, 2) AS cod_linea,
           LEFT(s.DES_SEGMENTO, 19) AS producto, LEFT(CAST(g.cod_colab AS varchar(20)), 3) AS cod_colab, LEFT(CAST(g.cod_seg AS varchar(20)), 3) AS cod_seg,
           LEFT(@laboratorio, 14) AS laboratorio, LEFT(l.NOMBRE, 8) AS linea, LEFT(co.NOMBRE, 26) AS colaborador, LEFT(sp.NOMBRE, 16) AS supervisor,
           LEFT(s.DES_SEGMENTO, 11) AS segmento, LEFT(g.region, 9) AS region, ISNULL(g.auditventas_lab_act_unidades, 0) AS auditventas_lab_act_unidades, ISNULL(g.auditventas_mdo_act_unidades, 0) AS auditventas_mdo_act_unidades, ISNULL(g.auditventas_lab_ant_unidades, 0) AS auditventas_lab_ant_unidades, ISNULL(g.auditventas_mdo_ant_unidades, 0) AS auditventas_mdo_ant_unidades, ISNULL(g.auditventas_lab_act_valores, 0) AS auditventas_lab_act_valores, ISNULL(g.auditventas_mdo_act_valores, 0) AS auditventas_mdo_act_valores, ISNULL(g.auditventas_lab_ant_valores, 0) AS auditventas_lab_ant_valores, ISNULL(g.auditventas_mdo_ant_valores, 0) AS auditventas_mdo_ant_valores, ISNULL(g.auditrx_lab_act_unidades, 0) AS auditrx_lab_act_unidades, ISNULL(g.auditrx_mdo_act_unidades, 0) AS auditrx_mdo_act_unidades, ISNULL(g.auditrx_lab_ant_unidades, 0) AS auditrx_lab_ant_unidades, ISNULL(g.auditrx_mdo_ant_unidades, 0) AS auditrx_mdo_ant_unidades, ISNULL(g.sellin_vta_act_unidades, 0) AS sellin_vta_act_unidades, ISNULL(g.sellin_plan_act_unidades, 0) AS sellin_plan_act_unidades, ISNULL(g.sellin_vta_ant_unidades, 0) AS sellin_vta_ant_unidades, ISNULL(g.sellin_plan_ant_unidades, 0) AS sellin_plan_ant_unidades, ISNULL(g.sellin_vta_act_valores, 0) AS sellin_vta_act_valores, ISNULL(g.sellin_plan_act_valores, 0) AS sellin_plan_act_valores, ISNULL(g.sellin_vta_ant_valores, 0) AS sellin_vta_ant_valores, ISNULL(g.sellin_plan_ant_valores, 0) AS sellin_plan_ant_valores, ISNULL(g.sellout_rot_act_unidades, 0) AS sellout_rot_act_unidades, ISNULL(g.sellout_plan_act_unidades, 0) AS sellout_plan_act_unidades, ISNULL(g.sellout_rot_ant_unidades, 0) AS sellout_rot_ant_unidades, ISNULL(g.sellout_plan_ant_unidades, 0) AS sellout_plan_ant_unidades, ISNULL(g.sellout_rot_act_valores, 0) AS sellout_rot_act_valores, ISNULL(g.sellout_plan_act_valores, 0) AS sellout_plan_act_valores, ISNULL(g.sellout_rot_ant_valores, 0) AS sellout_rot_ant_valores, ISNULL(g.sellout_plan_ant_valores, 0) AS sellout_plan_ant_valores
    FROM (SELECT u.fuente, u.fecha_ord, u.cod_seg, u.cod_colab, p.REGION AS region, SUM(auditventas_lab_act_unidades) AS auditventas_lab_act_unidades, SUM(auditventas_mdo_act_unidades) AS auditventas_mdo_act_unidades, SUM(auditventas_lab_ant_unidades) AS auditventas_lab_ant_unidades, SUM(auditventas_mdo_ant_unidades) AS auditventas_mdo_ant_unidades, SUM(auditventas_lab_act_valores) AS auditventas_lab_act_valores, SUM(auditventas_mdo_act_valores) AS auditventas_mdo_act_valores, SUM(auditventas_lab_ant_valores) AS auditventas_lab_ant_valores, SUM(auditventas_mdo_ant_valores) AS auditventas_mdo_ant_valores, SUM(auditrx_lab_act_unidades) AS auditrx_lab_act_unidades, SUM(auditrx_mdo_act_unidades) AS auditrx_mdo_act_unidades, SUM(auditrx_lab_ant_unidades) AS auditrx_lab_ant_unidades, SUM(auditrx_mdo_ant_unidades) AS auditrx_mdo_ant_unidades, SUM(sellin_vta_act_unidades) AS sellin_vta_act_unidades, SUM(sellin_plan_act_unidades) AS sellin_plan_act_unidades, SUM(sellin_vta_ant_unidades) AS sellin_vta_ant_unidades, SUM(sellin_plan_ant_unidades) AS sellin_plan_ant_unidades, SUM(sellin_vta_act_valores) AS sellin_vta_act_valores, SUM(sellin_plan_act_valores) AS sellin_plan_act_valores, SUM(sellin_vta_ant_valores) AS sellin_vta_ant_valores, SUM(sellin_plan_ant_valores) AS sellin_plan_ant_valores, SUM(sellout_rot_act_unidades) AS sellout_rot_act_unidades, SUM(sellout_plan_act_unidades) AS sellout_plan_act_unidades, SUM(sellout_rot_ant_unidades) AS sellout_rot_ant_unidades, SUM(sellout_plan_ant_unidades) AS sellout_plan_ant_unidades, SUM(sellout_rot_act_valores) AS sellout_rot_act_valores, SUM(sellout_plan_act_valores) AS sellout_plan_act_valores, SUM(sellout_rot_ant_valores) AS sellout_rot_ant_valores, SUM(sellout_plan_ant_valores) AS sellout_plan_ant_valores
          FROM #u u LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = u.pobl_cod
          WHERE (NOT EXISTS (SELECT 1 FROM #f_seg) OR u.cod_seg IN (SELECT cod FROM #f_seg))
            AND (NOT EXISTS (SELECT 1 FROM #f_colab) OR u.cod_colab IN (SELECT cod FROM #f_colab))
            AND (NOT EXISTS (SELECT 1 FROM #f_pobl) OR u.pobl_cod IN (SELECT cod FROM #f_pobl))
          GROUP BY u.fuente, u.fecha_ord, u.cod_seg, u.cod_colab, p.REGION) g
    LEFT JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = g.cod_seg
    LEFT JOIN dbo.T_LINEAS l ON l.COD_LINEA = s.COD_LINEA
    LEFT JOIN dbo.T_COLABORADOR co ON co.COD_COLAB = g.cod_colab
    LEFT JOIN dbo.T_COLABORADOR sp ON sp.COD_COLAB = co.T_C_COD_COLAB
    ORDER BY g.fuente, g.fecha_ord;
END
GO

-- Reporte de fuerza de ventas sobre una auditoría (@p_fuente 'RX': prescripciones; 'VTA': unidades de mercado): por mes
-- del periodo (@p_periodo MTD, QTD, YTD o MAT hasta @p_fechaCorte) y colaborador (@p_agrupamiento: código o nombre,
-- vacío = todos; un supervisor incluye su equipo), cantidades del laboratorio y del mercado del mes (q_0) y del mismo mes
-- del año anterior (q_1), 0 donde no los hay. @p_porSegmento 0 devuelve el gráfico (crecimientos, participaciones e índice de evolución por
-- mes y colaborador); 1, la tabla de cantidades por mes, colaborador y segmento.
CREATE PROCEDURE [dbo].[SP_ReporteFuerzaVentasAuditoria]
    @p_fuente varchar(3),
    @p_fechaCorte datetime,
    @p_agrupamiento varchar(100),
    @p_periodo varchar(20),
    @p_porSegmento bit
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @kFin int, @kIni int, @colab int;
    EXEC dbo.SP_VentanaReportes @p_fechaCorte, @p_periodo, @p_agrupamiento, @kIni OUTPUT, @kFin OUTPUT, @colab OUTPUT;
    IF @kIni IS NULL RETURN;
    IF OBJECT_ID('tempdb..#h') IS NOT NULL OR OBJECT_ID('#h') IS NOT NULL DROP TABLE #h;
    IF OBJECT_ID('tempdb..#r') IS NOT NULL OR OBJECT_ID('#r') IS NOT NULL DROP TABLE #r;
    -- Hechos de la fuente en el periodo o en el mismo periodo del año anterior (k = año * 12 + mes).
    CREATE TABLE #h (fecha_ord datetime, cod_colab int, cod_seg int, k int, lq decimal(18,4), mq decimal(18,4));
    IF @p_fuente = 'RX'
        INSERT INTO #h (fecha_ord, cod_colab, cod_seg, k, lq, mq)
        SELECT DATEFROMPARTS(YEAR(f.fecha_ord), MONTH(f.fecha_ord), 1), f.COD_COLAB, f.COD_SEG, YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord),
               CASE WHEN f.cod_presentacion IN (SELECT COD_PRESENTACION_RX FROM dbo.T_ITEMS WHERE COD_PRESENTACION_RX IS NOT NULL) THEN f.PRESCRIPCIONES ELSE 0 END, f.PRESCRIPCIONES
        FROM prescr.T_FACT_AUDITRX f;
    ELSE
        INSERT INTO #h (fecha_ord, cod_colab, cod_seg, k, lq, mq)
        SELECT DATEFROMPARTS(YEAR(f.fecha_ord), MONTH(f.fecha_ord), 1), f.COD_COLAB, f.COD_SEG, YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord),
               CASE WHEN f.cod_presentacion IN (SELECT COD_PRESENTACION_DDD FROM dbo.T_ITEMS WHERE COD_PRESENTACION_DDD IS NOT NULL) THEN f.UNIDADES ELSE 0 END, f.UNIDADES
        FROM ddd.T_FACT_AUDITVTA f;
    DELETE FROM #h WHERE NOT (k BETWEEN @kIni AND @kFin OR k + 12 BETWEEN @kIni AND @kFin)
        OR (@colab IS NOT NULL AND cod_colab NOT IN (SELECT COD_COLAB FROM dbo.T_COLABORADOR WHERE COD_COLAB = @colab OR T_C_COD_COLAB = @colab));
    CREATE TABLE #r (fecha_ord datetime, cod_colab int, cod_seg int, lq_0 decimal(18,4), mq_0 decimal(18,4), lq_1 decimal(18,4), mq_1 decimal(18,4));
    INSERT INTO #r (fecha_ord, cod_colab, cod_seg, lq_0, mq_0, lq_1, mq_1)
    SELECT fecha_ord, cod_colab, cod_seg, lq, mq, 0, 0 FROM #h WHERE k BETWEEN @kIni AND @kFin;
    INSERT INTO #r (fecha_ord, cod_colab, cod_seg, lq_0, mq_0, lq_1, mq_1)
    SELECT DATEADD(year, 1, fecha_ord), cod_colab, cod_seg, 0, 0, lq, mq FROM #h WHERE k + 12 BETWEEN @kIni AND @kFin;
    IF @p_porSegmento = 0
        SELECT g.fecha_ord, YEAR(g.fecha_ord) AS anio, DATENAME(month, g.fecha_ord) AS mes, ISNULL(co.NOMBRE, '') AS colaborador,
               g.lq_0, g.mq_0, g.lq_1, g.mq_1,
               CASE WHEN ISNULL(g.mq_1, 0) <> 0 THEN 100.0 * (ISNULL(g.mq_0, 0) - g.mq_1) / g.mq_1 ELSE 0 END AS crecimientomercado,
               CASE WHEN ISNULL(g.lq_1, 0) <> 0 THEN 100.0 * (ISNULL(g.lq_0, 0) - g.lq_1) / g.lq_1 ELSE 0 END AS crecimientolaboratorio,
               CASE WHEN ISNULL(g.mq_0, 0) <> 0 THEN 100.0 * ISNULL(g.lq_0, 0) / g.mq_0 ELSE 0 END AS participacion_q0,
               CASE WHEN ISNULL(g.mq_1, 0) <> 0 THEN 100.0 * ISNULL(g.lq_1, 0) / g.mq_1 ELSE 0 END AS participacion_q1,
               CASE WHEN ISNULL(g.mq_0, 0) <> 0 AND ISNULL(g.lq_1, 0) <> 0 THEN 100.0 * (1.0 * g.lq_0 / g.mq_0) / (1.0 * g.lq_1 / g.mq_1) ELSE 0 END AS ie
        FROM (SELECT fecha_ord, cod_colab, SUM(lq_0) AS lq_0, SUM(mq_0) AS mq_0, SUM(lq_1) AS lq_1, SUM(mq_1) AS mq_1
              FROM #r GROUP BY fecha_ord, cod_colab) g
        LEFT JOIN dbo.T_COLABORADOR co ON co.COD_COLAB = g.cod_colab
        ORDER BY g.fecha_ord, colaborador;
    ELSE
        SELECT g.fecha_ord, ISNULL(co.NOMBRE, '') AS colaborador, YEAR(g.fecha_ord) AS anio, DATENAME(month, g.fecha_ord) AS mes,
               s.DES_SEGMENTO AS segmento, g.lq_0, g.mq_0, g.lq_1, g.mq_1
        FROM (SELECT fecha_ord, cod_colab, cod_seg, SUM(lq_0) AS lq_0, SUM(mq_0) AS mq_0, SUM(lq_1) AS lq_1, SUM(mq_1) AS mq_1
              FROM #r GROUP BY fecha_ord, cod_colab, cod_seg) g
        LEFT JOIN dbo.T_COLABORADOR co ON co.COD_COLAB = g.cod_colab
        LEFT JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = g.cod_seg
        ORDER BY g.fecha_ord, colaborador, segmento;
    DROP TABLE #r;
    DROP TABLE #h;
END
GO

-- Gráfico del reporte de fuerza de ventas (prescripciones).
CREATE PROCEDURE [dbo].[SP_GetFactAuditRXReporteGrafico]
    @p_fechaCorte datetime,
    @p_agrupamiento varchar(100),
    @p_periodo varchar(20)
AS
BEGIN
    SET NOCOUNT ON;
    EXEC dbo.SP_ReporteFuerzaVentasAuditoria 'RX', @p_fechaCorte, @p_agrupamiento, @p_periodo, 0;
END
GO

-- Tabla del reporte de fuerza de ventas (prescripciones): las cantidades del gráfico por mes, colaborador y segmento.
CREATE PROCEDURE [dbo].[SP_GetFactAuditRXReporteStandard]
    @p_fechaCorte datetime,
    @p_agrupamiento varchar(100),
    @p_periodo varchar(20)
AS
BEGIN
    SET NOCOUNT ON;
    EXEC dbo.SP_ReporteFuerzaVentasAuditoria 'RX', @p_fechaCorte, @p_agrupamiento, @p_periodo, 1;
END
GO

-- Gráfico del reporte de fuerza de ventas (unidades de mercado).
CREATE PROCEDURE [dbo].[SP_GetFactAuditVTAReporteGrafico]
    @p_fechaCorte datetime,
    @p_agrupamiento varchar(100),
    @p_periodo varchar(20)
AS
BEGIN
    SET NOCOUNT ON;
    EXEC dbo.SP_ReporteFuerzaVentasAuditoria 'VTA', @p_fechaCorte, @p_agrupamiento, @p_periodo, 0;
END
GO

-- Tabla del reporte de fuerza de ventas (unidades de mercado): las cantidades del gráfico por mes, colaborador y segmento.
CREATE PROCEDURE [dbo].[SP_GetFactAuditVTAReporteStandard]
    @p_fechaCorte datetime,
    @p_agrupamiento varchar(100),
    @p_periodo varchar(20)
AS
BEGIN
    SET NOCOUNT ON;
    EXEC dbo.SP_ReporteFuerzaVentasAuditoria 'VTA', @p_fechaCorte, @p_agrupamiento, @p_periodo, 1;
END
GO

-- Gráfico del reporte de fuerza de ventas (rotación): por mes del periodo (@p_periodo hasta @p_fechaCorte) y representante
-- (el de la población en la versión vigente; @p_agrupamiento: código o nombre, vacío = todos), rotación y plan de
-- rotación en valores y unidades, con su cumplimiento (%).
CREATE PROCEDURE [dbo].[SP_GetFactSELLOUTReporteGrafico]
    @p_fechaCorte datetime,
    @p_agrupamiento varchar(100),
    @p_periodo varchar(20)
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @anioV int, @mesV varchar(12);
    SELECT @anioV = CAST(valor AS int) FROM dbo.T_PARAMETROS WHERE parametro = 'ANIO_POBLACIONES_X_COLABORADOR_VIGENTE';
    SELECT @mesV = valor FROM dbo.T_PARAMETROS WHERE parametro = 'MES_POBLACIONES_X_COLABORADOR_VIGENTE';
    DECLARE @kFin int, @kIni int, @colab int;
    EXEC dbo.SP_VentanaReportes @p_fechaCorte, @p_periodo, @p_agrupamiento, @kIni OUTPUT, @kFin OUTPUT, @colab OUTPUT;
    IF @kIni IS NULL RETURN;
    IF OBJECT_ID('tempdb..#r') IS NOT NULL OR OBJECT_ID('#r') IS NOT NULL DROP TABLE #r;
    CREATE TABLE #r (fecha_ord datetime, item_id varchar(20), pobl_cod varchar(12), cod_colab int, vn decimal(18,4), un decimal(18,4),
                     vp decimal(18,4), up decimal(18,4), vn_ant decimal(18,4), vp_ant decimal(18,4), vn_mtd decimal(18,4), vp_mtd decimal(18,4), vn_mtd_ant decimal(18,4));
    INSERT INTO #r (fecha_ord, item_id, pobl_cod, cod_colab, vn, un, vn_mtd)
    SELECT DATEFROMPARTS(YEAR(f.fecha_ord), MONTH(f.fecha_ord), 1), f.COD_ITEM, f.POBL_COD, (SELECT MIN(r.COD_COLAB) FROM dbo.T_POBLACIONXREPRESXVISITA r WHERE r.COD_POB = f.POBL_COD AND r.ANIO = @anioV AND r.MES = @mesV), f.VALORES, f.UNIDADES,
           CASE WHEN YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) = @kFin THEN f.VALORES END
    FROM dbo.T_ROTACION_FACT f WHERE YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) BETWEEN @kIni AND @kFin;
    INSERT INTO #r (fecha_ord, item_id, pobl_cod, cod_colab, vn_ant, vn_mtd_ant)
    SELECT DATEFROMPARTS(YEAR(f.fecha_ord) + 1, MONTH(f.fecha_ord), 1), f.COD_ITEM, f.POBL_COD, (SELECT MIN(r.COD_COLAB) FROM dbo.T_POBLACIONXREPRESXVISITA r WHERE r.COD_POB = f.POBL_COD AND r.ANIO = @anioV AND r.MES = @mesV), f.VALORES,
           CASE WHEN YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) + 12 = @kFin THEN f.VALORES END
    FROM dbo.T_ROTACION_FACT f WHERE YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) + 12 BETWEEN @kIni AND @kFin;
    INSERT INTO #r (fecha_ord, item_id, pobl_cod, cod_colab, vp, up, vp_mtd)
    SELECT DATEFROMPARTS(YEAR(f.FECHA_ORD), MONTH(f.FECHA_ORD), 1), f.COD_ITEM, f.COD_POB, (SELECT MIN(r.COD_COLAB) FROM dbo.T_POBLACIONXREPRESXVISITA r WHERE r.COD_POB = f.COD_POB AND r.ANIO = @anioV AND r.MES = @mesV), f.VALORES, f.UNIDADES,
           CASE WHEN YEAR(f.FECHA_ORD) * 12 + MONTH(f.FECHA_ORD) = @kFin THEN f.VALORES END
    FROM distrib.T_PRESUPUESTO_DISTRIBUIDO f WHERE f.[PLAN] = 'ROTACION' AND YEAR(f.FECHA_ORD) * 12 + MONTH(f.FECHA_ORD) BETWEEN @kIni AND @kFin;
    INSERT INTO #r (fecha_ord, item_id, pobl_cod, cod_colab, vp_ant)
    SELECT DATEFROMPARTS(YEAR(f.FECHA_ORD) + 1, MONTH(f.FECHA_ORD), 1), f.COD_ITEM, f.COD_POB, (SELECT MIN(r.COD_COLAB) FROM dbo.T_POBLACIONXREPRESXVISITA r WHERE r.COD_POB = f.COD_POB AND r.ANIO = @anioV AND r.MES = @mesV), f.VALORES
    FROM distrib.T_PRESUPUESTO_DISTRIBUIDO f WHERE f.[PLAN] = 'ROTACION' AND YEAR(f.FECHA_ORD) * 12 + MONTH(f.FECHA_ORD) + 12 BETWEEN @kIni AND @kFin;
    IF @colab IS NOT NULL DELETE FROM #r WHERE cod_colab IS NULL OR cod_colab NOT IN (SELECT COD_COLAB FROM dbo.T_COLABORADOR WHERE COD_COLAB = @colab OR T_C_COD_COLAB = @colab);
    SELECT g.fecha_ord, CAST(YEAR(g.fecha_ord) AS varchar(4)) AS anio, DATENAME(month, g.fecha_ord) AS mes, ISNULL(co.NOMBRE, '') AS representante,
           g.vp AS valor_plan, g.vn AS valor_venta_neto, g.up AS unidades_plan, g.un AS unidades_venta_neto,
           CASE WHEN ISNULL(g.vp, 0) <> 0 THEN 100.0 * ISNULL(g.vn, 0) / g.vp ELSE 0 END AS cump_valores,
           CASE WHEN ISNULL(g.up, 0) <> 0 THEN 100.0 * ISNULL(g.un, 0) / g.up ELSE 0 END AS cump_unidades
    FROM (SELECT fecha_ord, cod_colab, SUM(vp) AS vp, SUM(vn) AS vn, SUM(up) AS up, SUM(un) AS un
          FROM #r GROUP BY fecha_ord, cod_colab) g
    LEFT JOIN dbo.T_COLABORADOR co ON co.COD_COLAB = g.cod_colab
    ORDER BY g.fecha_ord, representante;
    DROP TABLE #r;
END
GO

-- Tabla del reporte de fuerza de ventas (rotación): rotación y plan por mes, región, ciudad, línea, producto y representante,
-- con los del año anterior y los del mes de corte (mtd); plan y rotación del periodo son 0 donde no los hay.
CREATE PROCEDURE [dbo].[SP_GetFactSELLOUTReporteStandard]
    @p_fechaCorte datetime,
    @p_agrupamiento varchar(100),
    @p_periodo varchar(20)
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @anioV int, @mesV varchar(12);
    SELECT @anioV = CAST(valor AS int) FROM dbo.T_PARAMETROS WHERE parametro = 'ANIO_POBLACIONES_X_COLABORADOR_VIGENTE';
    SELECT @mesV = valor FROM dbo.T_PARAMETROS WHERE parametro = 'MES_POBLACIONES_X_COLABORADOR_VIGENTE';
    DECLARE @kFin int, @kIni int, @colab int;
    EXEC dbo.SP_VentanaReportes @p_fechaCorte, @p_periodo, @p_agrupamiento, @kIni OUTPUT, @kFin OUTPUT, @colab OUTPUT;
    IF @kIni IS NULL RETURN;
    IF OBJECT_ID('tempdb..#r') IS NOT NULL OR OBJECT_ID('#r') IS NOT NULL DROP TABLE #r;
    CREATE TABLE #r (fecha_ord datetime, item_id varchar(20), pobl_cod varchar(12), cod_colab int, vn decimal(18,4), un decimal(18,4),
                     vp decimal(18,4), up decimal(18,4), vn_ant decimal(18,4), vp_ant decimal(18,4), vn_mtd decimal(18,4), vp_mtd decimal(18,4), vn_mtd_ant decimal(18,4));
    INSERT INTO #r (fecha_ord, item_id, pobl_cod, cod_colab, vn, un, vn_mtd)
    SELECT DATEFROMPARTS(YEAR(f.fecha_ord), MONTH(f.fecha_ord), 1), f.COD_ITEM, f.POBL_COD, (SELECT MIN(r.COD_COLAB) FROM dbo.T_POBLACIONXREPRESXVISITA r WHERE r.COD_POB = f.POBL_COD AND r.ANIO = @anioV AND r.MES = @mesV), f.VALORES, f.UNIDADES,
           CASE WHEN YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) = @kFin THEN f.VALORES END
    FROM dbo.T_ROTACION_FACT f WHERE YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) BETWEEN @kIni AND @kFin;
    INSERT INTO #r (fecha_ord, item_id, pobl_cod, cod_colab, vn_ant, vn_mtd_ant)
    SELECT DATEFROMPARTS(YEAR(f.fecha_ord) + 1, MONTH(f.fecha_ord), 1), f.COD_ITEM, f.POBL_COD, (SELECT MIN(r.COD_COLAB) FROM dbo.T_POBLACIONXREPRESXVISITA r WHERE r.COD_POB = f.POBL_COD AND r.ANIO = @anioV AND r.MES = @mesV), f.VALORES,
           CASE WHEN YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) + 12 = @kFin THEN f.VALORES END
    FROM dbo.T_ROTACION_FACT f WHERE YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) + 12 BETWEEN @kIni AND @kFin;
    INSERT INTO #r (fecha_ord, item_id, pobl_cod, cod_colab, vp, up, vp_mtd)
    SELECT DATEFROMPARTS(YEAR(f.FECHA_ORD), MONTH(f.FECHA_ORD), 1), f.COD_ITEM, f.COD_POB, (SELECT MIN(r.COD_COLAB) FROM dbo.T_POBLACIONXREPRESXVISITA r WHERE r.COD_POB = f.COD_POB AND r.ANIO = @anioV AND r.MES = @mesV), f.VALORES, f.UNIDADES,
           CASE WHEN YEAR(f.FECHA_ORD) * 12 + MONTH(f.FECHA_ORD) = @kFin THEN f.VALORES END
    FROM distrib.T_PRESUPUESTO_DISTRIBUIDO f WHERE f.[PLAN] = 'ROTACION' AND YEAR(f.FECHA_ORD) * 12 + MONTH(f.FECHA_ORD) BETWEEN @kIni AND @kFin;
    INSERT INTO #r (fecha_ord, item_id, pobl_cod, cod_colab, vp_ant)
    SELECT DATEFROMPARTS(YEAR(f.FECHA_ORD) + 1, MONTH(f.FECHA_ORD), 1), f.COD_ITEM, f.COD_POB, (SELECT MIN(r.COD_COLAB) FROM dbo.T_POBLACIONXREPRESXVISITA r WHERE r.COD_POB = f.COD_POB AND r.ANIO = @anioV AND r.MES = @mesV), f.VALORES
    FROM distrib.T_PRESUPUESTO_DISTRIBUIDO f WHERE f.[PLAN] = 'ROTACION' AND YEAR(f.FECHA_ORD) * 12 + MONTH(f.FECHA_ORD) + 12 BETWEEN @kIni AND @kFin;
    IF @colab IS NOT NULL DELETE FROM #r WHERE cod_colab IS NULL OR cod_colab NOT IN (SELECT COD_COLAB FROM dbo.T_COLABORADOR WHERE COD_COLAB = @colab OR T_C_COD_COLAB = @colab);
    SELECT g.fecha_ord, CAST(YEAR(g.fecha_ord) AS varchar(4)) AS anio, DATENAME(month, g.fecha_ord) AS mes, g.region, g.ciudad,
           ISNULL(l.NOMBRE, '') AS linea, ISNULL(s.DES_SEGMENTO, '') AS producto, ISNULL(co.NOMBRE, '') AS representante,
           ISNULL(g.vp, 0) AS valor_plan, ISNULL(g.vn, 0) AS valor_venta_neto, g.up AS unidades_plan, g.un AS unidades_venta_neto, g.vn_ant AS valor_venta_neto_anterior,
           g.vp_ant AS valor_plan_anterior, g.vn_mtd_ant AS valor_venta_mtd_anterior, g.vp_mtd AS valor_plan_mtd, g.vn_mtd AS valor_venta_mtd
    FROM (SELECT r.fecha_ord, p.REGION AS region, p.CIUDAD AS ciudad, i.COD_PRODUCTO AS cod_seg, r.cod_colab, SUM(r.vp) AS vp, SUM(r.vn) AS vn,
                 SUM(r.up) AS up, SUM(r.un) AS un, SUM(r.vn_ant) AS vn_ant, SUM(r.vp_ant) AS vp_ant, SUM(r.vn_mtd_ant) AS vn_mtd_ant,
                 SUM(r.vp_mtd) AS vp_mtd, SUM(r.vn_mtd) AS vn_mtd
          FROM #r r LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = r.pobl_cod LEFT JOIN dbo.T_ITEMS i ON i.ITEM_ID = r.item_id
          GROUP BY r.fecha_ord, p.REGION, p.CIUDAD, i.COD_PRODUCTO, r.cod_colab) g
    LEFT JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = g.cod_seg
    LEFT JOIN dbo.T_LINEAS l ON l.COD_LINEA = s.COD_LINEA
    LEFT JOIN dbo.T_COLABORADOR co ON co.COD_COLAB = g.cod_colab
    ORDER BY g.fecha_ord, representante;
    DROP TABLE #r;
END
GO

-- Resumen de ventas (sell in) por periodos para los reportes: venta real y plan de venta directa del periodo (@p_periodo MTD,
-- QTD, YTD o MAT hasta @p_fechaCorte), del mismo periodo del año anterior, del mes de corte (mtd) y del año de corte,
-- agrupados por los campos de @p_camposAgrupacion (lista separada por comas; los demás campos vuelven vacíos), del
-- colaborador @p_agrupamiento (vacío = todos) y de los ítems, poblaciones y colaboradores del filtro.
CREATE PROCEDURE [dbo].[SP_GetFactReporteSELLINPeriodos]
    @p_fechaCorte datetime,
    @p_periodo varchar(20),
    @p_agrupamiento varchar(100),
    @p_camposAgrupacion varchar(200),
    @p_tablaFiltroReportes dbo.Type_TablaFiltroReportes READONLY
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @c varchar(210), @f0 datetime;
    SET @c = ',' + REPLACE(ISNULL(@p_camposAgrupacion, ''), ' ', '') + ',';
    SET @f0 = DATEFROMPARTS(YEAR(@p_fechaCorte), MONTH(@p_fechaCorte), 1);
    DECLARE @kFin int, @kIni int, @colab int;
    EXEC dbo.SP_VentanaReportes @p_fechaCorte, @p_periodo, @p_agrupamiento, @kIni OUTPUT, @kFin OUTPUT, @colab OUTPUT;
    IF @kIni IS NULL RETURN;
    IF OBJECT_ID('tempdb..#f_meses') IS NOT NULL OR OBJECT_ID('#f_meses') IS NOT NULL DROP TABLE #f_meses;
    IF OBJECT_ID('tempdb..#f_seg') IS NOT NULL OR OBJECT_ID('#f_seg') IS NOT NULL DROP TABLE #f_seg;
    IF OBJECT_ID('tempdb..#f_items') IS NOT NULL OR OBJECT_ID('#f_items') IS NOT NULL DROP TABLE #f_items;
    IF OBJECT_ID('tempdb..#f_pobl') IS NOT NULL OR OBJECT_ID('#f_pobl') IS NOT NULL DROP TABLE #f_pobl;
    IF OBJECT_ID('tempdb..#f_colab') IS NOT NULL OR OBJECT_ID('#f_colab') IS NOT NULL DROP TABLE #f_colab;
    IF OBJECT_ID('tempdb..#u') IS NOT NULL OR OBJECT_ID('#u') IS NOT NULL DROP TABLE #u;
    CREATE TABLE #f_meses (k int);
    CREATE TABLE #f_seg (cod int);
    CREATE TABLE #f_items (id varchar(20));
    CREATE TABLE #f_pobl (cod varchar(12));
    CREATE TABLE #f_colab (cod int);
    EXEC dbo.SP_FiltrosReportesDimensiones @p_tablaFiltroReportes;
    IF OBJECT_ID('tempdb..#r') IS NOT NULL OR OBJECT_ID('#r') IS NOT NULL DROP TABLE #r;
    CREATE TABLE #r (fecha_ord datetime, item_id varchar(20), cod_clidistrib varchar(20), pobl_cod varchar(12), cod_colab int, vn decimal(18,4), un decimal(18,4), vp decimal(18,4), up decimal(18,4), vn_ant decimal(18,4), un_ant decimal(18,4), vp_ant decimal(18,4), vn_mtd decimal(18,4), un_mtd decimal(18,4), vp_mtd decimal(18,4), up_mtd decimal(18,4), vn_mtd_ant decimal(18,4), un_mtd_ant decimal(18,4), vp_mtd_ant decimal(18,4), vn_anio decimal(18,4), vp_anio decimal(18,4), up_anio decimal(18,4));
    INSERT INTO #r (fecha_ord, item_id, cod_clidistrib, pobl_cod, cod_colab, vn, un, vn_mtd, un_mtd)
    SELECT DATEFROMPARTS(YEAR(f.fecha_ord), MONTH(f.fecha_ord), 1), f.COD_ITEM, f.COD_CLIDISTRIB, f.POBL_COD, f.COD_COLAB, f.VALOR_VENTA_NETO, f.UNIDADES,
           CASE WHEN YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) = @kFin THEN f.VALOR_VENTA_NETO END, CASE WHEN YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) = @kFin THEN f.UNIDADES END
    FROM dbo.T_VENTASREAL f WHERE YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) BETWEEN @kIni AND @kFin;
    INSERT INTO #r (fecha_ord, item_id, cod_clidistrib, pobl_cod, cod_colab, vn_ant, un_ant, vn_mtd_ant, un_mtd_ant)
    SELECT DATEFROMPARTS(YEAR(f.fecha_ord) + 1, MONTH(f.fecha_ord), 1), f.COD_ITEM, f.COD_CLIDISTRIB, f.POBL_COD, f.COD_COLAB, f.VALOR_VENTA_NETO, f.UNIDADES,
           CASE WHEN YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) + 12 = @kFin THEN f.VALOR_VENTA_NETO END, CASE WHEN YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) + 12 = @kFin THEN f.UNIDADES END
    FROM dbo.T_VENTASREAL f WHERE YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) + 12 BETWEEN @kIni AND @kFin;
    INSERT INTO #r (fecha_ord, item_id, cod_clidistrib, pobl_cod, cod_colab, vn_anio)
    SELECT DATEFROMPARTS(YEAR(f.fecha_ord), MONTH(f.fecha_ord), 1), f.COD_ITEM, f.COD_CLIDISTRIB, f.POBL_COD, f.COD_COLAB, f.VALOR_VENTA_NETO
    FROM dbo.T_VENTASREAL f WHERE YEAR(f.fecha_ord) = YEAR(@p_fechaCorte) AND MONTH(f.fecha_ord) <= MONTH(@p_fechaCorte);
    INSERT INTO #r (fecha_ord, item_id, cod_clidistrib, pobl_cod, cod_colab, vp, up, vp_mtd, up_mtd)
    SELECT DATEFROMPARTS(YEAR(f.FECHA_ORD), MONTH(f.FECHA_ORD), 1), f.COD_ITEM, f.COD_CLIDISTRIB, f.COD_POB, (SELECT c.COD_COLAB FROM dbo.T_CLIDISTRIB c WHERE c.COD_CLIDISTRIB = f.COD_CLIDISTRIB), f.VALORES, f.UNIDADES,
           CASE WHEN YEAR(f.FECHA_ORD) * 12 + MONTH(f.FECHA_ORD) = @kFin THEN f.VALORES END, CASE WHEN YEAR(f.FECHA_ORD) * 12 + MONTH(f.FECHA_ORD) = @kFin THEN f.UNIDADES END
    FROM distrib.T_PRESUPUESTO_DISTRIBUIDO f WHERE f.[PLAN] = 'VENTA DIRECTA' AND YEAR(f.FECHA_ORD) * 12 + MONTH(f.FECHA_ORD) BETWEEN @kIni AND @kFin;
    INSERT INTO #r (fecha_ord, item_id, cod_clidistrib, pobl_cod, cod_colab, vp_ant, vp_mtd_ant)
    SELECT DATEFROMPARTS(YEAR(f.FECHA_ORD) + 1, MONTH(f.FECHA_ORD), 1), f.COD_ITEM, f.COD_CLIDISTRIB, f.COD_POB, (SELECT c.COD_COLAB FROM dbo.T_CLIDISTRIB c WHERE c.COD_CLIDISTRIB = f.COD_CLIDISTRIB), f.VALORES, CASE WHEN YEAR(f.FECHA_ORD) * 12 + MONTH(f.FECHA_ORD) + 12 = @kFin THEN f.VALORES END
    FROM distrib.T_PRESUPUESTO_DISTRIBUIDO f WHERE f.[PLAN] = 'VENTA DIRECTA' AND YEAR(f.FECHA_ORD) * 12 + MONTH(f.FECHA_ORD) + 12 BETWEEN @kIni AND @kFin;
    INSERT INTO #r (fecha_ord, item_id, cod_clidistrib, pobl_cod, cod_colab, vp_anio, up_anio)
    SELECT DATEFROMPARTS(YEAR(f.FECHA_ORD), MONTH(f.FECHA_ORD), 1), f.COD_ITEM, f.COD_CLIDISTRIB, f.COD_POB, (SELECT c.COD_COLAB FROM dbo.T_CLIDISTRIB c WHERE c.COD_CLIDISTRIB = f.COD_CLIDISTRIB), f.VALORES, f.UNIDADES
    FROM distrib.T_PRESUPUESTO_DISTRIBUIDO f WHERE f.[PLAN] = 'VENTA DIRECTA' AND YEAR(f.FECHA_ORD) = YEAR(@p_fechaCorte);
    DELETE FROM #r WHERE (@colab IS NOT NULL AND (cod_colab IS NULL OR cod_colab NOT IN (SELECT COD_COLAB FROM dbo.T_COLABORADOR WHERE COD_COLAB = @colab OR T_C_COD_COLAB = @colab)))
        OR (EXISTS (SELECT 1 FROM #f_items) AND item_id NOT IN (SELECT id FROM #f_items))
        OR (EXISTS (SELECT 1 FROM #f_pobl) AND (pobl_cod IS NULL OR pobl_cod NOT IN (SELECT cod FROM #f_pobl)))
        OR (EXISTS (SELECT 1 FROM #f_colab) AND (cod_colab IS NULL OR cod_colab NOT IN (SELECT cod FROM #f_colab)));

    SELECT d.fecha_ord, d.anio, d.mes, d.lin_cod, d.linea, d.producto, d.item_id, d.item, d.pais, d.region, d.provincia, d.ciudad, d.pobl_cod,
           d.poblacion, d.cod_clidistrib, d.cliente, d.grupo_cliente, d.categoria_cliente,
           ISNULL(SUM(d.vn), 0) AS valor_venta, ISNULL(SUM(d.vn), 0) AS valor_venta_neto, ISNULL(SUM(d.vp), 0) AS valor_plan, 0 AS valor_descuento,
           ISNULL(SUM(d.vn_ant), 0) AS valor_venta_anterior, ISNULL(SUM(d.vn_ant), 0) AS valor_venta_neto_anterior, ISNULL(SUM(d.vp_ant), 0) AS valor_plan_anterior, 0 AS valor_descuento_anterior,
           ISNULL(SUM(d.vn_mtd), 0) AS valor_venta_mtd, ISNULL(SUM(d.vn_mtd), 0) AS valor_venta_neto_mtd, ISNULL(SUM(d.un_mtd), 0) AS unidades_mtd, ISNULL(SUM(d.vp_mtd), 0) AS valor_plan_mtd,
           0 AS valor_descuento_mtd, ISNULL(SUM(d.vn_mtd_ant), 0) AS valor_venta_mtd_anterior, ISNULL(SUM(d.vn_mtd_ant), 0) AS valor_venta_neto_mtd_anterior,
           ISNULL(SUM(d.vp_mtd_ant), 0) AS valor_plan_mtd_anterior, 0 AS valor_descuento_mtd_anterior, ISNULL(SUM(d.vn_anio), 0) AS valor_venta_anio_actual,
           ISNULL(SUM(d.vn_anio), 0) AS valor_venta_neto_anio_actual, ISNULL(SUM(d.vp_anio), 0) AS valor_plan_anio_actual, 0 AS valor_descuento_anio_actual,
           @p_periodo AS periodo, ISNULL(SUM(d.up_mtd), 0) AS unidades_plan_mtd, ISNULL(SUM(d.un_mtd_ant), 0) AS unidades_mtd_anterior, ISNULL(SUM(d.un), 0) AS unidades,
           ISNULL(SUM(d.up), 0) AS unidades_plan, ISNULL(SUM(d.un_ant), 0) AS unidades_anterior, ISNULL(SUM(d.up_anio), 0) AS unidades_plan_anio_actual
    FROM (SELECT CASE WHEN CHARINDEX(',fecha_ord,', @c) > 0 THEN r.fecha_ord ELSE @f0 END AS fecha_ord,
                 CASE WHEN CHARINDEX(',fecha_ord,', @c) > 0 OR CHARINDEX(',anio,', @c) > 0 THEN YEAR(r.fecha_ord) ELSE YEAR(@p_fechaCorte) END AS anio,
                 CASE WHEN CHARINDEX(',fecha_ord,', @c) > 0 OR CHARINDEX(',mes,', @c) > 0 THEN DATENAME(month, r.fecha_ord) ELSE '' END AS mes,
                 CASE WHEN CHARINDEX(',linea,', @c) > 0 THEN ISNULL(s.COD_LINEA, '') ELSE '' END AS lin_cod, CASE WHEN CHARINDEX(',linea,', @c) > 0 THEN ISNULL(l.NOMBRE, '') ELSE '' END AS linea,
                 CASE WHEN CHARINDEX(',producto,', @c) > 0 THEN ISNULL(s.DES_SEGMENTO, '') ELSE '' END AS producto, CASE WHEN CHARINDEX(',item,', @c) > 0 THEN r.item_id ELSE '' END AS item_id, CASE WHEN CHARINDEX(',item,', @c) > 0 THEN ISNULL(i.ITEM, '') ELSE '' END AS item,
                 CASE WHEN CHARINDEX(',pais,', @c) > 0 THEN ISNULL(p.PAIS, '') ELSE '' END AS pais, CASE WHEN CHARINDEX(',region,', @c) > 0 THEN ISNULL(p.REGION, '') ELSE '' END AS region,
                 CASE WHEN CHARINDEX(',provincia,', @c) > 0 THEN ISNULL(p.PROVINCIA, '') ELSE '' END AS provincia, CASE WHEN CHARINDEX(',ciudad,', @c) > 0 THEN ISNULL(p.CIUDAD, '') ELSE '' END AS ciudad,
                 CASE WHEN CHARINDEX(',poblacion,', @c) > 0 THEN ISNULL(r.pobl_cod, '') ELSE '' END AS pobl_cod, CASE WHEN CHARINDEX(',poblacion,', @c) > 0 THEN ISNULL(p.POBLACION, '') ELSE '' END AS poblacion,
                 CASE WHEN CHARINDEX(',cliente,', @c) > 0 THEN ISNULL(r.cod_clidistrib, '') ELSE '' END AS cod_clidistrib, CASE WHEN CHARINDEX(',cliente,', @c) > 0 THEN ISNULL(c.NOMBRE, '') ELSE '' END AS cliente,
                 CASE WHEN CHARINDEX(',grupo_cliente,', @c) > 0 THEN ISNULL(c.GRUPO, '') ELSE '' END AS grupo_cliente, CASE WHEN CHARINDEX(',categoria_cliente,', @c) > 0 THEN ISNULL(c.CATEGORIA_CLIENTE, '') ELSE '' END AS categoria_cliente,
                 r.vn, r.un, r.vp, r.up, r.vn_ant, r.un_ant, r.vp_ant, r.vn_mtd, r.un_mtd, r.vp_mtd, r.up_mtd, r.vn_mtd_ant, r.un_mtd_ant, r.vp_mtd_ant, r.vn_anio, r.vp_anio, r.up_anio
          FROM #r r
          LEFT JOIN dbo.T_ITEMS i ON i.ITEM_ID = r.item_id
          LEFT JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = i.COD_PRODUCTO
          LEFT JOIN dbo.T_LINEAS l ON l.COD_LINEA = s.COD_LINEA
          LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = r.pobl_cod
          LEFT JOIN dbo.T_CLIDISTRIB c ON c.COD_CLIDISTRIB = r.cod_clidistrib) d
    GROUP BY d.fecha_ord, d.anio, d.mes, d.lin_cod, d.linea, d.producto, d.item_id, d.item, d.pais, d.region, d.provincia, d.ciudad, d.pobl_cod,
             d.poblacion, d.cod_clidistrib, d.cliente, d.grupo_cliente, d.categoria_cliente
    ORDER BY d.fecha_ord, d.linea, d.producto;
    DROP TABLE #r;
END
GO

-- Resumen de rotación (sell out) por periodos para los reportes: rotación y plan de rotación del periodo (@p_periodo hasta
-- @p_fechaCorte), del mismo periodo del año anterior y del mes de corte (mtd), agrupados por los campos de
-- @p_camposAgrupacion (región, línea, producto, fecha_ord, anio, mes), en los ítems, poblaciones y colaboradores del filtro.
CREATE PROCEDURE [dbo].[SP_GetFactReporteSELLOUTPeriodos]
    @p_fechaCorte datetime,
    @p_periodo varchar(20),
    @p_camposAgrupacion varchar(200),
    @p_tablaFiltroReportes dbo.Type_TablaFiltroReportes READONLY
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @c varchar(210), @f0 datetime, @anioV int, @mesV varchar(12);
    SET @c = ',' + REPLACE(ISNULL(@p_camposAgrupacion, ''), ' ', '') + ',';
    SET @f0 = DATEFROMPARTS(YEAR(@p_fechaCorte), MONTH(@p_fechaCorte), 1);
    SELECT @anioV = CAST(valor AS int) FROM dbo.T_PARAMETROS WHERE parametro = 'ANIO_POBLACIONES_X_COLABORADOR_VIGENTE';
    SELECT @mesV = valor FROM dbo.T_PARAMETROS WHERE parametro = 'MES_POBLACIONES_X_COLABORADOR_VIGENTE';
    DECLARE @kFin int, @kIni int, @colab int;
    EXEC dbo.SP_VentanaReportes @p_fechaCorte, @p_periodo, NULL, @kIni OUTPUT, @kFin OUTPUT, @colab OUTPUT;
    IF @kIni IS NULL RETURN;
    IF OBJECT_ID('tempdb..#f_meses') IS NOT NULL OR OBJECT_ID('#f_meses') IS NOT NULL DROP TABLE #f_meses;
    IF OBJECT_ID('tempdb..#f_seg') IS NOT NULL OR OBJECT_ID('#f_seg') IS NOT NULL DROP TABLE #f_seg;
    IF OBJECT_ID('tempdb..#f_items') IS NOT NULL OR OBJECT_ID('#f_items') IS NOT NULL DROP TABLE #f_items;
    IF OBJECT_ID('tempdb..#f_pobl') IS NOT NULL OR OBJECT_ID('#f_pobl') IS NOT NULL DROP TABLE #f_pobl;
    IF OBJECT_ID('tempdb..#f_colab') IS NOT NULL OR OBJECT_ID('#f_colab') IS NOT NULL DROP TABLE #f_colab;
    IF OBJECT_ID('tempdb..#u') IS NOT NULL OR OBJECT_ID('#u') IS NOT NULL DROP TABLE #u;
    CREATE TABLE #f_meses (k int);
    CREATE TABLE #f_seg (cod int);
    CREATE TABLE #f_items (id varchar(20));
    CREATE TABLE #f_pobl (cod varchar(12));
    CREATE TABLE #f_colab (cod int);
    EXEC dbo.SP_FiltrosReportesDimensiones @p_tablaFiltroReportes;
    IF OBJECT_ID('tempdb..#r') IS NOT NULL OR OBJECT_ID('#r') IS NOT NULL DROP TABLE #r;
    CREATE TABLE #r (fecha_ord datetime, item_id varchar(20), pobl_cod varchar(12), cod_colab int, vn decimal(18,4), un decimal(18,4),
                     vp decimal(18,4), up decimal(18,4), vn_ant decimal(18,4), vp_ant decimal(18,4), vn_mtd decimal(18,4), vp_mtd decimal(18,4), vn_mtd_ant decimal(18,4));
    INSERT INTO #r (fecha_ord, item_id, pobl_cod, cod_colab, vn, un, vn_mtd)
    SELECT DATEFROMPARTS(YEAR(f.fecha_ord), MONTH(f.fecha_ord), 1), f.COD_ITEM, f.POBL_COD, (SELECT MIN(r.COD_COLAB) FROM dbo.T_POBLACIONXREPRESXVISITA r WHERE r.COD_POB = f.POBL_COD AND r.ANIO = @anioV AND r.MES = @mesV), f.VALORES, f.UNIDADES,
           CASE WHEN YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) = @kFin THEN f.VALORES END
    FROM dbo.T_ROTACION_FACT f WHERE YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) BETWEEN @kIni AND @kFin;
    INSERT INTO #r (fecha_ord, item_id, pobl_cod, cod_colab, vn_ant, vn_mtd_ant)
    SELECT DATEFROMPARTS(YEAR(f.fecha_ord) + 1, MONTH(f.fecha_ord), 1), f.COD_ITEM, f.POBL_COD, (SELECT MIN(r.COD_COLAB) FROM dbo.T_POBLACIONXREPRESXVISITA r WHERE r.COD_POB = f.POBL_COD AND r.ANIO = @anioV AND r.MES = @mesV), f.VALORES,
           CASE WHEN YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) + 12 = @kFin THEN f.VALORES END
    FROM dbo.T_ROTACION_FACT f WHERE YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord) + 12 BETWEEN @kIni AND @kFin;
    INSERT INTO #r (fecha_ord, item_id, pobl_cod, cod_colab, vp, up, vp_mtd)
    SELECT DATEFROMPARTS(YEAR(f.FECHA_ORD), MONTH(f.FECHA_ORD), 1), f.COD_ITEM, f.COD_POB, (SELECT MIN(r.COD_COLAB) FROM dbo.T_POBLACIONXREPRESXVISITA r WHERE r.COD_POB = f.COD_POB AND r.ANIO = @anioV AND r.MES = @mesV), f.VALORES, f.UNIDADES,
           CASE WHEN YEAR(f.FECHA_ORD) * 12 + MONTH(f.FECHA_ORD) = @kFin THEN f.VALORES END
    FROM distrib.T_PRESUPUESTO_DISTRIBUIDO f WHERE f.[PLAN] = 'ROTACION' AND YEAR(f.FECHA_ORD) * 12 + MONTH(f.FECHA_ORD) BETWEEN @kIni AND @kFin;
    INSERT INTO #r (fecha_ord, item_id, pobl_cod, cod_colab, vp_ant)
    SELECT DATEFROMPARTS(YEAR(f.FECHA_ORD) + 1, MONTH(f.FECHA_ORD), 1), f.COD_ITEM, f.COD_POB, (SELECT MIN(r.COD_COLAB) FROM dbo.T_POBLACIONXREPRESXVISITA r WHERE r.COD_POB = f.COD_POB AND r.ANIO = @anioV AND r.MES = @mesV), f.VALORES
    FROM distrib.T_PRESUPUESTO_DISTRIBUIDO f WHERE f.[PLAN] = 'ROTACION' AND YEAR(f.FECHA_ORD) * 12 + MONTH(f.FECHA_ORD) + 12 BETWEEN @kIni AND @kFin;
    DELETE FROM #r WHERE (EXISTS (SELECT 1 FROM #f_items) AND item_id NOT IN (SELECT id FROM #f_items))
        OR (EXISTS (SELECT 1 FROM #f_pobl) AND (pobl_cod IS NULL OR pobl_cod NOT IN (SELECT cod FROM #f_pobl)))
        OR (EXISTS (SELECT 1 FROM #f_colab) AND (cod_colab IS NULL OR cod_colab NOT IN (SELECT cod FROM #f_colab)));

    SELECT d.fecha_ord, d.anio, d.mes, d.region, d.linea, d.producto, ISNULL(SUM(d.vn), 0) AS valor_venta_neto, ISNULL(SUM(d.vp), 0) AS valor_plan,
           ISNULL(SUM(d.vn_ant), 0) AS valor_venta_neto_anterior, ISNULL(SUM(d.vp_ant), 0) AS valor_plan_anterior, ISNULL(SUM(d.vn_mtd), 0) AS valor_venta_mtd,
           ISNULL(SUM(d.vp_mtd), 0) AS valor_plan_mtd, @p_periodo AS periodo, ISNULL(SUM(d.vn_mtd_ant), 0) AS valor_venta_mtd_anterior
    FROM (SELECT CASE WHEN CHARINDEX(',fecha_ord,', @c) > 0 THEN r.fecha_ord ELSE @f0 END AS fecha_ord,
                 CAST(CASE WHEN CHARINDEX(',fecha_ord,', @c) > 0 OR CHARINDEX(',anio,', @c) > 0 THEN YEAR(r.fecha_ord) ELSE YEAR(@p_fechaCorte) END AS varchar(4)) AS anio,
                 CASE WHEN CHARINDEX(',fecha_ord,', @c) > 0 OR CHARINDEX(',mes,', @c) > 0 THEN DATENAME(month, r.fecha_ord) ELSE '' END AS mes,
                 CASE WHEN CHARINDEX(',region,', @c) > 0 THEN ISNULL(p.REGION, '') ELSE '' END AS region, CASE WHEN CHARINDEX(',linea,', @c) > 0 THEN ISNULL(l.NOMBRE, '') ELSE '' END AS linea,
                 CASE WHEN CHARINDEX(',producto,', @c) > 0 THEN ISNULL(s.DES_SEGMENTO, '') ELSE '' END AS producto,
                 r.vn, r.un, r.vp, r.up, r.vn_ant, r.vp_ant, r.vn_mtd, r.vp_mtd, r.vn_mtd_ant
          FROM #r r
          LEFT JOIN dbo.T_ITEMS i ON i.ITEM_ID = r.item_id
          LEFT JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = i.COD_PRODUCTO
          LEFT JOIN dbo.T_LINEAS l ON l.COD_LINEA = s.COD_LINEA
          LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = r.pobl_cod) d
    GROUP BY d.fecha_ord, d.anio, d.mes, d.region, d.linea, d.producto
    ORDER BY d.fecha_ord, d.region, d.linea, d.producto;
    DROP TABLE #r;
END
GO

-- Ventas diarias (sell in) por día y cliente entre @p_fechaInicio y @p_fechaFin para el archivo B2B: unidades y montos
-- despachados; el inventario del cliente no tiene fuente en la base y vuelve vacío.
CREATE PROCEDURE [dbo].[SP_GetB2BSELLIN]
    @p_fechaInicio datetime,
    @p_fechaFin datetime,
    @p_usuario varchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    IF @p_fechaInicio IS NULL OR @p_fechaFin IS NULL OR DATEDIFF(day, @p_fechaInicio, @p_fechaFin) < 0
    BEGIN
        RAISERROR('El periodo del B2B no es válido: la fecha de inicio debe ser anterior a la de fin.', 16, 1);
        RETURN;
    END
    SELECT g.fecha AS FECHA_ORD, 'VTA' AS TRANSACTION_TYPE, g.COD_CLIDISTRIB AS STORE_CODE, LEFT(c.NOMBRE, 80) AS STORE_NAME,
           g.unidades AS INDIRECT_SHIPMENTS_CUSTOMER_UNITS, g.monto AS INDIRECT_SHIPMENTS_AMOUNT,
           CAST(NULL AS decimal(18,4)) AS INVENTORY_CUSTOMER_UNITS, CAST(NULL AS decimal(18,4)) AS INVENTORY_AMOUNT
    FROM (SELECT DATEFROMPARTS(YEAR(v.fecha_ord), MONTH(v.fecha_ord), DAY(v.fecha_ord)) AS fecha, v.COD_CLIDISTRIB,
                 SUM(v.UNIDADES) AS unidades, SUM(v.VALOR_VENTA_NETO) AS monto
          FROM dbo.T_VENTASREAL_DIARIA v
          WHERE DATEDIFF(day, @p_fechaInicio, v.fecha_ord) >= 0 AND DATEDIFF(day, v.fecha_ord, @p_fechaFin) >= 0
          GROUP BY DATEFROMPARTS(YEAR(v.fecha_ord), MONTH(v.fecha_ord), DAY(v.fecha_ord)), v.COD_CLIDISTRIB) g
    LEFT JOIN dbo.T_CLIDISTRIB c ON c.COD_CLIDISTRIB = g.COD_CLIDISTRIB
    ORDER BY g.fecha, g.COD_CLIDISTRIB;
END
GO

-- Líneas (campos separados por |, con cabecera) de los archivos B2B del periodo: VENTAS DIARIAS (día, cliente, ítem,
-- unidades y monto), PRODUCTOS, CLIENTES y FUERZA VENTAS con venta diaria en el periodo. Registra la generación en la
-- bitácora del usuario.
CREATE PROCEDURE [dbo].[SP_GetB2B]
    @p_tipoInforme varchar(50),
    @p_fechaInicio datetime,
    @p_fechaFin datetime,
    @p_usuario varchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    IF ISNULL(@p_tipoInforme, '') NOT IN ('VENTAS DIARIAS', 'PRODUCTOS', 'CLIENTES', 'FUERZA VENTAS')
    BEGIN
        RAISERROR('Tipo de informe B2B no válido: %s.', 16, 1, @p_tipoInforme);
        RETURN;
    END
    IF @p_fechaInicio IS NULL OR @p_fechaFin IS NULL OR DATEDIFF(day, @p_fechaInicio, @p_fechaFin) < 0
    BEGIN
        RAISERROR('El periodo del B2B no es válido: la fecha de inicio debe ser anterior a la de fin.', 16, 1);
        RETURN;
    END
    IF OBJECT_ID('tempdb..#v') IS NOT NULL OR OBJECT_ID('#v') IS NOT NULL DROP TABLE #v;
    SELECT v.fecha_ord, v.COD_ITEM, v.COD_CLIDISTRIB, v.COD_COLAB, v.UNIDADES, v.VALOR_VENTA_NETO INTO #v
    FROM dbo.T_VENTASREAL_DIARIA v
    WHERE DATEDIFF(day, @p_fechaInicio, v.fecha_ord) >= 0 AND DATEDIFF(day, v.fecha_ord, @p_fechaFin) >= 0;

    IF @p_tipoInforme = 'VENTAS DIARIAS'
        SELECT x.INFORMACION FROM (
            SELECT 0 AS orden, '' AS clave, 'FECHA|COD_CLIENTE|COD_ITEM|UNIDADES|MONTO' AS INFORMACION
            UNION ALL
            SELECT 1, g.fecha + g.COD_CLIDISTRIB + g.COD_ITEM,
                   g.fecha + '|' + g.COD_CLIDISTRIB + '|' + g.COD_ITEM + '|' + CAST(g.unidades AS varchar(30)) + '|' + CAST(g.monto AS varchar(30))
            FROM (SELECT CONVERT(varchar(8), fecha_ord, 112) AS fecha, COD_CLIDISTRIB, COD_ITEM, SUM(UNIDADES) AS unidades, SUM(VALOR_VENTA_NETO) AS monto
                  FROM #v GROUP BY CONVERT(varchar(8), fecha_ord, 112), COD_CLIDISTRIB, COD_ITEM) g) x
        ORDER BY x.orden, x.clave;
    IF @p_tipoInforme = 'PRODUCTOS'
        SELECT x.INFORMACION FROM (
            SELECT 0 AS orden, '' AS clave, 'COD_ITEM|ITEM|EAN|LINEA|PRODUCTO' AS INFORMACION
            UNION ALL
            SELECT 1, i.ITEM_ID, i.ITEM_ID + '|' + ISNULL(i.ITEM, '') + '|' + ISNULL(i.EAN_COD, '') + '|' + ISNULL(l.NOMBRE, '') + '|' + ISNULL(s.DES_SEGMENTO, '')
            FROM dbo.T_ITEMS i
            LEFT JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = i.COD_PRODUCTO
            LEFT JOIN dbo.T_LINEAS l ON l.COD_LINEA = s.COD_LINEA
            WHERE i.ITEM_ID IN (SELECT COD_ITEM FROM #v)) x
        ORDER BY x.orden, x.clave;
    IF @p_tipoInforme = 'CLIENTES'
        SELECT x.INFORMACION FROM (
            SELECT 0 AS orden, '' AS clave, 'COD_CLIENTE|NOMBRE|GRUPO|CIUDAD|DIRECCION' AS INFORMACION
            UNION ALL
            SELECT 1, c.COD_CLIDISTRIB, c.COD_CLIDISTRIB + '|' + ISNULL(c.NOMBRE, '') + '|' + ISNULL(c.GRUPO, '') + '|' + ISNULL(p.CIUDAD, '') + '|' + ISNULL(c.DIRECCION, '')
            FROM dbo.T_CLIDISTRIB c LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = c.POBL_COD
            WHERE c.COD_CLIDISTRIB IN (SELECT COD_CLIDISTRIB FROM #v)) x
        ORDER BY x.orden, x.clave;
    IF @p_tipoInforme = 'FUERZA VENTAS'
        SELECT x.INFORMACION FROM (
            SELECT 0 AS orden, '' AS clave, 'COD_COLABORADOR|NOMBRE|COD_SUPERVISOR|SUPERVISOR' AS INFORMACION
            UNION ALL
            SELECT 1, ISNULL(co.CODIGO, CAST(co.COD_COLAB AS varchar(20))),
                   CAST(co.COD_COLAB AS varchar(20)) + '|' + ISNULL(co.NOMBRE, '') + '|' + ISNULL(CAST(co.T_C_COD_COLAB AS varchar(20)), '') + '|' + ISNULL(sp.NOMBRE, '')
            FROM dbo.T_COLABORADOR co LEFT JOIN dbo.T_COLABORADOR sp ON sp.COD_COLAB = co.T_C_COD_COLAB
            WHERE co.COD_COLAB IN (SELECT COD_COLAB FROM #v)
               OR co.COD_COLAB IN (SELECT COD_COLAB FROM dbo.T_CLIDISTRIB WHERE COD_CLIDISTRIB IN (SELECT COD_CLIDISTRIB FROM #v))) x
        ORDER BY x.orden, x.clave;

    INSERT INTO dbo.T_LOG_CONECCIONYACCIONES (USUARIO, ACCION, FUENTE, FECHA)
    VALUES (@p_usuario, 'B2B ' + @p_tipoInforme + ': ' + CONVERT(varchar(10), @p_fechaInicio, 23) + ' a ' + CONVERT(varchar(10), @p_fechaFin, 23), 'B2B', GETDATE());
    DROP TABLE #v;
END
GO

-- Bricks de una provincia (código o nombre) que ningún colaborador tiene asignados en la versión vigente de bricks por
-- colaborador (T_PARAMETROS).
CREATE PROCEDURE [dbo].[SP_GetBricksNoAsociadosxProvincia]
    @p_provincia varchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @anioV int, @mesV varchar(12);
    SELECT @anioV = CAST(valor AS int) FROM dbo.T_PARAMETROS WHERE parametro = 'ANIO_BRICKS_X_COLABORADOR_VIGENTE';
    SELECT @mesV = valor FROM dbo.T_PARAMETROS WHERE parametro = 'MES_BRICKS_X_COLABORADOR_VIGENTE';
    SELECT b.cod_brick, ISNULL(b.brick, '') + ' (' + b.cod_brick + ')' AS brick, b.provincia, b.ciudad
    FROM ddd.T_BRICK_DDD b
    LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = b.pobl_cod
    WHERE (p.PROV_COD = @p_provincia OR b.provincia = @p_provincia)
      AND b.cod_brick NOT IN (SELECT COD_BRICK FROM ddd.T_BRICK_REP_SEG WHERE ANIO = @anioV AND MES = @mesV)
    ORDER BY b.cod_brick;
END
GO

-- Datos del pivote multidimensional: agrupa la tabla o vista @Tabla_vista_data (con FECHA_ORD y VALOR) por las
-- dimensiones pedidas y suma VALOR en cada medida multiperiodo contada desde @FechaCorte: MONTH_n (el mes n hacia atrás),
-- TRIM_n (el trimestre móvil n hacia atrás), YTD_0 / YTD_1 (el año hasta el mes de corte, actual y anterior) y
-- MAT_0 / MAT_1 (los doce meses hasta el corte, actuales y anteriores). Cada medida sale con el nombre QueryMeasureName.
CREATE PROCEDURE [analiticP360].[SP_GetDataFactMultidimensional_P360]
    @Tabla_vista_data varchar(200),
    @FechaCorte date,
    @AggregationType_SQLFieldsDimensiones analiticP360.Type_AggregationSQLFieldsDimensiones READONLY,
    @AggregationType_SQLFieldsMedidasMultiperiodos analiticP360.Type_AggregationSQLFieldsMedidasMultiperiodos READONLY
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @k int, @dim varchar(200), @dims varchar(4000), @agg varchar(50), @medida varchar(400), @medidas varchar(8000),
            @n int, @desde int, @hasta int, @sql varchar(8000);
    IF OBJECT_ID(@Tabla_vista_data) IS NULL
    BEGIN
        RAISERROR('La tabla o vista %s no existe.', 16, 1, @Tabla_vista_data);
        RETURN;
    END
    IF @FechaCorte IS NULL OR NOT EXISTS (SELECT 1 FROM @AggregationType_SQLFieldsDimensiones)
    BEGIN
        RAISERROR('Indique la fecha de corte y al menos una dimensión.', 16, 1);
        RETURN;
    END
    SET @k = YEAR(@FechaCorte) * 12 + MONTH(@FechaCorte);
    SET @dims = '';
    SELECT @dim = MIN(QueryDimentionName) FROM @AggregationType_SQLFieldsDimensiones;
    WHILE @dim IS NOT NULL
    BEGIN
        IF @dims <> '' SET @dims = @dims + ', ';
        SET @dims = @dims + '[' + REPLACE(@dim, ']', ']]') + ']';
        SELECT @dim = MIN(QueryDimentionName) FROM @AggregationType_SQLFieldsDimensiones WHERE QueryDimentionName > @dim;
    END
    SET @medidas = '';
    SELECT @agg = MIN(AggregationName) FROM @AggregationType_SQLFieldsMedidasMultiperiodos;
    WHILE @agg IS NOT NULL
    BEGIN
        SELECT @medida = MIN(QueryMeasureName) FROM @AggregationType_SQLFieldsMedidasMultiperiodos WHERE AggregationName = @agg;
        SET @n = 0;
        IF CHARINDEX('_', @agg) > 0 AND ISNUMERIC(SUBSTRING(@agg, CHARINDEX('_', @agg) + 1, 10)) = 1
            SET @n = CAST(SUBSTRING(@agg, CHARINDEX('_', @agg) + 1, 10) AS int);
        SET @desde = NULL;
        IF LEFT(@agg, 6) = 'MONTH_' BEGIN SET @desde = @k - @n; SET @hasta = @k - @n; END
        IF LEFT(@agg, 5) = 'TRIM_' BEGIN SET @desde = @k - 3 * @n - 2; SET @hasta = @k - 3 * @n; END
        IF LEFT(@agg, 4) = 'YTD_' BEGIN SET @desde = (YEAR(@FechaCorte) - @n) * 12 + 1; SET @hasta = @k - 12 * @n; END
        IF LEFT(@agg, 4) = 'MAT_' BEGIN SET @desde = @k - 12 * @n - 11; SET @hasta = @k - 12 * @n; END
        IF @desde IS NULL
        BEGIN
            RAISERROR('Medida multiperiodo no válida: %s.', 16, 1, @agg);
            RETURN;
        END
        SET @medidas = @medidas + ', SUM(CASE WHEN YEAR(FECHA_ORD) * 12 + MONTH(FECHA_ORD) BETWEEN ' + CAST(@desde AS varchar(12)) + ' AND '
                     + CAST(@hasta AS varchar(12)) + ' THEN VALOR ELSE 0 END) AS [' + REPLACE(@medida, ']', ']]') + ']';
        SELECT @agg = MIN(AggregationName) FROM @AggregationType_SQLFieldsMedidasMultiperiodos WHERE AggregationName > @agg;
    END
    SET @sql = 'SELECT ' + @dims + @medidas + ' FROM ' + @Tabla_vista_data + ' GROUP BY ' + @dims + ' ORDER BY ' + @dims;
    EXEC (@sql);
END
GO
