-- Vistas de la base principal: SELECT simples sobre las tablas que leen.

CREATE VIEW [apps].[V_COLABORADOR] AS
SELECT CAST(c.COD_COLAB AS varchar(15)) AS codigo, c.NOMBRE AS empleado, f.FUNCION AS funcion, c.COD_COLAB AS cod_colab
FROM dbo.T_COLABORADOR c LEFT JOIN dbo.T_FUNCION f ON f.COD_FUNCION = c.COD_FUNCION
GO

CREATE VIEW [apps].[V_ITEMS] AS
SELECT i.ITEM_COD, i.ITEM + '(' + i.ITEM_COD + ')' AS ITEM, i.ITEM_ID, i.DES_COD, s.COD_LINEA, i.MARCA
FROM dbo.T_ITEMS i LEFT JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = i.COD_PRODUCTO
GO

CREATE VIEW [dashboards].[V_DASHBOARD_GERENCIAL_SELLIN] AS
SELECT v.fecha_ord, p.REGION AS region, p.PROVINCIA AS provincia, p.CIUDAD AS CIUDAD, s.COD_LINEA AS cod_linea, l.NOMBRE AS LINEA,
       s.DES_SEGMENTO AS PRODUCTO, v.COD_ITEM AS cod_item, v.UNIDADES AS unidades, v.VALOR_VENTA_NETO AS valor_venta_neto, 0 AS valor_plan
FROM dbo.T_VENTASREAL v
LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = v.POBL_COD
LEFT JOIN dbo.T_ITEMS i ON i.ITEM_ID = v.COD_ITEM
LEFT JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = i.COD_PRODUCTO
LEFT JOIN dbo.T_LINEAS l ON l.COD_LINEA = s.COD_LINEA
GO

CREATE VIEW [dashboards].[V_DASHBOARDS_P360] AS
SELECT DASHBOARD_URI, DASHBOARD_NOMBRE, DASHBOARD_DETALLE, LOGO_SMALL, LOGO, TIPO, ORDEN
FROM dashboards.T_DASHBOARDS_P360
GO

CREATE VIEW [dbo].[T_EJECUCIONES_RX] AS
SELECT DATENAME(month, fecha_ord) AS MES, CAST(ANIO AS varchar(4)) + '-' + DATENAME(month, fecha_ord) AS aniomes,
       CAST(ANIO AS varchar(4)) AS [AÑO], fecha_ord AS num_mes
FROM dbo.T_EJECUCIONES_PROCESOS WHERE PROCESO = 'FACT_RX'
GO

CREATE VIEW [dbo].[T_EJECUCIONES_DDD] AS
SELECT DATENAME(month, fecha_ord) AS MES, CAST(ANIO AS varchar(4)) + '-' + DATENAME(month, fecha_ord) AS aniomes,
       CAST(ANIO AS varchar(4)) AS [AÑO], fecha_ord AS num_mes
FROM dbo.T_EJECUCIONES_PROCESOS WHERE PROCESO = 'FACT_DDD'
GO

CREATE VIEW [dbo].[VENTAS_FAC] AS
SELECT CAST(ANIO AS varchar(4)) AS [AÑO], DATENAME(month, fecha_ord) AS MES,
       CAST(ANIO AS varchar(4)) + '-' + DATENAME(month, fecha_ord) AS aniomes, fecha_ord AS num_mes
FROM dbo.T_EJECUCIONES_PROCESOS WHERE PROCESO = 'DATA_ROTACION'
GO

CREATE VIEW [dbo].[V_FECHAS_DIARIOVENTAS] AS
SELECT CAST(ANIO AS varchar(4)) + '-' + DATENAME(month, fecha_ord) AS aniomes, CAST(ANIO AS varchar(4)) AS [AÑO],
       DATENAME(month, fecha_ord) AS MES, fecha_ord AS num_mes
FROM dbo.T_EJECUCIONES_PROCESOS WHERE PROCESO = 'FACT_VENTAS_DIARIAS'
GO

CREATE VIEW [dbo].[V_EJECUCIONES_PROCESOS] AS
SELECT PROCESO AS proceso, ANIO, MES, fecha_ord
FROM dbo.T_EJECUCIONES_PROCESOS
GO

CREATE VIEW [dbo].[V_VENTAS_FACT] AS
SELECT ANIO, MES, fecha_ord, COD_ITEM, COD_CLIDISTRIB, POBL_COD, COD_COLAB, UNIDADES, VALOR_VENTA_NETO
FROM dbo.T_VENTASREAL
GO

CREATE VIEW [dbo].[V_ROTACION_FACT] AS
SELECT ANIO, MES, fecha_ord, COD_ITEM, COD_CLIDISTRIB, POBL_COD, UNIDADES, VALORES
FROM dbo.T_ROTACION_FACT
GO

CREATE VIEW [dbo].[USAR_PEDIDOS] AS
SELECT h.cod_pedido, h.fecha_pedido, h.fecha_propuestaEntrega, h.cod_colab, c.NOMBRE AS colaborador, h.cod_visitado AS cod_cliente,
       cl.NOMBRE AS cliente, cl.DIRECCION AS direccion, h.despachador, h.nombre_contacto, h.observaciones, h.estado_pedido
FROM mobile.T_CABECERAPEDIDO_PED0001 h
LEFT JOIN dbo.T_COLABORADOR c ON c.COD_COLAB = h.cod_colab
LEFT JOIN dbo.T_CLIDISTRIB cl ON cl.COD_CLIDISTRIB = h.cod_visitado
GO

CREATE VIEW [dbo].[USAR_DETALLEPEDIDO] AS
SELECT d.cod_pedido, d.item_cod, i.ITEM AS item, d.unidades_reales, d.unidades_bonificadas, d.valor_venta_pvf, d.valor_venta_pvp, d.valor_descuento
FROM mobile.T_DETALLEPEDIDO_PED0002 d LEFT JOIN dbo.T_ITEMS i ON i.ITEM_ID = d.item_cod
GO

CREATE VIEW [dbo].[V_LINEAS] AS
SELECT COD_LINEA, NOMBRE AS LINEA, COD_NEGOCIO, COLORGRAFICA
FROM dbo.T_LINEAS
GO

CREATE VIEW [dbo].[V_NEGOCIO] AS
SELECT n.COD_NEGOCIO, n.NEGOCIO, n.COD_EMPRESA, e.EMPRESA
FROM dbo.T_NEGOCIO n INNER JOIN dbo.T_EMPRESA e ON e.COD_EMPRESA = n.COD_EMPRESA
GO

CREATE VIEW [dbo].[V_P360_MODULES] AS
SELECT module_id, module_name, module_tags, module_type, fechatransaccion, module_uri
FROM dbo.T_P360_MODULES
GO

CREATE VIEW [dbo].[V_ESPECIALIDADES_MEDICAS] AS
SELECT especialidad_id, especialidad_nombre, especialidad_abrev, especialidad_icono
FROM dbo.T_ESPECIALIDADES_MEDICAS
GO

CREATE VIEW [dbo].[V_CLASIFICACION_ATC] AS
SELECT id_atc, codigo_atc_level1, descripcion_atc_level1, codigo_atc_level2, descripcion_atc_level2, codigo_atc_level3, descripcion_atc_level3,
       codigo_atc_level4, descripcion_atc_level4, codigo_atc_level5, descripcion_atc_level5,
       ISNULL(codigo_atc_level1, '') + '/' + ISNULL(codigo_atc_level2, '') + '/' + ISNULL(codigo_atc_level3, '') + '/' + ISNULL(codigo_atc_level4, '') + '/' + ISNULL(codigo_atc_level5, '') AS arbol_codigos_atc,
       ISNULL(descripcion_atc_level1, '') + '/' + ISNULL(descripcion_atc_level2, '') + '/' + ISNULL(descripcion_atc_level3, '') + '/' + ISNULL(descripcion_atc_level4, '') + '/' + ISNULL(descripcion_atc_level5, '') AS arbol_descripciones_atc,
       ISNULL(codigo_atc_level5, '') + ' ' + ISNULL(descripcion_atc_level5, '') + ' (' + ISNULL(codigo_atc_level1, '') + ' ' + ISNULL(descripcion_atc_level1, '') + ')' AS arbol_codigosydescripciones_atc
FROM dbo.T_CLASIFICACION_ATC
GO

CREATE VIEW [dbo].[V_CLIENTES] AS
SELECT COD_CLIDISTRIB, CODIGO, NOMBRE, ISNULL(NOMBRE, '') + ' (' + COD_CLIDISTRIB + ')' AS NOMBRE_COMPLETO, TIPO, TIPO AS TIPO_VISITA,
       GRUPO_CADENA, GRUPO, CATEGORIA_CLIENTE, DISTRIBUIDOR, CUENTA_CLAVE, ATRIBUTO1, ATRIBUTO2, ATRIBUTO3, ATRIBUTO4, POBL_COD, COD_COLAB,
       ISNULL(DIRECCION2, DIRECCION) AS DIRECCION
FROM dbo.T_CLIDISTRIB
GO

CREATE VIEW [dbo].[V_COLABORADORES_ACTIVOS] AS
SELECT COD_COLAB AS cod_colab, T_C_COD_COLAB AS t_c_cod_colab, NOMBRE AS nombre
FROM dbo.T_COLABORADOR WHERE ESTADO = 1
GO

CREATE VIEW [dbo].[V_PanelFuerzaVentas] AS
SELECT c.COD_COLAB AS cod_colab, c.NOMBRE AS colaborador, f.FUNCION AS funcion, c.T_C_COD_COLAB AS cod_sup, s.NOMBRE AS supervisor, c.ESTADO AS estado
FROM dbo.T_COLABORADOR c
LEFT JOIN dbo.T_FUNCION f ON f.COD_FUNCION = c.COD_FUNCION
LEFT JOIN dbo.T_COLABORADOR s ON s.COD_COLAB = c.T_C_COD_COLAB
GO

CREATE VIEW [dbo].[V_INTERFASE_COLABORADOR] AS
SELECT c.COD_COLAB AS CODIGO, c.NOMBRE, c.email AS EMAIL, c.T_C_COD_COLAB AS CODIGO_SUPERVISOR, s.NOMBRE AS NOMBRE_SUPERVISOR, s.email AS EMAIL_SUPERVISOR,
       f.FUNCION, ISNULL(c.NOMBRE, '') + ' - ' + ISNULL(f.FUNCION, '') AS NOMBRE_PLUS,
       CASE WHEN c.ESTADO = 1 THEN 'ACTIVO' ELSE 'INACTIVO' END AS ESTADO_COLABORADOR,
       c.COD_TIPO, dbo.fn_obtieneTipoColaborador(c.COD_COLAB) AS FN_OBTIENETIPOCOLABORADOR
FROM dbo.T_COLABORADOR c
LEFT JOIN dbo.T_COLABORADOR s ON s.COD_COLAB = c.T_C_COD_COLAB
LEFT JOIN dbo.T_FUNCION f ON f.COD_FUNCION = c.COD_FUNCION
GO

CREATE VIEW [dbo].[V_INTERFASE_POBLACION] AS
SELECT POBL_COD, POBLACION, CIUDAD, PROVINCIA, REGION, DISTRITO, PAIS
FROM dbo.T_POBLACION
GO

CREATE VIEW [dbo].[V_INTERFASE_POBLACION_DDD] AS
SELECT DISTINCT provincia AS PROVINCIA
FROM ddd.T_BRICK_DDD
GO

CREATE VIEW [dbo].[V_APP_BRICK] AS
SELECT b.cod_brick, b.brick + ' (' + b.cod_brick + ')' AS brick, b.ciudad, b.provincia, b.pobl_cod
FROM ddd.T_BRICK_DDD b
GO

CREATE VIEW [ddd].[V_APP_SECTOR_BRICK] AS
SELECT cod_sector, sector AS SECTOR, pobl_cod
FROM ddd.T_SECTOR_BRICK
GO

CREATE VIEW [ddd].[V_APP_BRICKSXSECTOR] AS
SELECT bs.cod_sector, bs.cod_brick, b.brick + ' (' + b.cod_brick + ')' AS brick, s.sector, p.CIUDAD, p.PROVINCIA, p.REGION, p.DISTRITO, p.PAIS, p.POBLACION
FROM ddd.T_BRICKSXSECTOR bs
INNER JOIN ddd.T_BRICK_DDD b ON b.cod_brick = bs.cod_brick
INNER JOIN ddd.T_SECTOR_BRICK s ON s.cod_sector = bs.cod_sector
LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = s.pobl_cod
GO

CREATE VIEW [dbo].[V_APP_LABORATORIOS_DDD] AS
SELECT COD_LAB, COD_LAB + ' - ' + ISNULL(NOMBRE, '') AS LABORATORIO
FROM ddd.T_LABORATORIOS_DDD
GO

CREATE VIEW [dbo].[V_APP_LABORATORIOS_RX] AS
SELECT COD_LAB, COD_LAB + ' - ' + ISNULL(NOMBRE, '') AS LABORATORIO
FROM prescr.T_LABORATORIOS_RX
GO

CREATE VIEW [dbo].[V_APP_PRESENTACIONES_DDD] AS
SELECT cod_presentacion, presentacion + ' (' + ISNULL(producto, '') + ')' AS presentacion, cod_lab
FROM ddd.T_PRESENTACION_DDD
GO

CREATE VIEW [dbo].[V_APP_PRESENTACIONES_RX] AS
SELECT cod_presentacion, presentacion + ' (' + ISNULL(producto, '') + ')' AS presentacion, cod_lab
FROM prescr.T_PRESENTACION_RX
GO

CREATE VIEW [dbo].[V_SEGMENTOSXLINEA] AS
SELECT s.COD_SEG, s.DES_SEGMENTO, s.COD_LINEA, l.NOMBRE AS LINEA,
       s.DES_SEGMENTO + ' (' + CAST(s.COD_SEG AS varchar(12)) + ')' AS DES_COMPLETA_SEGMENTO,
       ISNULL(l.NOMBRE, '') + ' - ' + ISNULL(s.DES_SEGMENTO, '') AS DES_COMPLETA_PRODUCTO, s.APOYO
FROM ddd.T_SEGMENTOS s LEFT JOIN dbo.T_LINEAS l ON l.COD_LINEA = s.COD_LINEA
GO

CREATE VIEW [dbo].[VAPP_JERARQUIASEGMENTOSCOMPETITIVOS] AS
SELECT s.COD_SEG, l.NOMBRE AS LINEA, ISNULL(l.NOMBRE, '') + ' - ' + ISNULL(s.DES_SEGMENTO, '') AS DESC_COMPLETASEGMENTOPRODUCTO,
       CASE WHEN s.APOYO = 1 THEN 'APOYO' ELSE 'BASE' END AS TIPO
FROM ddd.T_SEGMENTOS s LEFT JOIN dbo.T_LINEAS l ON l.COD_LINEA = s.COD_LINEA
GO

CREATE VIEW [dbo].[VAPP_JERARQUIAGEOGRAFICA] AS
SELECT POBL_COD AS CODIGOPOBLACION, POBLACION AS POBLACIONHIJA, CIUDAD AS POBLACIONPADRE, 'POBLACION' AS TIPO
FROM dbo.T_POBLACION
GO

CREATE VIEW [dbo].[VAPP_JERARQUIAFECHASEJECUCION] AS
SELECT fecha_ord AS CODIGOFECHA, fecha_ord AS FECHAHIJA, DATEFROMPARTS(ANIO, 1, 1) AS FECHAPADRE, PROCESO AS TIPO
FROM dbo.T_EJECUCIONES_PROCESOS
GO

CREATE VIEW [dbo].[V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO] AS
SELECT CASE WHEN sa.COD_LINEA = sb.COD_LINEA THEN 'LINEA' ELSE 'CRUCE' END AS TIPOAPOYO,
       a.COD_SEG_QUEAPOYA, sa.DES_SEGMENTO AS DESC_SEG_QUEAPOYA, a.COD_SEG_APOYADO, sb.DES_SEGMENTO AS DESC_SEG_APOYADO, a.PESO_APOYO AS PESO_LINEA_APOYO
FROM dbo.T_CONFIGURACION_SEGMENTOS_APOYO a
LEFT JOIN ddd.T_SEGMENTOS sa ON sa.COD_SEG = a.COD_SEG_QUEAPOYA
LEFT JOIN ddd.T_SEGMENTOS sb ON sb.COD_SEG = a.COD_SEG_APOYADO
GO

CREATE VIEW [dbo].[V_APP_COLABORADOR360_PERFIL] AS
SELECT c.COD_COLAB, ISNULL(c.T_C_COD_COLAB, c.COD_COLAB) AS COD_SUP, c.COD_FUNCION AS COD_FUNCION_COLABORADOR, s.COD_FUNCION AS COD_FUNCION_SUPERVISOR,
       c.NOMBRE AS COLABORADOR, s.NOMBRE AS SUPERVISOR, fc.FUNCION AS FUNCION_COLABORADOR, fs.FUNCION AS FUNCION_SUPERVISOR, c.foto AS FOTO,
       c.COD_TIPO AS COD_TIPO_COLABORADOR
FROM dbo.T_COLABORADOR c
LEFT JOIN dbo.T_COLABORADOR s ON s.COD_COLAB = c.T_C_COD_COLAB
LEFT JOIN dbo.T_FUNCION fc ON fc.COD_FUNCION = c.COD_FUNCION
LEFT JOIN dbo.T_FUNCION fs ON fs.COD_FUNCION = s.COD_FUNCION
GO

CREATE VIEW [dbo].[V_APP_COLABORADOR360_SEGMENTOS] AS
SELECT sc.ANIO, sc.MES, s.COD_LINEA, sc.COD_SEG, sc.COD_COLAB, c.NOMBRE AS COLABORADOR, l.NOMBRE AS LINEA, s.DES_SEGMENTO AS SEGMENTO,
       c.T_C_COD_COLAB AS COD_SUP, sp.NOMBRE AS SUPERVISOR
FROM ddd.T_SEGMENTOSXCOLABORADOR sc
LEFT JOIN dbo.T_COLABORADOR c ON c.COD_COLAB = sc.COD_COLAB
LEFT JOIN dbo.T_COLABORADOR sp ON sp.COD_COLAB = c.T_C_COD_COLAB
LEFT JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = sc.COD_SEG
LEFT JOIN dbo.T_LINEAS l ON l.COD_LINEA = s.COD_LINEA
GO

CREATE VIEW [dbo].[V_APP_COLABORADOR360_BRICKS] AS
SELECT br.ANIO, br.MES, br.COD_COLAB, br.COD_SEG, br.COD_BRICK, s.COD_LINEA, c.T_C_COD_COLAB AS COD_SUP, sp.NOMBRE AS SUPERVISOR, c.NOMBRE AS COLABORADOR,
       l.NOMBRE AS LINEA, s.DES_SEGMENTO AS SEGMENTO, br.TIPOVISITA, p.REGION, p.PROVINCIA, p.CIUDAD,
       ISNULL(p.POBLACION, '') + ' (' + ISNULL(p.POBL_COD, '') + ')' AS POBLACION, b.brick AS BRICK
FROM ddd.T_BRICK_REP_SEG br
LEFT JOIN dbo.T_COLABORADOR c ON c.COD_COLAB = br.COD_COLAB
LEFT JOIN dbo.T_COLABORADOR sp ON sp.COD_COLAB = c.T_C_COD_COLAB
LEFT JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = br.COD_SEG
LEFT JOIN dbo.T_LINEAS l ON l.COD_LINEA = s.COD_LINEA
LEFT JOIN ddd.T_BRICK_DDD b ON b.cod_brick = br.COD_BRICK
LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = b.pobl_cod
GO

CREATE VIEW [dbo].[V_APP_COLABORADOR360_POBLACIONES] AS
SELECT r.ANIO, r.MES, r.COD_SUP, r.COD_COLAB, r.COD_POB, sp.NOMBRE AS SUPERVISOR, c.NOMBRE AS COLABORADOR,
       ISNULL(p.POBLACION, '') + ' (' + r.COD_POB + ')' AS POBLACION, r.TIPO AS TIPO_VISITA, p.REGION, p.PROVINCIA, p.CIUDAD
FROM dbo.T_POBLACIONXREPRESXVISITA r
LEFT JOIN dbo.T_COLABORADOR c ON c.COD_COLAB = r.COD_COLAB
LEFT JOIN dbo.T_COLABORADOR sp ON sp.COD_COLAB = r.COD_SUP
LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = r.COD_POB
GO

CREATE VIEW [dbo].[V_APP_POBLACIONXREPRESXVISITA_AUDIT] AS
SELECT a.COD_COLAB, c.NOMBRE AS COLABORADOR, a.COD_POB AS POBL_COD, ISNULL(p.POBLACION, '') + ' (' + ISNULL(a.COD_POB, '') + ')' AS POBLACION,
       a.TIPO, a.USUARIO, a.FECHA, a.OPERACION,
       CASE UPPER(a.MES) WHEN 'ENERO' THEN '01' WHEN 'FEBRERO' THEN '02' WHEN 'MARZO' THEN '03' WHEN 'ABRIL' THEN '04' WHEN 'MAYO' THEN '05'
            WHEN 'JUNIO' THEN '06' WHEN 'JULIO' THEN '07' WHEN 'AGOSTO' THEN '08' WHEN 'SEPTIEMBRE' THEN '09' WHEN 'SETIEMBRE' THEN '09'
            WHEN 'OCTUBRE' THEN '10' WHEN 'NOVIEMBRE' THEN '11' WHEN 'DICIEMBRE' THEN '12' ELSE LEFT(a.MES, 4) END AS MES,
       CAST(a.ANIO AS varchar(4)) AS ANIO
FROM dbo.T_POBLACIONXREPRESXVISITA_AUDIT a
LEFT JOIN dbo.T_COLABORADOR c ON c.COD_COLAB = a.COD_COLAB
LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = a.COD_POB
WHERE a.ID_AUDIT = (SELECT MAX(b.ID_AUDIT) FROM dbo.T_POBLACIONXREPRESXVISITA_AUDIT b WHERE b.COD_COLAB = a.COD_COLAB AND b.COD_POB = a.COD_POB)
GO

CREATE VIEW [dbo].[V_APP_COLABORADOR360_PESOSREPRESENTACION] AS
SELECT r.ANIO, r.MES, r.COD_LINEA, r.COD_LINEA_QUEAPOYA, r.COD_SEG, r.COD_SEG_QUEAPOYA, r.COD_SUP, r.COD_COLAB, r.COD_POBL,
       l.NOMBRE AS LINEA, la.NOMBRE AS LINEA_QUEAPOYA, s.DES_SEGMENTO AS SEGMENTO, sa.DES_SEGMENTO AS SEGMENTO_QUEAPOYA, c.NOMBRE AS COLABORADOR,
       r.TIPO AS TIPO_VISITA, r.PORCENTAJE_ORIGINAL, r.PORCENTAJE_AJUSTADO, p.POBLACION, sp.NOMBRE AS SUPERVISOR, p.REGION, p.PROVINCIA, p.CIUDAD,
       CAST(r.FACTOR_ORIGINAL AS varchar(35)) AS FACTOR_ORIGINAL
FROM dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION r
LEFT JOIN dbo.T_LINEAS l ON l.COD_LINEA = r.COD_LINEA
LEFT JOIN dbo.T_LINEAS la ON la.COD_LINEA = r.COD_LINEA_QUEAPOYA
LEFT JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = r.COD_SEG
LEFT JOIN ddd.T_SEGMENTOS sa ON sa.COD_SEG = r.COD_SEG_QUEAPOYA
LEFT JOIN dbo.T_COLABORADOR c ON c.COD_COLAB = r.COD_COLAB
LEFT JOIN dbo.T_COLABORADOR sp ON sp.COD_COLAB = r.COD_SUP
LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = r.COD_POBL
GO

CREATE VIEW [dbo].[V_APP_COLABORADOR360_PESOSCOMISIONES] AS
SELECT w.ANIO, w.MES, s.COD_LINEA, w.COD_PRODUCTO AS COD_SEG, w.COD_COLAB, l.NOMBRE AS LINEA, s.DES_SEGMENTO AS SEGMENTO, c.NOMBRE AS COLABORADOR,
       w.PESO_RELATIVO_VENTA_BASE_NORMAL, w.PESO_RELATIVO_VENTA_GIRA_NORMAL, w.PESO_RELATIVO_RXoMDO_NORMAL, w.PESO_RELATIVO_VENTA_BASE,
       w.PESO_RELATIVO_VENTA_GIRA, w.PESO_RELATIVO_AUDITORIA_RX, w.PESO_RELATIVO_AUDITORIA_MDO, c.T_C_COD_COLAB AS COD_SUP, sp.NOMBRE AS SUPERVISOR
FROM incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO w
LEFT JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = w.COD_PRODUCTO
LEFT JOIN dbo.T_LINEAS l ON l.COD_LINEA = s.COD_LINEA
LEFT JOIN dbo.T_COLABORADOR c ON c.COD_COLAB = w.COD_COLAB
LEFT JOIN dbo.T_COLABORADOR sp ON sp.COD_COLAB = c.T_C_COD_COLAB
GO

CREATE VIEW [dbo].[V_APP_FICHERO_MEDICO] AS
SELECT m.cedula, m.nombre_medico, e.especialidad_nombre AS especialidad, m.correo, m.telefono, m.direccion,
       ISNULL(p.POBLACION, '') + ' - ' + ISNULL(p.CIUDAD, '') + ' (' + ISNULL(m.pobl_cod, '') + ')' AS poblacion,
       ISNULL(b.brick, '') + ' (' + ISNULL(m.cod_brick, '') + ')' AS brick,
       c.NOMBRE AS colaborador, fc.FUNCION AS funcion_colaborador, sp.NOMBRE AS supervisor, fs.FUNCION AS funcion_supervisor,
       rk.ranking_decil, rk.ranking_quartil, rk.ranking_quintil, x.tipo_visitado, ISNULL(x.frecuencia, 0) AS frecuencia, x.cod_fichero, x.cod_colab,
       c.COD_FUNCION AS cod_funcion_colaborador, c.T_C_COD_COLAB AS cod_sup, sp.COD_FUNCION AS cod_funcion_supervisor,
       m.cod_medico_auditoria, m.cod_medico_fichero, m.pobl_cod, m.cod_brick
FROM prescr.T_CRUCE_FICHERO x
INNER JOIN dbo.T_PANEL_MEDICO m ON m.cod_medico_auditoria = x.cod_visitado
LEFT JOIN dbo.T_ESPECIALIDADES_MEDICAS e ON e.especialidad_id = m.especialidad_id
LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = m.pobl_cod
LEFT JOIN ddd.T_BRICK_DDD b ON b.cod_brick = m.cod_brick
LEFT JOIN dbo.T_COLABORADOR c ON c.COD_COLAB = x.cod_colab
LEFT JOIN dbo.T_FUNCION fc ON fc.COD_FUNCION = c.COD_FUNCION
LEFT JOIN dbo.T_COLABORADOR sp ON sp.COD_COLAB = c.T_C_COD_COLAB
LEFT JOIN dbo.T_FUNCION fs ON fs.COD_FUNCION = sp.COD_FUNCION
LEFT JOIN prescr.T_RANKING_MEDICO rk ON rk.cod_medico_auditoria = m.cod_medico_auditoria
GO

CREATE VIEW [dbo].[V_APP_COLABORADOR360_FICHEROMEDICO] AS
SELECT x.cod_colab AS COD_COLAB, x.cod_visitado AS COD_MEDICO, c.NOMBRE AS COLABORADOR, m.nombre_medico AS MEDICO, e.especialidad_nombre AS ESPECIALIDAD,
       p.REGION, p.PROVINCIA, p.CIUDAD, ISNULL(p.POBLACION, '') + ' (' + ISNULL(m.pobl_cod, '') + ')' AS POBLACION,
       c.T_C_COD_COLAB AS COD_SUP, sp.NOMBRE AS SUPERVISOR, x.cod_fichero AS COD_FICHERO, x.tipo_visitado AS TIPO_VISITADO
FROM prescr.T_CRUCE_FICHERO x
INNER JOIN dbo.T_PANEL_MEDICO m ON m.cod_medico_auditoria = x.cod_visitado
LEFT JOIN dbo.T_ESPECIALIDADES_MEDICAS e ON e.especialidad_id = m.especialidad_id
INNER JOIN dbo.T_POBLACION p ON p.POBL_COD = m.pobl_cod
LEFT JOIN dbo.T_COLABORADOR c ON c.COD_COLAB = x.cod_colab
LEFT JOIN dbo.T_COLABORADOR sp ON sp.COD_COLAB = c.T_C_COD_COLAB
GO

CREATE VIEW [prescr].[V_APP_PANELMEDICO] AS
SELECT m.cod_medico_auditoria, m.cod_medico_fichero, m.nombre_medico AS MEDICO, e.especialidad_nombre AS especialidad, e.especialidad_icono, m.direccion
FROM dbo.T_PANEL_MEDICO m LEFT JOIN dbo.T_ESPECIALIDADES_MEDICAS e ON e.especialidad_id = m.especialidad_id
GO

CREATE VIEW [prescr].[V_APP_CAMPANAS_PANELMEDICO] AS
SELECT CODIGO_CAMPANA, NOMBRE_CAMPANA AS CAMPANA, FECHAINICIO, FECHAFINAL, TIPO_CAMPANA
FROM prescr.T_CAMPANAS_PANELMEDICO
GO

CREATE VIEW [dbo].[V_MEDICOXCAMPANAS] AS
SELECT c.CODIGO_CAMPANA, c.NOMBRE_CAMPANA, c.DESCRIPCION_CAMPANA, c.FECHAINICIO, c.FECHAFINAL, c.TIPO_CAMPANA, mc.MEDICO
FROM dbo.T_MEDICOXCAMPANAS mc INNER JOIN prescr.T_CAMPANAS_PANELMEDICO c ON c.CODIGO_CAMPANA = mc.CODIGO_CAMPANA
GO

CREATE VIEW [prescr].[V_FICHERO] AS
SELECT cod_fichero, CAST(cod_fichero AS varchar(12)) + ' - ' + nombre AS nombre_completo, vigente, nombre, descripcion, observacion, valido_desde, valido_hasta
FROM prescr.T_FICHERO
GO

CREATE VIEW [dbo].[V_APP_PRESCRIPCIONES_RESUMIDO] AS
SELECT r.Mes, s.DES_SEGMENTO AS Segmento, r.PosicionProducto, t.DESCRIPCION AS Tipocolaborador, r.CodColab, c.NOMBRE AS Colaborador,
       f.FUNCION AS Funcion, r.LQ_0, r.MQ_0, r.LQ_1, r.MQ_1,
       CASE WHEN c.COD_COLAB IS NULL THEN 'SIN REGISTRO' ELSE 'OK' END AS ValidacionRegistro, r.Anio,
       CAST(r.CrecimientoMercado1 AS int) AS CrecimientoMercado, CAST(r.CrecimientoLaboratorio1 AS int) AS CrecimientoLaboratorio,
       CAST(r.ie1 AS int) AS ie, CAST(r.Incentivo1 AS int) AS Incentivo, r.LINEA, r.tipoPago, r.cod_segm,
       r.CrecimientoMercado1, r.CrecimientoLaboratorio1, r.ie1, r.Incentivo1,
       CAST(c.T_C_COD_COLAB AS varchar(30)) AS COD_SUP, sp.NOMBRE AS Supervisor, fs.FUNCION AS FuncionSupervisor
FROM dbo.T_PRESCRIPCIONES_RESUMIDO r
LEFT JOIN dbo.T_COLABORADOR c ON CAST(c.COD_COLAB AS varchar(12)) = r.CodColab
LEFT JOIN dbo.T_TIPOCOLABORADOR t ON t.COD_TIPO = c.COD_TIPO
LEFT JOIN dbo.T_FUNCION f ON f.COD_FUNCION = c.COD_FUNCION
LEFT JOIN dbo.T_COLABORADOR sp ON sp.COD_COLAB = c.T_C_COD_COLAB
LEFT JOIN dbo.T_FUNCION fs ON fs.COD_FUNCION = sp.COD_FUNCION
LEFT JOIN ddd.T_SEGMENTOS s ON CAST(s.COD_SEG AS varchar(12)) = r.cod_segm
GO

CREATE VIEW [dbo].[V_RESUMEN_RANKING] AS
SELECT r.fecha, r.anio, r.mes, r.rubro, r.cod_colab, r.IE, r.CumplimientoVta, r.VALOR, r.RANGO_INFERIOR, r.RANGO_SUPERIOR, r.PUNTAJE,
       c.NOMBRE, f.FUNCION AS funcion
FROM dbo.T_RESUMEN_RANKING r
LEFT JOIN dbo.T_COLABORADOR c ON c.COD_COLAB = r.cod_colab
LEFT JOIN dbo.T_FUNCION f ON f.COD_FUNCION = c.COD_FUNCION
GO

-- Estado de los procesos: cada ejecución que registran (T_EJECUCIONES_PROCESOS, status 0) y cada inconsistencia que deja
-- la validación integral (t_validaciones_Integrales_procesos, status 2).
CREATE VIEW [dbo].[V_APP_InformacionValidacionProcesos] AS
SELECT PROCESO AS Proceso, 'Periodo ' + CAST(ANIO AS varchar(4)) + '-' + MES AS DetalleProceso,
       ISNULL(CONVERT(varchar(19), fechaTransaccion, 120), '') + ' ' + ISNULL(usuario, '') AS DatosProceso, 'Ninguna' AS AccionaEjecutar, 0 AS validacion, CAST(NULL AS varbinary(max)) AS imagen
FROM dbo.T_EJECUCIONES_PROCESOS
UNION ALL
SELECT ISNULL(categoria, ''), LEFT(ISNULL(observaciones, ''), 100), ISNULL(valor_descriptivo, ''), ISNULL(accion, ''), 2, NULL
FROM dbo.t_validaciones_Integrales_procesos
GO

CREATE VIEW [dbo].[V_DETALLE_COMBOSYPACKS] AS
SELECT d.ITEM_ID_COMBO AS COMBOPACK_ITEM_ID, ic.ITEM_COD AS COMBOPACK_ITEM_COD_ALTERNO, ic.ITEM AS COMBOPACK_NOMBRE_ITEM,
       sc.DES_SEGMENTO AS COMBOPACK_PRODUCTO, lc.NOMBRE AS COMBOPACK_LINEA,
       d.ITEM_ID AS ITEMSCOMPONENTE_ITEM_ID, ix.ITEM_COD AS ITEMSCOMPONENTE_ITEM_COD_ALTERNO, ix.ITEM AS ITEMSCOMPONENTE_NOMBRE_ITEM,
       sx.DES_SEGMENTO AS ITEMSCOMPONENTE_PRODUCTO, lx.NOMBRE AS ITEMSCOMPONENTE_LINEA,
       d.CANTIDAD, ic.DES_COD AS COMBOPACK_DES_COD, d.PESO, d.CANTIDAD * d.PESO AS SUTOTAL_PESO
FROM dbo.T_DETALLE_COMBOSYPACKS d
LEFT JOIN dbo.T_ITEMS ic ON ic.ITEM_ID = d.ITEM_ID_COMBO
LEFT JOIN ddd.T_SEGMENTOS sc ON sc.COD_SEG = ic.COD_PRODUCTO
LEFT JOIN dbo.T_LINEAS lc ON lc.COD_LINEA = sc.COD_LINEA
LEFT JOIN dbo.T_ITEMS ix ON ix.ITEM_ID = d.ITEM_ID
LEFT JOIN ddd.T_SEGMENTOS sx ON sx.COD_SEG = ix.COD_PRODUCTO
LEFT JOIN dbo.T_LINEAS lx ON lx.COD_LINEA = sx.COD_LINEA
GO

CREATE VIEW [dbo].[V_DIAS_VACACIONES_AUSENCIAS_TNP] AS
SELECT v.id_vacacion_ausencia, v.cod_colab, c.T_C_COD_COLAB AS cod_sup, c.NOMBRE AS nombre_colaborador, s.NOMBRE AS nombre_supervisor, v.cod_visita,
       v.fecha_inicio_vacacion_ausencia, v.fecha_fin_vacacion_ausencia, v.tipo_vacacion_ausencia, v.motivo_vacacion_ausencia,
       v.estado_vacacion_ausencia, v.comentario_estado_vacacion_ausencia, v.fechaTransaccion, v.usuario, v.fechaAprobacion, v.usuarioAprobacion,
       DATEDIFF(hour, v.fecha_inicio_vacacion_ausencia, v.fecha_fin_vacacion_ausencia) AS duracion_horas_vacacion_ausencia,
       DATEDIFF(minute, v.fecha_inicio_vacacion_ausencia, v.fecha_fin_vacacion_ausencia) AS duracion_minutos_vacacion_ausencia
FROM calendarsP360.T_DIAS_VACACIONES_AUSENCIAS v
LEFT JOIN dbo.T_COLABORADOR c ON c.COD_COLAB = v.cod_colab
LEFT JOIN dbo.T_COLABORADOR s ON s.COD_COLAB = c.T_C_COD_COLAB
GO

CREATE VIEW [dbo].[V_ITEMS_FORECAST_ACCURACY] AS
SELECT i.ITEM_ID, i.ITEM + ' (' + i.ITEM_ID + ')' AS ITEM, l.NOMBRE AS LINEA, s.COD_LINEA
FROM dbo.T_ITEMS i
LEFT JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = i.COD_PRODUCTO
LEFT JOIN dbo.T_LINEAS l ON l.COD_LINEA = s.COD_LINEA
WHERE i.FORECAST_MODALIDAD IN ('forecast_InputandHistory', 'forecast_OnlyInput')
GO

CREATE VIEW [forecast].[V_FORECAST_ACCURACY_METRICS] AS
SELECT m.forecast_id, m.fecha_ord, m.item_id, s.COD_LINEA AS cod_linea, i.ITEM + ' (' + m.item_id + ')' AS nombre_item, s.DES_SEGMENTO AS producto,
       l.NOMBRE AS linea, m.forecast_unidades_sellin, m.forecast_unidades_auditoria_ventas, m.forecast_unidades_sugerido, m.forecast_diferencial_del_sugerido,
       m.forecast_accuracy_del_sugerido, m.forecast_accuracy_valoracion_del_sugerido, m.forecast_accuracy_decil_del_sugerido, m.forecast_unidades_ajustado,
       m.forecast_diferencial_del_ajustado, m.forecast_accuracy_del_ajustado, m.forecast_accuracy_valoracion_del_ajustado, m.forecast_accuracy_decil_del_ajustado,
       m.forecast_cambiado, m.forecast_recalculado, l.COLORGRAFICA AS linea_color, i.ITEM AS item, i.MARCA AS marca
FROM forecast.T_FORECAST_ACCURACY_METRICS m
LEFT JOIN dbo.T_ITEMS i ON i.ITEM_ID = m.item_id
LEFT JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = i.COD_PRODUCTO
LEFT JOIN dbo.T_LINEAS l ON l.COD_LINEA = s.COD_LINEA
GO

CREATE VIEW [incentivos].[V_TABLA_PAGOS] AS
SELECT cod_tablapagos, descripcionCorta AS descripcion, descripcionLarga, excluirDevoluciones
FROM incentivos.T_TABLA_PAGOS
GO

CREATE VIEW [incentivos].[V_VERSION_PAGOS] AS
SELECT cod_versionpagos, ISNULL(version, '') + ' - ' + ISNULL(descripcion, '') AS descripcion, vigente
FROM incentivos.T_VERSION_PAGOS
GO

CREATE VIEW [distrib].[V_porcentajes_distribucion] AS
SELECT CAST(d.anio AS varchar(4)) AS anio, d.[PLAN], d.cod_item, i.ITEM + ' (' + d.cod_item + ')' AS ITEM, d.cod_clidistri, c.DISTRIBUIDOR, d.cod_pob,
       p.DISTRITO, p.PROVINCIA, p.REGION, p.POBLACION, d.porcentaje_unidades, d.porcentaje_valores
FROM distrib.T_porcentajes_distribucion d
LEFT JOIN dbo.T_ITEMS i ON i.ITEM_ID = d.cod_item
LEFT JOIN dbo.T_CLIDISTRIB c ON c.COD_CLIDISTRIB = d.cod_clidistri
LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = d.cod_pob
GO

CREATE VIEW [dbo].[V_APP_PLAN_VENTAS_SIN_DISTRIBUIR] AS
SELECT v.[PLAN], v.ANIO, v.MES, v.ITM_COD, l.NOMBRE AS LINEA, s.DES_SEGMENTO AS PRODUCTO, i.ITEM, v.QTY, v.NUR, v.QTY * v.NUR AS USD,
       v.QTY_AJUSTADO, v.USD_AJUSTADO, v.METODO_AJUSTE, v.AJUSTADO, v.PRESUPUESTO_COSTO_VENTAS, v.PRESUPUESTO_COSTO_VENTAS_AJUSTADO, v.FECHA_ORD
FROM distrib.T_PLAN_VENTAS v
LEFT JOIN dbo.T_ITEMS i ON i.ITEM_ID = v.ITM_COD
LEFT JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = i.COD_PRODUCTO
LEFT JOIN dbo.T_LINEAS l ON l.COD_LINEA = s.COD_LINEA
WHERE v.DISTRIBUIDO = 0
GO

CREATE VIEW [dbo].[v_APP_aplicacion_porcentajes_distribucion] AS
SELECT d.[PLAN] AS [plan], d.ANIO AS anio, d.MES AS mes, d.FECHA_ORD AS fecha_ord, p.DISTRITO AS distrito, p.REGION AS region, p.PROVINCIA AS provincia,
       p.POBLACION AS poblacion, s.COD_LINEA AS lin_cod, l.NOMBRE AS linea, d.COD_ITEM AS cod_item, i.ITEM + ' (' + d.COD_ITEM + ')' AS item,
       i.COD_PRODUCTO AS cod_producto, s.DES_SEGMENTO AS producto, i.MARCA AS marca, i.CATEGORIA AS categoria, i.FAMILIA1 AS familia1,
       d.COD_CLIDISTRIB AS cod_clidistri, c.NOMBRE AS clidistri, c.GRUPO AS grupo_clidistri, c.CATEGORIA_CLIENTE AS categoria_clidistri,
       d.COD_POB AS cod_pob, d.PORCENTAJE_UNIDADES AS porcentaje_unidades, d.PORCENTAJE_VALORES AS porcentaje_valores, d.UNIDADES AS unidades,
       d.VALORES AS valores, d.NUR AS nur, d.UNIDADES_ANIO_N_1 AS unidades_anio_n_1, d.VALORES_ANIO_N_1 AS valores_anio_n_1,
       d.PRESUPUESTO_COSTO_VENTAS AS presupuesto_costo_ventas
FROM distrib.T_PRESUPUESTO_DISTRIBUIDO d
LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = d.COD_POB
LEFT JOIN dbo.T_ITEMS i ON i.ITEM_ID = d.COD_ITEM
LEFT JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = i.COD_PRODUCTO
LEFT JOIN dbo.T_LINEAS l ON l.COD_LINEA = s.COD_LINEA
LEFT JOIN dbo.T_CLIDISTRIB c ON c.COD_CLIDISTRIB = d.COD_CLIDISTRIB
GO

CREATE VIEW [dbo].[V_PLAN_SIGUIENTE_MES] AS
SELECT d.FECHA_ORD AS fecha_ord, 'PRESUPUESTO' AS origen_informacion, p.DISTRITO AS distrito, p.REGION AS region, p.PROVINCIA AS provincia,
       p.POBLACION AS poblacion, ISNULL(l.NOMBRE, '') + ' (' + ISNULL(s.COD_LINEA, '') + ')' AS linea, s.COD_SEG AS cod_seg,
       s.DES_SEGMENTO AS producto, ISNULL(i.ITEM, '') + ' (' + d.COD_ITEM + ')' AS presentacion, r.TIPO AS tipo_visita,
       sp.NOMBRE AS supervisor, cb.NOMBRE AS colaborador, d.COD_CLIDISTRIB AS cod_clidistrib, c.NOMBRE AS cliente_distribuidor,
       c.GRUPO AS grupo_cliente, c.CATEGORIA_CLIENTE AS categoria_cliente, d.UNIDADES AS unidades_plan, d.VALORES AS valor_plan
FROM distrib.T_PRESUPUESTO_DISTRIBUIDO d
LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = d.COD_POB
INNER JOIN dbo.T_ITEMS i ON i.ITEM_ID = d.COD_ITEM
INNER JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = i.COD_PRODUCTO
LEFT JOIN dbo.T_LINEAS l ON l.COD_LINEA = s.COD_LINEA
LEFT JOIN dbo.T_CLIDISTRIB c ON c.COD_CLIDISTRIB = d.COD_CLIDISTRIB
LEFT JOIN dbo.T_POBLACIONXREPRESXVISITA r ON r.ANIO = d.ANIO AND r.MES = d.MES AND r.COD_POB = d.COD_POB
LEFT JOIN dbo.T_COLABORADOR cb ON cb.COD_COLAB = r.COD_COLAB
LEFT JOIN dbo.T_COLABORADOR sp ON sp.COD_COLAB = r.COD_SUP
WHERE d.FECHA_ORD >= DATEADD(month, DATEDIFF(month, 0, GETDATE()) + 1, 0)
  AND d.FECHA_ORD < DATEADD(month, DATEDIFF(month, 0, GETDATE()) + 2, 0)
GO

CREATE VIEW [mobile].[V_CATALOGOS_MOBILE] AS
SELECT CatalogID, Catalog_type_code, Catalog_type, Catalog_name_code, Catalog_name
FROM mobile.T_CATALOGOS_MOBILE
GO

CREATE VIEW [mobile].[V_CABECERAPEDIDO_PED0001] AS
SELECT DATEFROMPARTS(YEAR(h.fecha_pedido), MONTH(h.fecha_pedido), 1) AS fecha_ord, h.fecha_pedido, h.fecha_propuestaEntrega, h.fecha_propuestaPago,
       h.cod_pedido, DATEDIFF(day, h.fecha_pedido, h.fecha_entrega_pedido) AS lead_time_pedido, h.despachador AS despachador_pedido,
       h.cod_colab, ISNULL(c.NOMBRE, '') + ' (' + CAST(h.cod_colab AS varchar(12)) + ')' AS colaborador, c.T_C_COD_COLAB AS cod_sup, sp.NOMBRE AS supervisor,
       h.tipo_visitado, h.cod_visitado, cl.GRUPO AS grupo_cliente, cl.CATEGORIA_CLIENTE AS categoria_cliente, cl.GRUPO_CADENA AS cadena_cliente,
       cl.NOMBRE AS cliente, ISNULL(cl.DIRECCION2, cl.DIRECCION) AS direccion, h.id_rutero, h.despachador, h.nombre_contacto, h.observaciones,
       h.estado_pedido, h.nombreArchivoEvidencia, h.archivo_evidencia, p.DISTRITO AS distrito, p.PROVINCIA AS provincia, p.REGION AS region,
       p.CIUDAD AS ciudad, p.POBLACION AS poblacion, h.latitud, h.longitud
FROM mobile.T_CABECERAPEDIDO_PED0001 h
LEFT JOIN dbo.T_COLABORADOR c ON c.COD_COLAB = h.cod_colab
LEFT JOIN dbo.T_COLABORADOR sp ON sp.COD_COLAB = c.T_C_COD_COLAB
LEFT JOIN dbo.T_CLIDISTRIB cl ON cl.COD_CLIDISTRIB = h.cod_visitado
LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = cl.POBL_COD
GO

CREATE VIEW [mobile].[V_DESPACHOSPEDIDO_PED0004] AS
SELECT d.cod_despacho, d.cod_pedido, d.CUD, d.cod_item, i.ITEM AS item, s.DES_SEGMENTO AS producto, l.NOMBRE AS linea, i.MARCA AS marca,
       i.CATEGORIA AS categoria, d.numero_lote, DATEDIFF(day, GETDATE(), d.fecha_vencimiento_lote) AS vida_util, d.numero_factura,
       d.fecha_vencimiento_lote, d.unidades_reales_despachadas, d.unidades_bonificadas_despachadas, d.fecha_despacho, d.estado_despacho, d.observaciones
FROM mobile.T_DESPACHOSPEDIDO_PED0004 d
LEFT JOIN dbo.T_ITEMS i ON i.ITEM_ID = d.cod_item
LEFT JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = i.COD_PRODUCTO
LEFT JOIN dbo.T_LINEAS l ON l.COD_LINEA = s.COD_LINEA
GO

CREATE VIEW [mobile].[V_REPORTE_HISTORICO_PEDIDOS] AS
SELECT h.cod_pedido, h.fecha_pedido, h.fecha_entrega_pedido, DATEDIFF(day, h.fecha_pedido, h.fecha_entrega_pedido) AS lead_time_pedido,
       h.despachador AS despachador_pedido, h.estado_pedido, h.cod_visitado AS cod_cliente, h.tipo_visitado, cl.GRUPO AS grupo_cliente,
       cl.CATEGORIA_CLIENTE AS categoria_cliente, cl.GRUPO_CADENA AS cadena_cliente, cl.NOMBRE AS cliente, ISNULL(cl.DIRECCION2, cl.DIRECCION) AS direccion,
       h.nombre_contacto, h.cod_colab, ISNULL(c.NOMBRE, '') + ' (' + CAST(h.cod_colab AS varchar(12)) + ')' AS colaborador, c.T_C_COD_COLAB AS cod_sup,
       sp.NOMBRE AS supervisor, s.COD_LINEA AS cod_linea, l.NOMBRE AS linea, s.DES_SEGMENTO AS producto, i.CATEGORIA AS categoria_item,
       i.FAMILIA1 AS familia_item, d.item_cod, i.ITEM AS item, i.MARCA AS marca, d.estado_item, p.DISTRITO AS distrito, p.PROVINCIA AS provincia,
       p.REGION AS region, p.CIUDAD AS ciudad, p.POBLACION AS poblacion, d.unidades_reales AS pedido_unidades_reales,
       d.unidades_bonificadas AS pedido_unidades_bonificadas, ISNULL(dp.reales, 0) AS unidades_reales_despachadas,
       ISNULL(dp.bonificadas, 0) AS unidades_bonificadas_despachadas, d.unidades_reales - ISNULL(dp.reales, 0) AS saldo_unidades,
       d.unidades_bonificadas - ISNULL(dp.bonificadas, 0) AS saldo_bonificaciones, d.valor_venta_pvf AS pedido_valor_venta_pvf,
       d.valor_venta_pvp AS pedido_valor_venta_pvp, d.valor_descuento AS pedido_valor_descuento, d.costo AS pedido_costo,
       CAST(d.valor_venta_pvf - d.costo AS int) AS pedido_utilidad, t.pvf AS subtotal_pedido_valor_venta_pvf, t.pvp AS subtotal_pedido_valor_venta_pvp,
       t.descuento AS subtotal_pedido_valor_descuento, t.costo AS subtotal_pedido_costo, CAST(t.pvf - t.costo AS int) AS subtotal_pedido_utilidad,
       h.observaciones, h.latitud, h.longitud, cl.NUMERO_FISCAL AS numero_fiscal, cm.Catalog_name AS motivo_estado_pedido
FROM mobile.T_CABECERAPEDIDO_PED0001 h
INNER JOIN mobile.T_DETALLEPEDIDO_PED0002 d ON d.cod_pedido = h.cod_pedido
LEFT JOIN (SELECT cod_pedido, cod_item, SUM(unidades_reales_despachadas) AS reales, SUM(unidades_bonificadas_despachadas) AS bonificadas
           FROM mobile.T_DESPACHOSPEDIDO_PED0004 GROUP BY cod_pedido, cod_item) dp ON dp.cod_pedido = d.cod_pedido AND dp.cod_item = d.item_cod
LEFT JOIN (SELECT cod_pedido, SUM(valor_venta_pvf) AS pvf, SUM(valor_venta_pvp) AS pvp, SUM(valor_descuento) AS descuento, SUM(costo) AS costo
           FROM mobile.T_DETALLEPEDIDO_PED0002 GROUP BY cod_pedido) t ON t.cod_pedido = h.cod_pedido
LEFT JOIN dbo.T_COLABORADOR c ON c.COD_COLAB = h.cod_colab
LEFT JOIN dbo.T_COLABORADOR sp ON sp.COD_COLAB = c.T_C_COD_COLAB
LEFT JOIN dbo.T_CLIDISTRIB cl ON cl.COD_CLIDISTRIB = h.cod_visitado
LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = cl.POBL_COD
LEFT JOIN dbo.T_ITEMS i ON i.ITEM_ID = d.item_cod
LEFT JOIN ddd.T_SEGMENTOS s ON s.COD_SEG = i.COD_PRODUCTO
LEFT JOIN dbo.T_LINEAS l ON l.COD_LINEA = s.COD_LINEA
LEFT JOIN mobile.T_CATALOGOS_MOBILE cm ON cm.CatalogID = h.estado_pedido_motivo_CatalogID
GO

CREATE VIEW [mobile].[V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO] AS
SELECT h.cod_visitado AS cod_cliente, h.cod_pedido, h.estado_pedido, h.fecha_pedido, h.fecha_entrega_pedido, h.despachador AS despachador_pedido,
       cl.NOMBRE AS cliente, h.tipo_visitado, cl.GRUPO AS grupo_cliente, cl.CATEGORIA_CLIENTE AS categoria_cliente, cl.GRUPO_CADENA AS cadena_cliente,
       p.CIUDAD AS ciudad, ISNULL(cl.DIRECCION2, cl.DIRECCION) AS direccion, h.nombre_contacto, sp.NOMBRE AS supervisor, c.NOMBRE AS colaborador,
       h.observaciones, h.latitud, h.longitud, t.reales AS pedido_unidades_reales, t.bonificadas AS pedido_unidades_bonificadas,
       ISNULL(dp.reales, 0) AS unidades_reales_despachadas, ISNULL(dp.bonificadas, 0) AS unidades_bonificadas_despachadas,
       t.reales - ISNULL(dp.reales, 0) AS saldo_unidades, t.bonificadas - ISNULL(dp.bonificadas, 0) AS saldo_bonificaciones,
       t.pvf AS pedido_valor_venta_pvf, t.pvp AS pedido_valor_venta_pvp, t.descuento AS pedido_valor_descuento,
       t.pvf AS subtotal_pedido_valor_venta_pvf, t.pvp AS subtotal_pedido_valor_venta_pvp, t.descuento AS subtotal_pedido_valor_descuento
FROM mobile.T_CABECERAPEDIDO_PED0001 h
LEFT JOIN (SELECT cod_pedido, SUM(unidades_reales) AS reales, SUM(unidades_bonificadas) AS bonificadas, SUM(valor_venta_pvf) AS pvf,
                  SUM(valor_venta_pvp) AS pvp, SUM(valor_descuento) AS descuento
           FROM mobile.T_DETALLEPEDIDO_PED0002 GROUP BY cod_pedido) t ON t.cod_pedido = h.cod_pedido
LEFT JOIN (SELECT cod_pedido, SUM(unidades_reales_despachadas) AS reales, SUM(unidades_bonificadas_despachadas) AS bonificadas
           FROM mobile.T_DESPACHOSPEDIDO_PED0004 GROUP BY cod_pedido) dp ON dp.cod_pedido = h.cod_pedido
LEFT JOIN dbo.T_COLABORADOR c ON c.COD_COLAB = h.cod_colab
LEFT JOIN dbo.T_COLABORADOR sp ON sp.COD_COLAB = c.T_C_COD_COLAB
LEFT JOIN dbo.T_CLIDISTRIB cl ON cl.COD_CLIDISTRIB = h.cod_visitado
LEFT JOIN dbo.T_POBLACION p ON p.POBL_COD = cl.POBL_COD
GO
