-- Procedimientos de procesamiento de cargas (sell in, sell out, mercado DDD, prescripciones RX), validación integral,
-- copias de versiones y sincronizaciones de configuración.

-- Tablas de paso de las cargas masivas (destino del SqlBulkCopy de frmCargaInformacionProcesos, según la fuente).
IF OBJECT_ID('dbo.T_CARGA_SELLOUT_STOCK') IS NULL
CREATE TABLE [dbo].[T_CARGA_SELLOUT_STOCK] (
    [fecha_ord] datetime NOT NULL,
    [cod_item] varchar(40) NOT NULL,
    [cod_clidistrib] varchar(40) NOT NULL,
    [pobl_cod] varchar(40),
    [unidades] decimal(18,4),
    [valores] decimal(18,4),
    [unidades_stock] decimal(18,4),
    [distribuidor] varchar(40)
)
GO

IF OBJECT_ID('dbo.T_CARGA_SELLIN') IS NULL
CREATE TABLE [dbo].[T_CARGA_SELLIN] (
    [fecha_ord] datetime NOT NULL,
    [cod_item] varchar(20) NOT NULL,
    [cod_clidistrib] varchar(20) NOT NULL,
    [pobl_cod] varchar(12),
    [cod_colab] int,
    [unidades] decimal(18,4),
    [valor_venta_neto] decimal(18,4)
)
GO

IF OBJECT_ID('prescr.T_CARGA_RX') IS NULL
CREATE TABLE [prescr].[T_CARGA_RX] (
    [periodo] varchar(6) NOT NULL,
    [cod_medico_auditoria] varchar(20) NOT NULL,
    [cod_presentacion_auditoria] varchar(20) NOT NULL,
    [prescripciones] decimal(18,4)
)
GO

IF OBJECT_ID('ddd.T_CARGA_MDO') IS NULL
CREATE TABLE [ddd].[T_CARGA_MDO] (
    [periodo] varchar(6) NOT NULL,
    [cod_brick] varchar(20) NOT NULL,
    [cod_presentacion_auditoria] varchar(20) NOT NULL,
    [unidades] decimal(18,4),
    [valores] decimal(18,4)
)
GO

-- Datos de auditoría cargados por periodo (de ellos se calculan los hechos RX y DDD).
IF OBJECT_ID('prescr.T_DATA_AUDITRX') IS NULL
CREATE TABLE [prescr].[T_DATA_AUDITRX] (
    [ANIO] int NOT NULL,
    [MES] varchar(12) NOT NULL,
    [fecha_ord] datetime NOT NULL,
    [cod_medico_auditoria] varchar(20) NOT NULL,
    [cod_presentacion_auditoria] varchar(20) NOT NULL,
    [PRESCRIPCIONES] decimal(18,4),
    [usuario] varchar(12)
)
GO

IF OBJECT_ID('ddd.T_DATA_AUDITVTA') IS NULL
CREATE TABLE [ddd].[T_DATA_AUDITVTA] (
    [ANIO] int NOT NULL,
    [MES] varchar(12) NOT NULL,
    [fecha_ord] datetime NOT NULL,
    [cod_brick] varchar(20) NOT NULL,
    [cod_presentacion_auditoria] varchar(20) NOT NULL,
    [UNIDADES] decimal(18,4),
    [VALORES] decimal(18,4),
    [usuario] varchar(12)
)
GO

-- Hechos que leen los cubos (las mismas definiciones que 07_procedures_20.sql, que corre después).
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

-- Rotación del mes atribuida a colaborador y segmento (dbo.SP_ProcesarInformacionSELLOUT).
IF OBJECT_ID('dbo.T_FACT_SELLOUT_COLABORADOR') IS NULL
CREATE TABLE [dbo].[T_FACT_SELLOUT_COLABORADOR] (
    [ANIO] int NOT NULL,
    [MES] varchar(12) NOT NULL,
    [fecha_ord] datetime NOT NULL,
    [COD_ITEM] varchar(20) NOT NULL,
    [COD_CLIDISTRIB] varchar(20),
    [POBL_COD] varchar(12),
    [COD_COLAB] int,
    [COD_SEG] int,
    [TIPO] varchar(4),
    [UNIDADES] decimal(18,4),
    [VALORES] decimal(18,4),
    [usuario] varchar(12)
)
GO

-- Resultado del modelo de comisiones por colaborador y rubro (incentivos.SP_CalcularModelosComisiones).
IF OBJECT_ID('incentivos.T_RESULTADO_COMISIONES') IS NULL
CREATE TABLE [incentivos].[T_RESULTADO_COMISIONES] (
    [ANIO] int NOT NULL,
    [MES] varchar(12) NOT NULL,
    [fecha_ord] datetime NOT NULL,
    [COD_COLAB] int NOT NULL,
    [RUBRO] varchar(10) NOT NULL,
    [cod_versionpagos] int,
    [cod_exclusion] int,
    [TIPO_PROCESO] varchar(30),
    [VALOR_REAL] decimal(18,4),
    [VALOR_PLAN] decimal(18,4),
    [CUMPLIMIENTO] decimal(20,10),
    [PORCENTAJE_PAGO] decimal(20,10),
    [fechaTransaccion] datetime DEFAULT GETDATE(),
    [usuario] varchar(12)
)
GO

-- Columnas de las plantillas de cubos que lee UserControlRecuperaryGrabarPlantillaCubosInformacion.
IF NOT EXISTS (SELECT 1 FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_SCHEMA = 'dbo' AND TABLE_NAME = 'T_PLANTILLAS_CUBOS_INFORMACION' AND COLUMN_NAME = 'NOMBRE_PLANTILLA')
    ALTER TABLE dbo.T_PLANTILLAS_CUBOS_INFORMACION ADD NOMBRE_PLANTILLA varchar(100)
GO
IF NOT EXISTS (SELECT 1 FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_SCHEMA = 'dbo' AND TABLE_NAME = 'T_PLANTILLAS_CUBOS_INFORMACION' AND COLUMN_NAME = 'DESCRIPCION_PLANTILLA')
    ALTER TABLE dbo.T_PLANTILLAS_CUBOS_INFORMACION ADD DESCRIPCION_PLANTILLA varchar(400)
GO
IF NOT EXISTS (SELECT 1 FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_SCHEMA = 'dbo' AND TABLE_NAME = 'T_PLANTILLAS_CUBOS_INFORMACION' AND COLUMN_NAME = 'CUBO')
    ALTER TABLE dbo.T_PLANTILLAS_CUBOS_INFORMACION ADD CUBO varchar(100)
GO
IF NOT EXISTS (SELECT 1 FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_SCHEMA = 'dbo' AND TABLE_NAME = 'T_PLANTILLAS_CUBOS_INFORMACION' AND COLUMN_NAME = 'fechaTransaccion')
    ALTER TABLE dbo.T_PLANTILLAS_CUBOS_INFORMACION ADD fechaTransaccion datetime
GO
IF NOT EXISTS (SELECT 1 FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_SCHEMA = 'dbo' AND TABLE_NAME = 'T_PLANTILLAS_CUBOS_INFORMACION' AND COLUMN_NAME = 'usuario')
    ALTER TABLE dbo.T_PLANTILLAS_CUBOS_INFORMACION ADD usuario varchar(50)
GO

-- Número de mes (1-12) de un nombre de mes en español, en cualquier caso, o de su número en texto ('03').
CREATE FUNCTION [dbo].[fn_numeroMesP360] (@p_mes varchar(20))
RETURNS int
AS
BEGIN
    DECLARE @m varchar(20)
    SET @m = UPPER(LTRIM(RTRIM(ISNULL(@p_mes, ''))))
    RETURN CASE @m WHEN 'ENERO' THEN 1 WHEN 'FEBRERO' THEN 2 WHEN 'MARZO' THEN 3 WHEN 'ABRIL' THEN 4 WHEN 'MAYO' THEN 5
                   WHEN 'JUNIO' THEN 6 WHEN 'JULIO' THEN 7 WHEN 'AGOSTO' THEN 8 WHEN 'SEPTIEMBRE' THEN 9 WHEN 'SETIEMBRE' THEN 9
                   WHEN 'OCTUBRE' THEN 10 WHEN 'NOVIEMBRE' THEN 11 WHEN 'DICIEMBRE' THEN 12 ELSE CAST(@m AS int) END
END
GO

-- Nombre del mes como lo guardan las tablas de versiones (MES = 'Enero' ... 'Diciembre').
CREATE FUNCTION [dbo].[fn_nombreMesP360] (@p_mes int)
RETURNS varchar(12)
AS
BEGIN
    RETURN CASE @p_mes WHEN 1 THEN 'Enero' WHEN 2 THEN 'Febrero' WHEN 3 THEN 'Marzo' WHEN 4 THEN 'Abril' WHEN 5 THEN 'Mayo'
                       WHEN 6 THEN 'Junio' WHEN 7 THEN 'Julio' WHEN 8 THEN 'Agosto' WHEN 9 THEN 'Septiembre' WHEN 10 THEN 'Octubre'
                       WHEN 11 THEN 'Noviembre' WHEN 12 THEN 'Diciembre' END
END
GO

-- Deja constancia de la ejecución de un proceso en un periodo (las pantallas eligen sus periodos de T_EJECUCIONES_PROCESOS).
CREATE PROCEDURE [dbo].[SP_RegistrarEjecucionProceso]
    @p_proceso varchar(50),
    @p_anio int,
    @p_mes int,
    @p_usuario varchar(50)
AS
BEGIN
    DELETE FROM dbo.T_EJECUCIONES_PROCESOS WHERE PROCESO = @p_proceso AND ANIO = @p_anio AND MES = RIGHT('0' + CAST(@p_mes AS varchar(2)), 2)
    INSERT INTO dbo.T_EJECUCIONES_PROCESOS (PROCESO, ANIO, MES, fecha_ord, fechaTransaccion, usuario)
    VALUES (@p_proceso, @p_anio, RIGHT('0' + CAST(@p_mes AS varchar(2)), 2), DATEFROMPARTS(@p_anio, @p_mes, 1), GETDATE(), @p_usuario)
END
GO

-- Vacía la tabla de paso de la fuente antes de la carga masiva.
CREATE PROCEDURE [dbo].[SP_PrepararCargaInformacion]
    @p_codigo_fuente varchar(50),
    @p_distribuidor varchar(40),
    @p_usuario varchar(10)
AS
BEGIN
    IF @p_codigo_fuente = 'SELLOUT_STOCK'
        DELETE FROM dbo.T_CARGA_SELLOUT_STOCK
    ELSE IF @p_codigo_fuente = 'SELLIN_MENSUAL' OR @p_codigo_fuente = 'SELLIN_DIARIO'
        DELETE FROM dbo.T_CARGA_SELLIN
    ELSE IF @p_codigo_fuente = 'RX'
        DELETE FROM prescr.T_CARGA_RX
    ELSE IF @p_codigo_fuente = 'MDO'
        DELETE FROM ddd.T_CARGA_MDO
END
GO

-- Pasa lo cargado a los hechos de la fuente y registra cada periodo cargado. Si hay ítems, clientes, médicos o
-- presentaciones que no existen en los maestros, no pasa nada y lanza el error 50000 (el programa abre entonces la
-- validación VALIDACION_CARGAS_P360, que los lista). Los presupuestos se cargan directamente en sus tablas: solo se registran
-- sus periodos. Mientras procesa, T_CONTROLCARGAVENTAS.PROCESANDO = 1.
CREATE PROCEDURE [dbo].[SP_ProcesarCargaInformacion]
    @p_codigo_fuente varchar(50),
    @p_distribuidor varchar(40),
    @p_anio int,
    @p_mes varchar(10),
    @p_usuario varchar(10)
AS
BEGIN
    DECLARE @errores int, @mes int, @anio int, @k int
    SET @errores = 0
    UPDATE dbo.T_CONTROLCARGAVENTAS SET PROCESANDO = 1, fechaTransaccion = GETDATE(), usuario = @p_usuario
    IF @p_codigo_fuente = 'SELLOUT_STOCK'
    BEGIN
        IF OBJECT_ID('tempdb..#so') IS NOT NULL OR OBJECT_ID('#so') IS NOT NULL DROP TABLE #so
        CREATE TABLE #so (fecha_ord datetime, cod_item varchar(20), cod_cli varchar(20), pobl_cod varchar(12), unidades decimal(18,4), valores decimal(18,4))
        INSERT INTO #so (fecha_ord, cod_item, cod_cli, pobl_cod, unidades, valores)
        SELECT DATEFROMPARTS(YEAR(c.fecha_ord), MONTH(c.fecha_ord), 1),
               ISNULL((SELECT MIN(i.ITEM_ID) FROM dbo.T_ITEMS i WHERE i.ITEM_ID = c.COD_ITEM),
                      (SELECT MIN(i.ITEM_ID) FROM dbo.T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR x INNER JOIN dbo.T_ITEMS i ON i.ITEM_COD = x.ITEM_COD
                       WHERE x.ITEM_COD_DISTRIBUIDOR = c.COD_ITEM AND x.DISTRIBUIDOR = @p_distribuidor)),
               ISNULL((SELECT MIN(k.COD_CLIDISTRIB) FROM dbo.T_CLIDISTRIB k WHERE k.COD_CLIDISTRIB = c.COD_CLIDISTRIB),
                      (SELECT MIN(x.COD_CLIDISTRIB) FROM dbo.T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR x
                       WHERE x.COD_CANAL_DISTRIBUIDOR = c.COD_CLIDISTRIB AND x.DISTRIBUIDOR = @p_distribuidor)),
               ISNULL((SELECT MIN(x.POBL_COD) FROM dbo.T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDOR x
                       WHERE x.POBL_COD_DISTRIBUIDOR = c.POBL_COD AND x.DISTRIBUIDOR = @p_distribuidor), c.POBL_COD),
               c.UNIDADES, c.VALORES
        FROM dbo.T_CARGA_SELLOUT_STOCK c
        UPDATE #so SET pobl_cod = (SELECT k.POBL_COD FROM dbo.T_CLIDISTRIB k WHERE k.COD_CLIDISTRIB = #so.cod_cli)
        WHERE pobl_cod IS NULL OR pobl_cod NOT IN (SELECT POBL_COD FROM dbo.T_POBLACION)
        SELECT @errores = COUNT(*) FROM #so WHERE cod_item IS NULL OR cod_cli IS NULL
        IF @errores > 0
        BEGIN
            UPDATE dbo.T_CONTROLCARGAVENTAS SET PROCESANDO = 0
            RAISERROR('La carga de sell out tiene %d registros con ítems o clientes sin correspondencia en los maestros.', 16, 1, @errores)
            RETURN
        END
        DELETE FROM dbo.T_ROTACION_FACT
        WHERE YEAR(fecha_ord) * 12 + MONTH(fecha_ord) IN (SELECT DISTINCT YEAR(fecha_ord) * 12 + MONTH(fecha_ord) FROM #so)
          AND (COD_CLIDISTRIB IN (SELECT cod_cli FROM #so) OR COD_CLIDISTRIB IN (SELECT COD_CLIDISTRIB FROM dbo.T_CLIDISTRIB WHERE DISTRIBUIDOR = @p_distribuidor))
        INSERT INTO dbo.T_ROTACION_FACT (ANIO, MES, fecha_ord, COD_ITEM, COD_CLIDISTRIB, POBL_COD, UNIDADES, VALORES, fechaTransaccion)
        SELECT YEAR(fecha_ord), dbo.fn_nombreMesP360(MONTH(fecha_ord)), fecha_ord, cod_item, cod_cli, pobl_cod, SUM(unidades), SUM(valores), GETDATE()
        FROM #so GROUP BY fecha_ord, cod_item, cod_cli, pobl_cod
        SET @k = (SELECT MIN(YEAR(fecha_ord) * 12 + MONTH(fecha_ord) - 1) FROM #so)
        WHILE @k IS NOT NULL
        BEGIN
            SET @anio = @k / 12
            SET @mes = @k - @anio * 12 + 1
            EXEC dbo.SP_RegistrarEjecucionProceso 'DATA_ROTACION', @anio, @mes, @p_usuario
            SET @k = (SELECT MIN(YEAR(fecha_ord) * 12 + MONTH(fecha_ord) - 1) FROM #so WHERE YEAR(fecha_ord) * 12 + MONTH(fecha_ord) - 1 > @k)
        END
        DELETE FROM dbo.T_CARGA_SELLOUT_STOCK
    END
    ELSE IF @p_codigo_fuente = 'SELLIN_MENSUAL' OR @p_codigo_fuente = 'SELLIN_DIARIO'
    BEGIN
        SELECT @errores = COUNT(*) FROM dbo.T_CARGA_SELLIN
        WHERE COD_ITEM NOT IN (SELECT ITEM_ID FROM dbo.T_ITEMS) OR COD_CLIDISTRIB NOT IN (SELECT COD_CLIDISTRIB FROM dbo.T_CLIDISTRIB)
        IF @errores > 0
        BEGIN
            UPDATE dbo.T_CONTROLCARGAVENTAS SET PROCESANDO = 0
            RAISERROR('La carga de sell in tiene %d registros con ítems o clientes que no existen en los maestros.', 16, 1, @errores)
            RETURN
        END
        IF OBJECT_ID('tempdb..#meses') IS NOT NULL OR OBJECT_ID('#meses') IS NOT NULL DROP TABLE #meses
        CREATE TABLE #meses (k int)
        INSERT INTO #meses (k) SELECT DISTINCT YEAR(fecha_ord) * 12 + MONTH(fecha_ord) - 1 FROM dbo.T_CARGA_SELLIN
        IF @p_codigo_fuente = 'SELLIN_MENSUAL'
        BEGIN
            DELETE FROM dbo.T_VENTASREAL WHERE YEAR(fecha_ord) * 12 + MONTH(fecha_ord) - 1 IN (SELECT k FROM #meses)
            INSERT INTO dbo.T_VENTASREAL (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, POBL_COD, COD_COLAB, UNIDADES, VALOR_VENTA_NETO, fechaTransaccion)
            SELECT DATEFROMPARTS(YEAR(c.fecha_ord), MONTH(c.fecha_ord), 1), YEAR(c.fecha_ord), dbo.fn_nombreMesP360(MONTH(c.fecha_ord)), c.COD_ITEM, c.COD_CLIDISTRIB,
                   ISNULL(c.POBL_COD, k.POBL_COD), ISNULL(c.COD_COLAB, k.COD_COLAB), c.UNIDADES, c.VALOR_VENTA_NETO, GETDATE()
            FROM dbo.T_CARGA_SELLIN c LEFT JOIN dbo.T_CLIDISTRIB k ON k.COD_CLIDISTRIB = c.COD_CLIDISTRIB
        END
        ELSE
        BEGIN
            DELETE FROM dbo.T_VENTASREAL_DIARIA WHERE YEAR(fecha_ord) * 12 + MONTH(fecha_ord) - 1 IN (SELECT k FROM #meses)
            INSERT INTO dbo.T_VENTASREAL_DIARIA (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, POBL_COD, COD_COLAB, UNIDADES, VALOR_VENTA_NETO, fechaTransaccion)
            SELECT c.fecha_ord, YEAR(c.fecha_ord), dbo.fn_nombreMesP360(MONTH(c.fecha_ord)), c.COD_ITEM, c.COD_CLIDISTRIB,
                   ISNULL(c.POBL_COD, k.POBL_COD), ISNULL(c.COD_COLAB, k.COD_COLAB), c.UNIDADES, c.VALOR_VENTA_NETO, GETDATE()
            FROM dbo.T_CARGA_SELLIN c LEFT JOIN dbo.T_CLIDISTRIB k ON k.COD_CLIDISTRIB = c.COD_CLIDISTRIB
        END
        SET @k = (SELECT MIN(k) FROM #meses)
        WHILE @k IS NOT NULL
        BEGIN
            SET @anio = @k / 12
            SET @mes = @k - @anio * 12 + 1
            IF @p_codigo_fuente = 'SELLIN_MENSUAL'
                EXEC dbo.SP_RegistrarEjecucionProceso 'FACT_VENTAS', @anio, @mes, @p_usuario
            ELSE
                EXEC dbo.SP_RegistrarEjecucionProceso 'FACT_VENTAS_DIARIAS', @anio, @mes, @p_usuario
            SET @k = (SELECT MIN(k) FROM #meses WHERE k > @k)
        END
        DELETE FROM dbo.T_CARGA_SELLIN
    END
    ELSE IF @p_codigo_fuente = 'RX' OR @p_codigo_fuente = 'MDO'
    BEGIN
        SET @mes = dbo.fn_numeroMesP360(@p_mes)
        IF @mes IS NULL OR @mes < 1 OR @mes > 12
        BEGIN
            UPDATE dbo.T_CONTROLCARGAVENTAS SET PROCESANDO = 0
            RAISERROR('Periodo de carga no válido: %s-%d.', 16, 1, @p_mes, @p_anio)
            RETURN
        END
        IF @p_codigo_fuente = 'RX'
        BEGIN
            SELECT @errores = COUNT(*) FROM prescr.T_CARGA_RX
            WHERE periodo = CAST(@p_anio AS varchar(4)) + RIGHT('0' + CAST(@mes AS varchar(2)), 2)
              AND cod_presentacion_auditoria NOT IN (SELECT cod_presentacion_auditoria FROM prescr.T_PRESENTACION_RX WHERE cod_presentacion_auditoria IS NOT NULL)
            IF @errores > 0
            BEGIN
                UPDATE dbo.T_CONTROLCARGAVENTAS SET PROCESANDO = 0
            RAISERROR('La carga de prescripciones tiene %d registros con presentaciones que no existen en el maestro RX.', 16, 1, @errores)
                RETURN
            END
            DELETE FROM prescr.T_DATA_AUDITRX WHERE ANIO = @p_anio AND MES = dbo.fn_nombreMesP360(@mes)
            INSERT INTO prescr.T_DATA_AUDITRX (ANIO, MES, fecha_ord, cod_medico_auditoria, cod_presentacion_auditoria, PRESCRIPCIONES, usuario)
            SELECT @p_anio, dbo.fn_nombreMesP360(@mes), DATEFROMPARTS(@p_anio, @mes, 1), cod_medico_auditoria, cod_presentacion_auditoria, SUM(PRESCRIPCIONES), @p_usuario
            FROM prescr.T_CARGA_RX WHERE periodo = CAST(@p_anio AS varchar(4)) + RIGHT('0' + CAST(@mes AS varchar(2)), 2)
            GROUP BY cod_medico_auditoria, cod_presentacion_auditoria
            EXEC dbo.SP_RegistrarEjecucionProceso 'DATA_RX', @p_anio, @mes, @p_usuario
        END
        ELSE
        BEGIN
            SELECT @errores = COUNT(*) FROM ddd.T_CARGA_MDO
            WHERE periodo = CAST(@p_anio AS varchar(4)) + RIGHT('0' + CAST(@mes AS varchar(2)), 2)
              AND (cod_presentacion_auditoria NOT IN (SELECT cod_presentacion_auditoria FROM ddd.T_PRESENTACION_DDD WHERE cod_presentacion_auditoria IS NOT NULL)
                   OR cod_brick NOT IN (SELECT cod_brick FROM ddd.T_BRICK_DDD))
            IF @errores > 0
            BEGIN
                UPDATE dbo.T_CONTROLCARGAVENTAS SET PROCESANDO = 0
            RAISERROR('La carga de mercado tiene %d registros con presentaciones o bricks que no existen en los maestros DDD.', 16, 1, @errores)
                RETURN
            END
            DELETE FROM ddd.T_DATA_AUDITVTA WHERE ANIO = @p_anio AND MES = dbo.fn_nombreMesP360(@mes)
            INSERT INTO ddd.T_DATA_AUDITVTA (ANIO, MES, fecha_ord, cod_brick, cod_presentacion_auditoria, UNIDADES, VALORES, usuario)
            SELECT @p_anio, dbo.fn_nombreMesP360(@mes), DATEFROMPARTS(@p_anio, @mes, 1), cod_brick, cod_presentacion_auditoria, SUM(UNIDADES), SUM(VALORES), @p_usuario
            FROM ddd.T_CARGA_MDO WHERE periodo = CAST(@p_anio AS varchar(4)) + RIGHT('0' + CAST(@mes AS varchar(2)), 2)
            GROUP BY cod_brick, cod_presentacion_auditoria
            EXEC dbo.SP_RegistrarEjecucionProceso 'DATA_DDD', @p_anio, @mes, @p_usuario
        END
    END
    ELSE IF @p_codigo_fuente = 'PRESUPUESTO_NODIST'
        INSERT INTO dbo.T_EJECUCIONES_PROCESOS (PROCESO, ANIO, MES, fecha_ord, fechaTransaccion, usuario)
        SELECT DISTINCT 'DATA_NODISTRIBUIDA_PLANVENTAS', YEAR(FECHA_ORD), RIGHT('0' + CAST(MONTH(FECHA_ORD) AS varchar(2)), 2),
               DATEFROMPARTS(YEAR(FECHA_ORD), MONTH(FECHA_ORD), 1), GETDATE(), @p_usuario
        FROM distrib.T_PLAN_VENTAS p
        WHERE NOT EXISTS (SELECT 1 FROM dbo.T_EJECUCIONES_PROCESOS e WHERE e.PROCESO = 'DATA_NODISTRIBUIDA_PLANVENTAS' AND e.ANIO = YEAR(p.FECHA_ORD)
                          AND e.MES = RIGHT('0' + CAST(MONTH(p.FECHA_ORD) AS varchar(2)), 2))
    ELSE IF @p_codigo_fuente = 'PRESUPUESTO_DIST'
        INSERT INTO dbo.T_EJECUCIONES_PROCESOS (PROCESO, ANIO, MES, fecha_ord, fechaTransaccion, usuario)
        SELECT DISTINCT 'DATA_PLAN_VENTAROTACION', YEAR(FECHA_ORD), RIGHT('0' + CAST(MONTH(FECHA_ORD) AS varchar(2)), 2),
               DATEFROMPARTS(YEAR(FECHA_ORD), MONTH(FECHA_ORD), 1), GETDATE(), @p_usuario
        FROM distrib.T_PRESUPUESTO_DISTRIBUIDO p
        WHERE NOT EXISTS (SELECT 1 FROM dbo.T_EJECUCIONES_PROCESOS e WHERE e.PROCESO = 'DATA_PLAN_VENTAROTACION' AND e.ANIO = YEAR(p.FECHA_ORD)
                          AND e.MES = RIGHT('0' + CAST(MONTH(p.FECHA_ORD) AS varchar(2)), 2))
    UPDATE dbo.T_CONTROLCARGAVENTAS SET PROCESANDO = 0, fechaTransaccion = GETDATE(), usuario = @p_usuario
END
GO

-- Borra la información de un periodo cargado de una fuente y su registro de ejecución.
CREATE PROCEDURE [dbo].[SP_BorrarInformacionCargasPrevias]
    @p_anio varchar(4),
    @p_mes varchar(20),
    @p_codigo_fuente varchar(50),
    @p_usuario varchar(10)
AS
BEGIN
    DECLARE @anio int, @mes int, @nombreMes varchar(12)
    SET @anio = CAST(@p_anio AS int)
    SET @mes = dbo.fn_numeroMesP360(@p_mes)
    IF @mes IS NULL OR @mes < 1 OR @mes > 12
    BEGIN
        RAISERROR('Periodo no válido para borrar: %s-%s.', 16, 1, @p_mes, @p_anio)
        RETURN
    END
    SET @nombreMes = dbo.fn_nombreMesP360(@mes)
    IF @p_codigo_fuente = 'SELLOUT_STOCK'
    BEGIN
        DELETE FROM dbo.T_ROTACION_FACT WHERE YEAR(fecha_ord) = @anio AND MONTH(fecha_ord) = @mes
        DELETE FROM dbo.T_EJECUCIONES_PROCESOS WHERE PROCESO = 'DATA_ROTACION' AND ANIO = @anio AND MES = RIGHT('0' + CAST(@mes AS varchar(2)), 2)
    END
    ELSE IF @p_codigo_fuente = 'SELLIN_MENSUAL'
    BEGIN
        DELETE FROM dbo.T_VENTASREAL WHERE YEAR(fecha_ord) = @anio AND MONTH(fecha_ord) = @mes
        DELETE FROM dbo.T_EJECUCIONES_PROCESOS WHERE PROCESO = 'FACT_VENTAS' AND ANIO = @anio AND MES = RIGHT('0' + CAST(@mes AS varchar(2)), 2)
    END
    ELSE IF @p_codigo_fuente = 'SELLIN_DIARIO'
    BEGIN
        DELETE FROM dbo.T_VENTASREAL_DIARIA WHERE YEAR(fecha_ord) = @anio AND MONTH(fecha_ord) = @mes
        DELETE FROM dbo.T_EJECUCIONES_PROCESOS WHERE PROCESO = 'FACT_VENTAS_DIARIAS' AND ANIO = @anio AND MES = RIGHT('0' + CAST(@mes AS varchar(2)), 2)
    END
    ELSE IF @p_codigo_fuente = 'PRESUPUESTO_NODIST'
    BEGIN
        DELETE FROM distrib.T_PLAN_VENTAS WHERE YEAR(FECHA_ORD) = @anio AND MONTH(FECHA_ORD) = @mes
        DELETE FROM dbo.T_EJECUCIONES_PROCESOS WHERE PROCESO = 'DATA_NODISTRIBUIDA_PLANVENTAS' AND ANIO = @anio AND MES = RIGHT('0' + CAST(@mes AS varchar(2)), 2)
    END
    ELSE IF @p_codigo_fuente = 'PRESUPUESTO_DIST'
    BEGIN
        DELETE FROM distrib.T_PRESUPUESTO_DISTRIBUIDO WHERE YEAR(FECHA_ORD) = @anio AND MONTH(FECHA_ORD) = @mes
        DELETE FROM dbo.T_EJECUCIONES_PROCESOS WHERE PROCESO = 'DATA_PLAN_VENTAROTACION' AND ANIO = @anio AND MES = RIGHT('0' + CAST(@mes AS varchar(2)), 2)
    END
    ELSE IF @p_codigo_fuente = 'COMISIONES_PESOS'
        DELETE FROM incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO WHERE ANIO = @anio AND MES = @nombreMes
    ELSE IF @p_codigo_fuente = 'RUTERO'
        DELETE FROM mobile.T_TMP_PLANIFICACIONRUTERO WHERE ANIO = @anio AND MES = @nombreMes
    ELSE IF @p_codigo_fuente = 'VACACIONES'
        DELETE FROM calendarsP360.T_DIAS_VACACIONES_AUSENCIAS WHERE YEAR(fecha_vacacion_ausencia) = @anio AND MONTH(fecha_vacacion_ausencia) = @mes
    ELSE IF @p_codigo_fuente = 'RX'
    BEGIN
        DELETE FROM prescr.T_DATA_AUDITRX WHERE ANIO = @anio AND MES = @nombreMes
        DELETE FROM dbo.T_EJECUCIONES_PROCESOS WHERE PROCESO = 'DATA_RX' AND ANIO = @anio AND MES = RIGHT('0' + CAST(@mes AS varchar(2)), 2)
    END
    ELSE IF @p_codigo_fuente = 'MDO'
    BEGIN
        DELETE FROM ddd.T_DATA_AUDITVTA WHERE ANIO = @anio AND MES = @nombreMes
        DELETE FROM dbo.T_EJECUCIONES_PROCESOS WHERE PROCESO = 'DATA_DDD' AND ANIO = @anio AND MES = RIGHT('0' + CAST(@mes AS varchar(2)), 2)
    END
    ELSE
        RAISERROR('La fuente %s no admite borrado por periodo.', 16, 1, @p_codigo_fuente)
END
GO

-- Rotación del mes atribuida a los colaboradores que visitan cada población (versión de poblaciones) y a su segmento
-- (versión de segmentos por colaborador), sin los ítems del plan de exclusión; registra FACT_ROTACION.
CREATE PROCEDURE [dbo].[SP_ProcesarInformacionSELLOUT]
    @p_anioDataRotacion int,
    @p_mesDataRotacion varchar(20),
    @p_planexclusionItems varchar(20),
    @p_anioPoblacionesRepresentante varchar(4),
    @p_mesPoblacionesRepresentante varchar(20),
    @p_anioSegmentosColaborador varchar(4),
    @p_mesSegmentosColaborador varchar(20),
    @p_usuario varchar(50)
AS
BEGIN
    DECLARE @mes int, @anioP int, @mesP varchar(12), @anioS int, @mesS varchar(12)
    SET @mes = dbo.fn_numeroMesP360(@p_mesDataRotacion)
    SET @anioP = CAST(@p_anioPoblacionesRepresentante AS int)
    SET @mesP = dbo.fn_nombreMesP360(dbo.fn_numeroMesP360(@p_mesPoblacionesRepresentante))
    SET @anioS = CAST(@p_anioSegmentosColaborador AS int)
    SET @mesS = dbo.fn_nombreMesP360(dbo.fn_numeroMesP360(@p_mesSegmentosColaborador))
    IF NOT EXISTS (SELECT 1 FROM dbo.T_ROTACION_FACT WHERE YEAR(fecha_ord) = @p_anioDataRotacion AND MONTH(fecha_ord) = @mes)
    BEGIN
        RAISERROR('No hay información de rotación cargada para %s-%d.', 16, 1, @p_mesDataRotacion, @p_anioDataRotacion)
        RETURN
    END
    IF NOT EXISTS (SELECT 1 FROM dbo.T_POBLACIONXREPRESXVISITA WHERE ANIO = @anioP AND MES = @mesP)
    BEGIN
        RAISERROR('No existe la versión de poblaciones por colaborador %s-%s.', 16, 1, @p_mesPoblacionesRepresentante, @p_anioPoblacionesRepresentante)
        RETURN
    END
    DELETE FROM dbo.T_FACT_SELLOUT_COLABORADOR WHERE ANIO = @p_anioDataRotacion AND MES = dbo.fn_nombreMesP360(@mes)
    INSERT INTO dbo.T_FACT_SELLOUT_COLABORADOR (ANIO, MES, fecha_ord, COD_ITEM, COD_CLIDISTRIB, POBL_COD, COD_COLAB, COD_SEG, TIPO, UNIDADES, VALORES, usuario)
    SELECT @p_anioDataRotacion, dbo.fn_nombreMesP360(@mes), DATEFROMPARTS(@p_anioDataRotacion, @mes, 1), r.COD_ITEM, r.COD_CLIDISTRIB, r.POBL_COD,
           pr.COD_COLAB, i.COD_PRODUCTO, pr.TIPO, r.UNIDADES, r.VALORES, @p_usuario
    FROM dbo.T_ROTACION_FACT r
    INNER JOIN dbo.T_ITEMS i ON i.ITEM_ID = r.COD_ITEM
    LEFT JOIN dbo.T_POBLACIONXREPRESXVISITA pr ON pr.COD_POB = r.POBL_COD AND pr.ANIO = @anioP AND pr.MES = @mesP
         AND pr.COD_COLAB IN (SELECT sc.COD_COLAB FROM ddd.T_SEGMENTOSXCOLABORADOR sc WHERE sc.COD_SEG = i.COD_PRODUCTO AND sc.ANIO = @anioS AND sc.MES = @mesS)
    WHERE YEAR(r.fecha_ord) = @p_anioDataRotacion AND MONTH(r.fecha_ord) = @mes
      AND r.COD_ITEM NOT IN (SELECT d.ITEM_COD FROM dbo.T_PLANEXCLUSION_ITEMS_DET d WHERE CAST(d.COD_EXCLUSION AS varchar(20)) = @p_planexclusionItems)
      AND ISNULL(i.ITEM_COD, '') NOT IN (SELECT d.ITEM_COD FROM dbo.T_PLANEXCLUSION_ITEMS_DET d WHERE CAST(d.COD_EXCLUSION AS varchar(20)) = @p_planexclusionItems)
    EXEC dbo.SP_RegistrarEjecucionProceso 'FACT_ROTACION', @p_anioDataRotacion, @mes, @p_usuario
END
GO

-- Hechos de la auditoría de mercado (DDD) del mes: presentación, segmento que la compite (versión de segmentos) y
-- colaborador del brick en ese segmento (versión de bricks por colaborador); registra FACT_DDD.
CREATE PROCEDURE [ddd].[SP_ProcesarInformacionAuditVTA]
    @p_anio_data_proceso varchar(4),
    @p_mes_data_proceso varchar(20),
    @p_anio_segmento_x_rep varchar(20),
    @p_mes_segmento_x_rep varchar(20),
    @p_anio_bricks_x_rep varchar(20),
    @p_mes_bricks_x_rep varchar(20),
    @p_usuario varchar(50)
AS
BEGIN
    DECLARE @anio int, @mes int, @nombreMes varchar(12), @anioS int, @mesS varchar(12), @anioB int, @mesB varchar(12)
    SET @anio = CAST(@p_anio_data_proceso AS int)
    SET @mes = dbo.fn_numeroMesP360(@p_mes_data_proceso)
    SET @nombreMes = dbo.fn_nombreMesP360(@mes)
    SET @anioS = CAST(@p_anio_segmento_x_rep AS int)
    SET @mesS = dbo.fn_nombreMesP360(dbo.fn_numeroMesP360(@p_mes_segmento_x_rep))
    SET @anioB = CAST(@p_anio_bricks_x_rep AS int)
    SET @mesB = dbo.fn_nombreMesP360(dbo.fn_numeroMesP360(@p_mes_bricks_x_rep))
    IF NOT EXISTS (SELECT 1 FROM ddd.T_DATA_AUDITVTA WHERE ANIO = @anio AND MES = @nombreMes)
    BEGIN
        RAISERROR('No hay información de auditoría de mercado cargada para %s-%s.', 16, 1, @p_mes_data_proceso, @p_anio_data_proceso)
        RETURN
    END
    DELETE FROM ddd.T_FACT_AUDITVTA WHERE ANIO = @anio AND MES = @nombreMes
    INSERT INTO ddd.T_FACT_AUDITVTA (ANIO, MES, fecha_ord, cod_brick, cod_presentacion, COD_SEG, COD_COLAB, TIPOVISITA, UNIDADES, VALORES, fechaTransaccion, usuario)
    SELECT d.ANIO, d.MES, d.fecha_ord, d.cod_brick, p.cod_presentacion, ps.COD_SEG, br.COD_COLAB, br.TIPOVISITA, d.UNIDADES, d.VALORES, GETDATE(), @p_usuario
    FROM ddd.T_DATA_AUDITVTA d
    INNER JOIN ddd.T_PRESENTACION_DDD p ON p.cod_presentacion_auditoria = d.cod_presentacion_auditoria
    LEFT JOIN ddd.T_PRESENTACIONESXSEGMENTO_DDD ps ON ps.COD_PRESENTACION = p.cod_presentacion AND ps.ANIO = @anioS AND ps.MES = @mesS
    LEFT JOIN ddd.T_BRICK_REP_SEG br ON br.COD_BRICK = d.cod_brick AND br.COD_SEG = ps.COD_SEG AND br.ANIO = @anioB AND br.MES = @mesB
    WHERE d.ANIO = @anio AND d.MES = @nombreMes
    EXEC dbo.SP_RegistrarEjecucionProceso 'FACT_DDD', @anio, @mes, @p_usuario
END
GO

-- Hechos de la auditoría de prescripciones (RX) del mes: presentación, segmento que la compite (versión de segmentos)
-- y colaborador que visita al médico en el fichero médico dado; registra FACT_RX.
CREATE PROCEDURE [prescr].[SP_ProcesarInformacionAuditRX]
    @p_anio_data_proceso varchar(4),
    @p_mes_data_proceso varchar(20),
    @p_anio_segmento_x_rep varchar(20),
    @p_mes_segmento_x_rep varchar(20),
    @p_cod_fichero_proceso_rx int,
    @p_usuario varchar(50)
AS
BEGIN
    DECLARE @anio int, @mes int, @nombreMes varchar(12), @anioS int, @mesS varchar(12)
    SET @anio = CAST(@p_anio_data_proceso AS int)
    SET @mes = dbo.fn_numeroMesP360(@p_mes_data_proceso)
    SET @nombreMes = dbo.fn_nombreMesP360(@mes)
    SET @anioS = CAST(@p_anio_segmento_x_rep AS int)
    SET @mesS = dbo.fn_nombreMesP360(dbo.fn_numeroMesP360(@p_mes_segmento_x_rep))
    IF NOT EXISTS (SELECT 1 FROM prescr.T_DATA_AUDITRX WHERE ANIO = @anio AND MES = @nombreMes)
    BEGIN
        RAISERROR('No hay información de auditoría de prescripciones cargada para %s-%s.', 16, 1, @p_mes_data_proceso, @p_anio_data_proceso)
        RETURN
    END
    IF NOT EXISTS (SELECT 1 FROM prescr.T_FICHERO WHERE cod_fichero = @p_cod_fichero_proceso_rx)
    BEGIN
        RAISERROR('No existe el fichero médico %d.', 16, 1, @p_cod_fichero_proceso_rx)
        RETURN
    END
    DELETE FROM prescr.T_FACT_AUDITRX WHERE ANIO = @anio AND MES = @nombreMes
    INSERT INTO prescr.T_FACT_AUDITRX (ANIO, MES, fecha_ord, cod_medico_auditoria, cod_presentacion, COD_SEG, COD_COLAB, PRESCRIPCIONES, fechaTransaccion, usuario)
    SELECT d.ANIO, d.MES, d.fecha_ord, d.cod_medico_auditoria, p.cod_presentacion, ps.cod_seg,
           (SELECT MIN(cf.cod_colab) FROM prescr.T_CRUCE_FICHERO cf INNER JOIN dbo.T_PANEL_MEDICO m ON m.cod_medico_auditoria = cf.cod_visitado
            WHERE cf.cod_fichero = @p_cod_fichero_proceso_rx AND m.cod_medico_auditoria = d.cod_medico_auditoria
              AND cf.cod_colab IN (SELECT sc.COD_COLAB FROM ddd.T_SEGMENTOSXCOLABORADOR sc WHERE sc.COD_SEG = ps.cod_seg AND sc.ANIO = @anioS AND sc.MES = @mesS)),
           d.PRESCRIPCIONES, GETDATE(), @p_usuario
    FROM prescr.T_DATA_AUDITRX d
    INNER JOIN prescr.T_PRESENTACION_RX p ON p.cod_presentacion_auditoria = d.cod_presentacion_auditoria
    LEFT JOIN prescr.T_PRESENTACIONESXSEGMENTO_RX ps ON ps.cod_presentacion = p.cod_presentacion AND ps.ANIO = @anioS AND ps.MES = @mesS
    WHERE d.ANIO = @anio AND d.MES = @nombreMes
    EXEC dbo.SP_RegistrarEjecucionProceso 'FACT_RX', @anio, @mes, @p_usuario
END
GO

-- Reparte la venta (sell in) de cada ítem del mes a procesar entre las poblaciones en la proporción de su rotación
-- (sell out) en el mes base, con el colaborador que visita cada población en la versión vigente; registra FACT_VENTAS.
CREATE PROCEDURE [dbo].[SP_RedistribuirSELLINBasadoenSELLOUT]
    @p_fechaInformacionBaseSELLOUT date,
    @p_fechaInformacionaProcesarSELLIN date,
    @p_usuario varchar(50)
AS
BEGIN
    DECLARE @anioV int, @mesV varchar(12), @kBase int, @kProc int, @anio int, @mes int
    SELECT @anioV = CAST(valor AS int) FROM dbo.T_PARAMETROS WHERE parametro = 'ANIO_POBLACIONES_X_COLABORADOR_VIGENTE'
    SELECT @mesV = valor FROM dbo.T_PARAMETROS WHERE parametro = 'MES_POBLACIONES_X_COLABORADOR_VIGENTE'
    SET @kBase = YEAR(@p_fechaInformacionBaseSELLOUT) * 12 + MONTH(@p_fechaInformacionBaseSELLOUT)
    SET @kProc = YEAR(@p_fechaInformacionaProcesarSELLIN) * 12 + MONTH(@p_fechaInformacionaProcesarSELLIN)
    IF NOT EXISTS (SELECT 1 FROM dbo.T_ROTACION_FACT WHERE YEAR(fecha_ord) * 12 + MONTH(fecha_ord) = @kBase)
    BEGIN
        RAISERROR('No hay rotación en el mes base de la redistribución.', 16, 1)
        RETURN
    END
    IF OBJECT_ID('tempdb..#rot') IS NOT NULL OR OBJECT_ID('#rot') IS NOT NULL DROP TABLE #rot
    CREATE TABLE #rot (cod_item varchar(20), pobl_cod varchar(12), unidades decimal(18,4), total decimal(18,4))
    INSERT INTO #rot (cod_item, pobl_cod, unidades)
    SELECT COD_ITEM, POBL_COD, SUM(UNIDADES) FROM dbo.T_ROTACION_FACT
    WHERE YEAR(fecha_ord) * 12 + MONTH(fecha_ord) = @kBase AND POBL_COD IS NOT NULL GROUP BY COD_ITEM, POBL_COD
    UPDATE #rot SET total = (SELECT SUM(r.unidades) FROM #rot r WHERE r.cod_item = #rot.cod_item)
    DELETE FROM #rot WHERE total IS NULL OR total = 0
    IF OBJECT_ID('tempdb..#vta') IS NOT NULL OR OBJECT_ID('#vta') IS NOT NULL DROP TABLE #vta
    CREATE TABLE #vta (fecha_ord datetime, cod_item varchar(20), cod_cli varchar(20), unidades decimal(18,4), valor decimal(18,4))
    INSERT INTO #vta (fecha_ord, cod_item, cod_cli, unidades, valor)
    SELECT fecha_ord, COD_ITEM, COD_CLIDISTRIB, SUM(UNIDADES), SUM(VALOR_VENTA_NETO) FROM dbo.T_VENTASREAL
    WHERE YEAR(fecha_ord) * 12 + MONTH(fecha_ord) = @kProc AND COD_ITEM IN (SELECT cod_item FROM #rot)
    GROUP BY fecha_ord, COD_ITEM, COD_CLIDISTRIB
    DELETE FROM dbo.T_VENTASREAL WHERE YEAR(fecha_ord) * 12 + MONTH(fecha_ord) = @kProc AND COD_ITEM IN (SELECT cod_item FROM #rot)
    INSERT INTO dbo.T_VENTASREAL (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, POBL_COD, COD_COLAB, UNIDADES, VALOR_VENTA_NETO, fechaTransaccion)
    SELECT v.fecha_ord, YEAR(v.fecha_ord), dbo.fn_nombreMesP360(MONTH(v.fecha_ord)), v.cod_item, v.cod_cli, r.pobl_cod,
           (SELECT MIN(p.COD_COLAB) FROM dbo.T_POBLACIONXREPRESXVISITA p WHERE p.COD_POB = r.pobl_cod AND p.ANIO = @anioV AND p.MES = @mesV),
           v.unidades * 1.0 * r.unidades / r.total, v.valor * 1.0 * r.unidades / r.total, GETDATE()
    FROM #vta v INNER JOIN #rot r ON r.cod_item = v.cod_item
    SET @anio = YEAR(@p_fechaInformacionaProcesarSELLIN)
    SET @mes = MONTH(@p_fechaInformacionaProcesarSELLIN)
    EXEC dbo.SP_RegistrarEjecucionProceso 'FACT_VENTAS', @anio, @mes, @p_usuario
END
GO

-- Reparte la venta diaria del mes de ejecución según la rotación del mes base (como SP_RedistribuirSELLINBasadoenSELLOUT)
-- y la consolida en la venta mensual; registra FACT_VENTAS_DIARIAS y FACT_VENTAS.
CREATE PROCEDURE [dbo].[SP_ProcesaryConsolidarSELLINDiario]
    @p_fecha_BaseRotacion date,
    @p_fechaEjecucionRedistribucionVentas date,
    @p_tipoSincronizacion varchar(20),
    @p_usuario varchar(50)
AS
BEGIN
    DECLARE @anioV int, @mesV varchar(12), @kBase int, @kProc int, @anio int, @mes int
    SELECT @anioV = CAST(valor AS int) FROM dbo.T_PARAMETROS WHERE parametro = 'ANIO_POBLACIONES_X_COLABORADOR_VIGENTE'
    SELECT @mesV = valor FROM dbo.T_PARAMETROS WHERE parametro = 'MES_POBLACIONES_X_COLABORADOR_VIGENTE'
    SET @kBase = YEAR(@p_fecha_BaseRotacion) * 12 + MONTH(@p_fecha_BaseRotacion)
    SET @kProc = YEAR(@p_fechaEjecucionRedistribucionVentas) * 12 + MONTH(@p_fechaEjecucionRedistribucionVentas)
    SET @anio = YEAR(@p_fechaEjecucionRedistribucionVentas)
    SET @mes = MONTH(@p_fechaEjecucionRedistribucionVentas)
    IF NOT EXISTS (SELECT 1 FROM dbo.T_VENTASREAL_DIARIA WHERE YEAR(fecha_ord) * 12 + MONTH(fecha_ord) = @kProc)
    BEGIN
        RAISERROR('No hay venta diaria cargada en el mes a procesar.', 16, 1)
        RETURN
    END
    IF OBJECT_ID('tempdb..#rot') IS NOT NULL OR OBJECT_ID('#rot') IS NOT NULL DROP TABLE #rot
    CREATE TABLE #rot (cod_item varchar(20), pobl_cod varchar(12), unidades decimal(18,4), total decimal(18,4))
    INSERT INTO #rot (cod_item, pobl_cod, unidades)
    SELECT COD_ITEM, POBL_COD, SUM(UNIDADES) FROM dbo.T_ROTACION_FACT
    WHERE YEAR(fecha_ord) * 12 + MONTH(fecha_ord) = @kBase AND POBL_COD IS NOT NULL GROUP BY COD_ITEM, POBL_COD
    UPDATE #rot SET total = (SELECT SUM(r.unidades) FROM #rot r WHERE r.cod_item = #rot.cod_item)
    DELETE FROM #rot WHERE total IS NULL OR total = 0
    IF OBJECT_ID('tempdb..#vta') IS NOT NULL OR OBJECT_ID('#vta') IS NOT NULL DROP TABLE #vta
    CREATE TABLE #vta (fecha_ord datetime, cod_item varchar(20), cod_cli varchar(20), unidades decimal(18,4), valor decimal(18,4))
    INSERT INTO #vta (fecha_ord, cod_item, cod_cli, unidades, valor)
    SELECT fecha_ord, COD_ITEM, COD_CLIDISTRIB, SUM(UNIDADES), SUM(VALOR_VENTA_NETO) FROM dbo.T_VENTASREAL_DIARIA
    WHERE YEAR(fecha_ord) * 12 + MONTH(fecha_ord) = @kProc AND COD_ITEM IN (SELECT cod_item FROM #rot)
    GROUP BY fecha_ord, COD_ITEM, COD_CLIDISTRIB
    DELETE FROM dbo.T_VENTASREAL_DIARIA WHERE YEAR(fecha_ord) * 12 + MONTH(fecha_ord) = @kProc AND COD_ITEM IN (SELECT cod_item FROM #rot)
    INSERT INTO dbo.T_VENTASREAL_DIARIA (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, POBL_COD, COD_COLAB, UNIDADES, VALOR_VENTA_NETO, fechaTransaccion)
    SELECT v.fecha_ord, YEAR(v.fecha_ord), dbo.fn_nombreMesP360(MONTH(v.fecha_ord)), v.cod_item, v.cod_cli, r.pobl_cod,
           (SELECT MIN(p.COD_COLAB) FROM dbo.T_POBLACIONXREPRESXVISITA p WHERE p.COD_POB = r.pobl_cod AND p.ANIO = @anioV AND p.MES = @mesV),
           v.unidades * 1.0 * r.unidades / r.total, v.valor * 1.0 * r.unidades / r.total, GETDATE()
    FROM #vta v INNER JOIN #rot r ON r.cod_item = v.cod_item
    DELETE FROM dbo.T_VENTASREAL WHERE YEAR(fecha_ord) * 12 + MONTH(fecha_ord) = @kProc
    INSERT INTO dbo.T_VENTASREAL (fecha_ord, ANIO, MES, COD_ITEM, COD_CLIDISTRIB, POBL_COD, COD_COLAB, UNIDADES, VALOR_VENTA_NETO, fechaTransaccion)
    SELECT DATEFROMPARTS(@anio, @mes, 1), @anio, dbo.fn_nombreMesP360(@mes), COD_ITEM, COD_CLIDISTRIB, POBL_COD, COD_COLAB, SUM(UNIDADES), SUM(VALOR_VENTA_NETO), GETDATE()
    FROM dbo.T_VENTASREAL_DIARIA WHERE YEAR(fecha_ord) * 12 + MONTH(fecha_ord) = @kProc
    GROUP BY COD_ITEM, COD_CLIDISTRIB, POBL_COD, COD_COLAB
    EXEC dbo.SP_RegistrarEjecucionProceso 'FACT_VENTAS_DIARIAS', @anio, @mes, @p_usuario
    EXEC dbo.SP_RegistrarEjecucionProceso 'FACT_VENTAS', @anio, @mes, @p_usuario
END
GO

-- Modelo de comisiones del mes para la versión de pagos y el tipo de proceso elegidos (reemplaza sus resultados anteriores).
-- Por colaborador: VTA, cumplimiento del sell in (sin los ítems del plan de exclusión) frente al plan de venta directa de sus
-- poblaciones; VTA_BASE y VTA_GIRA (cumplimiento en sus poblaciones de sede y de gira), RX y MDO (índice de evolución de
-- prescripciones y de mercado frente al mismo mes del año anterior) por segmento, ponderados con sus pesos por rubro de la versión
-- vigente de pesos de comisiones. Cumplimientos, índices, pesos, rangos y pagos son fracciones (1 = 100 %), como los muestran
-- las pantallas. Cada rubro paga el porcentaje del rango de la tabla de pagos del colaborador (las ventas, su porc); MODELO2 pondera
-- los pagos MDO y RX de cada segmento con los pesos de producto del modelo 2 y MODELO3 los rubros con los pesos del modelo 3,
-- con el monto (VALOR_REAL) sobre su base fija (VALOR_PLAN). Registra FACT_COMISIONES.
CREATE PROCEDURE [incentivos].[SP_CalcularModelosComisiones]
    @p_anio varchar(4),
    @p_mes varchar(20),
    @p_usuario varchar(50),
    @p_codigo_versionPagos int,
    @p_tipoProceso varchar(30),
    @p_codigo_planExclusion int
AS
BEGIN
    DECLARE @anio int, @mes int, @nombreMes varchar(12), @anioV int, @mesV varchar(12), @anioP int, @mesP varchar(12)
    SET @anio = CAST(@p_anio AS int)
    SET @mes = dbo.fn_numeroMesP360(@p_mes)
    SET @nombreMes = dbo.fn_nombreMesP360(@mes)
    SELECT @anioV = CAST(valor AS int) FROM dbo.T_PARAMETROS WHERE parametro = 'ANIO_POBLACIONES_X_COLABORADOR_VIGENTE'
    SELECT @mesV = valor FROM dbo.T_PARAMETROS WHERE parametro = 'MES_POBLACIONES_X_COLABORADOR_VIGENTE'
    SELECT @anioP = CAST(valor AS int) FROM dbo.T_PARAMETROS WHERE parametro = 'ANIO_PESOS_TABLA_COMISIONES_VIGENTE'
    SELECT @mesP = valor FROM dbo.T_PARAMETROS WHERE parametro = 'MES_PESOS_TABLA_COMISIONES_VIGENTE'
    IF NOT EXISTS (SELECT 1 FROM incentivos.T_VERSION_PAGOS WHERE cod_versionpagos = @p_codigo_versionPagos)
    BEGIN
        RAISERROR('No existe la versión de pagos %d.', 16, 1, @p_codigo_versionPagos)
        RETURN
    END
    -- hechos del mes (y del mismo mes del año anterior) por colaborador, segmento, tipo de visita y fuente
    IF OBJECT_ID('tempdb..#u') IS NOT NULL OR OBJECT_ID('#u') IS NOT NULL DROP TABLE #u
    CREATE TABLE #u (cod_colab int, cod_seg int, gira int, ant int, lab int, fuente varchar(3), valor decimal(18,4))
    INSERT INTO #u (cod_colab, cod_seg, gira, ant, lab, fuente, valor)
    SELECT v.COD_COLAB, i.COD_PRODUCTO, CASE WHEN EXISTS (SELECT 1 FROM dbo.T_POBLACIONXREPRESXVISITA x WHERE x.COD_COLAB = v.COD_COLAB AND x.COD_POB = v.POBL_COD
                                                         AND x.ANIO = @anioV AND x.MES = @mesV AND x.TIPO = 'GIRA') THEN 1 ELSE 0 END, 0, 1, 'VR', v.VALOR_VENTA_NETO
    FROM dbo.T_VENTASREAL v LEFT JOIN dbo.T_ITEMS i ON i.ITEM_ID = v.COD_ITEM
    WHERE YEAR(v.fecha_ord) = @anio AND MONTH(v.fecha_ord) = @mes AND v.COD_COLAB IS NOT NULL
      AND v.COD_ITEM NOT IN (SELECT d.ITEM_COD FROM dbo.T_PLANEXCLUSION_ITEMS_DET d WHERE d.COD_EXCLUSION = @p_codigo_planExclusion)
    INSERT INTO #u (cod_colab, cod_seg, gira, ant, lab, fuente, valor)
    SELECT x.COD_COLAB, i.COD_PRODUCTO, CASE WHEN x.TIPO = 'GIRA' THEN 1 ELSE 0 END, 0, 1, 'VP', p.VALORES
    FROM distrib.T_PRESUPUESTO_DISTRIBUIDO p
    INNER JOIN dbo.T_POBLACIONXREPRESXVISITA x ON x.COD_POB = p.COD_POB AND x.ANIO = @anioV AND x.MES = @mesV
    LEFT JOIN dbo.T_ITEMS i ON i.ITEM_ID = p.COD_ITEM
    WHERE p.[PLAN] = 'VENTA DIRECTA' AND YEAR(p.FECHA_ORD) = @anio AND MONTH(p.FECHA_ORD) = @mes
      AND p.COD_ITEM NOT IN (SELECT d.ITEM_COD FROM dbo.T_PLANEXCLUSION_ITEMS_DET d WHERE d.COD_EXCLUSION = @p_codigo_planExclusion)
    INSERT INTO #u (cod_colab, cod_seg, gira, ant, lab, fuente, valor)
    SELECT f.COD_COLAB, f.COD_SEG, 0, @anio - YEAR(f.fecha_ord),
           CASE WHEN f.cod_presentacion IN (SELECT COD_PRESENTACION_RX FROM dbo.T_ITEMS WHERE COD_PRESENTACION_RX IS NOT NULL) THEN 1 ELSE 0 END, 'RX', f.PRESCRIPCIONES
    FROM prescr.T_FACT_AUDITRX f WHERE f.COD_COLAB IS NOT NULL AND MONTH(f.fecha_ord) = @mes AND YEAR(f.fecha_ord) IN (@anio, @anio - 1)
    INSERT INTO #u (cod_colab, cod_seg, gira, ant, lab, fuente, valor)
    SELECT f.COD_COLAB, f.COD_SEG, 0, @anio - YEAR(f.fecha_ord),
           CASE WHEN f.cod_presentacion IN (SELECT COD_PRESENTACION_DDD FROM dbo.T_ITEMS WHERE COD_PRESENTACION_DDD IS NOT NULL) THEN 1 ELSE 0 END, 'MDO', f.UNIDADES
    FROM ddd.T_FACT_AUDITVTA f WHERE f.COD_COLAB IS NOT NULL AND MONTH(f.fecha_ord) = @mes AND YEAR(f.fecha_ord) IN (@anio, @anio - 1)
    -- por colaborador y segmento: venta y plan de sede (b) y de gira (g), prescripciones (r) y mercado (d) del laboratorio (l) y
    -- de todo el mercado (m), del mes (a) y del año anterior (b); cumplimientos, índices de evolución y sus pagos
    IF OBJECT_ID('tempdb..#s') IS NOT NULL OR OBJECT_ID('#s') IS NOT NULL DROP TABLE #s
    CREATE TABLE #s (cod_colab int, cod_seg int, tipo varchar(50), vrb decimal(18,4), vpb decimal(18,4), vrg decimal(18,4), vpg decimal(18,4), rla decimal(18,4), rlb decimal(18,4),
                     rma decimal(18,4), rmb decimal(18,4), dla decimal(18,4), dlb decimal(18,4), dma decimal(18,4), dmb decimal(18,4), cb float, cg float, ier float, ied float, prx float, pdd float)
    INSERT INTO #s (cod_colab, cod_seg, vrb, vpb, vrg, vpg, rla, rlb, rma, rmb, dla, dlb, dma, dmb)
    SELECT cod_colab, cod_seg, SUM(CASE WHEN fuente = 'VR' AND gira = 0 THEN valor ELSE 0 END), SUM(CASE WHEN fuente = 'VP' AND gira = 0 THEN valor ELSE 0 END),
           SUM(CASE WHEN fuente = 'VR' AND gira = 1 THEN valor ELSE 0 END), SUM(CASE WHEN fuente = 'VP' AND gira = 1 THEN valor ELSE 0 END),
           SUM(CASE WHEN fuente = 'RX' AND lab = 1 AND ant = 0 THEN valor ELSE 0 END), SUM(CASE WHEN fuente = 'RX' AND lab = 1 AND ant = 1 THEN valor ELSE 0 END),
           SUM(CASE WHEN fuente = 'RX' AND ant = 0 THEN valor ELSE 0 END), SUM(CASE WHEN fuente = 'RX' AND ant = 1 THEN valor ELSE 0 END),
           SUM(CASE WHEN fuente = 'MDO' AND lab = 1 AND ant = 0 THEN valor ELSE 0 END), SUM(CASE WHEN fuente = 'MDO' AND lab = 1 AND ant = 1 THEN valor ELSE 0 END),
           SUM(CASE WHEN fuente = 'MDO' AND ant = 0 THEN valor ELSE 0 END), SUM(CASE WHEN fuente = 'MDO' AND ant = 1 THEN valor ELSE 0 END)
    FROM #u GROUP BY cod_colab, cod_seg
    UPDATE #s SET cb = CASE WHEN vpb = 0 THEN 0 ELSE vrb * 1.0 / vpb END, cg = CASE WHEN vpg = 0 THEN 0 ELSE vrg * 1.0 / vpg END,
                  ier = CASE WHEN rlb = 0 OR rmb = 0 OR rma = 0 THEN 0 ELSE rla * rmb * 1.0 / (rlb * rma) END,
                  ied = CASE WHEN dlb = 0 OR dmb = 0 OR dma = 0 THEN 0 ELSE dla * dmb * 1.0 / (dlb * dma) END,
                  tipo = (SELECT t.descripcionCorta FROM dbo.T_COLABORADOR c INNER JOIN incentivos.T_TABLA_PAGOS t ON t.cod_tablapagos = c.cod_tablapagos WHERE c.COD_COLAB = #s.cod_colab)
    UPDATE #s SET prx = (SELECT MAX(g.rx) FROM dbo.T_RANGOS_PAGOS g WHERE g.tipo = #s.tipo AND #s.ier >= g.rangoinferior AND #s.ier < g.rangosuperior),
                  pdd = (SELECT MAX(g.ddd) FROM dbo.T_RANGOS_PAGOS g WHERE g.tipo = #s.tipo AND #s.ied >= g.rangoinferior AND #s.ied < g.rangosuperior)
    DELETE FROM incentivos.T_RESULTADO_COMISIONES WHERE ANIO = @anio AND MES = @nombreMes AND cod_versionpagos = @p_codigo_versionPagos AND TIPO_PROCESO = @p_tipoProceso
    INSERT INTO incentivos.T_RESULTADO_COMISIONES (ANIO, MES, fecha_ord, COD_COLAB, RUBRO, cod_versionpagos, cod_exclusion, TIPO_PROCESO, VALOR_REAL, VALOR_PLAN,
                                                   CUMPLIMIENTO, PORCENTAJE_PAGO, fechaTransaccion, usuario)
    SELECT @anio, @nombreMes, DATEFROMPARTS(@anio, @mes, 1), cod_colab, 'VTA', @p_codigo_versionPagos, @p_codigo_planExclusion, @p_tipoProceso,
           SUM(vrb + vrg), SUM(vpb + vpg), CASE WHEN SUM(vpb + vpg) = 0 THEN NULL ELSE SUM(vrb + vrg) * 1.0 / SUM(vpb + vpg) END, NULL, GETDATE(), @p_usuario
    FROM #s GROUP BY cod_colab HAVING SUM(vrb + vrg) <> 0 OR SUM(vpb + vpg) <> 0
    INSERT INTO incentivos.T_RESULTADO_COMISIONES (ANIO, MES, fecha_ord, COD_COLAB, RUBRO, cod_versionpagos, cod_exclusion, TIPO_PROCESO, VALOR_REAL, VALOR_PLAN,
                                                   CUMPLIMIENTO, PORCENTAJE_PAGO, fechaTransaccion, usuario)
    SELECT @anio, @nombreMes, DATEFROMPARTS(@anio, @mes, 1), s.cod_colab, r.rubro, @p_codigo_versionPagos, @p_codigo_planExclusion, @p_tipoProceso,
           SUM(CASE r.rubro WHEN 'VTA_BASE' THEN s.vrb WHEN 'VTA_GIRA' THEN s.vrg WHEN 'RX' THEN s.rla ELSE s.dla END),
           SUM(CASE r.rubro WHEN 'VTA_BASE' THEN s.vpb WHEN 'VTA_GIRA' THEN s.vpg WHEN 'RX' THEN s.rlb ELSE s.dlb END),
           SUM(CASE r.rubro WHEN 'VTA_BASE' THEN w.PESO_RELATIVO_VENTA_BASE * s.cb WHEN 'VTA_GIRA' THEN w.PESO_RELATIVO_VENTA_GIRA * s.cg
                            WHEN 'RX' THEN w.PESO_RELATIVO_AUDITORIA_RX * s.ier ELSE w.PESO_RELATIVO_AUDITORIA_MDO * s.ied END), NULL, GETDATE(), @p_usuario
    FROM #s s
    CROSS JOIN (SELECT 'VTA_BASE' AS rubro UNION ALL SELECT 'VTA_GIRA' UNION ALL SELECT 'RX' UNION ALL SELECT 'MDO') r
    LEFT JOIN incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO w ON w.COD_COLAB = s.cod_colab AND w.COD_PRODUCTO = s.cod_seg AND w.ANIO = @anioP AND w.MES = @mesP
    GROUP BY s.cod_colab, r.rubro
    UPDATE incentivos.T_RESULTADO_COMISIONES
    SET PORCENTAJE_PAGO = (SELECT TOP 1 CASE incentivos.T_RESULTADO_COMISIONES.RUBRO WHEN 'RX' THEN g.rx WHEN 'MDO' THEN g.ddd ELSE g.porc END
                           FROM dbo.T_RANGOS_PAGOS g INNER JOIN dbo.T_COLABORADOR c ON c.COD_COLAB = incentivos.T_RESULTADO_COMISIONES.COD_COLAB
                           INNER JOIN incentivos.T_TABLA_PAGOS t ON t.cod_tablapagos = c.cod_tablapagos
                           WHERE g.tipo = t.descripcionCorta AND incentivos.T_RESULTADO_COMISIONES.CUMPLIMIENTO >= g.rangoinferior
                             AND incentivos.T_RESULTADO_COMISIONES.CUMPLIMIENTO < g.rangosuperior)
    WHERE ANIO = @anio AND MES = @nombreMes AND cod_versionpagos = @p_codigo_versionPagos AND TIPO_PROCESO = @p_tipoProceso
    INSERT INTO incentivos.T_RESULTADO_COMISIONES (ANIO, MES, fecha_ord, COD_COLAB, RUBRO, cod_versionpagos, cod_exclusion, TIPO_PROCESO, PORCENTAJE_PAGO, fechaTransaccion, usuario)
    SELECT @anio, @nombreMes, DATEFROMPARTS(@anio, @mes, 1), s.cod_colab, 'MODELO2', @p_codigo_versionPagos, @p_codigo_planExclusion, @p_tipoProceso,
           SUM(p.pesosegmento * (p.pesorelativo_ie_ddd * ISNULL(s.pdd, 0) + ISNULL(p.pesorelativo_ie_rx, 0) * ISNULL(s.prx, 0))), GETDATE(), @p_usuario
    FROM #s s INNER JOIN dbo.T_COLABORADOR c ON c.COD_COLAB = s.cod_colab
    INNER JOIN incentivos.T_PESO_PRODUCTOS p ON p.cod_versionpagos = @p_codigo_versionPagos AND p.cod_tablapagos = c.cod_tablapagos AND p.cod_seg = s.cod_seg
    GROUP BY s.cod_colab
    INSERT INTO incentivos.T_RESULTADO_COMISIONES (ANIO, MES, fecha_ord, COD_COLAB, RUBRO, cod_versionpagos, cod_exclusion, TIPO_PROCESO, VALOR_PLAN, PORCENTAJE_PAGO, fechaTransaccion, usuario)
    SELECT @anio, @nombreMes, DATEFROMPARTS(@anio, @mes, 1), r.COD_COLAB, 'MODELO3', @p_codigo_versionPagos, @p_codigo_planExclusion, @p_tipoProceso, m.baseFijaIncentivos,
           (ISNULL(m.pesoPorcentual_Ventas, 0) * (m.SubPesoPorcentualSede_Ventas * SUM(CASE WHEN r.RUBRO = 'VTA_BASE' THEN ISNULL(r.PORCENTAJE_PAGO, 0) ELSE 0 END)
                                                  + m.SubPesoPorcentualGira_Ventas * SUM(CASE WHEN r.RUBRO = 'VTA_GIRA' THEN ISNULL(r.PORCENTAJE_PAGO, 0) ELSE 0 END))
            + ISNULL(m.pesoPorcentual_RX, 0) * SUM(CASE WHEN r.RUBRO = 'RX' THEN ISNULL(r.PORCENTAJE_PAGO, 0) ELSE 0 END)
            + ISNULL(m.pesoPorcentual_MDO, 0) * SUM(CASE WHEN r.RUBRO = 'MDO' THEN ISNULL(r.PORCENTAJE_PAGO, 0) ELSE 0 END)), GETDATE(), @p_usuario
    FROM incentivos.T_RESULTADO_COMISIONES r INNER JOIN dbo.T_COLABORADOR c ON c.COD_COLAB = r.COD_COLAB
    INNER JOIN incentivosModAcr.T_PESO_PRODUCTOS_MODACR m ON m.cod_versionpagos = @p_codigo_versionPagos AND m.cod_tablapagos = c.cod_tablapagos
    WHERE r.ANIO = @anio AND r.MES = @nombreMes AND r.cod_versionpagos = @p_codigo_versionPagos AND r.TIPO_PROCESO = @p_tipoProceso
    GROUP BY r.COD_COLAB, m.baseFijaIncentivos, m.pesoPorcentual_Ventas, m.SubPesoPorcentualSede_Ventas, m.SubPesoPorcentualGira_Ventas, m.pesoPorcentual_RX, m.pesoPorcentual_MDO
    UPDATE incentivos.T_RESULTADO_COMISIONES SET VALOR_REAL = VALOR_PLAN * PORCENTAJE_PAGO
    WHERE ANIO = @anio AND MES = @nombreMes AND cod_versionpagos = @p_codigo_versionPagos AND TIPO_PROCESO = @p_tipoProceso AND RUBRO = 'MODELO3'
    EXEC dbo.SP_RegistrarEjecucionProceso 'FACT_COMISIONES', @anio, @mes, @p_usuario
END
GO

-- Validación integral: deja en t_validaciones_Integrales_procesos cada inconsistencia hallada (la pantalla de
-- validación la lista) y devuelve su número en @p_errorCount. Con @p_sincronizacionInformacion = 1 corrige antes lo que
-- se puede corregir (población de los clientes que no la tienen válida, desde su brick).
CREATE PROCEDURE [dbo].[SP_ValidarConsistenciaIntegralInformacion]
    @p_sincronizacionInformacion int,
    @p_tipoValidacion varchar(50),
    @p_errorCount int OUTPUT,
    @p_usuario varchar(50)
AS
BEGIN
    DECLARE @mensaje varchar(4000)
    DELETE FROM dbo.t_validaciones_Integrales_procesos
    IF @p_sincronizacionInformacion = 1
        UPDATE dbo.T_CLIDISTRIB SET POBL_COD = (SELECT b.pobl_cod FROM ddd.T_BRICK_DDD b WHERE b.cod_brick = dbo.T_CLIDISTRIB.COD_BRICK)
        WHERE (POBL_COD IS NULL OR POBL_COD NOT IN (SELECT POBL_COD FROM dbo.T_POBLACION))
          AND COD_BRICK IN (SELECT cod_brick FROM ddd.T_BRICK_DDD WHERE pobl_cod IN (SELECT POBL_COD FROM dbo.T_POBLACION))
    IF @p_tipoValidacion = 'VALIDACION_CARGAS_P360'
    BEGIN
        INSERT INTO dbo.t_validaciones_Integrales_procesos (codigo, accion, observaciones, categoria, fuente, valor_descriptivo)
        SELECT DISTINCT 1, 'Registrar el ítem o su correspondencia con el distribuidor', 'Ítem de la carga de sell out sin correspondencia', 'CARGA SELLOUT', 'dbo.T_CARGA_SELLOUT_STOCK', c.COD_ITEM
        FROM dbo.T_CARGA_SELLOUT_STOCK c
        WHERE c.COD_ITEM NOT IN (SELECT ITEM_ID FROM dbo.T_ITEMS)
          AND NOT EXISTS (SELECT 1 FROM dbo.T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR x WHERE x.ITEM_COD_DISTRIBUIDOR = c.COD_ITEM AND x.DISTRIBUIDOR = c.DISTRIBUIDOR)
        INSERT INTO dbo.t_validaciones_Integrales_procesos (codigo, accion, observaciones, categoria, fuente, valor_descriptivo)
        SELECT DISTINCT 2, 'Registrar el cliente o su correspondencia con el distribuidor', 'Cliente de la carga de sell out sin correspondencia', 'CARGA SELLOUT', 'dbo.T_CARGA_SELLOUT_STOCK', c.COD_CLIDISTRIB
        FROM dbo.T_CARGA_SELLOUT_STOCK c
        WHERE c.COD_CLIDISTRIB NOT IN (SELECT COD_CLIDISTRIB FROM dbo.T_CLIDISTRIB)
          AND NOT EXISTS (SELECT 1 FROM dbo.T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR x WHERE x.COD_CANAL_DISTRIBUIDOR = c.COD_CLIDISTRIB AND x.DISTRIBUIDOR = c.DISTRIBUIDOR)
        INSERT INTO dbo.t_validaciones_Integrales_procesos (codigo, accion, observaciones, categoria, fuente, valor_descriptivo)
        SELECT DISTINCT 3, 'Registrar el ítem en el maestro de ítems', 'Ítem de la carga de sell in que no existe', 'CARGA SELLIN', 'dbo.T_CARGA_SELLIN', COD_ITEM
        FROM dbo.T_CARGA_SELLIN WHERE COD_ITEM NOT IN (SELECT ITEM_ID FROM dbo.T_ITEMS)
        INSERT INTO dbo.t_validaciones_Integrales_procesos (codigo, accion, observaciones, categoria, fuente, valor_descriptivo)
        SELECT DISTINCT 4, 'Registrar el cliente en el maestro de clientes', 'Cliente de la carga de sell in que no existe', 'CARGA SELLIN', 'dbo.T_CARGA_SELLIN', COD_CLIDISTRIB
        FROM dbo.T_CARGA_SELLIN WHERE COD_CLIDISTRIB NOT IN (SELECT COD_CLIDISTRIB FROM dbo.T_CLIDISTRIB)
        INSERT INTO dbo.t_validaciones_Integrales_procesos (codigo, accion, observaciones, categoria, fuente, valor_descriptivo)
        SELECT DISTINCT 5, 'Registrar la presentación en el maestro RX', 'Presentación de la carga RX que no existe', 'CARGA RX', 'prescr.T_CARGA_RX', cod_presentacion_auditoria
        FROM prescr.T_CARGA_RX WHERE cod_presentacion_auditoria NOT IN (SELECT cod_presentacion_auditoria FROM prescr.T_PRESENTACION_RX WHERE cod_presentacion_auditoria IS NOT NULL)
        INSERT INTO dbo.t_validaciones_Integrales_procesos (codigo, accion, observaciones, categoria, fuente, valor_descriptivo)
        SELECT DISTINCT 6, 'Registrar la presentación en el maestro DDD', 'Presentación de la carga de mercado que no existe', 'CARGA MDO', 'ddd.T_CARGA_MDO', cod_presentacion_auditoria
        FROM ddd.T_CARGA_MDO WHERE cod_presentacion_auditoria NOT IN (SELECT cod_presentacion_auditoria FROM ddd.T_PRESENTACION_DDD WHERE cod_presentacion_auditoria IS NOT NULL)
        INSERT INTO dbo.t_validaciones_Integrales_procesos (codigo, accion, observaciones, categoria, fuente, valor_descriptivo)
        SELECT DISTINCT 7, 'Registrar el brick en el maestro de bricks', 'Brick de la carga de mercado que no existe', 'CARGA MDO', 'ddd.T_CARGA_MDO', cod_brick
        FROM ddd.T_CARGA_MDO WHERE cod_brick NOT IN (SELECT cod_brick FROM ddd.T_BRICK_DDD)
    END
    ELSE IF @p_tipoValidacion = 'VALIDACION_PRESUPUESTO_P360'
    BEGIN
        INSERT INTO dbo.t_validaciones_Integrales_procesos (codigo, accion, observaciones, categoria, fuente, valor_descriptivo)
        SELECT DISTINCT 10, 'Registrar el ítem en el maestro de ítems', 'Ítem del plan de ventas que no existe', 'PRESUPUESTO', 'distrib.T_PLAN_VENTAS', ITM_COD
        FROM distrib.T_PLAN_VENTAS WHERE ITM_COD NOT IN (SELECT ITEM_ID FROM dbo.T_ITEMS)
        INSERT INTO dbo.t_validaciones_Integrales_procesos (codigo, accion, observaciones, categoria, fuente, valor_descriptivo)
        SELECT DISTINCT 11, 'Registrar el cliente o la población', 'Cliente o población del presupuesto distribuido que no existe', 'PRESUPUESTO', 'distrib.T_PRESUPUESTO_DISTRIBUIDO',
               COD_CLIDISTRIB + ' / ' + COD_POB
        FROM distrib.T_PRESUPUESTO_DISTRIBUIDO
        WHERE COD_CLIDISTRIB NOT IN (SELECT COD_CLIDISTRIB FROM dbo.T_CLIDISTRIB) OR COD_POB NOT IN (SELECT POBL_COD FROM dbo.T_POBLACION)
    END
    ELSE
    BEGIN
        INSERT INTO dbo.t_validaciones_Integrales_procesos (codigo, accion, observaciones, categoria, fuente, valor_descriptivo)
        SELECT 20, 'Asignar una población válida al cliente', 'Cliente sin población válida', 'CLIENTES', 'dbo.T_CLIDISTRIB', COD_CLIDISTRIB
        FROM dbo.T_CLIDISTRIB WHERE POBL_COD IS NULL OR POBL_COD NOT IN (SELECT POBL_COD FROM dbo.T_POBLACION)
        INSERT INTO dbo.t_validaciones_Integrales_procesos (codigo, accion, observaciones, categoria, fuente, valor_descriptivo)
        SELECT 21, 'Asignar al ítem un producto (segmento) existente', 'Ítem sin segmento válido', 'ITEMS', 'dbo.T_ITEMS', ITEM_ID
        FROM dbo.T_ITEMS WHERE COD_PRODUCTO IS NULL OR COD_PRODUCTO NOT IN (SELECT COD_SEG FROM ddd.T_SEGMENTOS)
        INSERT INTO dbo.t_validaciones_Integrales_procesos (codigo, accion, observaciones, categoria, fuente, valor_descriptivo)
        SELECT 22, 'Asignar un supervisor existente al colaborador', 'Colaborador con supervisor inexistente', 'COLABORADORES', 'dbo.T_COLABORADOR', CAST(COD_COLAB AS varchar(12))
        FROM dbo.T_COLABORADOR WHERE T_C_COD_COLAB IS NOT NULL AND T_C_COD_COLAB NOT IN (SELECT COD_COLAB FROM dbo.T_COLABORADOR)
        INSERT INTO dbo.t_validaciones_Integrales_procesos (codigo, accion, observaciones, categoria, fuente, valor_descriptivo)
        SELECT DISTINCT 23, 'Registrar la población o quitarla de la versión', 'Población asignada a colaborador que no existe', 'POBLACIONES', 'dbo.T_POBLACIONXREPRESXVISITA', COD_POB
        FROM dbo.T_POBLACIONXREPRESXVISITA WHERE COD_POB NOT IN (SELECT POBL_COD FROM dbo.T_POBLACION)
        SET @mensaje = dbo.validaIntegridadInformacionPesosLineasApoyo()
        IF @mensaje <> ''
            INSERT INTO dbo.t_validaciones_Integrales_procesos (codigo, accion, observaciones, categoria, fuente, valor_descriptivo)
            VALUES (24, 'Corregir la configuración de planes comerciales de apoyo', @mensaje, 'SEGMENTOS DE APOYO', 'dbo.T_CONFIGURACION_SEGMENTOS_APOYO', '')
    END
    SELECT @p_errorCount = COUNT(*) FROM dbo.t_validaciones_Integrales_procesos
END
GO

-- Valida que los pesos de comisión de cada colaborador en la versión sumen 1 (100 %) por rubro (VALIDACION = 1 si cuadra, 0 si no);
-- con @p_tipoProceso = 1 antes los normaliza (columnas _NORMAL, que pasan a ser las validadas) para que sumen 1.
-- Si al solo validar alguno no cuadra lanza un error.
CREATE PROCEDURE [dbo].[SP_ValidarySincronizarPesosPorcentualesComisiones]
    @p_tipoProceso bit,
    @p_anio varchar(4),
    @p_mes varchar(20),
    @p_usuario varchar(50)
AS
BEGIN
    DECLARE @anio int, @mes varchar(12), @errores int
    SET @anio = CAST(@p_anio AS int)
    SET @mes = dbo.fn_nombreMesP360(dbo.fn_numeroMesP360(@p_mes))
    IF NOT EXISTS (SELECT 1 FROM incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO WHERE ANIO = @anio AND MES = @mes)
    BEGIN
        RAISERROR('No existen pesos de comisiones en la versión %s-%s.', 16, 1, @p_mes, @p_anio)
        RETURN
    END
    IF OBJECT_ID('tempdb..#s') IS NOT NULL OR OBJECT_ID('#s') IS NOT NULL DROP TABLE #s
    CREATE TABLE #s (cod_colab int, base decimal(20,10), gira decimal(20,10), rx decimal(20,10))
    INSERT INTO #s (cod_colab, base, gira, rx)
    SELECT COD_COLAB, SUM(ISNULL(PESO_RELATIVO_VENTA_BASE, 0)), SUM(ISNULL(PESO_RELATIVO_VENTA_GIRA, 0)),
           SUM(ISNULL(PESO_RELATIVO_AUDITORIA_RX, 0) + ISNULL(PESO_RELATIVO_AUDITORIA_MDO, 0))
    FROM incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO WHERE ANIO = @anio AND MES = @mes GROUP BY COD_COLAB
    IF @p_tipoProceso = 1
        UPDATE incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO
        SET PESO_RELATIVO_VENTA_BASE_NORMAL = CASE WHEN s.base = 0 THEN 0 ELSE ISNULL(PESO_RELATIVO_VENTA_BASE, 0) * 1.0 / s.base END,
            PESO_RELATIVO_VENTA_GIRA_NORMAL = CASE WHEN s.gira = 0 THEN 0 ELSE ISNULL(PESO_RELATIVO_VENTA_GIRA, 0) * 1.0 / s.gira END,
            PESO_RELATIVO_RXoMDO_NORMAL = CASE WHEN s.rx = 0 THEN 0 ELSE (ISNULL(PESO_RELATIVO_AUDITORIA_RX, 0) + ISNULL(PESO_RELATIVO_AUDITORIA_MDO, 0)) * 1.0 / s.rx END,
            FECHATRANSACCION = GETDATE(), USUARIO = @p_usuario
        FROM #s s
        WHERE s.cod_colab = incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.COD_COLAB
          AND ANIO = @anio AND MES = @mes
    IF @p_tipoProceso = 1
    BEGIN
        DELETE FROM #s
        INSERT INTO #s (cod_colab, base, gira, rx)
        SELECT COD_COLAB, ROUND(SUM(ISNULL(PESO_RELATIVO_VENTA_BASE_NORMAL, 0)), 6), ROUND(SUM(ISNULL(PESO_RELATIVO_VENTA_GIRA_NORMAL, 0)), 6),
               ROUND(SUM(ISNULL(PESO_RELATIVO_RXoMDO_NORMAL, 0)), 6)
        FROM incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO WHERE ANIO = @anio AND MES = @mes GROUP BY COD_COLAB
    END
    UPDATE incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO
    SET VALIDACION = CASE WHEN (SELECT COUNT(*) FROM #s s WHERE s.cod_colab = incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.COD_COLAB
                                 AND (s.base = 0 OR s.base = 1) AND (s.gira = 0 OR s.gira = 1) AND (s.rx = 0 OR s.rx = 1)) > 0 THEN 1 ELSE 0 END
    WHERE ANIO = @anio AND MES = @mes
    SELECT @errores = COUNT(DISTINCT COD_COLAB) FROM incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO WHERE ANIO = @anio AND MES = @mes AND VALIDACION = 0
    IF @errores > 0 AND @p_tipoProceso = 0
        RAISERROR('Hay %d colaboradores cuyos pesos de comisiones no suman 100.', 16, 1, @errores)
END
GO

-- Valida que los porcentajes de representación de cada segmento y población de la versión sumen 1 (100 %) entre sus
-- colaboradores (VALIDACION = 1 si cuadra, 0 si no, con su OBSERVACION); con @p_tipoProceso = 1 antes crea las filas que
-- faltan (colaborador que visita la población con ese segmento; apoya a su propia línea y segmento), da a cada fila el número
-- de colaboradores que visitan el segmento en la población (FACTOR_ORIGINAL) y su parte (PORCENTAJE_ORIGINAL), y reparte por
-- igual los grupos que no cuadran.
-- @p_TipoGira_PoblacionesSegmenstosApoyo limita a un tipo de visita (SEDE, GIRA; SEDE Y GIRA o vacío para todos).
CREATE PROCEDURE [dbo].[SP_ValidarySincronizarPesosPorcentualesRepresentacionVisita]
    @p_tipoProceso bit,
    @p_TipoGira_PoblacionesSegmenstosApoyo varchar(20),
    @p_anio varchar(4),
    @p_mes varchar(20),
    @p_usuario varchar(50)
AS
BEGIN
    DECLARE @anio int, @mes varchar(12), @tipo varchar(20), @errores int
    SET @anio = CAST(@p_anio AS int)
    SET @mes = dbo.fn_nombreMesP360(dbo.fn_numeroMesP360(@p_mes))
    SET @tipo = UPPER(LTRIM(RTRIM(ISNULL(@p_TipoGira_PoblacionesSegmenstosApoyo, ''))))
    IF @tipo IN ('SEDE Y GIRA', 'TODOS') SET @tipo = ''
    IF @p_tipoProceso = 1
    BEGIN
        INSERT INTO dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION (ANIO, MES, COD_LINEA, COD_SEG, COD_POBL, COD_COLAB, COD_SUP, COD_LINEA_QUEAPOYA,
                                                                 COD_SEG_QUEAPOYA, TIPO, PORCENTAJE_ORIGINAL, PORCENTAJE_AJUSTADO, VALIDACION, FECHATRANSACCION, USUARIO)
        SELECT p.ANIO, p.MES, s.COD_LINEA, sc.COD_SEG, p.COD_POB, p.COD_COLAB, p.COD_SUP, s.COD_LINEA, sc.COD_SEG, p.TIPO, 0, 0, 0, GETDATE(), @p_usuario
        FROM dbo.T_POBLACIONXREPRESXVISITA p
        INNER JOIN ddd.T_SEGMENTOSXCOLABORADOR sc ON sc.COD_COLAB = p.COD_COLAB AND sc.ANIO = p.ANIO AND sc.MES = p.MES
        INNER JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = sc.COD_SEG
        WHERE p.ANIO = @anio AND p.MES = @mes AND (@tipo = '' OR p.TIPO = @tipo)
          AND NOT EXISTS (SELECT 1 FROM dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION x WHERE x.ANIO = p.ANIO AND x.MES = p.MES AND x.COD_LINEA = s.COD_LINEA
                          AND x.COD_SEG = sc.COD_SEG AND x.COD_POBL = p.COD_POB AND x.COD_COLAB = p.COD_COLAB)
        UPDATE dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION
        SET FACTOR_ORIGINAL = (SELECT COUNT(*) FROM dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION x WHERE x.ANIO = @anio AND x.MES = @mes
                               AND x.COD_SEG = dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_SEG AND x.COD_POBL = dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_POBL)
        WHERE ANIO = @anio AND MES = @mes AND (@tipo = '' OR TIPO = @tipo)
        UPDATE dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION SET PORCENTAJE_ORIGINAL = 1.0 / FACTOR_ORIGINAL
        WHERE ANIO = @anio AND MES = @mes AND (@tipo = '' OR TIPO = @tipo)
        UPDATE dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION
        SET PORCENTAJE_AJUSTADO = PORCENTAJE_ORIGINAL,
            FECHATRANSACCION = GETDATE(), USUARIO = @p_usuario
        WHERE ANIO = @anio AND MES = @mes AND (@tipo = '' OR TIPO = @tipo)
          AND (SELECT SUM(ISNULL(x.PORCENTAJE_AJUSTADO, 0)) FROM dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION x WHERE x.ANIO = @anio AND x.MES = @mes
               AND x.COD_SEG = dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_SEG AND x.COD_POBL = dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_POBL) <> 1
    END
    UPDATE dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION
    SET VALIDACION = CASE WHEN ABS((SELECT SUM(ISNULL(x.PORCENTAJE_AJUSTADO, 0)) FROM dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION x WHERE x.ANIO = @anio AND x.MES = @mes
                                    AND x.COD_SEG = dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_SEG AND x.COD_POBL = dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_POBL) - 1) < 0.0001
                          THEN 1 ELSE 0 END
    WHERE ANIO = @anio AND MES = @mes AND (@tipo = '' OR TIPO = @tipo)
    UPDATE dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION
    SET OBSERVACION = CASE WHEN VALIDACION = 1 THEN NULL ELSE 'Los porcentajes del segmento en la población no suman 100%' END
    WHERE ANIO = @anio AND MES = @mes AND (@tipo = '' OR TIPO = @tipo)
    SELECT @errores = COUNT(*) FROM dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION WHERE ANIO = @anio AND MES = @mes AND (@tipo = '' OR TIPO = @tipo) AND VALIDACION = 0
    IF @errores > 0 AND @p_tipoProceso = 0
        RAISERROR('Hay %d porcentajes de representación que no suman 100 en la versión.', 16, 1, @errores)
END
GO

-- Pone a las filas de los segmentos de apoyo de la versión el segmento y la línea que apoyan (configuración de segmentos
-- de apoyo) y su porcentaje: el peso de apoyo configurado, o 1 (100 %) con @p_forzarApoyosAl100 = 1.
-- @p_universoaplicacionapoyo: TODOS, o SOLO INCONSISTENCIAS (filas con VALIDACION = 0).
CREATE PROCEDURE [dbo].[SP_ActualizarSegmentoApoyoPorcentajesDistribucionColaboradorxPoblacion]
    @p_anio varchar(4),
    @p_mes varchar(20),
    @p_forzarApoyosAl100 int,
    @p_universoaplicacionapoyo varchar(30),
    @p_usuario varchar(50)
AS
BEGIN
    DECLARE @anio int, @mes varchar(12)
    SET @anio = CAST(@p_anio AS int)
    SET @mes = dbo.fn_nombreMesP360(dbo.fn_numeroMesP360(@p_mes))
    UPDATE dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION
    SET COD_SEG_QUEAPOYA = (SELECT MIN(a.COD_SEG_APOYADO) FROM dbo.T_CONFIGURACION_SEGMENTOS_APOYO a WHERE a.COD_SEG_QUEAPOYA = dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_SEG),
        FECHATRANSACCION = GETDATE(), USUARIO = @p_usuario
    WHERE ANIO = @anio AND MES = @mes
      AND COD_SEG IN (SELECT COD_SEG_QUEAPOYA FROM dbo.T_CONFIGURACION_SEGMENTOS_APOYO)
      AND (UPPER(ISNULL(@p_universoaplicacionapoyo, 'TODOS')) <> 'SOLO INCONSISTENCIAS' OR ISNULL(VALIDACION, 0) = 0)
    UPDATE dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION
    SET COD_LINEA_QUEAPOYA = (SELECT s.COD_LINEA FROM ddd.T_SEGMENTOS s WHERE s.COD_SEG = dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_SEG_QUEAPOYA),
        PORCENTAJE_AJUSTADO = CASE WHEN @p_forzarApoyosAl100 = 1 THEN 1
                                   ELSE (SELECT a.PESO_APOYO FROM dbo.T_CONFIGURACION_SEGMENTOS_APOYO a WHERE a.COD_SEG_QUEAPOYA = dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_SEG
                                         AND a.COD_SEG_APOYADO = dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_SEG_QUEAPOYA) END
    WHERE ANIO = @anio AND MES = @mes AND COD_SEG_QUEAPOYA IS NOT NULL
      AND COD_SEG IN (SELECT COD_SEG_QUEAPOYA FROM dbo.T_CONFIGURACION_SEGMENTOS_APOYO)
      AND (UPPER(ISNULL(@p_universoaplicacionapoyo, 'TODOS')) <> 'SOLO INCONSISTENCIAS' OR ISNULL(VALIDACION, 0) = 0)
END
GO

-- Crea en T_NUR_Y_COSTO_VENTAS del año la fila de cada ítem que aún no la tiene.
CREATE PROCEDURE [dbo].[SP_SincronizarCyveTixCostosVentaSKUS]
    @p_anio_versionCyveTixCostos int,
    @p_usuario varchar(50)
AS
BEGIN
    INSERT INTO dbo.T_NUR_Y_COSTO_VENTAS (ANIO, ITEM_ID, NUR_PRESUPUESTO, NUR_VENTA, NUR_ROTACION, COSTO_UNITARIO_VENTA_METODO2, usuario)
    SELECT @p_anio_versionCyveTixCostos, i.ITEM_ID, 0, 0, 0, 0, LEFT(@p_usuario, 12)
    FROM dbo.T_ITEMS i
    WHERE i.ITEM_ID NOT IN (SELECT ITEM_ID FROM dbo.T_NUR_Y_COSTO_VENTAS WHERE ANIO = @p_anio_versionCyveTixCostos)
END
GO

-- Pasa la historia (ventas, rotación, plan y costos) de un código de ítem a otro, que debe existir.
CREATE PROCEDURE [dbo].[SP_ActualizarCodigoHistoricoItem]
    @p_codigoItemActual varchar(20),
    @p_codigoItemNuevo varchar(20),
    @p_usuario varchar(50)
AS
BEGIN
    IF NOT EXISTS (SELECT 1 FROM dbo.T_ITEMS WHERE ITEM_ID = @p_codigoItemNuevo)
    BEGIN
        RAISERROR('El código de ítem nuevo %s no existe en el maestro de ítems.', 16, 1, @p_codigoItemNuevo)
        RETURN
    END
    UPDATE dbo.T_VENTASREAL SET COD_ITEM = @p_codigoItemNuevo WHERE COD_ITEM = @p_codigoItemActual
    UPDATE dbo.T_VENTASREAL_DIARIA SET COD_ITEM = @p_codigoItemNuevo WHERE COD_ITEM = @p_codigoItemActual
    UPDATE dbo.T_ROTACION_FACT SET COD_ITEM = @p_codigoItemNuevo WHERE COD_ITEM = @p_codigoItemActual
    UPDATE dbo.T_FACT_SELLOUT_COLABORADOR SET COD_ITEM = @p_codigoItemNuevo WHERE COD_ITEM = @p_codigoItemActual
    UPDATE distrib.T_PRESUPUESTO_DISTRIBUIDO SET COD_ITEM = @p_codigoItemNuevo WHERE COD_ITEM = @p_codigoItemActual
    UPDATE distrib.T_PLAN_VENTAS SET ITM_COD = @p_codigoItemNuevo WHERE ITM_COD = @p_codigoItemActual
        AND NOT EXISTS (SELECT 1 FROM distrib.T_PLAN_VENTAS x WHERE x.[PLAN] = distrib.T_PLAN_VENTAS.[PLAN] AND x.ANIO = distrib.T_PLAN_VENTAS.ANIO
                        AND x.MES = distrib.T_PLAN_VENTAS.MES AND x.ITM_COD = @p_codigoItemNuevo)
    UPDATE dbo.T_NUR_Y_COSTO_VENTAS SET ITEM_ID = @p_codigoItemNuevo WHERE ITEM_ID = @p_codigoItemActual
        AND ANIO NOT IN (SELECT ANIO FROM dbo.T_NUR_Y_COSTO_VENTAS WHERE ITEM_ID = @p_codigoItemNuevo)
    INSERT INTO dbo.T_LOG_CONECCIONYACCIONES (USUARIO, ACCION, FUENTE, FECHA)
    VALUES (@p_usuario, 'Código histórico de ítem ' + @p_codigoItemActual + ' pasado a ' + @p_codigoItemNuevo, 'SQL', GETDATE())
END
GO

-- Rehace t_catalogos (listas de los combos) con los valores distintos de ítems, clientes y poblaciones.
CREATE PROCEDURE [dbo].[SP_CrearInformacionCatalogosCombosP360]
    @p_usuario varchar(50)
AS
BEGIN
    DELETE FROM dbo.t_catalogos WHERE nombretabla IN ('T_ITEMS', 'T_CLIDISTRIB', 'T_POBLACION')
    INSERT INTO dbo.t_catalogos (nombretabla, nombrecampo, itemcombo)
    SELECT DISTINCT 'T_ITEMS', 'DES_COD', DES_COD FROM dbo.T_ITEMS WHERE DES_COD IS NOT NULL AND DES_COD <> ''
    UNION SELECT DISTINCT 'T_ITEMS', 'MARCA', MARCA FROM dbo.T_ITEMS WHERE MARCA IS NOT NULL AND MARCA <> ''
    UNION SELECT DISTINCT 'T_ITEMS', 'VERSION', VERSION FROM dbo.T_ITEMS WHERE VERSION IS NOT NULL AND VERSION <> ''
    UNION SELECT DISTINCT 'T_ITEMS', 'CATEGORIA_ITEM', CATEGORIA FROM dbo.T_ITEMS WHERE CATEGORIA IS NOT NULL AND CATEGORIA <> ''
    UNION SELECT DISTINCT 'T_ITEMS', 'FAMILIA1', FAMILIA1 FROM dbo.T_ITEMS WHERE FAMILIA1 IS NOT NULL AND FAMILIA1 <> ''
    UNION SELECT DISTINCT 'T_ITEMS', 'FAMILIA2', FAMILIA2 FROM dbo.T_ITEMS WHERE FAMILIA2 IS NOT NULL AND FAMILIA2 <> ''
    UNION SELECT DISTINCT 'T_ITEMS', 'FAMILIA3', FAMILIA3 FROM dbo.T_ITEMS WHERE FAMILIA3 IS NOT NULL AND FAMILIA3 <> ''
    UNION SELECT DISTINCT 'T_ITEMS', 'ATRIBUTO1', ATRIBUTO1 FROM dbo.T_ITEMS WHERE ATRIBUTO1 IS NOT NULL AND ATRIBUTO1 <> ''
    UNION SELECT DISTINCT 'T_ITEMS', 'ATRIBUTO2', ATRIBUTO2 FROM dbo.T_ITEMS WHERE ATRIBUTO2 IS NOT NULL AND ATRIBUTO2 <> ''
    UNION SELECT DISTINCT 'T_ITEMS', 'ATRIBUTO3', ATRIBUTO3 FROM dbo.T_ITEMS WHERE ATRIBUTO3 IS NOT NULL AND ATRIBUTO3 <> ''
    UNION SELECT DISTINCT 'T_ITEMS', 'ATRIBUTO4', ATRIBUTO4 FROM dbo.T_ITEMS WHERE ATRIBUTO4 IS NOT NULL AND ATRIBUTO4 <> ''
    UNION SELECT DISTINCT 'T_CLIDISTRIB', 'GRUPO', GRUPO FROM dbo.T_CLIDISTRIB WHERE GRUPO IS NOT NULL AND GRUPO <> ''
    UNION SELECT DISTINCT 'T_CLIDISTRIB', 'CATEGORIA_CLIENTE', CATEGORIA_CLIENTE FROM dbo.T_CLIDISTRIB WHERE CATEGORIA_CLIENTE IS NOT NULL AND CATEGORIA_CLIENTE <> ''
    UNION SELECT DISTINCT 'T_CLIDISTRIB', 'GRUPO_CADENA', GRUPO_CADENA FROM dbo.T_CLIDISTRIB WHERE GRUPO_CADENA IS NOT NULL AND GRUPO_CADENA <> ''
    UNION SELECT DISTINCT 'T_CLIDISTRIB', 'ATRIBUTO1', ATRIBUTO1 FROM dbo.T_CLIDISTRIB WHERE ATRIBUTO1 IS NOT NULL AND ATRIBUTO1 <> ''
    UNION SELECT DISTINCT 'T_CLIDISTRIB', 'ATRIBUTO2', ATRIBUTO2 FROM dbo.T_CLIDISTRIB WHERE ATRIBUTO2 IS NOT NULL AND ATRIBUTO2 <> ''
    UNION SELECT DISTINCT 'T_CLIDISTRIB', 'ATRIBUTO3', ATRIBUTO3 FROM dbo.T_CLIDISTRIB WHERE ATRIBUTO3 IS NOT NULL AND ATRIBUTO3 <> ''
    UNION SELECT DISTINCT 'T_CLIDISTRIB', 'ATRIBUTO4', ATRIBUTO4 FROM dbo.T_CLIDISTRIB WHERE ATRIBUTO4 IS NOT NULL AND ATRIBUTO4 <> ''
    UNION SELECT DISTINCT 'T_POBLACION', 'PAIS', PAIS FROM dbo.T_POBLACION WHERE PAIS IS NOT NULL AND PAIS <> ''
    UNION SELECT DISTINCT 'T_POBLACION', 'CODPAIS', PAIS_COD FROM dbo.T_POBLACION WHERE PAIS_COD IS NOT NULL AND PAIS_COD <> ''
    UNION SELECT DISTINCT 'T_POBLACION', 'REGION', REGION FROM dbo.T_POBLACION WHERE REGION IS NOT NULL AND REGION <> ''
    UNION SELECT DISTINCT 'T_POBLACION', 'PROVINCIA', PROVINCIA FROM dbo.T_POBLACION WHERE PROVINCIA IS NOT NULL AND PROVINCIA <> ''
    UNION SELECT DISTINCT 'T_POBLACION', 'CIUDAD', CIUDAD FROM dbo.T_POBLACION WHERE CIUDAD IS NOT NULL AND CIUDAD <> ''
    UNION SELECT DISTINCT 'T_POBLACION', 'DISTRITO', DISTRITO FROM dbo.T_POBLACION WHERE DISTRITO IS NOT NULL AND DISTRITO <> ''
    UNION SELECT DISTINCT 'T_POBLACION', 'CODDISTRITO', DIS_COD FROM dbo.T_POBLACION WHERE DIS_COD IS NOT NULL AND DIS_COD <> ''
END
GO

-- Añade al sector lógico los bricks de la población que aún no tiene.
CREATE PROCEDURE [dbo].[SP_CopiarBricksxPoblacionaBricksxSector]
    @p_cod_sector int,
    @p_cod_pobl varchar(12),
    @p_usuario varchar(50)
AS
BEGIN
    IF NOT EXISTS (SELECT 1 FROM ddd.T_SECTOR_BRICK WHERE cod_sector = @p_cod_sector)
    BEGIN
        RAISERROR('No existe el sector lógico %d.', 16, 1, @p_cod_sector)
        RETURN
    END
    INSERT INTO ddd.T_BRICKSXSECTOR (cod_sector, cod_brick)
    SELECT @p_cod_sector, b.cod_brick FROM ddd.T_BRICK_DDD b
    WHERE b.pobl_cod = @p_cod_pobl AND b.cod_brick NOT IN (SELECT cod_brick FROM ddd.T_BRICKSXSECTOR WHERE cod_sector = @p_cod_sector)
END
GO

-- Modo de copia masiva: mientras está activo, los cambios de T_POBLACIONXREPRESXVISITA no dejan rastro fila a fila en
-- T_POBLACIONXREPRESXVISITA_AUDIT (parámetro MODO_COPIA_BULK_COLABORADORXPOBLACION).
CREATE PROCEDURE [dbo].[SP_HabilitarModoCopiarBulkColaboradorxPoblacion]
    @p_usuario varchar(50)
AS
BEGIN
    DELETE FROM dbo.T_PARAMETROS WHERE parametro = 'MODO_COPIA_BULK_COLABORADORXPOBLACION'
    INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase)
    VALUES ('MODO_COPIA_BULK_COLABORADORXPOBLACION', 'True', 'Copia masiva en curso (' + ISNULL(@p_usuario, '') + ')', GETDATE(), 0)
END
GO

CREATE PROCEDURE [dbo].[SP_InhabilitarModoCopiaBulkColaboradorxPoblacion]
    @p_usuario varchar(50)
AS
BEGIN
    DELETE FROM dbo.T_PARAMETROS WHERE parametro = 'MODO_COPIA_BULK_COLABORADORXPOBLACION'
    INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase)
    VALUES ('MODO_COPIA_BULK_COLABORADORXPOBLACION', 'False', 'Sin copia masiva en curso (' + ISNULL(@p_usuario, '') + ')', GETDATE(), 0)
END
GO

-- La tabla audita sus cambios (grilla de regiones, copias de versiones) en T_POBLACIONXREPRESXVISITA_AUDIT con el usuario de
-- la fila y la fecha: la fila eliminada, la insertada y, en una modificación, el valor anterior y el nuevo (que anota el anterior).
CREATE TRIGGER [dbo].[TR_POBLACIONXREPRESXVISITA_AUDIT] ON [dbo].[T_POBLACIONXREPRESXVISITA]
AFTER INSERT, UPDATE, DELETE
AS
BEGIN
    SET NOCOUNT ON
    IF EXISTS (SELECT 1 FROM dbo.T_PARAMETROS WHERE parametro = 'MODO_COPIA_BULK_COLABORADORXPOBLACION' AND valor = 'True') RETURN
    INSERT INTO dbo.T_POBLACIONXREPRESXVISITA_AUDIT (ANIO, MES, COD_COLAB, COD_POB, TIPO, OPERACION, FECHA, USUARIO)
    SELECT ANIO, MES, COD_COLAB, COD_POB, ISNULL(TIPO, ''), CASE WHEN EXISTS (SELECT 1 FROM inserted) THEN 'MODIFICADO (VALOR ANTERIOR)' ELSE 'ELIMINADO' END, GETDATE(), USUARIO FROM deleted
    INSERT INTO dbo.T_POBLACIONXREPRESXVISITA_AUDIT (ANIO, MES, COD_COLAB, COD_POB, TIPO, OPERACION, FECHA, USUARIO)
    SELECT ANIO, MES, COD_COLAB, COD_POB, ISNULL(TIPO, ''), ISNULL('MODIFICADO, ANTES: ' + (SELECT MAX(d.COD_POB + ' ' + ISNULL(d.TIPO, '')) FROM deleted d), 'INSERTADO'), GETDATE(), USUARIO FROM inserted
END
GO

-- Graba una plantilla de cubo: NUEVO le da el siguiente código; ACTUALIZAR reemplaza la del código dado.
CREATE PROCEDURE [dbo].[SP_RegistrarPlantillasCubosInformacion]
    @p_codigoPlantilla smallint,
    @p_nombrePlantilla varchar(100),
    @p_descripcionPlantilla varchar(400),
    @p_plantilla varbinary(max),
    @p_cubo varchar(100),
    @p_modo varchar(20),
    @p_usuario varchar(50)
AS
BEGIN
    DECLARE @codigo int
    IF @p_modo = 'ACTUALIZAR'
    BEGIN
        IF NOT EXISTS (SELECT 1 FROM dbo.T_PLANTILLAS_CUBOS_INFORMACION WHERE COD_PLANTILLA = @p_codigoPlantilla)
        BEGIN
            RAISERROR('No existe la plantilla %d.', 16, 1, @p_codigoPlantilla)
            RETURN
        END
        UPDATE dbo.T_PLANTILLAS_CUBOS_INFORMACION
        SET PLANTILLA = @p_plantilla, NOMBRE_PLANTILLA = @p_nombrePlantilla, DESCRIPCION_PLANTILLA = @p_descripcionPlantilla, CUBO = @p_cubo,
            fechaTransaccion = GETDATE(), usuario = @p_usuario
        WHERE COD_PLANTILLA = @p_codigoPlantilla
    END
    ELSE
    BEGIN
        IF EXISTS (SELECT 1 FROM dbo.T_PLANTILLAS_CUBOS_INFORMACION WHERE CUBO = @p_cubo AND NOMBRE_PLANTILLA = @p_nombrePlantilla)
        BEGIN
            RAISERROR('Ya existe una plantilla %s para este cubo.', 16, 1, @p_nombrePlantilla)
            RETURN
        END
        SELECT @codigo = ISNULL(MAX(COD_PLANTILLA), 0) + 1 FROM dbo.T_PLANTILLAS_CUBOS_INFORMACION
        INSERT INTO dbo.T_PLANTILLAS_CUBOS_INFORMACION (COD_PLANTILLA, PLANTILLA, NOMBRE_PLANTILLA, DESCRIPCION_PLANTILLA, CUBO, fechaTransaccion, usuario)
        VALUES (@codigo, @p_plantilla, @p_nombrePlantilla, @p_descripcionPlantilla, @p_cubo, GETDATE(), @p_usuario)
    END
END
GO

-- Copias de versiones: las filas de la versión origen (año, mes) pasan a la versión destino, que se reemplaza.
-- Si la versión origen no tiene filas no se toca nada y se lanza un error.
CREATE PROCEDURE [dbo].[SP_DuplicarVersionBricks]
    @p_anioO int,
    @p_mesO varchar(20),
    @p_anioD int,
    @p_mesD varchar(20),
    @p_usuario varchar(30)
AS
BEGIN
    IF NOT EXISTS (SELECT 1 FROM ddd.T_BRICK_REP_SEG WHERE ANIO = @p_anioO AND MES = @p_mesO)
    BEGIN
        RAISERROR('No existen bricks por colaborador en la versión origen %s-%d.', 16, 1, @p_mesO, @p_anioO)
        RETURN
    END
    DELETE FROM ddd.T_BRICK_REP_SEG WHERE ANIO = @p_anioD AND MES = @p_mesD
    INSERT INTO ddd.T_BRICK_REP_SEG (ANIO, MES, COD_COLAB, COD_SEG, COD_BRICK, TIPOVISITA, USUARIO)
    SELECT @p_anioD, @p_mesD, COD_COLAB, COD_SEG, COD_BRICK, TIPOVISITA, @p_usuario FROM ddd.T_BRICK_REP_SEG WHERE ANIO = @p_anioO AND MES = @p_mesO
END
GO

-- Asigna al colaborador destino, en la versión destino y con el segmento y tipo de visita dados, los bricks de los
-- sectores lógicos de la lista (códigos separados por comas) que aún no tiene.
CREATE PROCEDURE [dbo].[SP_DuplicarVersionBricksDesdeSectoresLogicos]
    @p_cadenaSectoreslogicos varchar(4000),
    @p_cod_seg int,
    @p_tipovisita varchar(4),
    @p_anioD int,
    @p_mesD varchar(20),
    @p_cod_rep_destino int,
    @p_usuario varchar(30)
AS
BEGIN
    IF OBJECT_ID('tempdb..#sec') IS NOT NULL OR OBJECT_ID('#sec') IS NOT NULL DROP TABLE #sec
    CREATE TABLE #sec (cod_sector int)
    INSERT INTO #sec (cod_sector) SELECT CAST(LTRIM(RTRIM(value)) AS int) FROM STRING_SPLIT(@p_cadenaSectoreslogicos, ',') WHERE LTRIM(RTRIM(value)) <> ''
    IF NOT EXISTS (SELECT 1 FROM ddd.T_BRICKSXSECTOR WHERE cod_sector IN (SELECT cod_sector FROM #sec))
    BEGIN
        RAISERROR('Los sectores lógicos elegidos no tienen bricks.', 16, 1)
        RETURN
    END
    INSERT INTO ddd.T_BRICK_REP_SEG (ANIO, MES, COD_COLAB, COD_SEG, COD_BRICK, TIPOVISITA, USUARIO)
    SELECT DISTINCT @p_anioD, @p_mesD, @p_cod_rep_destino, @p_cod_seg, b.cod_brick, @p_tipovisita, @p_usuario
    FROM ddd.T_BRICKSXSECTOR b
    WHERE b.cod_sector IN (SELECT cod_sector FROM #sec)
      AND b.cod_brick NOT IN (SELECT COD_BRICK FROM ddd.T_BRICK_REP_SEG WHERE ANIO = @p_anioD AND MES = @p_mesD AND COD_COLAB = @p_cod_rep_destino AND COD_SEG = @p_cod_seg)
END
GO

-- Copia los bricks de un colaborador en una versión a otro colaborador (o al mismo) en otra versión; reemplaza los del destino.
CREATE PROCEDURE [dbo].[SP_DuplicarVersionBricksxColaborador]
    @p_anio_origen int,
    @p_mes_origen varchar(20),
    @p_cod_rep_origen int,
    @p_anio_destino int,
    @p_mes_destino varchar(20),
    @p_cod_rep_destino int,
    @p_usuario varchar(30)
AS
BEGIN
    IF NOT EXISTS (SELECT 1 FROM ddd.T_BRICK_REP_SEG WHERE ANIO = @p_anio_origen AND MES = @p_mes_origen AND COD_COLAB = @p_cod_rep_origen)
    BEGIN
        RAISERROR('El colaborador %d no tiene bricks en la versión origen %s-%d.', 16, 1, @p_cod_rep_origen, @p_mes_origen, @p_anio_origen)
        RETURN
    END
    IF OBJECT_ID('tempdb..#b') IS NOT NULL OR OBJECT_ID('#b') IS NOT NULL DROP TABLE #b
    CREATE TABLE #b (cod_seg int, cod_brick varchar(20), tipovisita varchar(4))
    INSERT INTO #b SELECT COD_SEG, COD_BRICK, TIPOVISITA FROM ddd.T_BRICK_REP_SEG WHERE ANIO = @p_anio_origen AND MES = @p_mes_origen AND COD_COLAB = @p_cod_rep_origen
    DELETE FROM ddd.T_BRICK_REP_SEG WHERE ANIO = @p_anio_destino AND MES = @p_mes_destino AND COD_COLAB = @p_cod_rep_destino
    INSERT INTO ddd.T_BRICK_REP_SEG (ANIO, MES, COD_COLAB, COD_SEG, COD_BRICK, TIPOVISITA, USUARIO)
    SELECT @p_anio_destino, @p_mes_destino, @p_cod_rep_destino, cod_seg, cod_brick, tipovisita, @p_usuario FROM #b
END
GO

CREATE PROCEDURE [dbo].[SP_DuplicarVersionColaboradorxPoblacion]
    @p_anioO int,
    @p_mesO varchar(20),
    @p_anioD int,
    @p_mesD varchar(20),
    @p_usuario varchar(12)
AS
BEGIN
    IF NOT EXISTS (SELECT 1 FROM dbo.T_POBLACIONXREPRESXVISITA WHERE ANIO = @p_anioO AND MES = @p_mesO)
    BEGIN
        RAISERROR('No existen poblaciones por colaborador en la versión origen %s-%d.', 16, 1, @p_mesO, @p_anioO)
        RETURN
    END
    DELETE FROM dbo.T_POBLACIONXREPRESXVISITA WHERE ANIO = @p_anioD AND MES = @p_mesD
    INSERT INTO dbo.T_POBLACIONXREPRESXVISITA (ANIO, MES, COD_SUP, COD_COLAB, COD_POB, TIPO, fechaTransaccion, USUARIO)
    SELECT @p_anioD, @p_mesD, COD_SUP, COD_COLAB, COD_POB, TIPO, GETDATE(), @p_usuario FROM dbo.T_POBLACIONXREPRESXVISITA WHERE ANIO = @p_anioO AND MES = @p_mesO
END
GO

CREATE PROCEDURE [dbo].[SP_DuplicarVersionColaboradorxSegmento]
    @p_anioO int,
    @p_mesO varchar(20),
    @p_anioD int,
    @p_mesD varchar(20),
    @p_usuario varchar(30)
AS
BEGIN
    IF NOT EXISTS (SELECT 1 FROM ddd.T_SEGMENTOSXCOLABORADOR WHERE ANIO = @p_anioO AND MES = @p_mesO)
    BEGIN
        RAISERROR('No existen segmentos por colaborador en la versión origen %s-%d.', 16, 1, @p_mesO, @p_anioO)
        RETURN
    END
    DELETE FROM ddd.T_SEGMENTOSXCOLABORADOR WHERE ANIO = @p_anioD AND MES = @p_mesD
    INSERT INTO ddd.T_SEGMENTOSXCOLABORADOR (COD_SEG, COD_COLAB, ANIO, MES)
    SELECT COD_SEG, COD_COLAB, @p_anioD, @p_mesD FROM ddd.T_SEGMENTOSXCOLABORADOR WHERE ANIO = @p_anioO AND MES = @p_mesO
END
GO

-- Copia el cruce (médicos y clientes por colaborador) de un fichero médico a otro.
CREATE PROCEDURE [dbo].[SP_DuplicarVersionFicheroMedico]
    @p_cod_ficheroO int,
    @p_cod_ficheroD int,
    @p_usuario varchar(50)
AS
BEGIN
    IF NOT EXISTS (SELECT 1 FROM prescr.T_FICHERO WHERE cod_fichero = @p_cod_ficheroD)
    BEGIN
        RAISERROR('No existe el fichero médico destino %d.', 16, 1, @p_cod_ficheroD)
        RETURN
    END
    IF NOT EXISTS (SELECT 1 FROM prescr.T_CRUCE_FICHERO WHERE cod_fichero = @p_cod_ficheroO)
    BEGIN
        RAISERROR('El fichero médico origen %d no tiene cruce.', 16, 1, @p_cod_ficheroO)
        RETURN
    END
    DELETE FROM prescr.T_CRUCE_FICHERO WHERE cod_fichero = @p_cod_ficheroD
    INSERT INTO prescr.T_CRUCE_FICHERO (cod_fichero, cod_visitado, tipo_visitado, cod_colab, frecuencia)
    SELECT @p_cod_ficheroD, cod_visitado, tipo_visitado, cod_colab, frecuencia FROM prescr.T_CRUCE_FICHERO WHERE cod_fichero = @p_cod_ficheroO
END
GO

CREATE PROCEDURE [dbo].[SP_DuplicarVersionPesosModeloComisiones]
    @p_anioO int,
    @p_mesO varchar(20),
    @p_anioD int,
    @p_mesD varchar(20),
    @p_usuario varchar(20)
AS
BEGIN
    IF NOT EXISTS (SELECT 1 FROM incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO WHERE ANIO = @p_anioO AND MES = @p_mesO)
    BEGIN
        RAISERROR('No existen pesos de comisiones en la versión origen %s-%d.', 16, 1, @p_mesO, @p_anioO)
        RETURN
    END
    DELETE FROM incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO WHERE ANIO = @p_anioD AND MES = @p_mesD
    INSERT INTO incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO (ANIO, MES, COD_COLAB, COD_PRODUCTO, PESO_RELATIVO_VENTA_BASE, PESO_RELATIVO_VENTA_GIRA,
        PESO_RELATIVO_AUDITORIA_RX, PESO_RELATIVO_AUDITORIA_MDO, USUARIO, PESO_RELATIVO_VENTA_BASE_NORMAL, PESO_RELATIVO_VENTA_GIRA_NORMAL, PESO_RELATIVO_RXoMDO_NORMAL,
        VALIDACION, FECHATRANSACCION)
    SELECT @p_anioD, @p_mesD, COD_COLAB, COD_PRODUCTO, PESO_RELATIVO_VENTA_BASE, PESO_RELATIVO_VENTA_GIRA, PESO_RELATIVO_AUDITORIA_RX, PESO_RELATIVO_AUDITORIA_MDO, @p_usuario,
           PESO_RELATIVO_VENTA_BASE_NORMAL, PESO_RELATIVO_VENTA_GIRA_NORMAL, PESO_RELATIVO_RXoMDO_NORMAL, VALIDACION, GETDATE()
    FROM incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO WHERE ANIO = @p_anioO AND MES = @p_mesO
END
GO

CREATE PROCEDURE [dbo].[SP_DuplicarVersionPesosPorcentualesColaboradorxSegmentoxPoblacion]
    @p_anioO int,
    @p_mesO varchar(20),
    @p_anioD int,
    @p_mesD varchar(20),
    @p_usuario varchar(12)
AS
BEGIN
    IF NOT EXISTS (SELECT 1 FROM dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION WHERE ANIO = @p_anioO AND MES = @p_mesO)
    BEGIN
        RAISERROR('No existen porcentajes de distribución en la versión origen %s-%d.', 16, 1, @p_mesO, @p_anioO)
        RETURN
    END
    DELETE FROM dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION WHERE ANIO = @p_anioD AND MES = @p_mesD
    INSERT INTO dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION (ANIO, MES, COD_LINEA, COD_SEG, COD_POBL, COD_COLAB, COD_SUP, COD_LINEA_QUEAPOYA, COD_SEG_QUEAPOYA, TIPO,
        PORCENTAJE_ORIGINAL, PORCENTAJE_AJUSTADO, EXCLUSION_RX, VALIDACION, OBSERVACION, FECHATRANSACCION, USUARIO, FACTOR_ORIGINAL)
    SELECT @p_anioD, @p_mesD, COD_LINEA, COD_SEG, COD_POBL, COD_COLAB, COD_SUP, COD_LINEA_QUEAPOYA, COD_SEG_QUEAPOYA, TIPO,
           PORCENTAJE_ORIGINAL, PORCENTAJE_AJUSTADO, EXCLUSION_RX, VALIDACION, OBSERVACION, GETDATE(), @p_usuario, FACTOR_ORIGINAL
    FROM dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION WHERE ANIO = @p_anioO AND MES = @p_mesO
END
GO

-- Crea un plan de exclusión nuevo (siguiente código) con la descripción dada y los ítems del plan origen.
CREATE PROCEDURE [dbo].[SP_DuplicarVersionPlanExclusion]
    @p_planOrigen varchar(20),
    @p_descripcionPlanDestino varchar(2000),
    @p_usuario varchar(50)
AS
BEGIN
    DECLARE @origen int, @destino int
    SELECT @origen = COD_EXCLUSION FROM dbo.T_PLANEXCLUSION_ITEMS WHERE CAST(COD_EXCLUSION AS varchar(20)) = LTRIM(RTRIM(@p_planOrigen))
    IF @origen IS NULL
    BEGIN
        RAISERROR('No existe el plan de exclusión %s.', 16, 1, @p_planOrigen)
        RETURN
    END
    SELECT @destino = MAX(COD_EXCLUSION) + 1 FROM dbo.T_PLANEXCLUSION_ITEMS
    INSERT INTO dbo.T_PLANEXCLUSION_ITEMS (COD_EXCLUSION, VERSION, DESCRIPCION)
    VALUES (@destino, CAST(@destino AS varchar(12)), @p_descripcionPlanDestino)
    INSERT INTO dbo.T_PLANEXCLUSION_ITEMS_DET (COD_EXCLUSION, ITEM_COD, MOTIVO)
    SELECT @destino, ITEM_COD, MOTIVO FROM dbo.T_PLANEXCLUSION_ITEMS_DET WHERE COD_EXCLUSION = @origen
END
GO

-- Hereda la configuración de un colaborador (segmentos, poblaciones, pesos de representación y de comisiones, bricks y
-- fichero médico) a otro en las versiones elegidas ("Mes-Año" separadas por comas; el fichero por su nombre o código).
-- HEREDAYMANTIENE_... copia y deja la del origen; HEREDAYELIMINA_... copia y borra la del origen;
-- SOLO_ELIMINA_CONFIGURACION_COLABORADOR_BASE solo borra la del origen. Lo del destino en esas versiones se reemplaza.
CREATE PROCEDURE [dbo].[SP_HeredarConfiguracionColaborador]
    @p_cod_colab_Origen int,
    @p_cod_colab_Destino int,
    @p_heredaSegmentosxColaborador int,
    @p_cadenaVersionesSegmentosxColaboradorOrigen varchar(4000),
    @p_cadenaVersionesSegmentosxColaboradorDestino varchar(4000),
    @p_heredaPoblacionesxColaborador int,
    @p_cadenaVersionesPoblacionesxColaboradorOrigen varchar(4000),
    @p_cadenaVersionesPoblacionesxColaboradorDestino varchar(4000),
    @p_heredaPesosRepresentacionVentas int,
    @p_cadenaVersionesPesosRepresentacionVentasOrigen varchar(4000),
    @p_cadenaVersionesPesosRepresentacionVentasDestino varchar(4000),
    @p_heredaPesosComisiones int,
    @p_cadenaVersionesPesosComisionesOrigen varchar(4000),
    @p_cadenaVersionesPesosComisionesDestino varchar(4000),
    @p_heredaBricks int,
    @p_cadenaVersionesBricksOrigen varchar(4000),
    @p_cadenaVersionesBricksDestino varchar(4000),
    @p_heredaFicheroMedico int,
    @p_cadenaVersionesPesosFicheroMedicoOrigen varchar(4000),
    @p_cadenaVersionesPesosFicheroMedicoDestino varchar(4000),
    @p_tipoAccion varchar(60),
    @p_usuario varchar(30)
AS
BEGIN
    DECLARE @copia int, @borra int, @o int, @d int, @supD int
    SET @o = @p_cod_colab_Origen
    SET @d = @p_cod_colab_Destino
    SET @copia = CASE WHEN @p_tipoAccion IN ('HEREDAYMANTIENE_CONFIGURACION_COLABORADOR_BASE', 'HEREDAYELIMINA_CONFIGURACION_COLABORADOR_BASE') THEN 1 ELSE 0 END
    SET @borra = CASE WHEN @p_tipoAccion IN ('HEREDAYELIMINA_CONFIGURACION_COLABORADOR_BASE', 'SOLO_ELIMINA_CONFIGURACION_COLABORADOR_BASE') THEN 1 ELSE 0 END
    IF @copia = 0 AND @borra = 0
    BEGIN
        RAISERROR('Acción de herencia no reconocida: %s.', 16, 1, @p_tipoAccion)
        RETURN
    END
    IF @copia = 1 AND NOT EXISTS (SELECT 1 FROM dbo.T_COLABORADOR WHERE COD_COLAB = @d)
    BEGIN
        RAISERROR('No existe el colaborador destino %d.', 16, 1, @d)
        RETURN
    END
    SELECT @supD = ISNULL(T_C_COD_COLAB, @d) FROM dbo.T_COLABORADOR WHERE COD_COLAB = @d
    IF OBJECT_ID('tempdb..#v') IS NOT NULL OR OBJECT_ID('#v') IS NOT NULL DROP TABLE #v
    CREATE TABLE #v (seccion varchar(3), anio int, mes varchar(12))
    INSERT INTO #v (seccion, anio, mes)
    SELECT 'SEG', CAST(RIGHT(LTRIM(RTRIM(value)), LEN(LTRIM(RTRIM(value))) - CHARINDEX('-', LTRIM(RTRIM(value)))) AS int),
           dbo.fn_nombreMesP360(dbo.fn_numeroMesP360(LEFT(LTRIM(RTRIM(value)), CHARINDEX('-', LTRIM(RTRIM(value))) - 1)))
    FROM STRING_SPLIT(ISNULL(@p_cadenaVersionesSegmentosxColaboradorOrigen, ''), ',') WHERE CHARINDEX('-', value) > 0 AND @p_heredaSegmentosxColaborador <> 0
    INSERT INTO #v (seccion, anio, mes)
    SELECT 'POB', CAST(RIGHT(LTRIM(RTRIM(value)), LEN(LTRIM(RTRIM(value))) - CHARINDEX('-', LTRIM(RTRIM(value)))) AS int),
           dbo.fn_nombreMesP360(dbo.fn_numeroMesP360(LEFT(LTRIM(RTRIM(value)), CHARINDEX('-', LTRIM(RTRIM(value))) - 1)))
    FROM STRING_SPLIT(ISNULL(@p_cadenaVersionesPoblacionesxColaboradorOrigen, ''), ',') WHERE CHARINDEX('-', value) > 0 AND @p_heredaPoblacionesxColaborador <> 0
    INSERT INTO #v (seccion, anio, mes)
    SELECT 'REP', CAST(RIGHT(LTRIM(RTRIM(value)), LEN(LTRIM(RTRIM(value))) - CHARINDEX('-', LTRIM(RTRIM(value)))) AS int),
           dbo.fn_nombreMesP360(dbo.fn_numeroMesP360(LEFT(LTRIM(RTRIM(value)), CHARINDEX('-', LTRIM(RTRIM(value))) - 1)))
    FROM STRING_SPLIT(ISNULL(@p_cadenaVersionesPesosRepresentacionVentasOrigen, ''), ',') WHERE CHARINDEX('-', value) > 0 AND @p_heredaPesosRepresentacionVentas <> 0
    INSERT INTO #v (seccion, anio, mes)
    SELECT 'COM', CAST(RIGHT(LTRIM(RTRIM(value)), LEN(LTRIM(RTRIM(value))) - CHARINDEX('-', LTRIM(RTRIM(value)))) AS int),
           dbo.fn_nombreMesP360(dbo.fn_numeroMesP360(LEFT(LTRIM(RTRIM(value)), CHARINDEX('-', LTRIM(RTRIM(value))) - 1)))
    FROM STRING_SPLIT(ISNULL(@p_cadenaVersionesPesosComisionesOrigen, ''), ',') WHERE CHARINDEX('-', value) > 0 AND @p_heredaPesosComisiones <> 0
    INSERT INTO #v (seccion, anio, mes)
    SELECT 'BRI', CAST(RIGHT(LTRIM(RTRIM(value)), LEN(LTRIM(RTRIM(value))) - CHARINDEX('-', LTRIM(RTRIM(value)))) AS int),
           dbo.fn_nombreMesP360(dbo.fn_numeroMesP360(LEFT(LTRIM(RTRIM(value)), CHARINDEX('-', LTRIM(RTRIM(value))) - 1)))
    FROM STRING_SPLIT(ISNULL(@p_cadenaVersionesBricksOrigen, ''), ',') WHERE CHARINDEX('-', value) > 0 AND @p_heredaBricks <> 0
    IF OBJECT_ID('tempdb..#f') IS NOT NULL OR OBJECT_ID('#f') IS NOT NULL DROP TABLE #f
    CREATE TABLE #f (cod_fichero int)
    IF @p_heredaFicheroMedico <> 0
        INSERT INTO #f (cod_fichero)
        SELECT f.cod_fichero FROM prescr.T_FICHERO f
        WHERE f.nombre IN (SELECT LTRIM(RTRIM(value)) FROM STRING_SPLIT(ISNULL(@p_cadenaVersionesPesosFicheroMedicoOrigen, ''), ','))
           OR CAST(f.cod_fichero AS varchar(12)) IN (SELECT LTRIM(RTRIM(value)) FROM STRING_SPLIT(ISNULL(@p_cadenaVersionesPesosFicheroMedicoOrigen, ''), ','))
    IF @copia = 1
    BEGIN
        DELETE FROM ddd.T_SEGMENTOSXCOLABORADOR WHERE COD_COLAB = @d AND EXISTS (SELECT 1 FROM #v v WHERE v.seccion = 'SEG' AND v.anio = ddd.T_SEGMENTOSXCOLABORADOR.ANIO AND v.mes = ddd.T_SEGMENTOSXCOLABORADOR.MES)
        INSERT INTO ddd.T_SEGMENTOSXCOLABORADOR (COD_SEG, COD_COLAB, ANIO, MES)
        SELECT t.COD_SEG, @d, t.ANIO, t.MES FROM ddd.T_SEGMENTOSXCOLABORADOR t INNER JOIN #v v ON v.seccion = 'SEG' AND v.anio = t.ANIO AND v.mes = t.MES WHERE t.COD_COLAB = @o
        DELETE FROM dbo.T_POBLACIONXREPRESXVISITA WHERE COD_COLAB = @d AND EXISTS (SELECT 1 FROM #v v WHERE v.seccion = 'POB' AND v.anio = dbo.T_POBLACIONXREPRESXVISITA.ANIO AND v.mes = dbo.T_POBLACIONXREPRESXVISITA.MES)
        INSERT INTO dbo.T_POBLACIONXREPRESXVISITA (ANIO, MES, COD_SUP, COD_COLAB, COD_POB, TIPO, fechaTransaccion, USUARIO)
        SELECT t.ANIO, t.MES, @supD, @d, t.COD_POB, t.TIPO, GETDATE(), LEFT(@p_usuario, 12)
        FROM dbo.T_POBLACIONXREPRESXVISITA t INNER JOIN #v v ON v.seccion = 'POB' AND v.anio = t.ANIO AND v.mes = t.MES WHERE t.COD_COLAB = @o
        DELETE FROM dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION WHERE COD_COLAB = @d
            AND EXISTS (SELECT 1 FROM #v v WHERE v.seccion = 'REP' AND v.anio = dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.ANIO AND v.mes = dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.MES)
        INSERT INTO dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION (ANIO, MES, COD_LINEA, COD_SEG, COD_POBL, COD_COLAB, COD_SUP, COD_LINEA_QUEAPOYA, COD_SEG_QUEAPOYA, TIPO,
            PORCENTAJE_ORIGINAL, PORCENTAJE_AJUSTADO, EXCLUSION_RX, VALIDACION, OBSERVACION, FECHATRANSACCION, USUARIO, FACTOR_ORIGINAL)
        SELECT t.ANIO, t.MES, t.COD_LINEA, t.COD_SEG, t.COD_POBL, @d, @supD, t.COD_LINEA_QUEAPOYA, t.COD_SEG_QUEAPOYA, t.TIPO,
               t.PORCENTAJE_ORIGINAL, t.PORCENTAJE_AJUSTADO, t.EXCLUSION_RX, t.VALIDACION, t.OBSERVACION, GETDATE(), LEFT(@p_usuario, 12), t.FACTOR_ORIGINAL
        FROM dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION t INNER JOIN #v v ON v.seccion = 'REP' AND v.anio = t.ANIO AND v.mes = t.MES WHERE t.COD_COLAB = @o
        DELETE FROM incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO WHERE COD_COLAB = @d
            AND EXISTS (SELECT 1 FROM #v v WHERE v.seccion = 'COM' AND v.anio = incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.ANIO
                        AND v.mes = incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.MES)
        INSERT INTO incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO (ANIO, MES, COD_COLAB, COD_PRODUCTO, PESO_RELATIVO_VENTA_BASE, PESO_RELATIVO_VENTA_GIRA,
            PESO_RELATIVO_AUDITORIA_RX, PESO_RELATIVO_AUDITORIA_MDO, USUARIO, PESO_RELATIVO_VENTA_BASE_NORMAL, PESO_RELATIVO_VENTA_GIRA_NORMAL, PESO_RELATIVO_RXoMDO_NORMAL,
            VALIDACION, FECHATRANSACCION)
        SELECT t.ANIO, t.MES, @d, t.COD_PRODUCTO, t.PESO_RELATIVO_VENTA_BASE, t.PESO_RELATIVO_VENTA_GIRA, t.PESO_RELATIVO_AUDITORIA_RX, t.PESO_RELATIVO_AUDITORIA_MDO,
               LEFT(@p_usuario, 20), t.PESO_RELATIVO_VENTA_BASE_NORMAL, t.PESO_RELATIVO_VENTA_GIRA_NORMAL, t.PESO_RELATIVO_RXoMDO_NORMAL, t.VALIDACION, GETDATE()
        FROM incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO t INNER JOIN #v v ON v.seccion = 'COM' AND v.anio = t.ANIO AND v.mes = t.MES WHERE t.COD_COLAB = @o
        DELETE FROM ddd.T_BRICK_REP_SEG WHERE COD_COLAB = @d AND EXISTS (SELECT 1 FROM #v v WHERE v.seccion = 'BRI' AND v.anio = ddd.T_BRICK_REP_SEG.ANIO AND v.mes = ddd.T_BRICK_REP_SEG.MES)
        INSERT INTO ddd.T_BRICK_REP_SEG (ANIO, MES, COD_COLAB, COD_SEG, COD_BRICK, TIPOVISITA, USUARIO)
        SELECT t.ANIO, t.MES, @d, t.COD_SEG, t.COD_BRICK, t.TIPOVISITA, @p_usuario FROM ddd.T_BRICK_REP_SEG t INNER JOIN #v v ON v.seccion = 'BRI' AND v.anio = t.ANIO AND v.mes = t.MES WHERE t.COD_COLAB = @o
        DELETE FROM prescr.T_CRUCE_FICHERO WHERE cod_colab = @d AND cod_fichero IN (SELECT cod_fichero FROM #f)
        INSERT INTO prescr.T_CRUCE_FICHERO (cod_fichero, cod_visitado, tipo_visitado, cod_colab, frecuencia)
        SELECT cod_fichero, cod_visitado, tipo_visitado, @d, frecuencia FROM prescr.T_CRUCE_FICHERO WHERE cod_colab = @o AND cod_fichero IN (SELECT cod_fichero FROM #f)
    END
    IF @borra = 1
    BEGIN
        DELETE FROM ddd.T_SEGMENTOSXCOLABORADOR WHERE COD_COLAB = @o AND EXISTS (SELECT 1 FROM #v v WHERE v.seccion = 'SEG' AND v.anio = ddd.T_SEGMENTOSXCOLABORADOR.ANIO AND v.mes = ddd.T_SEGMENTOSXCOLABORADOR.MES)
        DELETE FROM dbo.T_POBLACIONXREPRESXVISITA WHERE COD_COLAB = @o AND EXISTS (SELECT 1 FROM #v v WHERE v.seccion = 'POB' AND v.anio = dbo.T_POBLACIONXREPRESXVISITA.ANIO AND v.mes = dbo.T_POBLACIONXREPRESXVISITA.MES)
        DELETE FROM dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION WHERE COD_COLAB = @o
            AND EXISTS (SELECT 1 FROM #v v WHERE v.seccion = 'REP' AND v.anio = dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.ANIO AND v.mes = dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.MES)
        DELETE FROM incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO WHERE COD_COLAB = @o
            AND EXISTS (SELECT 1 FROM #v v WHERE v.seccion = 'COM' AND v.anio = incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.ANIO
                        AND v.mes = incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.MES)
        DELETE FROM ddd.T_BRICK_REP_SEG WHERE COD_COLAB = @o AND EXISTS (SELECT 1 FROM #v v WHERE v.seccion = 'BRI' AND v.anio = ddd.T_BRICK_REP_SEG.ANIO AND v.mes = ddd.T_BRICK_REP_SEG.MES)
        DELETE FROM prescr.T_CRUCE_FICHERO WHERE cod_colab = @o AND cod_fichero IN (SELECT cod_fichero FROM #f)
    END
END
GO
