-- Tablas de la base principal.

CREATE TABLE [calendarsP360].[T_DIAS_VACACIONES_AUSENCIAS] (
    [id_vacacion_ausencia] int IDENTITY(1,1) NOT NULL,
    [cod_colab] int NOT NULL,
    [cod_visita] int,
    [fecha_inicio_vacacion_ausencia] datetime NOT NULL,
    [fecha_fin_vacacion_ausencia] datetime,
    [tipo_vacacion_ausencia] varchar(25) NOT NULL,
    [motivo_vacacion_ausencia] varchar(2000) NOT NULL,
    [estado_vacacion_ausencia] varchar(50),
    [comentario_estado_vacacion_ausencia] varchar(500),
    [fechaTransaccion] datetime,
    [usuario] varchar(50),
    [fechaAprobacion] datetime,
    [usuarioAprobacion] varchar(100),
    [fecha_vacacion_ausencia] datetime,
    PRIMARY KEY ([id_vacacion_ausencia])
)
GO

CREATE TABLE [dbo].[T_CLIDISTRIB] (
    [COD_CLIDISTRIB] varchar(20) NOT NULL,
    [CODIGO] varchar(25) NOT NULL,
    [NOMBRE] varchar(150),
    [TIPO] varchar(1) NOT NULL,
    [GRUPO] varchar(25),
    [CATEGORIA_CLIENTE] varchar(25),
    [DISTRIBUIDOR] varchar(40),
    [DIRECCION] varchar(100),
    [NOMBRE_ALTERNO] varchar(80),
    [GRUPO_CADENA] varchar(40),
    [POBL_COD] varchar(12),
    [LATITUD] float,
    [LONGITUD] float,
    [CODIGO_EMPRESA] varchar(10),
    [COD_BRICK] varchar(20),
    [COD_NEGOCIO] int NOT NULL,
    [CUENTA_CLAVE] bit,
    [TELEFONO] varchar(20),
    [NUMERO_FISCAL] varchar(30),
    [EMAIL] varchar(80),
    [ATRIBUTO1] varchar(80),
    [ATRIBUTO2] varchar(80),
    [ATRIBUTO3] varchar(80),
    [ATRIBUTO4] varchar(80),
    [COD_COLAB] int,
    [APLICA_MOBILE] bit,
    [DIRECCION2] varchar(300),
    PRIMARY KEY ([COD_CLIDISTRIB])
)
GO

CREATE TABLE [dbo].[T_COLABORADOR] (
    [COD_COLAB] int NOT NULL,
    [COD_TIPO] int,
    [T_C_COD_COLAB] int,
    [CODIGO] varchar(15),
    [NOMBRE] varchar(50),
    [APLICAINCENTIVOS_VTAROT] bit,
    [APLICAINCENTIVOS_HOSPI] bit,
    [APLICAINCENTIVOS_DDD] bit,
    [APLICAINCENTIVOS_RX] bit,
    [COD_FUNCION] int,
    [COD_FUNCION_ALTERNA] int,
    [ESTADO] int,
    [DISTRITO_SUPERVISOR] varchar(5),
    [cod_tablapagos] int,
    [fecha_ingreso] datetime,
    [fecha_egreso] datetime,
    [fecha_nacimiento] datetime,
    [fechacreacion] datetime,
    [email] varchar(50),
    [COD_EMPRESA] varchar(10),
    [genero] char(1),
    [USUARIO] varchar(50),
    [MODALIDAD_CUOTA_VISITAS] varchar(7),
    [VISITAS_PREVISTAS_DIARIAS_MEDICOS] int,
    [VISITAS_PREVISTAS_MENSUALES_MEDICOS] int,
    [VISITAS_PREVISTAS_DIARIAS_CLIENTES] int,
    [VISITAS_PREVISTAS_MENSUALES_CLIENTES] int,
    [foto] varbinary(max),
    PRIMARY KEY ([COD_COLAB])
)
GO

CREATE TABLE [dbo].[T_CONFIGURACION_SEGMENTOS_APOYO] (
    [COD_SEG_QUEAPOYA] int NOT NULL,
    [COD_SEG_APOYADO] int NOT NULL,
    [PESO_APOYO] decimal(10,2),
    [FECHATRANSACCION] datetime,
    [USUARIO] varchar(12),
    PRIMARY KEY ([COD_SEG_QUEAPOYA], [COD_SEG_APOYADO])
)
GO

CREATE TABLE [dbo].[T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR] (
    [COD_CANAL_DISTRIBUIDOR] varchar(40) NOT NULL,
    [COD_CLIDISTRIB] varchar(20) NOT NULL,
    [DISTRIBUIDOR] varchar(40) NOT NULL,
    [CANAL_DISTRIBUIDOR] varchar(200),
    [COD_EMPRESA] varchar(10),
    [fechaTransaccion] datetime,
    [usuario] varchar(12),
    PRIMARY KEY ([COD_CANAL_DISTRIBUIDOR], [COD_CLIDISTRIB], [DISTRIBUIDOR])
)
GO

CREATE TABLE [dbo].[T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR] (
    [ITEM_COD_DISTRIBUIDOR] varchar(40) NOT NULL,
    [DISTRIBUIDOR] varchar(40) NOT NULL,
    [ITEM_COD] varchar(20) NOT NULL,
    [ITEM_DISTRIBUIDOR] varchar(200),
    [usuario] varchar(12),
    [ITEM_COD_DISTRIBUIDOR_PEDIDOS] varchar(40),
    PRIMARY KEY ([ITEM_COD_DISTRIBUIDOR], [DISTRIBUIDOR], [ITEM_COD])
)
GO

CREATE TABLE [dbo].[T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDOR] (
    [POBL_COD_DISTRIBUIDOR] varchar(40) NOT NULL,
    [POBLACION_DISTRIBUIDOR] varchar(200),
    [REGION_DISTRIBUIDOR] varchar(40),
    [DISTRIBUIDOR] varchar(40) NOT NULL,
    [POBL_COD] varchar(12) NOT NULL,
    [usuario] varchar(12),
    PRIMARY KEY ([DISTRIBUIDOR], [POBL_COD], [POBL_COD_DISTRIBUIDOR])
)
GO

CREATE TABLE [dbo].[T_DEP] (
    [ID] varchar(20) NOT NULL,
    [ID_DEP] varchar(20),
    [DETALLE] varchar(150),
    PRIMARY KEY ([ID])
)
GO

CREATE TABLE [dbo].[T_DETALLE_COMBOSYPACKS] (
    [ITEM_ID_COMBO] varchar(20) NOT NULL,
    [ITEM_ID] varchar(20) NOT NULL,
    [CANTIDAD] int NOT NULL,
    [PESO] decimal(20,17) NOT NULL,
    [ID_COMBOS_PACKS] int IDENTITY(1,1) NOT NULL,
    PRIMARY KEY ([ID_COMBOS_PACKS])
)
GO

CREATE TABLE [dbo].[t_distribuidores] (
    [distribuidor] varchar(40) NOT NULL,
    [fantasiacomercial] varchar(100),
    PRIMARY KEY ([distribuidor])
)
GO

CREATE TABLE [dbo].[T_FUNCION] (
    [COD_FUNCION] int NOT NULL,
    [FUNCION] nvarchar(150),
    [DESCRIPCION] nvarchar(150),
    [TABLAPAGOS] nvarchar(20),
    [FUNC_ABREV] varchar(3),
    [COD_EMPRESA] varchar(10),
    PRIMARY KEY ([COD_FUNCION])
)
GO

CREATE TABLE [dbo].[T_ITEMS] (
    [ITEM_COD] varchar(20),
    [ITEM_ID] varchar(20) NOT NULL,
    [ITEM] varchar(200),
    [DES_COD] varchar(20) NOT NULL,
    [STATUS] varchar(12),
    [APLICACORE] bit,
    [APLICAINCENTIVOS] bit,
    [MARCA] varchar(80),
    [VERSION] varchar(80),
    [CATEGORIA] varchar(80),
    [FAMILIA1] varchar(80),
    [FAMILIA2] varchar(80),
    [FAMILIA3] varchar(80),
    [EAN_COD] varchar(30),
    [UPC_COD] varchar(30),
    [FACTOR_CONVERSION] decimal(20,10),
    [UNIDADES_PAQUETE] int,
    [COD_PRODUCTO] int,
    [TAMANIO_LOTE] decimal(20,10),
    [ATRIBUTO1] varchar(80),
    [ATRIBUTO2] varchar(80),
    [ATRIBUTO3] varchar(80),
    [ATRIBUTO4] varchar(80),
    [APLICA_MOBILE] bit,
    [DISPLAYS_PAQUETE] int,
    [FORECAST_MODALIDAD] varchar(28),
    [COD_PRESENTACION_RX] int,
    [COD_PRESENTACION_DDD] int,
    [usuario] varchar(12),
    [FOTO] varbinary(max),
    PRIMARY KEY ([ITEM_ID])
)
GO

CREATE TABLE [dbo].[T_LINEAS] (
    [COD_LINEA] varchar(5) NOT NULL,
    [COD_NEGOCIO] int,
    [ISOPOOL] bit,
    [LINEAPAGA] bit,
    [ISGRAFICA] bit,
    [COLORGRAFICA] int,
    [NOMBRE] varchar(50),
    PRIMARY KEY ([COD_LINEA])
)
GO

CREATE TABLE [dbo].[T_LOG_CONECCIONYACCIONES] (
    [USUARIO] varchar(50),
    [IP] varchar(200),
    [ACCION] varchar(2000),
    [FUENTE] varchar(20),
    [ORIGEN] varchar(400),
    [FECHA] datetime DEFAULT GETDATE()
)
GO

CREATE TABLE [dbo].[T_NUR_Y_COSTO_VENTAS] (
    [anio] int NOT NULL,
    [item_id] varchar(20) NOT NULL,
    [nur_presupuesto] decimal(18,4),
    [nur_venta] decimal(18,4),
    [nur_rotacion] decimal(18,4),
    [costo_unitario_venta_metodo2] decimal(18,4),
    [usuario] varchar(12),
    [MES] varchar(12),
    PRIMARY KEY ([anio], [item_id])
)
GO

CREATE TABLE [dbo].[T_PANEL_MEDICO] (
    [cod_medico_auditoria] varchar(20) NOT NULL,
    [cod_medico_fichero] varchar(20) NOT NULL,
    [cedula] varchar(50),
    [nombre_medico] varchar(80),
    [correo] varchar(60),
    [telefono] varchar(20),
    [direccion] varchar(300),
    [direccion2] varchar(300),
    [pobl_cod] varchar(12),
    [latitud] float,
    [longitud] float,
    [cod_brick] varchar(20),
    [usuario] varchar(12),
    [especialidad_id] int,
    PRIMARY KEY ([cod_medico_auditoria])
)
GO

CREATE TABLE [dbo].[T_PARAMETROS] (
    [parametro] nvarchar(50) NOT NULL,
    [valor] nvarchar(300) NOT NULL,
    [descripcion] nvarchar(500),
    [fechaTransaccion] datetime,
    [EditableInterfase] bit,
    PRIMARY KEY ([parametro])
)
GO

CREATE TABLE [dbo].[T_PLANEXCLUSION_ITEMS] (
    [COD_EXCLUSION] int NOT NULL,
    [VERSION] varchar(100),
    [DESCRIPCION] varchar(2000),
    PRIMARY KEY ([COD_EXCLUSION])
)
GO

CREATE TABLE [dbo].[T_PLANEXCLUSION_ITEMS_DET] (
    [COD_EXCLUSION] int NOT NULL,
    [ITEM_COD] varchar(20) NOT NULL,
    [MOTIVO] varchar(2000),
    PRIMARY KEY ([COD_EXCLUSION], [ITEM_COD])
)
GO

CREATE TABLE [dbo].[T_PLANTILLAS_CUBOS_INFORMACION] (
    [COD_PLANTILLA] int NOT NULL,
    [PLANTILLA] varbinary(max),
    PRIMARY KEY ([COD_PLANTILLA])
)
GO

CREATE TABLE [dbo].[T_POBLACION] (
    [POBL_COD] varchar(12) NOT NULL,
    [POBLACION] varchar(40),
    [PAIS_COD] varchar(12),
    [PAIS] varchar(40),
    [REG_COD] varchar(12),
    [REGION] varchar(40),
    [PROV_COD] varchar(12),
    [PROVINCIA] varchar(40),
    [CIU_COD] varchar(12),
    [CIUDAD] varchar(40),
    [DIS_COD] varchar(12),
    [DISTRITO] varchar(40),
    [ESTADO] varchar(2),
    [POBL_COD_GEOGRAFICO] varchar(12),
    PRIMARY KEY ([POBL_COD])
)
GO

CREATE TABLE [dbo].[T_POBLACIONXREPRESXVISITA] (
    [ANIO] int NOT NULL,
    [MES] varchar(12) NOT NULL,
    [COD_SUP] int NOT NULL,
    [COD_COLAB] int NOT NULL,
    [COD_POB] varchar(12) NOT NULL,
    [TIPO] varchar(4),
    [fechaTransaccion] datetime,
    [USUARIO] varchar(12),
    PRIMARY KEY ([ANIO], [MES], [COD_SUP], [COD_COLAB], [COD_POB])
)
GO

CREATE TABLE [dbo].[T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION] (
    [ANIO] int NOT NULL,
    [MES] varchar(12) NOT NULL,
    [COD_LINEA] varchar(5) NOT NULL,
    [COD_SEG] int NOT NULL,
    [COD_POBL] varchar(12) NOT NULL,
    [COD_COLAB] int NOT NULL,
    [COD_SUP] int NOT NULL,
    [COD_LINEA_QUEAPOYA] varchar(5),
    [COD_SEG_QUEAPOYA] int,
    [TIPO] varchar(4),
    [PORCENTAJE_ORIGINAL] decimal(20,17),
    [PORCENTAJE_AJUSTADO] decimal(20,17),
    [EXCLUSION_RX] bit,
    [VALIDACION] int,
    [OBSERVACION] varchar(200),
    [FECHATRANSACCION] datetime,
    [USUARIO] varchar(12),
    [FACTOR_ORIGINAL] int,
    PRIMARY KEY ([ANIO], [MES], [COD_LINEA], [COD_SEG], [COD_POBL], [COD_COLAB])
)
GO

CREATE TABLE [dbo].[T_RANGOS_PAGOS] (
    [tipo] nvarchar(50) NOT NULL,
    [rangoinferior] decimal(20,10) NOT NULL,
    [rangosuperior] decimal(20,10) NOT NULL,
    [porc] decimal(20,10),
    [porc_sede] decimal(20,10),
    [porc_gira] decimal(20,10),
    [inst] decimal(20,10),
    [rx] decimal(20,10),
    [ddd] decimal(20,10),
    PRIMARY KEY ([tipo], [rangoinferior], [rangosuperior])
)
GO

CREATE TABLE [dbo].[T_TIPOCOLABORADOR] (
    [COD_TIPO] int NOT NULL,
    [ABREV] char(1),
    [DESCRIPCION] varchar(500),
    PRIMARY KEY ([COD_TIPO])
)
GO

CREATE TABLE [dbo].[t_validaciones_Integrales_procesos] (
    [codigo] int,
    [accion] varchar(200),
    [observaciones] varchar(400),
    [categoria] varchar(100),
    [fuente] varchar(100),
    [valor_descriptivo] varchar(200)
)
GO

CREATE TABLE [dbo].[T_VALORACIONES_MEDICAS] (
    [COD_COLAB] varchar(15) NOT NULL,
    [MES] varchar(10),
    [VALORACION] real,
    [CODIGO_TOPICO] int
)
GO

CREATE TABLE [ddd].[T_BRICK_DDD] (
    [cod_brick] varchar(20) NOT NULL,
    [brick] varchar(80),
    [ciudad] varchar(50),
    [provincia] varchar(50),
    [pobl_cod] varchar(12),
    [zip_code] varchar(40),
    [fechaTransaccion] datetime,
    [usuario] varchar(12),
    PRIMARY KEY ([cod_brick])
)
GO

CREATE TABLE [ddd].[T_BRICK_REP_SEG] (
    [ANIO] int NOT NULL,
    [MES] varchar(10) NOT NULL,
    [COD_COLAB] int NOT NULL,
    [COD_SEG] int NOT NULL,
    [COD_BRICK] varchar(20) NOT NULL,
    [TIPOVISITA] varchar(4),
    [USUARIO] varchar(30),
    PRIMARY KEY ([ANIO], [MES], [COD_COLAB], [COD_SEG], [COD_BRICK])
)
GO

CREATE TABLE [ddd].[T_BRICKSXSECTOR] (
    [cod_sector] int NOT NULL,
    [cod_brick] varchar(20) NOT NULL,
    PRIMARY KEY ([cod_sector], [cod_brick])
)
GO

CREATE TABLE [ddd].[T_PRESENTACION_DDD] (
    [cod_presentacion] int IDENTITY(1,1) NOT NULL,
    [cod_presentacion_auditoria] varchar(20),
    [cod_producto] varchar(80),
    [producto] varchar(80),
    [presentacion] varchar(80),
    [cod_lab] varchar(12),
    [fechaTransaccion] datetime,
    [usuario] varchar(12),
    [id_atc] int,
    PRIMARY KEY ([cod_presentacion])
)
GO

CREATE TABLE [ddd].[T_PRESENTACIONESXSEGMENTO_DDD] (
    [ANIO] int NOT NULL,
    [MES] varchar(12) NOT NULL,
    [COD_PRESENTACION] int NOT NULL,
    [COD_SEG] int NOT NULL,
    [fechaTransaccion] date,
    PRIMARY KEY ([ANIO], [MES], [COD_PRESENTACION], [COD_SEG])
)
GO

CREATE TABLE [ddd].[T_SECTOR_BRICK] (
    [cod_sector] int IDENTITY(1,1) NOT NULL,
    [pobl_cod] varchar(12),
    [sector] varchar(50),
    PRIMARY KEY ([cod_sector])
)
GO

CREATE TABLE [ddd].[T_SEGMENTOS] (
    [COD_SEG] int IDENTITY(1,1) NOT NULL,
    [CORE] bit,
    [PESO_RELATIVO] decimal(5,4),
    [APOYO] bit,
    [ESPECIALIDAD_TERAPEUTICA] int,
    [DES_SEGMENTO] varchar(50),
    [COD_SEG_AUDITORIA_RX] varchar(50),
    [COD_SEG_AUDITORIA_MDO] varchar(50),
    [COD_LINEA] varchar(5),
    [usuario] varchar(12),
    PRIMARY KEY ([COD_SEG])
)
GO

CREATE TABLE [ddd].[T_SEGMENTOSXCOLABORADOR] (
    [COD_SEG] int NOT NULL,
    [COD_COLAB] int NOT NULL,
    [ANIO] int NOT NULL,
    [MES] varchar(10) NOT NULL,
    PRIMARY KEY ([ANIO], [MES], [COD_SEG], [COD_COLAB])
)
GO

CREATE TABLE [distrib].[T_COPIAESPEJO_ITEMS] (
    [anio] int NOT NULL,
    [cod_item_base] varchar(20) NOT NULL,
    [cod_item_nuevo] varchar(20) NOT NULL,
    [PLAN] varchar(20) NOT NULL,
    PRIMARY KEY ([anio], [PLAN], [cod_item_base], [cod_item_nuevo])
)
GO

CREATE TABLE [distrib].[T_porcentajes_distribucion_region_ciudad] (
    [anio] int NOT NULL,
    [cod_item] varchar(20) NOT NULL,
    [ciudad] varchar(30) NOT NULL,
    [porcentaje_unidades] decimal(38,18),
    [tipo] varchar(10) NOT NULL,
    [dis_cod] varchar(10) NOT NULL,
    [PLAN] varchar(20) NOT NULL,
    [exepciontrigger] char(1),
    [fechaTransaccion] datetime,
    [usuario] varchar(12),
    PRIMARY KEY ([anio], [PLAN], [cod_item], [ciudad], [tipo], [dis_cod])
)
GO

CREATE TABLE [forecast].[T_FORECAST_ACCURACY_DETAIL] (
    [forecast_id] int NOT NULL,
    [fuente] varchar(50) NOT NULL,
    [fecha_ord] date NOT NULL,
    [item_id] varchar(20) NOT NULL,
    [unidades] int,
    [fechaTransaccion] datetime NOT NULL,
    [usuario] varchar(12) NOT NULL,
    PRIMARY KEY ([forecast_id], [fuente], [fecha_ord], [item_id])
)
GO

CREATE TABLE [forecast].[T_FORECAST_ACCURACY_HISTORY_LOG] (
    [forecast_id] int,
    [item_id] varchar(50),
    [fecha_ord] datetime,
    [forecast_unidades_anterior] int,
    [forecast_unidades_ajustado] int,
    [secuencia_cambio] int,
    [accion] varchar(50),
    [usuario] varchar(50),
    [machine_name] varchar(100),
    [ip_address] varchar(45)
)
GO

CREATE TABLE [forecast].[T_FORECAST_ACCURACY_METRICS] (
    [forecast_id] int NOT NULL,
    [fecha_ord] date NOT NULL,
    [item_id] varchar(50) NOT NULL,
    [forecast_unidades_sellin] int,
    [forecast_unidades_auditoria_ventas] int,
    [forecast_unidades_sugerido] int,
    [forecast_diferencial_del_sugerido] decimal(18,4),
    [forecast_accuracy_del_sugerido] bit,
    [forecast_accuracy_valoracion_del_sugerido] decimal(18,4),
    [forecast_unidades_ajustado] int,
    [forecast_diferencial_del_ajustado] decimal(18,4),
    [forecast_accuracy_del_ajustado] bit,
    [forecast_accuracy_valoracion_del_ajustado] decimal(18,4),
    [forecast_cambiado] bit NOT NULL,
    [forecast_recalculado] bit NOT NULL,
    [forecast_excepcion] bit NOT NULL,
    [forecast_excepcion_motivo] varchar(150),
    [observaciones] varchar(400),
    [fechaTransaccion] datetime,
    [fecha_ajuste_pronostico] datetime,
    [usuario] varchar(50),
    [usuario_ajuste_pronostico] varchar(50),
    [forecast_accuracy_decil_del_sugerido] int,
    [forecast_accuracy_decil_del_ajustado] int,
    PRIMARY KEY ([forecast_id], [fecha_ord], [item_id])
)
GO

CREATE TABLE [incentivos].[T_PESO_PRODUCTOS] (
    [cod_versionpagos] int NOT NULL,
    [cod_seg] int NOT NULL,
    [cod_tablapagos] int NOT NULL,
    [pesosegmento] decimal(5,2) NOT NULL,
    [pesorelativo_ie_ddd] decimal(5,2) NOT NULL,
    [pesorelativo_ie_rx] decimal(5,2),
    PRIMARY KEY ([cod_versionpagos], [cod_seg], [cod_tablapagos])
)
GO

CREATE TABLE [incentivos].[T_TABLA_PAGOS] (
    [cod_tablapagos] int IDENTITY(1,1) NOT NULL,
    [descripcionCorta] varchar(50),
    [descripcionLarga] varchar(200),
    [excluirDevoluciones] bit,
    PRIMARY KEY ([cod_tablapagos])
)
GO

CREATE TABLE [incentivos].[T_VERSION_PAGOS] (
    [vigente] bit NOT NULL,
    [version] varchar(50),
    [descripcion] varchar(200),
    [cod_versionpagos] int IDENTITY(1,1) NOT NULL,
    PRIMARY KEY ([cod_versionpagos])
)
GO

CREATE TABLE [incentivosModAcr].[T_PESO_PRODUCTOS_MODACR] (
    [cod_versionpagos] int NOT NULL,
    [cod_tablapagos] int NOT NULL,
    [baseFijaIncentivos] decimal(20,10),
    [pesoPorcentual_Ventas] decimal(20,17),
    [pesoPorcentual_RX] decimal(20,17),
    [pesoPorcentual_MDO] decimal(20,17),
    [SubPesoPorcentualSede_Ventas] decimal(20,17) NOT NULL,
    [SubPesoPorcentualGira_Ventas] decimal(20,17) NOT NULL,
    [SubPesoPorcentualConsueloSede_Ventas] decimal(20,17),
    [SubPesoPorcentualConsueloGira_Ventas] decimal(20,17),
    [SubPesoPorcentualConsueloRX] decimal(20,17),
    [SubPesoPorcentualConsueloMDO] decimal(20,17),
    [fechaTransaccion] datetime,
    PRIMARY KEY ([cod_versionpagos], [cod_tablapagos])
)
GO

CREATE TABLE [incentivosModAcr].[T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO] (
    [anio] int NOT NULL,
    [mes] varchar(10) NOT NULL,
    [cod_colab] int NOT NULL,
    [cod_producto] int NOT NULL,
    [peso_relativo_venta_base] decimal(20,17),
    [peso_relativo_venta_gira] decimal(20,17),
    [peso_relativo_auditoria_rx] decimal(20,17),
    [peso_relativo_auditoria_mdo] decimal(20,17),
    [usuario] varchar(20),
    [PESO_RELATIVO_VENTA_BASE_NORMAL] decimal(20,17),
    [PESO_RELATIVO_VENTA_GIRA_NORMAL] decimal(20,17),
    [PESO_RELATIVO_RXoMDO_NORMAL] decimal(20,17),
    [VALIDACION] int,
    [FECHATRANSACCION] datetime,
    PRIMARY KEY ([anio], [mes], [cod_colab], [cod_producto])
)
GO

CREATE TABLE [mobile].[T_PLANIFICACIONRUTERO] (
    [id_rutero] int IDENTITY(1,1) NOT NULL,
    [cod_colab] int NOT NULL,
    [tipo_visita] varchar(1) NOT NULL,
    [cod_visitado] varchar(50) NOT NULL,
    [fecha_visita] datetime NOT NULL,
    [fecha_visita_fin] datetime,
    [origen_rutero] varchar(1),
    [nombre_visitado] varchar(250),
    [categoria_visitado] varchar(250),
    [direccion_visitado] varchar(250),
    [informacion_visitado] varchar(250),
    [estado_visita] varchar(1),
    [descripcion_planificacion_visita] varchar(500),
    [AllDay_Calendar] bit,
    [QueryStartDate_Calendar] datetime,
    [QueryEndDate_Calendar] datetime,
    [Type_Calendar] int,
    [Status_Calendar] int,
    [Label_Calendar] int,
    [ResourceIDs_Calendar] int,
    [usuario] varchar(12),
    [TimeZoneId_Calendar] nvarchar(max),
    [ReminderInfo_Calendar] nvarchar(max),
    [RecurrenceInfo] nvarchar(max),
    PRIMARY KEY ([id_rutero])
)
GO

CREATE TABLE [prescr].[T_CAMPANAS_PANELMEDICO] (
    [CODIGO_CAMPANA] int NOT NULL,
    [NOMBRE_CAMPANA] varchar(60),
    [DESCRIPCION_CAMPANA] varchar(400),
    [FECHAINICIO] date,
    [FECHAFINAL] date,
    [TIPO_CAMPANA] varchar(50),
    [FECHA_REGISTRO] datetime,
    PRIMARY KEY ([CODIGO_CAMPANA])
)
GO

CREATE TABLE [prescr].[T_CRUCE_FICHERO] (
    [cod_fichero] int NOT NULL,
    [cod_visitado] varchar(20) NOT NULL,
    [tipo_visitado] varchar(20) NOT NULL,
    [cod_colab] int NOT NULL,
    [frecuencia] int,
    PRIMARY KEY ([cod_fichero], [cod_visitado], [tipo_visitado], [cod_colab])
)
GO

CREATE TABLE [prescr].[T_FICHERO] (
    [cod_fichero] int IDENTITY(1,1) NOT NULL,
    [nombre] varchar(50) NOT NULL,
    [descripcion] varchar(120) NOT NULL,
    [observacion] varchar(250),
    [valido_desde] date NOT NULL,
    [valido_hasta] date NOT NULL,
    [vigente] bit NOT NULL,
    [fechaTransaccion] datetime,
    [usuario] varchar(50),
    PRIMARY KEY ([cod_fichero])
)
GO

CREATE TABLE [prescr].[T_PRESENTACION_RX] (
    [cod_presentacion] int IDENTITY(1,1) NOT NULL,
    [cod_presentacion_auditoria] varchar(20),
    [cod_producto] varchar(80),
    [producto] varchar(80),
    [presentacion] varchar(80) NOT NULL,
    [cod_lab] varchar(10),
    [usuario] varchar(12),
    [id_atc] int,
    PRIMARY KEY ([cod_presentacion])
)
GO

CREATE TABLE [prescr].[T_PRESENTACIONESXSEGMENTO_RX] (
    [ANIO] int NOT NULL,
    [MES] varchar(12) NOT NULL,
    [cod_seg] int NOT NULL,
    [cod_presentacion] int NOT NULL,
    [presentacion] varchar(80) NOT NULL,
    [usuario] varchar(12),
    PRIMARY KEY ([ANIO], [MES], [cod_seg], [cod_presentacion])
)
GO

CREATE TABLE [prescr].[T_TRAZANDO_METAS_PRESCRIPCIONES] (
    [COD_COLAB] int NOT NULL,
    [ANIO] int NOT NULL,
    [participacion_objetivo] decimal(10,2),
    PRIMARY KEY ([COD_COLAB], [ANIO])
)
GO

CREATE TABLE [dbo].[t_catalogos] (
    [nombretabla] varchar(50) NOT NULL,
    [nombrecampo] varchar(50) NOT NULL,
    [itemcombo] varchar(250) NOT NULL,
    PRIMARY KEY ([nombretabla], [nombrecampo], [itemcombo])
)
GO

CREATE TABLE [dbo].[T_CONTROLCARGAVENTAS] (
    [PROCESANDO] bit NOT NULL DEFAULT 0,
    [fechaTransaccion] datetime,
    [usuario] varchar(50)
)
GO

CREATE TABLE [dbo].[T_EJECUCIONES_PROCESOS] (
    [PROCESO] varchar(50) NOT NULL,
    [ANIO] int NOT NULL,
    [MES] varchar(2) NOT NULL,
    [fecha_ord] datetime NOT NULL,
    [fechaTransaccion] datetime DEFAULT GETDATE(),
    [usuario] varchar(50),
    PRIMARY KEY ([PROCESO], [ANIO], [MES])
)
GO

CREATE TABLE [dbo].[T_VENTASREAL] (
    [fecha_ord] datetime NOT NULL,
    [ANIO] int NOT NULL,
    [MES] varchar(12) NOT NULL,
    [COD_ITEM] varchar(20) NOT NULL,
    [COD_CLIDISTRIB] varchar(20) NOT NULL,
    [POBL_COD] varchar(12),
    [COD_COLAB] int,
    [UNIDADES] decimal(18,4),
    [VALOR_VENTA_NETO] decimal(18,4),
    [fechaTransaccion] datetime DEFAULT GETDATE()
)
GO

CREATE TABLE [dbo].[T_VENTASREAL_DIARIA] (
    [fecha_ord] datetime NOT NULL,
    [ANIO] int NOT NULL,
    [MES] varchar(12) NOT NULL,
    [COD_ITEM] varchar(20) NOT NULL,
    [COD_CLIDISTRIB] varchar(20) NOT NULL,
    [POBL_COD] varchar(12),
    [COD_COLAB] int,
    [UNIDADES] decimal(18,4),
    [VALOR_VENTA_NETO] decimal(18,4),
    [fechaTransaccion] datetime DEFAULT GETDATE()
)
GO

CREATE TABLE [dbo].[T_ROTACION_FACT] (
    [ANIO] int NOT NULL,
    [MES] varchar(12) NOT NULL,
    [fecha_ord] datetime NOT NULL,
    [COD_ITEM] varchar(20) NOT NULL,
    [COD_CLIDISTRIB] varchar(20),
    [POBL_COD] varchar(12),
    [UNIDADES] decimal(18,4),
    [VALORES] decimal(18,4),
    [fechaTransaccion] datetime DEFAULT GETDATE()
)
GO

CREATE TABLE [dbo].[T_NEGOCIO] (
    [COD_NEGOCIO] int NOT NULL,
    [NEGOCIO] varchar(50),
    [COD_EMPRESA] varchar(10),
    PRIMARY KEY ([COD_NEGOCIO])
)
GO

CREATE TABLE [dbo].[T_EMPRESA] (
    [COD_EMPRESA] varchar(10) NOT NULL,
    [EMPRESA] varchar(300) NOT NULL,
    PRIMARY KEY ([COD_EMPRESA])
)
GO

CREATE TABLE [dbo].[T_P360_MODULES] (
    [module_id] int IDENTITY(1,1) NOT NULL,
    [module_name] varchar(50) NOT NULL,
    [module_tags] varchar(200) NOT NULL,
    [module_type] varchar(30),
    [fechatransaccion] datetime DEFAULT GETDATE(),
    [module_uri] varchar(100),
    PRIMARY KEY ([module_id])
)
GO

CREATE TABLE [dbo].[T_ESPECIALIDADES_MEDICAS] (
    [especialidad_id] int IDENTITY(1,1) NOT NULL,
    [especialidad_nombre] varchar(130),
    [especialidad_abrev] varchar(20),
    [especialidad_icono] varchar(50),
    PRIMARY KEY ([especialidad_id])
)
GO

CREATE TABLE [dbo].[T_CLASIFICACION_ATC] (
    [id_atc] int NOT NULL,
    [codigo_atc_level1] varchar(10),
    [descripcion_atc_level1] varchar(255),
    [codigo_atc_level2] varchar(10),
    [descripcion_atc_level2] varchar(255),
    [codigo_atc_level3] varchar(10),
    [descripcion_atc_level3] varchar(255),
    [codigo_atc_level4] varchar(10),
    [descripcion_atc_level4] varchar(255),
    [codigo_atc_level5] varchar(10),
    [descripcion_atc_level5] varchar(255),
    PRIMARY KEY ([id_atc])
)
GO

CREATE TABLE [dbo].[T_MEDICOXCAMPANAS] (
    [CODIGO_CAMPANA] int NOT NULL,
    [MEDICO] varchar(100) NOT NULL,
    PRIMARY KEY ([CODIGO_CAMPANA], [MEDICO])
)
GO

CREATE TABLE [dbo].[T_RESUMEN_RANKING] (
    [fecha] datetime NOT NULL,
    [anio] varchar(30),
    [mes] varchar(30),
    [rubro] varchar(3) NOT NULL,
    [cod_colab] int NOT NULL,
    [IE] float,
    [CumplimientoVta] real,
    [VALOR] float,
    [RANGO_INFERIOR] real,
    [RANGO_SUPERIOR] real,
    [PUNTAJE] real,
    PRIMARY KEY ([fecha], [rubro], [cod_colab])
)
GO

CREATE TABLE [dbo].[T_PRESCRIPCIONES_RESUMIDO] (
    [Anio] int NOT NULL,
    [Mes] varchar(12) NOT NULL,
    [CodColab] varchar(7) NOT NULL,
    [cod_segm] varchar(12) NOT NULL,
    [PosicionProducto] int NOT NULL,
    [LINEA] varchar(12),
    [tipoPago] varchar(12),
    [LQ_0] float,
    [MQ_0] float,
    [LQ_1] float,
    [MQ_1] float,
    [CrecimientoMercado1] float,
    [CrecimientoLaboratorio1] float,
    [ie1] float,
    [Incentivo1] float,
    PRIMARY KEY ([Anio], [Mes], [CodColab], [cod_segm])
)
GO

CREATE TABLE [dbo].[T_PROCESOS_VALIDACION] (
    [Proceso] varchar(100) NOT NULL,
    [DetalleProceso] varchar(100) NOT NULL,
    [DatosProceso] varchar(100) NOT NULL,
    [AccionaEjecutar] varchar(200) NOT NULL,
    [validacion] int NOT NULL DEFAULT 0,
    [imagen] varbinary(max),
    PRIMARY KEY ([Proceso], [DetalleProceso])
)
GO

CREATE TABLE [dbo].[T_POBLACIONXREPRESXVISITA_AUDIT] (
    [ID_AUDIT] int IDENTITY(1,1) NOT NULL,
    [ANIO] int,
    [MES] varchar(12),
    [COD_COLAB] int,
    [COD_POB] varchar(12),
    [TIPO] varchar(4) NOT NULL,
    [OPERACION] varchar(50),
    [FECHA] datetime DEFAULT GETDATE(),
    [USUARIO] varchar(12),
    PRIMARY KEY ([ID_AUDIT])
)
GO

CREATE TABLE [ddd].[T_LABORATORIOS_DDD] (
    [COD_LAB] varchar(10) NOT NULL,
    [NOMBRE] varchar(49),
    PRIMARY KEY ([COD_LAB])
)
GO

CREATE TABLE [prescr].[T_LABORATORIOS_RX] (
    [COD_LAB] varchar(10) NOT NULL,
    [NOMBRE] varchar(49),
    PRIMARY KEY ([COD_LAB])
)
GO

CREATE TABLE [prescr].[T_RANKING_MEDICO] (
    [cod_medico_auditoria] varchar(20) NOT NULL,
    [ranking_decil] decimal(18,4),
    [ranking_quartil] decimal(18,4),
    [ranking_quintil] decimal(18,4),
    PRIMARY KEY ([cod_medico_auditoria])
)
GO

CREATE TABLE [dashboards].[T_DASHBOARDS_P360] (
    [DASHBOARD_URI] varchar(300) NOT NULL,
    [DASHBOARD_NOMBRE] varchar(100),
    [DASHBOARD_DETALLE] varchar(500),
    [LOGO_SMALL] varchar(300),
    [LOGO] varchar(300),
    [TIPO] varchar(30),
    [ORDEN] int,
    PRIMARY KEY ([DASHBOARD_URI])
)
GO

CREATE TABLE [distrib].[T_porcentajes_distribucion] (
    [anio] int NOT NULL,
    [PLAN] varchar(20) NOT NULL,
    [cod_item] varchar(20) NOT NULL,
    [cod_clidistri] varchar(20) NOT NULL,
    [cod_pob] varchar(12) NOT NULL,
    [porcentaje_unidades] decimal(38,18),
    [porcentaje_valores] decimal(38,18),
    [fechaTransaccion] datetime,
    [usuario] varchar(12),
    PRIMARY KEY ([anio], [PLAN], [cod_item], [cod_clidistri], [cod_pob])
)
GO

CREATE TABLE [distrib].[T_PLAN_VENTAS] (
    [plan] varchar(20) NOT NULL,
    [anio] int NOT NULL,
    [mes] varchar(12) NOT NULL,
    [fecha_ord] datetime NOT NULL,
    [itm_cod] varchar(20) NOT NULL,
    [qty] decimal(18,4),
    [nur] decimal(18,4),
    [QTY_AJUSTADO] decimal(18,4),
    [USD_AJUSTADO] decimal(18,4),
    [METODO_AJUSTE] varchar(30),
    [AJUSTADO] bit,
    [PRESUPUESTO_COSTO_VENTAS] decimal(18,4),
    [PRESUPUESTO_COSTO_VENTAS_AJUSTADO] decimal(18,4),
    [DISTRIBUIDO] bit NOT NULL DEFAULT 0,
    PRIMARY KEY ([plan], [anio], [mes], [itm_cod])
)
GO

CREATE TABLE [distrib].[T_PRESUPUESTO_DISTRIBUIDO] (
    [plan] varchar(20) NOT NULL,
    [anio] int NOT NULL,
    [mes] varchar(30) NOT NULL,
    [fecha_ord] datetime NOT NULL,
    [cod_item] varchar(20) NOT NULL,
    [cod_clidistrib] varchar(20) NOT NULL,
    [cod_pob] varchar(12) NOT NULL,
    [PORCENTAJE_UNIDADES] decimal(38,18),
    [PORCENTAJE_VALORES] decimal(38,18),
    [unidades] decimal(18,4),
    [valores] decimal(18,4),
    [nur] decimal(18,4),
    [UNIDADES_ANIO_N_1] decimal(18,4) NOT NULL DEFAULT 0,
    [VALORES_ANIO_N_1] decimal(18,4) NOT NULL DEFAULT 0,
    [PRESUPUESTO_COSTO_VENTAS] decimal(18,4),
    PRIMARY KEY ([plan], [anio], [mes], [cod_item], [cod_clidistrib], [cod_pob])
)
GO

CREATE TABLE [forecast].[T_FORECAST_ACCURACY_HEADER] (
    [forecast_id] int IDENTITY(1,1) NOT NULL,
    [forecast_tipo] varchar(20) NOT NULL,
    [forecast_vigente] bit NOT NULL DEFAULT 0,
    [descripcion] varchar(200),
    [fecha_corte] datetime,
    [fechaTransaccion] datetime DEFAULT GETDATE(),
    [usuario] varchar(12),
    PRIMARY KEY ([forecast_id])
)
GO

CREATE TABLE [mobile].[T_CABECERAPEDIDO_PED0001] (
    [cod_pedido] int IDENTITY(1,1) NOT NULL,
    [fecha_pedido] datetime NOT NULL,
    [fecha_propuestaEntrega] datetime,
    [fecha_propuestaPago] datetime,
    [fecha_entrega_pedido] datetime,
    [cod_colab] int NOT NULL,
    [tipo_visitado] varchar(1) NOT NULL,
    [cod_visitado] varchar(50) NOT NULL,
    [id_rutero] int,
    [despachador] varchar(40) NOT NULL,
    [nombre_contacto] varchar(150),
    [observaciones] varchar(400),
    [estado_pedido] varchar(10) NOT NULL,
    [estado_pedido_motivo_CatalogID] int,
    [nombreArchivoEvidencia] varchar(50),
    [archivo_evidencia] varbinary(max),
    [latitud] float NOT NULL DEFAULT 0,
    [longitud] float NOT NULL DEFAULT 0,
    [fechaTransaccion] datetime DEFAULT GETDATE(),
    PRIMARY KEY ([cod_pedido])
)
GO

CREATE TABLE [mobile].[T_DETALLEPEDIDO_PED0002] (
    [cod_pedido] int NOT NULL,
    [item_cod] varchar(20) NOT NULL,
    [unidades_reales] int NOT NULL DEFAULT 0,
    [unidades_bonificadas] int NOT NULL DEFAULT 0,
    [valor_venta_pvf] decimal(18,4),
    [valor_venta_pvp] decimal(18,4),
    [valor_descuento] decimal(18,4),
    [costo] int,
    [estado_item] varchar(50),
    PRIMARY KEY ([cod_pedido], [item_cod])
)
GO

CREATE TABLE [mobile].[T_DESPACHOSPEDIDO_PED0004] (
    [cod_despacho] int IDENTITY(1,1) NOT NULL,
    [cod_pedido] int NOT NULL,
    [CUD] varchar(50),
    [cod_item] varchar(20) NOT NULL,
    [numero_factura] varchar(50),
    [numero_lote] varchar(50),
    [fecha_vencimiento_lote] datetime,
    [unidades_reales_despachadas] int NOT NULL DEFAULT 0,
    [unidades_bonificadas_despachadas] int NOT NULL DEFAULT 0,
    [fecha_despacho] datetime DEFAULT GETDATE(),
    [estado_despacho] varchar(20),
    [observaciones] varchar(400),
    [usuario] varchar(50),
    PRIMARY KEY ([cod_despacho])
)
GO

CREATE TABLE [mobile].[T_CATALOGOS_MOBILE] (
    [CatalogID] int IDENTITY(1,1) NOT NULL,
    [Catalog_type_code] int NOT NULL,
    [Catalog_type] varchar(100),
    [Catalog_name_code] varchar(100),
    [Catalog_name] varchar(100) NOT NULL,
    PRIMARY KEY ([CatalogID])
)
GO

CREATE TABLE [mobile].[T_TMP_PLANIFICACIONRUTERO] (
    [anio] int NOT NULL,
    [mes] varchar(12) NOT NULL,
    [cod_colab] int NOT NULL,
    [tipo_visita] varchar(1) NOT NULL,
    [cod_visitado] varchar(50) NOT NULL,
    [fecha_visita] datetime NOT NULL,
    [usuario] varchar(12)
)
GO
