-- Tipos tabla de los parámetros estructurados (SqlDbType.Structured).

-- Filtros de reportes (Module_FiltrosReportes.crearTablaFiltroReportes): @Lista, @p_forecast_lista_anios_objetivo.
CREATE TYPE [dbo].[Type_TablaFiltroReportes] AS TABLE (
    [token] int,
    [fecha] datetime,
    [anio] int,
    [mes] varchar(20),
    [cod_linea] varchar(20),
    [linea] varchar(100),
    [producto] varchar(100),
    [cod_item] varchar(20),
    [item] varchar(250),
    [cod_rep] varchar(20),
    [representante] varchar(100),
    [supervisor] varchar(100),
    [cod_poblacion] varchar(20),
    [poblacion] varchar(100),
    [ciudad] varchar(100),
    [region] varchar(100),
    [provincia] varchar(100),
    [codigo_campana] int,
    [opcion_comparacion] varchar(20),
    [agrupar_cubo_gerencial] int
)
GO

-- Despachos de pedidos (@items de mobile.GestionarDespachosPedidos).
CREATE TYPE [dbo].[Type_TablaDetalleItemsDespachos] AS TABLE (
    [cod_item] varchar(20),
    [numero_factura] varchar(50),
    [numero_lote] varchar(50),
    [fecha_vencimiento_lote] datetime,
    [cantidad_unidades_reales_despachada] int,
    [cantidad_unidades_bonificadas_despachada] int,
    [observaciones_despacho] varchar(400)
)
GO

-- Campos de dimensiones y medidas de analiticP360.SP_GetDataFactMultidimensional_P360.
CREATE TYPE [analiticP360].[Type_AggregationSQLFieldsDimensiones] AS TABLE (
    [QueryDimentionName] varchar(200),
    [QueryDimentionNameAlias] varchar(200)
)
GO

CREATE TYPE [analiticP360].[Type_AggregationSQLFieldsMedidasMultiperiodos] AS TABLE (
    [AggregationName] varchar(50),
    [QueryMeasureName] varchar(400),
    [QueryMeasureAlias] varchar(200)
)
GO
