-- Procedimientos de la distribución del presupuesto, del forecast accuracy y del despacho de pedidos.

-- Hechos de la auditoría de ventas de mercado (DDD), de donde salen los crecimientos de la proyección del plan.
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

-- Ítems espejo: el ítem nuevo toma el distributivo porcentual (cliente/población y ciudad) de su ítem base en el plan y año;
-- con varios ítems base toma su promedio.
CREATE PROCEDURE [distrib].[SP_ProcesarAjustesDistribucionPresupuesto]
    @p_version_plan varchar(20),
    @p_anio int,
    @p_usuario varchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    IF OBJECT_ID('tempdb..#espejo') IS NOT NULL OR OBJECT_ID('#espejo') IS NOT NULL DROP TABLE #espejo;
    DECLARE @item varchar(20);
    IF NOT EXISTS (SELECT 1 FROM distrib.T_COPIAESPEJO_ITEMS WHERE anio = @p_anio AND [PLAN] = @p_version_plan)
    BEGIN
        RAISERROR('No hay ítems espejo registrados para el plan %s del año indicado.', 16, 1, @p_version_plan);
        RETURN;
    END
    SELECT TOP 1 @item = e.cod_item_base FROM distrib.T_COPIAESPEJO_ITEMS e
    WHERE e.anio = @p_anio AND e.[PLAN] = @p_version_plan
      AND e.cod_item_base NOT IN (SELECT cod_item FROM distrib.T_porcentajes_distribucion WHERE anio = @p_anio AND [PLAN] = @p_version_plan);
    IF @item IS NOT NULL
    BEGIN
        RAISERROR('El ítem base %s no tiene distributivo porcentual en el plan y año: genere primero la distribución.', 16, 1, @item);
        RETURN;
    END
    CREATE TABLE #espejo (cod_item_base varchar(20), cod_item_nuevo varchar(20), bases int);
    INSERT INTO #espejo (cod_item_base, cod_item_nuevo, bases)
    SELECT e.cod_item_base, e.cod_item_nuevo,
           (SELECT COUNT(*) FROM distrib.T_COPIAESPEJO_ITEMS e2 WHERE e2.anio = @p_anio AND e2.[PLAN] = @p_version_plan AND e2.cod_item_nuevo = e.cod_item_nuevo)
    FROM distrib.T_COPIAESPEJO_ITEMS e WHERE e.anio = @p_anio AND e.[PLAN] = @p_version_plan;

    DELETE FROM distrib.T_porcentajes_distribucion
    WHERE anio = @p_anio AND [PLAN] = @p_version_plan AND cod_item IN (SELECT cod_item_nuevo FROM #espejo);
    INSERT INTO distrib.T_porcentajes_distribucion (anio, [PLAN], cod_item, cod_clidistri, cod_pob, porcentaje_unidades, porcentaje_valores, fechaTransaccion, usuario)
    SELECT @p_anio, @p_version_plan, e.cod_item_nuevo, d.cod_clidistri, d.cod_pob,
           SUM(d.porcentaje_unidades) / MAX(e.bases), SUM(d.porcentaje_valores) / MAX(e.bases), GETDATE(), LEFT(@p_usuario, 12)
    FROM #espejo e
    INNER JOIN distrib.T_porcentajes_distribucion d ON d.anio = @p_anio AND d.[PLAN] = @p_version_plan AND d.cod_item = e.cod_item_base
    GROUP BY e.cod_item_nuevo, d.cod_clidistri, d.cod_pob;

    DELETE FROM distrib.T_porcentajes_distribucion_region_ciudad
    WHERE anio = @p_anio AND [PLAN] = @p_version_plan AND cod_item IN (SELECT cod_item_nuevo FROM #espejo);
    INSERT INTO distrib.T_porcentajes_distribucion_region_ciudad (anio, cod_item, ciudad, porcentaje_unidades, tipo, dis_cod, [PLAN], fechaTransaccion, usuario)
    SELECT @p_anio, e.cod_item_nuevo, r.ciudad, SUM(r.porcentaje_unidades) / MAX(e.bases), r.tipo, r.dis_cod, @p_version_plan, GETDATE(), LEFT(@p_usuario, 12)
    FROM #espejo e
    INNER JOIN distrib.T_porcentajes_distribucion_region_ciudad r ON r.anio = @p_anio AND r.[PLAN] = @p_version_plan AND r.cod_item = e.cod_item_base
    GROUP BY e.cod_item_nuevo, r.ciudad, r.tipo, r.dis_cod;
    DROP TABLE #espejo;
END
GO

-- Distributivo porcentual del plan (VENTA DIRECTA: venta real; ROTACION: rotación) para el año a generar, desde la historia
-- de los años base de @Lista: por ítem, la parte de cada cliente/población en sus unidades y valores, y la de cada ciudad
-- (perspectiva CIUDAD, que la pantalla de ajuste edita). Los ítems nuevos de los ítems espejo conservan su distributivo salvo
-- con @p_sobreescribeItemsEspejo = 1, que lo rehace desde sus ítems base.
CREATE PROCEDURE [dbo].[SP_DistribuirPresupuesto]
    @p_version_plan varchar(20),
    @p_anio_PlanGenerado int,
    @p_sobreescribeItemsEspejo int,
    @Lista dbo.Type_TablaFiltroReportes READONLY,
    @p_usuario varchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    IF OBJECT_ID('tempdb..#hist') IS NOT NULL OR OBJECT_ID('#hist') IS NOT NULL DROP TABLE #hist;
    IF OBJECT_ID('tempdb..#conservar') IS NOT NULL OR OBJECT_ID('#conservar') IS NOT NULL DROP TABLE #conservar;
    IF OBJECT_ID('tempdb..#tot') IS NOT NULL OR OBJECT_ID('#tot') IS NOT NULL DROP TABLE #tot;
    IF NOT EXISTS (SELECT 1 FROM @Lista WHERE anio IS NOT NULL)
    BEGIN
        RAISERROR('Seleccione al menos un año base para generar el distributivo del presupuesto.', 16, 1);
        RETURN;
    END
    IF @p_version_plan IS NULL OR @p_version_plan NOT IN ('VENTA DIRECTA', 'ROTACION')
    BEGIN
        RAISERROR('Tipo de plan no válido: %s. Use VENTA DIRECTA o ROTACION.', 16, 1, @p_version_plan);
        RETURN;
    END
    CREATE TABLE #hist (cod_item varchar(20), cod_clidistri varchar(20), cod_pob varchar(12), unidades decimal(18,4), valores decimal(18,4));
    IF @p_version_plan = 'ROTACION'
        INSERT INTO #hist (cod_item, cod_clidistri, cod_pob, unidades, valores)
        SELECT COD_ITEM, ISNULL(COD_CLIDISTRIB, ''), ISNULL(POBL_COD, ''), ISNULL(UNIDADES, 0), ISNULL(VALORES, 0)
        FROM dbo.T_ROTACION_FACT WHERE YEAR(fecha_ord) IN (SELECT anio FROM @Lista);
    ELSE
        INSERT INTO #hist (cod_item, cod_clidistri, cod_pob, unidades, valores)
        SELECT COD_ITEM, COD_CLIDISTRIB, ISNULL(POBL_COD, ''), ISNULL(UNIDADES, 0), ISNULL(VALOR_VENTA_NETO, 0)
        FROM dbo.T_VENTASREAL WHERE YEAR(fecha_ord) IN (SELECT anio FROM @Lista);
    IF NOT EXISTS (SELECT 1 FROM #hist)
    BEGIN
        RAISERROR('No existe historia de %s en los años base seleccionados.', 16, 1, @p_version_plan);
        RETURN;
    END
    CREATE TABLE #conservar (cod_item varchar(20));
    IF ISNULL(@p_sobreescribeItemsEspejo, 0) = 0
        INSERT INTO #conservar (cod_item)
        SELECT DISTINCT cod_item_nuevo FROM distrib.T_COPIAESPEJO_ITEMS
        WHERE anio = @p_anio_PlanGenerado AND [PLAN] = @p_version_plan
          AND cod_item_nuevo IN (SELECT cod_item FROM distrib.T_porcentajes_distribucion WHERE anio = @p_anio_PlanGenerado AND [PLAN] = @p_version_plan);
    SELECT cod_item, SUM(unidades) AS tu, SUM(valores) AS tv INTO #tot FROM #hist GROUP BY cod_item;

    DELETE FROM distrib.T_porcentajes_distribucion
    WHERE anio = @p_anio_PlanGenerado AND [PLAN] = @p_version_plan AND cod_item NOT IN (SELECT cod_item FROM #conservar);
    INSERT INTO distrib.T_porcentajes_distribucion (anio, [PLAN], cod_item, cod_clidistri, cod_pob, porcentaje_unidades, porcentaje_valores, fechaTransaccion, usuario)
    SELECT @p_anio_PlanGenerado, @p_version_plan, h.cod_item, h.cod_clidistri, h.cod_pob,
           CASE WHEN t.tu <> 0 THEN SUM(h.unidades) * 1.0 / t.tu ELSE 0 END,
           CASE WHEN t.tv <> 0 THEN SUM(h.valores) * 1.0 / t.tv ELSE 0 END, GETDATE(), LEFT(@p_usuario, 12)
    FROM #hist h INNER JOIN #tot t ON t.cod_item = h.cod_item
    WHERE h.cod_item NOT IN (SELECT cod_item FROM #conservar)
    GROUP BY h.cod_item, h.cod_clidistri, h.cod_pob, t.tu, t.tv;

    DELETE FROM distrib.T_porcentajes_distribucion_region_ciudad
    WHERE anio = @p_anio_PlanGenerado AND [PLAN] = @p_version_plan AND cod_item NOT IN (SELECT cod_item FROM #conservar);
    INSERT INTO distrib.T_porcentajes_distribucion_region_ciudad (anio, cod_item, ciudad, porcentaje_unidades, tipo, dis_cod, [PLAN], fechaTransaccion, usuario)
    SELECT @p_anio_PlanGenerado, d.cod_item, LEFT(ISNULL(p.CIUDAD, 'SIN CIUDAD'), 30), SUM(d.porcentaje_unidades), 'CIUDAD', LEFT(ISNULL(p.DIS_COD, ''), 10),
           @p_version_plan, GETDATE(), LEFT(@p_usuario, 12)
    FROM distrib.T_porcentajes_distribucion d
    LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = d.cod_pob
    WHERE d.anio = @p_anio_PlanGenerado AND d.[PLAN] = @p_version_plan AND d.cod_item NOT IN (SELECT cod_item FROM #conservar)
    GROUP BY d.cod_item, LEFT(ISNULL(p.CIUDAD, 'SIN CIUDAD'), 30), LEFT(ISNULL(p.DIS_COD, ''), 10);
    DROP TABLE #hist;
    DROP TABLE #tot;
    DROP TABLE #conservar;

    IF @p_sobreescribeItemsEspejo = 1 AND EXISTS (SELECT 1 FROM distrib.T_COPIAESPEJO_ITEMS WHERE anio = @p_anio_PlanGenerado AND [PLAN] = @p_version_plan)
        EXEC distrib.SP_ProcesarAjustesDistribucionPresupuesto @p_version_plan, @p_anio_PlanGenerado, @p_usuario;
END
GO

-- Plan no distribuido (distrib.T_PLAN_VENTAS) del año a generar igual a lo logrado en los años base de @Lista: por ítem y
-- mes, el promedio de las unidades de esos años; NUR el presupuestado del año (T_NUR_Y_COSTO_VENTAS) o el logrado. Reemplaza
-- el plan que hubiera del plan y año.
CREATE PROCEDURE [distrib].[SP_ProcesarDistribucionPresupuestoBasadoenHistorico]
    @p_version_plan varchar(20),
    @p_anio_PlanGenerado int,
    @Lista dbo.Type_TablaFiltroReportes READONLY,
    @p_usuario varchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    IF OBJECT_ID('tempdb..#hist') IS NOT NULL OR OBJECT_ID('#hist') IS NOT NULL DROP TABLE #hist;
    DECLARE @anios int;
    SELECT @anios = COUNT(DISTINCT anio) FROM @Lista WHERE anio IS NOT NULL;
    IF ISNULL(@anios, 0) = 0
    BEGIN
        RAISERROR('Seleccione al menos un año base para generar el presupuesto.', 16, 1);
        RETURN;
    END
    IF @p_version_plan IS NULL OR @p_version_plan NOT IN ('VENTA DIRECTA', 'ROTACION')
    BEGIN
        RAISERROR('Tipo de plan no válido: %s. Use VENTA DIRECTA o ROTACION.', 16, 1, @p_version_plan);
        RETURN;
    END
    CREATE TABLE #hist (cod_item varchar(20), mes int, unidades decimal(18,4), valores decimal(18,4));
    IF @p_version_plan = 'ROTACION'
        INSERT INTO #hist (cod_item, mes, unidades, valores)
        SELECT COD_ITEM, MONTH(fecha_ord), ISNULL(UNIDADES, 0), ISNULL(VALORES, 0) FROM dbo.T_ROTACION_FACT WHERE YEAR(fecha_ord) IN (SELECT anio FROM @Lista);
    ELSE
        INSERT INTO #hist (cod_item, mes, unidades, valores)
        SELECT COD_ITEM, MONTH(fecha_ord), ISNULL(UNIDADES, 0), ISNULL(VALOR_VENTA_NETO, 0) FROM dbo.T_VENTASREAL WHERE YEAR(fecha_ord) IN (SELECT anio FROM @Lista);
    IF NOT EXISTS (SELECT 1 FROM #hist)
    BEGIN
        RAISERROR('No existe historia de %s en los años base seleccionados.', 16, 1, @p_version_plan);
        RETURN;
    END
    DELETE FROM distrib.T_PLAN_VENTAS WHERE [PLAN] = @p_version_plan AND ANIO = @p_anio_PlanGenerado;
    INSERT INTO distrib.T_PLAN_VENTAS ([PLAN], ANIO, MES, FECHA_ORD, ITM_COD, QTY, NUR, QTY_AJUSTADO, USD_AJUSTADO, METODO_AJUSTE, AJUSTADO, DISTRIBUIDO)
    SELECT @p_version_plan, @p_anio_PlanGenerado, DATENAME(month, DATEFROMPARTS(@p_anio_PlanGenerado, mes, 1)), DATEFROMPARTS(@p_anio_PlanGenerado, mes, 1), cod_item,
           SUM(unidades) * 1.0 / @anios, CASE WHEN SUM(unidades) <> 0 THEN SUM(valores) * 1.0 / SUM(unidades) ELSE 0 END,
           SUM(unidades) * 1.0 / @anios, SUM(valores) * 1.0 / @anios, 'HISTORICO', 0, 0
    FROM #hist GROUP BY cod_item, mes;
    UPDATE distrib.T_PLAN_VENTAS
    SET NUR = (SELECT n.NUR_PRESUPUESTO FROM dbo.T_NUR_Y_COSTO_VENTAS n WHERE n.ANIO = @p_anio_PlanGenerado AND n.ITEM_ID = ITM_COD)
    WHERE [PLAN] = @p_version_plan AND ANIO = @p_anio_PlanGenerado
      AND ITM_COD IN (SELECT ITEM_ID FROM dbo.T_NUR_Y_COSTO_VENTAS WHERE ANIO = @p_anio_PlanGenerado AND NUR_PRESUPUESTO IS NOT NULL);
    UPDATE distrib.T_PLAN_VENTAS
    SET USD_AJUSTADO = QTY_AJUSTADO * NUR,
        PRESUPUESTO_COSTO_VENTAS = QTY * (SELECT n.COSTO_UNITARIO_VENTA_METODO2 FROM dbo.T_NUR_Y_COSTO_VENTAS n WHERE n.ANIO = @p_anio_PlanGenerado AND n.ITEM_ID = ITM_COD),
        PRESUPUESTO_COSTO_VENTAS_AJUSTADO = QTY_AJUSTADO * (SELECT n.COSTO_UNITARIO_VENTA_METODO2 FROM dbo.T_NUR_Y_COSTO_VENTAS n WHERE n.ANIO = @p_anio_PlanGenerado AND n.ITEM_ID = ITM_COD)
    WHERE [PLAN] = @p_version_plan AND ANIO = @p_anio_PlanGenerado
      AND ITM_COD IN (SELECT ITEM_ID FROM dbo.T_NUR_Y_COSTO_VENTAS WHERE ANIO = @p_anio_PlanGenerado);
    DROP TABLE #hist;
END
GO

-- Proyección del plan no distribuido con el crecimiento de la auditoría de ventas (DDD) al corte: del laboratorio (CREC_LAB,
-- presentaciones de los ítems propios), del mercado (CREC_MDO, todo el segmento) o el índice de evolución (IE = crecimiento
-- del laboratorio / del mercado), por segmento o línea, comparando MAT, trimestre o mes con el mismo periodo del año anterior,
-- o el mes con el promedio mensual del año hasta el corte (MESvsYTD). Acepta los valores o los textos de las opciones.
CREATE PROCEDURE [distrib].[SP_ProyectarPresupuestoDistribuidoBasadoenMetodosdeCrecimiento]
    @p_version_plan varchar(20),
    @p_anio_planGenerado int,
    @p_metodo varchar(50),
    @p_periodo varchar(50),
    @p_corte_auditoria date,
    @p_desagregacion varchar(20),
    @p_usuario varchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    IF OBJECT_ID('tempdb..#aud') IS NOT NULL OR OBJECT_ID('#aud') IS NOT NULL DROP TABLE #aud;
    IF OBJECT_ID('tempdb..#g') IS NOT NULL OR OBJECT_ID('#g') IS NOT NULL DROP TABLE #g;
    IF OBJECT_ID('tempdb..#fi') IS NOT NULL OR OBJECT_ID('#fi') IS NOT NULL DROP TABLE #fi;
    DECLARE @metodo varchar(10), @periodo varchar(12), @desag varchar(10), @meses int, @kfin int, @kact_ini int, @kant_ini int, @kant_fin int, @div_ant decimal(18,4);
    SET @metodo = CASE WHEN CHARINDEX('LAB', UPPER(@p_metodo)) > 0 THEN 'CREC_LAB'
                       WHEN CHARINDEX('MDO', UPPER(@p_metodo)) > 0 THEN 'CREC_MDO'
                       WHEN UPPER(@p_metodo) = 'IE' OR CHARINDEX('EVOLUCI', UPPER(@p_metodo)) > 0 THEN 'IE' END;
    SET @periodo = CASE WHEN CHARINDEX('YTD', UPPER(@p_periodo)) > 0 THEN 'MESvsYTD'
                        WHEN CHARINDEX('MAT', UPPER(@p_periodo)) > 0 THEN 'MATvsMATant'
                        WHEN CHARINDEX('TRI', UPPER(@p_periodo)) > 0 THEN 'TRIvsTRIant'
                        WHEN CHARINDEX('MES', UPPER(@p_periodo)) > 0 THEN 'MESvsMESant' END;
    SET @desag = CASE WHEN UPPER(@p_desagregacion) = 'LINEA' THEN 'LINEA' ELSE 'SEGMENTO' END;
    IF @metodo IS NULL
    BEGIN
        RAISERROR('Método de proyección no válido: %s.', 16, 1, @p_metodo);
        RETURN;
    END
    IF @periodo IS NULL OR @p_corte_auditoria IS NULL
    BEGIN
        RAISERROR('Periodo de comparación o corte de auditoría no válido: %s.', 16, 1, @p_periodo);
        RETURN;
    END
    IF NOT EXISTS (SELECT 1 FROM distrib.T_PLAN_VENTAS WHERE [PLAN] = @p_version_plan AND ANIO = @p_anio_planGenerado AND DISTRIBUIDO = 0)
    BEGIN
        RAISERROR('No existe plan no distribuido de %s para el año a proyectar.', 16, 1, @p_version_plan);
        RETURN;
    END
    SET @kfin = YEAR(@p_corte_auditoria) * 12 + MONTH(@p_corte_auditoria);
    SET @meses = CASE @periodo WHEN 'MATvsMATant' THEN 12 WHEN 'TRIvsTRIant' THEN 3 ELSE 1 END;
    SET @kact_ini = @kfin - @meses + 1;
    SET @kant_ini = @kact_ini - 12;
    SET @kant_fin = @kfin - 12;
    SET @div_ant = 1;
    IF @periodo = 'MESvsYTD'
    BEGIN
        SET @kant_ini = YEAR(@p_corte_auditoria) * 12 + 1;
        SET @kant_fin = @kfin;
        SET @div_ant = MONTH(@p_corte_auditoria);
    END
    CREATE TABLE #aud (clave varchar(20), k int, propio int, unidades decimal(18,4));
    INSERT INTO #aud (clave, k, propio, unidades)
    SELECT CASE WHEN @desag = 'LINEA' THEN s.COD_LINEA ELSE CAST(f.COD_SEG AS varchar(20)) END, YEAR(f.fecha_ord) * 12 + MONTH(f.fecha_ord),
           CASE WHEN f.cod_presentacion IN (SELECT COD_PRESENTACION_DDD FROM dbo.T_ITEMS WHERE COD_PRESENTACION_DDD IS NOT NULL) THEN 1 ELSE 0 END, ISNULL(f.UNIDADES, 0)
    FROM ddd.T_FACT_AUDITVTA f
    LEFT JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = f.COD_SEG;
    CREATE TABLE #g (clave varchar(20), la decimal(18,4), lb decimal(18,4), ma decimal(18,4), mb decimal(18,4));
    INSERT INTO #g (clave, la, lb, ma, mb)
    SELECT clave,
           SUM(CASE WHEN propio = 1 AND k BETWEEN @kact_ini AND @kfin THEN unidades ELSE 0 END),
           SUM(CASE WHEN propio = 1 AND k BETWEEN @kant_ini AND @kant_fin THEN unidades ELSE 0 END) / @div_ant,
           SUM(CASE WHEN k BETWEEN @kact_ini AND @kfin THEN unidades ELSE 0 END),
           SUM(CASE WHEN k BETWEEN @kant_ini AND @kant_fin THEN unidades ELSE 0 END) / @div_ant
    FROM #aud WHERE clave IS NOT NULL GROUP BY clave;
    CREATE TABLE #fi (item_id varchar(20), factor decimal(18,6));
    INSERT INTO #fi (item_id, factor)
    SELECT i.ITEM_ID, CASE @metodo WHEN 'CREC_LAB' THEN g.la * 1.0 / g.lb WHEN 'CREC_MDO' THEN g.ma * 1.0 / g.mb ELSE (g.la * 1.0 / g.lb) / (g.ma * 1.0 / g.mb) END
    FROM dbo.T_ITEMS i
    INNER JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = i.COD_PRODUCTO
    INNER JOIN #g g ON g.clave = CASE WHEN @desag = 'LINEA' THEN s.COD_LINEA ELSE CAST(s.COD_SEG AS varchar(20)) END
    WHERE g.lb > 0 AND g.mb > 0 AND g.ma > 0;
    IF NOT EXISTS (SELECT 1 FROM #fi WHERE item_id IN (SELECT ITM_COD FROM distrib.T_PLAN_VENTAS WHERE [PLAN] = @p_version_plan AND ANIO = @p_anio_planGenerado AND DISTRIBUIDO = 0))
    BEGIN
        RAISERROR('No hay auditoría de ventas de los periodos comparados al corte indicado para los ítems del plan.', 16, 1);
        RETURN;
    END
    UPDATE distrib.T_PLAN_VENTAS
    SET QTY_AJUSTADO = QTY * (SELECT x.factor FROM #fi x WHERE x.item_id = ITM_COD),
        USD_AJUSTADO = QTY * (SELECT x.factor FROM #fi x WHERE x.item_id = ITM_COD) * NUR,
        PRESUPUESTO_COSTO_VENTAS_AJUSTADO = PRESUPUESTO_COSTO_VENTAS * (SELECT x.factor FROM #fi x WHERE x.item_id = ITM_COD),
        METODO_AJUSTE = LEFT(@metodo + ' ' + @periodo + ' ' + @desag, 30),
        AJUSTADO = 1
    WHERE [PLAN] = @p_version_plan AND ANIO = @p_anio_planGenerado AND DISTRIBUIDO = 0 AND ITM_COD IN (SELECT item_id FROM #fi);
    DROP TABLE #aud;
    DROP TABLE #g;
    DROP TABLE #fi;
END
GO

-- Graba el presupuesto definitivo (distrib.T_PRESUPUESTO_DISTRIBUIDO, que leen los cubos de plan): cada línea del plan
-- (ajustada si se proyectó) repartida por el distributivo porcentual del ítem, con la parte de cada ciudad la que fija la
-- pantalla de ajuste, y la historia del año anterior al lado. Modalidad total: reemplaza todo el presupuesto del plan y año;
-- parcial: solo las líneas (ítem y mes) aún no distribuidas. Un ítem del plan sin distributivo detiene el proceso (50000).
CREATE PROCEDURE [distrib].[SP_GrabarPresupuestoDistribuido]
    @p_version_plan varchar(20),
    @p_anio int,
    @p_modalidadTotalCargaPresupuesto bit,
    @p_usuario varchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    IF OBJECT_ID('tempdb..#plan') IS NOT NULL OR OBJECT_ID('#plan') IS NOT NULL DROP TABLE #plan;
    IF OBJECT_ID('tempdb..#base') IS NOT NULL OR OBJECT_ID('#base') IS NOT NULL DROP TABLE #base;
    IF OBJECT_ID('tempdb..#sc') IS NOT NULL OR OBJECT_ID('#sc') IS NOT NULL DROP TABLE #sc;
    IF OBJECT_ID('tempdb..#ciu') IS NOT NULL OR OBJECT_ID('#ciu') IS NOT NULL DROP TABLE #ciu;
    IF OBJECT_ID('tempdb..#pct') IS NOT NULL OR OBJECT_ID('#pct') IS NOT NULL DROP TABLE #pct;
    IF OBJECT_ID('tempdb..#n1') IS NOT NULL OR OBJECT_ID('#n1') IS NOT NULL DROP TABLE #n1;
    DECLARE @item varchar(20);
    CREATE TABLE #plan (itm_cod varchar(20), mes varchar(30), fecha_ord datetime, nmes int, qty decimal(18,4), usd decimal(18,4), nur decimal(18,4), costo decimal(18,4));
    INSERT INTO #plan (itm_cod, mes, fecha_ord, nmes, qty, usd, nur, costo)
    SELECT ITM_COD, MES, FECHA_ORD, MONTH(FECHA_ORD), ISNULL(QTY_AJUSTADO, QTY), ISNULL(USD_AJUSTADO, ISNULL(QTY_AJUSTADO, QTY) * NUR), NUR,
           ISNULL(PRESUPUESTO_COSTO_VENTAS_AJUSTADO, PRESUPUESTO_COSTO_VENTAS)
    FROM distrib.T_PLAN_VENTAS
    WHERE [PLAN] = @p_version_plan AND ANIO = @p_anio AND (@p_modalidadTotalCargaPresupuesto = 1 OR DISTRIBUIDO = 0);
    IF NOT EXISTS (SELECT 1 FROM #plan)
    BEGIN
        RAISERROR('No existe plan por distribuir de %s para el año indicado.', 16, 1, @p_version_plan);
        RETURN;
    END
    SELECT TOP 1 @item = itm_cod FROM #plan
    WHERE itm_cod NOT IN (SELECT cod_item FROM distrib.T_porcentajes_distribucion WHERE anio = @p_anio AND [PLAN] = @p_version_plan);
    IF @item IS NOT NULL
    BEGIN
        RAISERROR('El ítem %s del plan no tiene distributivo porcentual: genere la distribución o asígnele un ítem espejo.', 16, 1, @item);
        RETURN;
    END
    CREATE TABLE #base (cod_item varchar(20), cod_clidistri varchar(20), cod_pob varchar(12), ciudad varchar(30), dis_cod varchar(10), pu decimal(38,18), pv decimal(38,18));
    INSERT INTO #base (cod_item, cod_clidistri, cod_pob, ciudad, dis_cod, pu, pv)
    SELECT d.cod_item, d.cod_clidistri, d.cod_pob, LEFT(ISNULL(p.CIUDAD, 'SIN CIUDAD'), 30), LEFT(ISNULL(p.DIS_COD, ''), 10), ISNULL(d.porcentaje_unidades, 0), ISNULL(d.porcentaje_valores, 0)
    FROM distrib.T_porcentajes_distribucion d
    LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = d.cod_pob
    WHERE d.anio = @p_anio AND d.[PLAN] = @p_version_plan AND d.cod_item IN (SELECT itm_cod FROM #plan);
    CREATE TABLE #sc (cod_item varchar(20), ciudad varchar(30), dis_cod varchar(10), su decimal(38,18));
    INSERT INTO #sc (cod_item, ciudad, dis_cod, su) SELECT cod_item, ciudad, dis_cod, SUM(pu) FROM #base GROUP BY cod_item, ciudad, dis_cod;
    CREATE TABLE #ciu (cod_item varchar(20), ciudad varchar(30), dis_cod varchar(10), pc decimal(38,18));
    INSERT INTO #ciu (cod_item, ciudad, dis_cod, pc)
    SELECT r.cod_item, r.ciudad, r.dis_cod, ISNULL(r.porcentaje_unidades, 0) * 1.0 / t.total
    FROM distrib.T_porcentajes_distribucion_region_ciudad r
    INNER JOIN (SELECT cod_item, SUM(porcentaje_unidades) AS total FROM distrib.T_porcentajes_distribucion_region_ciudad
                WHERE anio = @p_anio AND [PLAN] = @p_version_plan AND tipo = 'CIUDAD' GROUP BY cod_item) t ON t.cod_item = r.cod_item
    WHERE r.anio = @p_anio AND r.[PLAN] = @p_version_plan AND r.tipo = 'CIUDAD' AND t.total > 0;
    CREATE TABLE #pct (cod_item varchar(20), cod_clidistri varchar(20), cod_pob varchar(12), pu decimal(38,18), pv decimal(38,18));
    INSERT INTO #pct (cod_item, cod_clidistri, cod_pob, pu, pv)
    SELECT b.cod_item, b.cod_clidistri, b.cod_pob,
           CASE WHEN b.cod_item NOT IN (SELECT cod_item FROM #ciu) THEN b.pu WHEN c.cod_item IS NULL OR s.su = 0 THEN 0 ELSE c.pc * b.pu / s.su END,
           CASE WHEN b.cod_item NOT IN (SELECT cod_item FROM #ciu) THEN b.pv WHEN c.cod_item IS NULL OR s.su = 0 THEN 0 ELSE c.pc * b.pu / s.su END
    FROM #base b
    INNER JOIN #sc s ON s.cod_item = b.cod_item AND s.ciudad = b.ciudad AND s.dis_cod = b.dis_cod
    LEFT JOIN #ciu c ON c.cod_item = b.cod_item AND c.ciudad = b.ciudad AND c.dis_cod = b.dis_cod;
    CREATE TABLE #n1 (cod_item varchar(20), cod_clidistrib varchar(20), cod_pob varchar(12), nmes int, unidades decimal(18,4), valores decimal(18,4));
    IF @p_version_plan = 'ROTACION'
        INSERT INTO #n1 (cod_item, cod_clidistrib, cod_pob, nmes, unidades, valores)
        SELECT COD_ITEM, ISNULL(COD_CLIDISTRIB, ''), ISNULL(POBL_COD, ''), MONTH(fecha_ord), SUM(UNIDADES), SUM(VALORES)
        FROM dbo.T_ROTACION_FACT WHERE YEAR(fecha_ord) = @p_anio - 1 AND COD_ITEM IN (SELECT itm_cod FROM #plan)
        GROUP BY COD_ITEM, ISNULL(COD_CLIDISTRIB, ''), ISNULL(POBL_COD, ''), MONTH(fecha_ord);
    ELSE
        INSERT INTO #n1 (cod_item, cod_clidistrib, cod_pob, nmes, unidades, valores)
        SELECT COD_ITEM, COD_CLIDISTRIB, ISNULL(POBL_COD, ''), MONTH(fecha_ord), SUM(UNIDADES), SUM(VALOR_VENTA_NETO)
        FROM dbo.T_VENTASREAL WHERE YEAR(fecha_ord) = @p_anio - 1 AND COD_ITEM IN (SELECT itm_cod FROM #plan)
        GROUP BY COD_ITEM, COD_CLIDISTRIB, ISNULL(POBL_COD, ''), MONTH(fecha_ord);

    BEGIN TRAN;
    IF @p_modalidadTotalCargaPresupuesto = 1
        DELETE FROM distrib.T_PRESUPUESTO_DISTRIBUIDO WHERE [PLAN] = @p_version_plan AND ANIO = @p_anio;
    ELSE
        DELETE FROM distrib.T_PRESUPUESTO_DISTRIBUIDO
        WHERE [PLAN] = @p_version_plan AND ANIO = @p_anio AND COD_ITEM + '|' + MES IN (SELECT itm_cod + '|' + mes FROM #plan);
    INSERT INTO distrib.T_PRESUPUESTO_DISTRIBUIDO ([PLAN], ANIO, MES, FECHA_ORD, COD_ITEM, COD_CLIDISTRIB, COD_POB, PORCENTAJE_UNIDADES, PORCENTAJE_VALORES,
                                               UNIDADES, VALORES, NUR, UNIDADES_ANIO_N_1, VALORES_ANIO_N_1, PRESUPUESTO_COSTO_VENTAS)
    SELECT @p_version_plan, @p_anio, v.mes, v.fecha_ord, v.itm_cod, p.cod_clidistri, p.cod_pob, p.pu, p.pv,
           v.qty * p.pu, v.usd * p.pv, v.nur, ISNULL(n.unidades, 0), ISNULL(n.valores, 0), v.costo * p.pu
    FROM #plan v
    INNER JOIN #pct p ON p.cod_item = v.itm_cod
    LEFT JOIN #n1 n ON n.cod_item = v.itm_cod AND n.cod_clidistrib = p.cod_clidistri AND n.cod_pob = p.cod_pob AND n.nmes = v.nmes;
    UPDATE distrib.T_PLAN_VENTAS SET DISTRIBUIDO = 1
    WHERE [PLAN] = @p_version_plan AND ANIO = @p_anio AND ITM_COD + '|' + MES IN (SELECT itm_cod + '|' + mes FROM #plan);
    COMMIT;
    DROP TABLE #plan;
    DROP TABLE #base;
    DROP TABLE #sc;
    DROP TABLE #ciu;
    DROP TABLE #pct;
    DROP TABLE #n1;
END
GO

-- Genera (nuevo: nueva cabecera principal vigente) o regenera (actualizacion) un forecast accuracy de los años objetivo:
-- detalle por fuente (SELLIN: venta real; AUDITORIA_VENTAS: auditoría DDD de las presentaciones del ítem; PRESUPUESTO: plan
-- VENTA DIRECTA proyectado) y métricas por ítem y mes, conservando los ajustes ya hechos. Diferencial = (forecast - sell in)
-- / sell in; acierto si su valor absoluto no pasa el umbral (@p_porcentaje_umbral o el parámetro UMBRAL_FORECAST en %);
-- valoración = 1 - |diferencial|; decil 1..10 (10 el mejor). Se mide en los meses cerrados, o en todos los meses con venta
-- si @p_forecast_full_accuracy = 1.
CREATE PROCEDURE [forecast].[SP_FORECAST_ACCURACY_DATA_GENERATION]
    @p_forecast_process_type varchar(20),
    @p_forecast_id int,
    @p_forecast_lista_anios_objetivo dbo.Type_TablaFiltroReportes READONLY,
    @p_forecast_metodo_proyeccion varchar(400),
    @p_forecast_version varchar(100),
    @p_forecast_detalle varchar(400),
    @p_forecast_full_accuracy bit,
    @p_porcentaje_umbral decimal(18,4),
    @p_usuario varchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    IF OBJECT_ID('tempdb..#items') IS NOT NULL OR OBJECT_ID('#items') IS NOT NULL DROP TABLE #items;
    IF OBJECT_ID('tempdb..#d') IS NOT NULL OR OBJECT_ID('#d') IS NOT NULL DROP TABLE #d;
    IF OBJECT_ID('tempdb..#aj') IS NOT NULL OR OBJECT_ID('#aj') IS NOT NULL DROP TABLE #aj;
    DECLARE @id int, @umbral decimal(18,4), @kcorte int;
    IF NOT EXISTS (SELECT 1 FROM @p_forecast_lista_anios_objetivo WHERE anio IS NOT NULL)
    BEGIN
        RAISERROR('Seleccione al menos un año objetivo para el forecast.', 16, 1);
        RETURN;
    END
    IF @p_forecast_process_type = 'nuevo'
    BEGIN
        UPDATE forecast.T_FORECAST_ACCURACY_HEADER SET forecast_vigente = 0 WHERE forecast_tipo = 'principal';
        INSERT INTO forecast.T_FORECAST_ACCURACY_HEADER (forecast_tipo, forecast_vigente, descripcion, fecha_corte, fechaTransaccion, usuario)
        VALUES ('principal', 1, LEFT(ISNULL(@p_forecast_version, '') + ' | ' + ISNULL(@p_forecast_metodo_proyeccion, ''), 200), GETDATE(), GETDATE(), LEFT(@p_usuario, 12));
        SET @id = SCOPE_IDENTITY();
    END
    ELSE IF @p_forecast_process_type = 'actualizacion'
    BEGIN
        SET @id = @p_forecast_id;
        IF NOT EXISTS (SELECT 1 FROM forecast.T_FORECAST_ACCURACY_HEADER WHERE forecast_id = @id)
        BEGIN
            RAISERROR('El forecast a actualizar no existe.', 16, 1);
            RETURN;
        END
    END
    ELSE
    BEGIN
        RAISERROR('Tipo de proceso de forecast no válido: %s. Use nuevo o actualizacion.', 16, 1, @p_forecast_process_type);
        RETURN;
    END
    SET @umbral = @p_porcentaje_umbral;
    IF @umbral IS NULL OR @umbral <= 0
        SELECT @umbral = CAST(valor AS decimal(18,4)) / 100 FROM dbo.T_PARAMETROS WHERE parametro = 'UMBRAL_FORECAST';
    SET @umbral = ISNULL(@umbral, 0.25);
    SET @kcorte = YEAR(GETDATE()) * 12 + MONTH(GETDATE());
    IF @p_forecast_full_accuracy = 1 SET @kcorte = 999999;

    CREATE TABLE #items (item_id varchar(20), cod_presentacion int);
    INSERT INTO #items (item_id, cod_presentacion)
    SELECT ITEM_ID, COD_PRESENTACION_DDD FROM dbo.T_ITEMS WHERE FORECAST_MODALIDAD IN ('forecast_InputandHistory', 'forecast_OnlyInput');
    CREATE TABLE #d (fuente varchar(50), item_id varchar(20), anio int, mes int, unidades decimal(18,4));
    INSERT INTO #d (fuente, item_id, anio, mes, unidades)
    SELECT 'SELLIN', COD_ITEM, YEAR(fecha_ord), MONTH(fecha_ord), ISNULL(UNIDADES, 0) FROM dbo.T_VENTASREAL
    WHERE YEAR(fecha_ord) IN (SELECT anio FROM @p_forecast_lista_anios_objetivo) AND COD_ITEM IN (SELECT item_id FROM #items);
    INSERT INTO #d (fuente, item_id, anio, mes, unidades)
    SELECT 'AUDITORIA_VENTAS', i.item_id, YEAR(f.fecha_ord), MONTH(f.fecha_ord), ISNULL(f.UNIDADES, 0)
    FROM ddd.T_FACT_AUDITVTA f INNER JOIN #items i ON i.cod_presentacion = f.cod_presentacion
    WHERE YEAR(f.fecha_ord) IN (SELECT anio FROM @p_forecast_lista_anios_objetivo);
    INSERT INTO #d (fuente, item_id, anio, mes, unidades)
    SELECT 'PRESUPUESTO', ITM_COD, YEAR(FECHA_ORD), MONTH(FECHA_ORD), ISNULL(QTY_AJUSTADO, ISNULL(QTY, 0)) FROM distrib.T_PLAN_VENTAS
    WHERE [PLAN] = 'VENTA DIRECTA' AND ANIO IN (SELECT anio FROM @p_forecast_lista_anios_objetivo) AND ITM_COD IN (SELECT item_id FROM #items);

    DELETE FROM forecast.T_FORECAST_ACCURACY_DETAIL WHERE forecast_id = @id;
    INSERT INTO forecast.T_FORECAST_ACCURACY_DETAIL (forecast_id, fuente, fecha_ord, item_id, unidades, fechaTransaccion, usuario)
    SELECT @id, fuente, DATEFROMPARTS(anio, mes, 1), item_id, CAST(SUM(unidades) AS int), GETDATE(), LEFT(@p_usuario, 12)
    FROM #d GROUP BY fuente, item_id, anio, mes;

    CREATE TABLE #aj (item_id varchar(50), anio int, mes int, ajustado int, excepcion bit, motivo varchar(150), observaciones varchar(400),
                      fecha_ajuste datetime, usuario_ajuste varchar(50));
    INSERT INTO #aj (item_id, anio, mes, ajustado, excepcion, motivo, observaciones, fecha_ajuste, usuario_ajuste)
    SELECT item_id, YEAR(fecha_ord), MONTH(fecha_ord), forecast_unidades_ajustado, forecast_excepcion, forecast_excepcion_motivo, observaciones,
           fecha_ajuste_pronostico, usuario_ajuste_pronostico
    FROM forecast.T_FORECAST_ACCURACY_METRICS
    WHERE forecast_id = @id AND (forecast_cambiado = 1 OR ISNULL(forecast_unidades_ajustado, forecast_unidades_sugerido) <> forecast_unidades_sugerido);
    DELETE FROM forecast.T_FORECAST_ACCURACY_METRICS WHERE forecast_id = @id;
    INSERT INTO forecast.T_FORECAST_ACCURACY_METRICS (forecast_id, fecha_ord, item_id, forecast_unidades_sellin, forecast_unidades_auditoria_ventas, forecast_unidades_sugerido,
                                                     forecast_unidades_ajustado, forecast_cambiado, forecast_recalculado, forecast_excepcion, forecast_excepcion_motivo,
                                                     observaciones, fechaTransaccion, fecha_ajuste_pronostico, usuario, usuario_ajuste_pronostico)
    SELECT @id, DATEFROMPARTS(m.anio, m.mes, 1), m.item_id, m.sellin, m.auditoria, m.sugerido, ISNULL(a.ajustado, m.sugerido), CASE WHEN a.item_id IS NULL THEN 0 ELSE 1 END, 0,
           ISNULL(a.excepcion, 0), a.motivo, a.observaciones, GETDATE(), a.fecha_ajuste, @p_usuario, a.usuario_ajuste
    FROM (SELECT item_id, anio, mes,
                 CAST(SUM(CASE WHEN fuente = 'SELLIN' THEN unidades ELSE 0 END) AS int) AS sellin,
                 CAST(SUM(CASE WHEN fuente = 'AUDITORIA_VENTAS' THEN unidades ELSE 0 END) AS int) AS auditoria,
                 CAST(SUM(CASE WHEN fuente = 'PRESUPUESTO' THEN unidades ELSE 0 END) AS int) AS sugerido
          FROM #d GROUP BY item_id, anio, mes) m
    LEFT JOIN #aj a ON a.item_id = m.item_id AND a.anio = m.anio AND a.mes = m.mes;

    UPDATE forecast.T_FORECAST_ACCURACY_METRICS
    SET forecast_diferencial_del_sugerido = (forecast_unidades_sugerido - forecast_unidades_sellin) * 1.0 / forecast_unidades_sellin,
        forecast_diferencial_del_ajustado = (forecast_unidades_ajustado - forecast_unidades_sellin) * 1.0 / forecast_unidades_sellin
    WHERE forecast_id = @id AND forecast_unidades_sellin > 0 AND YEAR(fecha_ord) * 12 + MONTH(fecha_ord) < @kcorte;
    UPDATE forecast.T_FORECAST_ACCURACY_METRICS
    SET forecast_accuracy_del_sugerido = CASE WHEN ABS(forecast_diferencial_del_sugerido) <= @umbral THEN 1 ELSE 0 END,
        forecast_accuracy_valoracion_del_sugerido = CASE WHEN ABS(forecast_diferencial_del_sugerido) >= 1 THEN 0 ELSE 1 - ABS(forecast_diferencial_del_sugerido) END,
        forecast_accuracy_decil_del_sugerido = CASE WHEN ABS(forecast_diferencial_del_sugerido) >= 0.9 THEN 1 ELSE 10 - CAST(ABS(forecast_diferencial_del_sugerido) * 10 AS int) END,
        forecast_accuracy_del_ajustado = CASE WHEN ABS(forecast_diferencial_del_ajustado) <= @umbral THEN 1 ELSE 0 END,
        forecast_accuracy_valoracion_del_ajustado = CASE WHEN ABS(forecast_diferencial_del_ajustado) >= 1 THEN 0 ELSE 1 - ABS(forecast_diferencial_del_ajustado) END,
        forecast_accuracy_decil_del_ajustado = CASE WHEN ABS(forecast_diferencial_del_ajustado) >= 0.9 THEN 1 ELSE 10 - CAST(ABS(forecast_diferencial_del_ajustado) * 10 AS int) END
    WHERE forecast_id = @id AND forecast_diferencial_del_sugerido IS NOT NULL;
    DROP TABLE #items;
    DROP TABLE #d;
    DROP TABLE #aj;
END
GO

-- Recalcula las métricas de un forecast tras los ajustes de la pantalla: diferenciales, aciertos (umbral UMBRAL_FORECAST en %),
-- valoraciones y deciles del sugerido y del ajustado en los meses cerrados con venta (y en los ya medidos); marca cambiadas y
-- recalculadas las filas cuyo ajuste difiere del sugerido.
CREATE PROCEDURE [forecast].[SP_FORECAST_ACCURACY_RECALCULATION]
    @p_forecast_id int
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @umbral decimal(18,4), @kcorte int;
    IF ISNULL(@p_forecast_id, 0) <= 0 RETURN;
    IF NOT EXISTS (SELECT 1 FROM forecast.T_FORECAST_ACCURACY_HEADER WHERE forecast_id = @p_forecast_id)
    BEGIN
        RAISERROR('El forecast a recalcular no existe.', 16, 1);
        RETURN;
    END
    SELECT @umbral = CAST(valor AS decimal(18,4)) / 100 FROM dbo.T_PARAMETROS WHERE parametro = 'UMBRAL_FORECAST';
    SET @umbral = ISNULL(@umbral, 0.25);
    SET @kcorte = YEAR(GETDATE()) * 12 + MONTH(GETDATE());
    UPDATE forecast.T_FORECAST_ACCURACY_METRICS
    SET forecast_diferencial_del_sugerido = (forecast_unidades_sugerido - forecast_unidades_sellin) * 1.0 / forecast_unidades_sellin,
        forecast_diferencial_del_ajustado = (forecast_unidades_ajustado - forecast_unidades_sellin) * 1.0 / forecast_unidades_sellin
    WHERE forecast_id = @p_forecast_id AND forecast_unidades_sellin > 0
      AND (YEAR(fecha_ord) * 12 + MONTH(fecha_ord) < @kcorte OR forecast_diferencial_del_sugerido IS NOT NULL);
    UPDATE forecast.T_FORECAST_ACCURACY_METRICS
    SET forecast_accuracy_del_sugerido = CASE WHEN ABS(forecast_diferencial_del_sugerido) <= @umbral THEN 1 ELSE 0 END,
        forecast_accuracy_valoracion_del_sugerido = CASE WHEN ABS(forecast_diferencial_del_sugerido) >= 1 THEN 0 ELSE 1 - ABS(forecast_diferencial_del_sugerido) END,
        forecast_accuracy_decil_del_sugerido = CASE WHEN ABS(forecast_diferencial_del_sugerido) >= 0.9 THEN 1 ELSE 10 - CAST(ABS(forecast_diferencial_del_sugerido) * 10 AS int) END,
        forecast_accuracy_del_ajustado = CASE WHEN ABS(forecast_diferencial_del_ajustado) <= @umbral THEN 1 ELSE 0 END,
        forecast_accuracy_valoracion_del_ajustado = CASE WHEN ABS(forecast_diferencial_del_ajustado) >= 1 THEN 0 ELSE 1 - ABS(forecast_diferencial_del_ajustado) END,
        forecast_accuracy_decil_del_ajustado = CASE WHEN ABS(forecast_diferencial_del_ajustado) >= 0.9 THEN 1 ELSE 10 - CAST(ABS(forecast_diferencial_del_ajustado) * 10 AS int) END
    WHERE forecast_id = @p_forecast_id AND forecast_diferencial_del_sugerido IS NOT NULL;
    UPDATE forecast.T_FORECAST_ACCURACY_METRICS SET forecast_cambiado = 1, forecast_recalculado = 1, fechaTransaccion = GETDATE()
    WHERE forecast_id = @p_forecast_id AND (forecast_cambiado = 1 OR ISNULL(forecast_unidades_ajustado, forecast_unidades_sugerido) <> forecast_unidades_sugerido);
END
GO

-- Cierre de branch: guarda una copia cerrada (cabecera branch no vigente con la versión dada) de las métricas y el detalle del
-- forecast, que sigue abierto. @accion devuelve lo hecho.
CREATE PROCEDURE [forecast].[SP_FORECAST_ACCURACY_CIERRE]
    @p_forecast_id int,
    @p_branch_version varchar(50),
    @p_usuario varchar(50),
    @accion varchar(200) OUTPUT
AS
BEGIN
    SET NOCOUNT ON;
    DECLARE @nuevo int, @filas int;
    IF NOT EXISTS (SELECT 1 FROM forecast.T_FORECAST_ACCURACY_HEADER WHERE forecast_id = @p_forecast_id)
    BEGIN
        RAISERROR('El forecast a cerrar no existe.', 16, 1);
        RETURN;
    END
    IF EXISTS (SELECT 1 FROM forecast.T_FORECAST_ACCURACY_HEADER WHERE forecast_tipo = 'branch' AND descripcion = @p_branch_version)
    BEGIN
        RAISERROR('La versión %s ya fue cerrada.', 16, 1, @p_branch_version);
        RETURN;
    END
    BEGIN TRAN;
    INSERT INTO forecast.T_FORECAST_ACCURACY_HEADER (forecast_tipo, forecast_vigente, descripcion, fecha_corte, fechaTransaccion, usuario)
    VALUES ('branch', 0, @p_branch_version, GETDATE(), GETDATE(), LEFT(@p_usuario, 12));
    SET @nuevo = SCOPE_IDENTITY();
    INSERT INTO forecast.T_FORECAST_ACCURACY_METRICS (forecast_id, fecha_ord, item_id, forecast_unidades_sellin, forecast_unidades_auditoria_ventas, forecast_unidades_sugerido,
        forecast_diferencial_del_sugerido, forecast_accuracy_del_sugerido, forecast_accuracy_valoracion_del_sugerido, forecast_unidades_ajustado,
        forecast_diferencial_del_ajustado, forecast_accuracy_del_ajustado, forecast_accuracy_valoracion_del_ajustado, forecast_cambiado, forecast_recalculado,
        forecast_excepcion, forecast_excepcion_motivo, observaciones, fechaTransaccion, fecha_ajuste_pronostico, usuario, usuario_ajuste_pronostico,
        forecast_accuracy_decil_del_sugerido, forecast_accuracy_decil_del_ajustado)
    SELECT @nuevo, fecha_ord, item_id, forecast_unidades_sellin, forecast_unidades_auditoria_ventas, forecast_unidades_sugerido,
        forecast_diferencial_del_sugerido, forecast_accuracy_del_sugerido, forecast_accuracy_valoracion_del_sugerido, forecast_unidades_ajustado,
        forecast_diferencial_del_ajustado, forecast_accuracy_del_ajustado, forecast_accuracy_valoracion_del_ajustado, forecast_cambiado, forecast_recalculado,
        forecast_excepcion, forecast_excepcion_motivo, observaciones, GETDATE(), fecha_ajuste_pronostico, @p_usuario, usuario_ajuste_pronostico,
        forecast_accuracy_decil_del_sugerido, forecast_accuracy_decil_del_ajustado
    FROM forecast.T_FORECAST_ACCURACY_METRICS WHERE forecast_id = @p_forecast_id;
    SET @filas = @@ROWCOUNT;
    INSERT INTO forecast.T_FORECAST_ACCURACY_DETAIL (forecast_id, fuente, fecha_ord, item_id, unidades, fechaTransaccion, usuario)
    SELECT @nuevo, fuente, fecha_ord, item_id, unidades, GETDATE(), LEFT(@p_usuario, 12)
    FROM forecast.T_FORECAST_ACCURACY_DETAIL WHERE forecast_id = @p_forecast_id;
    COMMIT;
    SET @accion = LEFT('Se cerró el branch ' + @p_branch_version + ' del forecast ' + CAST(@p_forecast_id AS varchar(12)) + ': ' + CAST(@filas AS varchar(12))
                       + ' registros guardados como forecast ' + CAST(@nuevo AS varchar(12)) + '.', 200);
END
GO

-- Despacho de ítems de un pedido: registra cada línea despachada (factura, lote, cantidades) y deja cada ítem despachado o
-- parcial según lo acumulado frente a lo pedido, y el pedido despachado (con su fecha de entrega) o parcial. Rechaza pedidos
-- cerrados, ítems ajenos al pedido y cantidades que superan el saldo.
CREATE PROCEDURE [mobile].[GestionarDespachosPedidos]
    @p_cod_pedido int,
    @p_fecha_despacho datetime,
    @p_usuario varchar(50),
    @items dbo.Type_TablaDetalleItemsDespachos READONLY
AS
BEGIN
    SET NOCOUNT ON;
    IF OBJECT_ID('tempdb..#acum') IS NOT NULL OR OBJECT_ID('#acum') IS NOT NULL DROP TABLE #acum;
    DECLARE @estado varchar(10), @item varchar(20), @pedido varchar(12);
    SET @pedido = CAST(@p_cod_pedido AS varchar(12));
    SELECT @estado = estado_pedido FROM mobile.T_CABECERAPEDIDO_PED0001 WHERE cod_pedido = @p_cod_pedido;
    IF @estado IS NULL
    BEGIN
        RAISERROR('El pedido %s no existe.', 16, 1, @pedido);
        RETURN;
    END
    IF @estado IN ('despachado', 'devuelto', 'anulado')
    BEGIN
        RAISERROR('El pedido %s está %s y no admite despachos.', 16, 1, @pedido, @estado);
        RETURN;
    END
    IF NOT EXISTS (SELECT 1 FROM @items)
    BEGIN
        RAISERROR('No hay ítems para despachar en el pedido %s.', 16, 1, @pedido);
        RETURN;
    END
    SELECT TOP 1 @item = cod_item FROM @items WHERE cod_item NOT IN (SELECT item_cod FROM mobile.T_DETALLEPEDIDO_PED0002 WHERE cod_pedido = @p_cod_pedido);
    IF @item IS NOT NULL
    BEGIN
        RAISERROR('El ítem %s no pertenece al pedido %s.', 16, 1, @item, @pedido);
        RETURN;
    END
    CREATE TABLE #acum (cod_item varchar(20), reales int, bonificadas int, completo int);
    INSERT INTO #acum (cod_item, reales, bonificadas, completo)
    SELECT x.cod_item, SUM(x.reales), SUM(x.bonificadas), 0
    FROM (SELECT cod_item, unidades_reales_despachadas AS reales, unidades_bonificadas_despachadas AS bonificadas
          FROM mobile.T_DESPACHOSPEDIDO_PED0004 WHERE cod_pedido = @p_cod_pedido
          UNION ALL
          SELECT cod_item, ISNULL(cantidad_unidades_reales_despachada, 0), ISNULL(cantidad_unidades_bonificadas_despachada, 0) FROM @items) x
    GROUP BY x.cod_item;
    SET @item = NULL;
    SELECT TOP 1 @item = a.cod_item FROM #acum a
    INNER JOIN mobile.T_DETALLEPEDIDO_PED0002 d ON d.cod_pedido = @p_cod_pedido AND d.item_cod = a.cod_item
    WHERE a.reales > d.unidades_reales OR a.bonificadas > d.unidades_bonificadas;
    IF @item IS NULL
        SELECT TOP 1 @item = cod_item FROM @items WHERE cantidad_unidades_reales_despachada < 0 OR cantidad_unidades_bonificadas_despachada < 0;
    IF @item IS NOT NULL
    BEGIN
        DROP TABLE #acum;
        RAISERROR('Las cantidades del ítem %s superan el saldo por despachar del pedido %s.', 16, 1, @item, @pedido);
        RETURN;
    END
    UPDATE #acum SET completo = 1
    WHERE cod_item IN (SELECT a.cod_item FROM #acum a INNER JOIN mobile.T_DETALLEPEDIDO_PED0002 d ON d.cod_pedido = @p_cod_pedido AND d.item_cod = a.cod_item
                       WHERE a.reales >= d.unidades_reales AND a.bonificadas >= d.unidades_bonificadas);
    BEGIN TRAN;
    INSERT INTO mobile.T_DESPACHOSPEDIDO_PED0004 (cod_pedido, cod_item, numero_factura, numero_lote, fecha_vencimiento_lote, unidades_reales_despachadas,
                                                 unidades_bonificadas_despachadas, fecha_despacho, estado_despacho, observaciones, usuario)
    SELECT @p_cod_pedido, i.cod_item, i.numero_factura, i.numero_lote, i.fecha_vencimiento_lote, ISNULL(i.cantidad_unidades_reales_despachada, 0),
           ISNULL(i.cantidad_unidades_bonificadas_despachada, 0), @p_fecha_despacho, CASE WHEN a.completo = 1 THEN 'despachado' ELSE 'parcial' END,
           i.observaciones_despacho, @p_usuario
    FROM @items i INNER JOIN #acum a ON a.cod_item = i.cod_item;
    UPDATE mobile.T_DETALLEPEDIDO_PED0002 SET estado_item = 'despachado'
    WHERE cod_pedido = @p_cod_pedido AND item_cod IN (SELECT cod_item FROM #acum WHERE completo = 1);
    UPDATE mobile.T_DETALLEPEDIDO_PED0002 SET estado_item = 'parcial'
    WHERE cod_pedido = @p_cod_pedido AND item_cod IN (SELECT cod_item FROM #acum WHERE completo = 0);
    IF EXISTS (SELECT 1 FROM mobile.T_DETALLEPEDIDO_PED0002 WHERE cod_pedido = @p_cod_pedido AND ISNULL(estado_item, '') <> 'despachado')
        UPDATE mobile.T_CABECERAPEDIDO_PED0001 SET estado_pedido = 'parcial' WHERE cod_pedido = @p_cod_pedido;
    ELSE
        UPDATE mobile.T_CABECERAPEDIDO_PED0001 SET estado_pedido = 'despachado', fecha_entrega_pedido = @p_fecha_despacho WHERE cod_pedido = @p_cod_pedido;
    COMMIT;
    DROP TABLE #acum;
END
GO
