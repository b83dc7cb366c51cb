-- Filas mínimas del primer arranque: parámetros del sistema y el control de carga de ventas.

INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('MAIL_SMTP', '127.0.0.1', 'Servidor SMTP de las alertas por correo', GETDATE(), 1)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('MAIL_PORT', '2525', 'Puerto del servidor SMTP', GETDATE(), 1)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('MAIL_SSL', 'False', 'SMTP con SSL (True/False)', GETDATE(), 1)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('MAIL_USER', 'pharma360@localhost', 'Usuario del servidor SMTP', GETDATE(), 1)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('MAIL_PASS', 'pharma360', 'Clave del servidor SMTP', GETDATE(), 1)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('MAIL_ADMINISTRADOR_LABORATORIO', 'admin@localhost', 'Correo del administrador del laboratorio', GETDATE(), 1)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('VERSIONPHARMA360', '1.0.0', 'Versión vigente de la aplicación', GETDATE(), 0)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('UMBRALES_EJECUCION_CUBOS_ANALITICOS', '{"numeroMesesEjecucionProceso":12,"numeroMesesInicioControlFiltros":3,"numeroMesesLimiteSinFiltros":6,"numeroMesesImpedimentoConsulta":12}', 'Umbrales de ejecución de los cubos analíticos (JSON)', GETDATE(), 1)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('UMBRAL_FORECAST', '25', 'Umbral de confianza del forecast (%)', GETDATE(), 1)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('MESES_SEGURIDAD_FORECAST', '3', 'Meses de seguridad del forecast', GETDATE(), 1)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('PATH_GENERACION_ARCHIVOS_B2B', 'ArchivosB2B\', 'Carpeta de generación de archivos B2B', GETDATE(), 1)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('DashboardVentas1', 'Dashboards\DashboardVentas1.xlsx', 'Archivo del dashboard de ventas en Excel', GETDATE(), 1)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('MES_SEGMENTOS_X_COLABORADOR_VIGENTE', 'Enero', 'Mes de la versión vigente de segmentos por colaborador', GETDATE(), 0)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('ANIO_SEGMENTOS_X_COLABORADOR_VIGENTE', '2026', 'Año de la versión vigente de segmentos por colaborador', GETDATE(), 0)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('MES_POBLACIONES_X_COLABORADOR_VIGENTE', 'Enero', 'Mes de la versión vigente de poblaciones por colaborador', GETDATE(), 0)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('ANIO_POBLACIONES_X_COLABORADOR_VIGENTE', '2026', 'Año de la versión vigente de poblaciones por colaborador', GETDATE(), 0)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('MES_BRICKS_X_COLABORADOR_VIGENTE', 'Enero', 'Mes de la versión vigente de bricks por colaborador', GETDATE(), 0)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('ANIO_BRICKS_X_COLABORADOR_VIGENTE', '2026', 'Año de la versión vigente de bricks por colaborador', GETDATE(), 0)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('MES_PESOS_REDISTRIBUCION_PLAN_VIGENTE', 'Enero', 'Mes de la versión vigente de pesos de redistribución del plan', GETDATE(), 0)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('ANIO_PESOS_REDISTRIBUCION_PLAN_VIGENTE', '2026', 'Año de la versión vigente de pesos de redistribución del plan', GETDATE(), 0)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('MES_PESOS_TABLA_COMISIONES_VIGENTE', 'Enero', 'Mes de la versión vigente de pesos de la tabla de comisiones', GETDATE(), 0)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('ANIO_PESOS_TABLA_COMISIONES_VIGENTE', '2026', 'Año de la versión vigente de pesos de la tabla de comisiones', GETDATE(), 0)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('LABORATORIO_IMPLEMENTACION', 'LOCAL', 'Nombre del laboratorio de la implementación', GETDATE(), 0)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('APLICA_FUNCIONALIDAD_MSU', 'False', 'Muestra los campos MSU de los cubos', GETDATE(), 1)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('APLICA_MODULO_VTA', 'True', 'Módulo de ventas activo', GETDATE(), 1)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('APLICA_MODULO_ROT', 'True', 'Módulo de rotación activo', GETDATE(), 1)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('APLICA_MODULO_MDO', 'True', 'Módulo de mercado (DDD) activo', GETDATE(), 1)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('APLICA_MODULO_RX', 'True', 'Módulo de prescripciones (RX) activo', GETDATE(), 1)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('LABORATORIO_CARGA_EXTERNA_VENTA_MENSUAL_DIARIA', 'False', 'La venta mensual se carga desde la venta diaria externa', GETDATE(), 1)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('DIA_MAXIMO_CAMBIO', '31', 'Último día del mes en que se admiten cambios de configuración', GETDATE(), 1)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('PERIODO_FISCAL_INICIO', '1', 'Mes de inicio del periodo fiscal', GETDATE(), 1)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('URL_WS_P360MOBILE_BACKEND', 'http://127.0.0.1:18080', 'Servicio web del backend móvil', GETDATE(), 1)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('URL_WS_P360MOBILE_SECURITY', 'http://127.0.0.1:18080', 'Servicio web de seguridad del móvil', GETDATE(), 1)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('PERMITE_CONECCION_P360MOBILE', 'True', 'Conexión con la aplicación móvil', GETDATE(), 1)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('APLICA_ENVIO_NOTIFICACIONES_P360MOBILE', 'False', 'Envío de notificaciones a la aplicación móvil', GETDATE(), 1)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('URL_LOGO_EMPRESARIAL_LABORATORIO', 'http://127.0.0.1:18080/Imagenes/logo_laboratorio.png', 'Logo del laboratorio', GETDATE(), 1)
INSERT INTO dbo.T_PARAMETROS (parametro, valor, descripcion, fechaTransaccion, EditableInterfase) VALUES ('URL_LOGO_EMPRESARIAL_PROVEEDOR', 'http://127.0.0.1:18080/Imagenes/logo_proveedor.png', 'Logo del proveedor de la plataforma', GETDATE(), 1)
GO

INSERT INTO dbo.T_CONTROLCARGAVENTAS (PROCESANDO, fechaTransaccion, usuario) VALUES (0, GETDATE(), 'SISTEMA')
GO

-- Dashboards del programa: archivos de src/Dashboards copiados junto al ejecutable (ruta relativa a la carpeta del programa);
-- el diseñador de dashboards y el reporte analítico BI abren su propia ventana.
INSERT INTO dashboards.T_DASHBOARDS_P360 (DASHBOARD_URI, DASHBOARD_NOMBRE, DASHBOARD_DETALLE, LOGO_SMALL, LOGO, TIPO, ORDEN) VALUES ('Dashboards/dashboardLineas.xml', 'Ventas por Línea', 'Venta (sell-in) mensual en valores y unidades: año actual, año anterior y plan; total por línea de negocio', NULL, NULL, 'P360_DASHBOARD', 1)
INSERT INTO dashboards.T_DASHBOARDS_P360 (DASHBOARD_URI, DASHBOARD_NOMBRE, DASHBOARD_DETALLE, LOGO_SMALL, LOGO, TIPO, ORDEN) VALUES ('Dashboards/dashboardGeografico.xml', 'Ventas Geográfico', 'Venta (sell-in) mensual en valores: año actual, año anterior y plan; total por región, provincia y ciudad', NULL, NULL, 'P360_DASHBOARD', 2)
INSERT INTO dashboards.T_DASHBOARDS_P360 (DASHBOARD_URI, DASHBOARD_NOMBRE, DASHBOARD_DETALLE, LOGO_SMALL, LOGO, TIPO, ORDEN) VALUES ('Dashboards/dashboardFuerzaVentas.xml', 'Ventas por Fuerza de Ventas', 'Venta (sell-in) mensual en valores y unidades; total por colaborador', NULL, NULL, 'P360_DASHBOARD', 3)
INSERT INTO dashboards.T_DASHBOARDS_P360 (DASHBOARD_URI, DASHBOARD_NOMBRE, DASHBOARD_DETALLE, LOGO_SMALL, LOGO, TIPO, ORDEN) VALUES ('Dashboards/dashboardLineasSellOut.xml', 'Rotación por Línea', 'Rotación (sell-out) mensual en valores y unidades: año actual y año anterior; total por línea de negocio', NULL, NULL, 'P360_DASHBOARD', 4)
INSERT INTO dashboards.T_DASHBOARDS_P360 (DASHBOARD_URI, DASHBOARD_NOMBRE, DASHBOARD_DETALLE, LOGO_SMALL, LOGO, TIPO, ORDEN) VALUES ('Dashboards/dashboardForecastAccuracy.xml', 'Forecast Accuracy', 'Unidades de sell-in, forecast sugerido y ajustado por mes; accuracy por línea e ítem', NULL, NULL, 'P360_DASHBOARD', 5)
INSERT INTO dashboards.T_DASHBOARDS_P360 (DASHBOARD_URI, DASHBOARD_NOMBRE, DASHBOARD_DETALLE, LOGO_SMALL, LOGO, TIPO, ORDEN) VALUES ('frmDashboardDesignerP360', 'Diseñador de Dashboards', 'Crear y editar dashboards propios sobre la información de P360°', NULL, NULL, 'P360_DASHBOARD_DESIGNER', 6)
INSERT INTO dashboards.T_DASHBOARDS_P360 (DASHBOARD_URI, DASHBOARD_NOMBRE, DASHBOARD_DETALLE, LOGO_SMALL, LOGO, TIPO, ORDEN) VALUES ('frmAnalyticBI', 'Reporte Analítico BI', 'Ventana de reportes analíticos de inteligencia de negocios', NULL, NULL, 'P360_REPORT', 7)
GO

-- Módulos de la lista "Módulos P360" de la barra de estado: formularios que se abren por su nombre (ShowFormByName).
INSERT INTO dbo.T_P360_MODULES (module_name, module_tags, module_type, module_uri) VALUES ('Gestión de pedidos', 'pedidos, despacho, distribuidores', 'form', 'frmGestionPedidos')
INSERT INTO dbo.T_P360_MODULES (module_name, module_tags, module_type, module_uri) VALUES ('Ajustes de forecast accuracy', 'forecast, accuracy, ajustes, pronóstico', 'form', 'frmAjustesForecastAccuracy')
INSERT INTO dbo.T_P360_MODULES (module_name, module_tags, module_type, module_uri) VALUES ('Ficheros, panel médico y ciclos', 'fichero médico, panel, ciclos, visitas', 'form', 'frmGestionFicherosPanelyCiclos')
INSERT INTO dbo.T_P360_MODULES (module_name, module_tags, module_type, module_uri) VALUES ('Tiempo no promocional', 'vacaciones, ausencias, TNP', 'form', 'frmGestionTiempoNoPromocional')
INSERT INTO dbo.T_P360_MODULES (module_name, module_tags, module_type, module_uri) VALUES ('Análisis multidimensional', 'cubo, multidimensional, pivot', 'form', 'frmDataFactMultidimensional_P360')
INSERT INTO dbo.T_P360_MODULES (module_name, module_tags, module_type, module_uri) VALUES ('Dashboards P360', 'dashboards, inteligencia de negocios', 'form', 'frmPharma360DashboardsLanding')
INSERT INTO dbo.T_P360_MODULES (module_name, module_tags, module_type, module_uri) VALUES ('Prueba de servicios web', 'servicios web, móvil, pruebas', 'form', 'pruebaIntegralWS')
GO
