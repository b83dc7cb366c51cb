' Holds the application's process-wide state as one module: public mutable fields that screens and
' reports assign and read, plus compile-time constants for role and right names, user messages,
' database table names, filter predicates and SQL text. No logic runs here. Fields with
' initializers start at those values; the rest start at Nothing, zero or False until other code
' assigns them. The configuration object and the security instance are created when the module's
' fields are first initialized, so an exception there surfaces as a type initialization error on
' first use of any field. The public fields are shared without locking by every form that touches
' them.
Imports System.Configuration
Imports System
Imports System.Deployment.Application
Imports Seguridad.RetrieveSecurity
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Dashboard.WinForms
Imports DevExpress.Dashboard.Designer
Imports DevExpress.DashboardWin
Imports DevExpress.DashboardCommon
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Drawing2D

Module Module_VariablesGlobalesP360
    ''' <summary>
    ''' Holds a reference to a ComboBox owned elsewhere; it is Nothing until some form assigns it.
    ''' </summary>
    Public vg_ComboActivoP360 As ComboBox 'su uso es del control de foco para reportes BI
    Public oSplashScreenManagerP360 As SplashScreenManager


    ''' <summary>
    ''' OpenExeConfiguration with ConfigurationUserLevel.None loads the executable's own
    ''' configuration file, not a per-user one, and it runs during module initialization rather than
    ''' on demand.
    ''' </summary>
    Dim config As System.Configuration.Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)

    'definimos variables generales del system
    Public vg_url_ws_coneccion_p360desktop_p360mobile_security As String
    ''' <summary>
    ''' Unlike most string fields here, these web service addresses have no initializer, so they are
    ''' Nothing rather than empty until set; String.IsNullOrEmpty covers both states.
    ''' </summary>
    Public vg_url_ws_coneccion_p360desktop_p360mobile_backend As String

    ''' <summary>
    ''' One shared security instance is created with the module and reused by every caller.
    ''' </summary>
    Public oRetrieveSecurity As New Seguridad.RetrieveSecurity.RetrieveSecurity

    'las siguientes dos variables establecerán la fecha para obtener la data del BI de Forecast, etc...
    Public vg_reporte_bi_fecha_corte_inicio As Date
    ''' <summary>
    ''' With no initializer these start at Date.MinValue, so a report that reads them before they
    ''' are set gets that value as its cut-off range.
    ''' </summary>
    Public vg_reporte_bi_fecha_corte_fin As Date

    ''' <summary>
    ''' Const values are inlined at each use site at compile time, so changing these codes requires
    ''' rebuilding every project that references them.
    ''' </summary>
    Public Const vg_catalogTypeCodeMotivosAnulacionPedido As Integer = 1700
    Public Const vg_catalogTypeCodeMotivosDevolucionPedido As Integer = 1800

    Public Const vg_menu_principal_funcion As String = "MenuPrincipalFunc"
    Public Const vg_sistema_operador_general_funcion As String = "OperadorGeneralSistemaFunc"

    Public vg_plan_anio_generado As Integer
    Public vg_plan_version As String

    Public Const vg_trademark_galteria As String = "Powered by: Pharma360° ™ Galteria ® Derechos Intelectuales"
    Public vg_fecha_inicio As Date

    ''' <summary>
    ''' Starts as Nothing; some code must create the Hashtable before any lookup, and its keys and
    ''' values are untyped objects.
    ''' </summary>
    Public vg_user_info_hash_table As Hashtable
    Public vg_year As Integer
    Public vg_Month As Integer
    Public vg_day As Integer
    Public vg_hour As Integer
    Public vg_minute As Integer
    Public vg_second As Integer
    ''' <summary>
    ''' Like the date and time parts above, this integer starts at zero until assigned.
    ''' </summary>
    Public vg_dia_maximo_cambio As Integer


    Public Const MessageCaption As String = "Mensaje Informativo"
    ''' <summary>
    ''' Two different messages exist for a failed login, this one and WrongUserNameAndPassword, so
    ''' which text the user sees depends on which constant the caller picks.
    ''' </summary>
    Public Const NoValidUserNameOrPassword As String = "Usuario y Clave no válidos"
    Public Const NoDejarClavesenBlanco As String = "Ingrese todos los campos solicitados para cambiar la clave"
    Public Const ClaveNuevayConfirmacionDebenserIguales As String = "Clave nueva y confirmación de la clave deben coincidir"
    Public Const ClaveActualNocoincide As String = "Su clave actual no coincide, no es posible proceder con el cambio de clave"
    Public Const ClaveCambiadaSatisfactoriamente As String = "Clave cambiada satisfactoriamente, por favor conectese a la aplicación"
    Public Const WrongUserNameAndPassword As String = "Clave no válida o Usuario no existente"

    Public vg_codigo_fichero_medico_version_vigente As Integer = 0 'Debe ser muy puntual cada vez que ejecute el proceso de PAGO DE COMISIONES, pues él tratará de alcanzar la versión que se tenga pre establecida, y en caso de no estar habilitada, procesará 
    'con la inmediata inferior pero de forma automática y dinámica.


    Public vg_NombreTablaDestino As String = "no definida"

    ''' <summary>
    ''' Subject and body for an outgoing e-mail start empty and are overwritten by whatever code
    ''' composes the message.
    ''' </summary>
    Public vg_subjectEmail As String = ""
    Public vg_descripcionEmail As String = ""


    Public vg_nombreDashboardaEjecutar As String = "https://p360-media.example/dashboardsP360/dashboardPerformanceVisita.xml"
    ''' <summary>
    ''' Both fields start with the same dashboard XML address, so changing the default dashboard
    ''' means changing both initializers.
    ''' </summary>
    Public vg_URIDashboardaEjecutar As String = "https://p360-media.example/dashboardsP360/dashboardPerformanceVisita.xml" ' Default Dashboard Uri


    Public Const SecurityGroupListName As String = "SecurityGroupList"
    Public Const SecurityRightListName As String = "SecurityRightList"
    Public Const UserInfoListName As String = "UserInfoList"
    ''' <summary>
    ''' Four role names are defined here, User, PowerUser, Administrator and SuperAdministrator;
    ''' role checks compare against these exact strings, so their spelling must match whatever the
    ''' security store returns.
    ''' </summary>
    Public Const UserRole As String = "User"
    Public Const PowerUserRole As String = "PowerUser"
    Public Const AdministratorRole As String = "Administrator"
    Public Const SuperAdministratorRole As String = "SuperAdministrator"
    Public Const RoleOperationCompleted As String = "RoleOperationCompleted"
    Public Const DoNotHaveRole As String = "DoNotHaveRole"
    Public Const UserDetails As String = "UserDetails"
    Public Const StandardUserInfo As String = "StandardUserInfo"
    Public Const CustomUserInfo As String = "CustomUserInfo"
    Public Const StandardPropertyName As String = "StandardPropertyName"
    ''' <summary>
    ''' The rights form a grid of View and Modify over four areas: Budget, Inventory, Revenue and
    ''' Profit.
    ''' </summary>
    Public Const ViewBudget As String = "ViewBudget"
    Public Const ViewInventory As String = "ViewInventory"
    Public Const ViewRevenue As String = "ViewRevenue"
    Public Const ViewProfit As String = "ViewProfit"
    Public Const ModifyBudget As String = "ModifyBudget"
    Public Const ModifyInventory As String = "ModifyInventory"
    Public Const ModifyRevenue As String = "ModifyRevenue"
    Public Const ModifyProfit As String = "ModifyProfit"
    ''' <summary>
    ''' User-facing text shown when a permission check fails, whereas HasPermission is a short
    ''' status string.
    ''' </summary>
    Public Const HasNotPermission As String = "No tiene Permiso para esta opción, Solicite acceso al Administrador"
    Public Const HasPermission As String = "Tiene Permiso"
    Public Const LogOff As String = "LogOff"


    'definimos variables globales para el control de envio de notificaciones a los clientes externos
    Public vg_aplica_envio_notificaciones_p360desktop_p360mobile As Boolean = False

    ''' <summary>
    ''' Connection between the desktop and mobile clients is off until configuration turns it on.
    ''' </summary>
    Public vg_permite_coneccion_p360desktop_p360mobile As Boolean = False

    Public vg_Pharma360_mail_smtp As String = String.Empty
    Public vg_Pharma360_mail_user As String = String.Empty
    Public vg_Pharma360_mail_pass As String = String.Empty
    ''' <summary>
    ''' Port and SSL setting are held as text, so they must be converted before being handed to a
    ''' mail client; all mail settings start empty.
    ''' </summary>
    Public vg_Pharma360_mail_port As String = String.Empty
    Public vg_Pharma360_mail_ssl As String = String.Empty

    ''' <summary>
    ''' Zero until configured, which contributes nothing to any forecast calculation that reads it.
    ''' </summary>
    Public vg_meses_seguridad_forecast As Integer = 0

    Public vg_bricks_version_vigente_por_colaborador As String = String.Empty
    Public vg_segmentos_competitivos_version_vigente_por_colaborador As String = String.Empty
    Public vg_pesos_rubros_comisiones_version_vigente_por_segmento_por_colaborador As String = String.Empty
    Public vg_regiones_visita_version_vigente_por_colaborador As String = String.Empty
    ''' <summary>
    ''' These per-collaborator version identifiers start empty and are filled from configuration or
    ''' data before the processes that use them run.
    ''' </summary>
    Public vg_pesos_porcentuales_segmentos_version_vigente_por_poblacion_por_colaborador As String = String.Empty

    ''' <summary>
    ''' Defaults to True, so the production environment is assumed unless something sets this to
    ''' False.
    ''' </summary>
    Public vg_ambiente_produccion_conectar As Boolean = True

    Public vg_periodo_fiscal_inicio As String = String.Empty

    Public vg_p360_directorio_raiz As String = String.Empty

    Public vg_URL_logo_empresarial_galteria As String = String.Empty
    Public vg_URL_logo_empresarial_laboratorio_implementacion As String = String.Empty

    Public vg_imagen_mediana_logo_Galteria As Image = Nothing
    Public vg_imagen_mediana_logo_empresarial_laboratorio_implementacion As Image = Nothing
    ''' <summary>
    ''' The logo images start as Nothing and are loaded elsewhere from the URL fields above; any
    ''' code drawing them must allow for Nothing.
    ''' </summary>
    Public vg_imagen_pequenia_logo_empresarial_laboratorio_implementacion As Image = Nothing

    Public vg_ventas_carga_procesando As Boolean = False

    Public vg_reporte_bi_codFichero As Integer = 0

    ''' <summary>
    ''' Stays False until the code that loads the configuration sets it, so callers can tell whether
    ''' the fields above still hold their defaults.
    ''' </summary>
    Public vg_variablesGlobalesConfiguradasP360 As Boolean = False

    Public vg_uri_imagenes_laboratorio As String = String.Empty

    Public vg_distribuidor_logistico_venta_directa As String = String.Empty

    Public vg_aplica_funcionalidad_msu As Boolean = True

    ''' <summary>
    ''' Every functional module flag defaults to True, so all modules are enabled unless
    ''' configuration turns one off.
    ''' </summary>
    Public vg_aplica_modulo_vta As Boolean = True
    Public vg_aplica_modulo_rot As Boolean = True
    Public vg_aplica_modulo_mdo As Boolean = True
    Public vg_aplica_modulo_rx As Boolean = True

    Public vg_laboratorio_carga_externa_venta_mensual_diaria As Boolean = True

    Public vg_laboratorio_implementacion As String = String.Empty

    Public vg_mail_administrador_laboratorio As String = String.Empty

    Public vg_usuario As String = String.Empty

    ''' <summary>
    ''' Holds the most recently run Crystal Reports document, or Nothing before any report has run.
    ''' </summary>
    Public vg_crystal_reports_reporte_ejecutado As ReportDocument = Nothing

    Public vg_cod_colab_asociado As String = String.Empty

    Public vg_status_bar_info As String = String.Empty

    Public vg_str_path As String = String.Empty
    Public vg_reporte_reportes_p360 As String = String.Empty
    Public vg_tipo_reporte_reportes_p360 As String = String.Empty


    Public vg_plantillaLookAndFeelVigenteP360 As String = "The Asphalt World" 'se establece "The Asphalt World" como la plantilla por defecto a usarse en el aspecto de los componentes que lo admitan, como es, por ejemplo, mi objeto Navigation Frame (Barra de Exploración)
    Public vg_colorTextoBotonSinFocoP360 As String = "black" 'establecemos el color del texto de los botones cuando se encuentran sin foco de aplicación
    ''' <summary>
    ''' The button and option colors are stored as color names in text and all default to black;
    ''' they must be converted to a Color before use.
    ''' </summary>
    Public vg_colorTextoBotonCallToActionP360 As String = "black"
    Public vg_colorFondoOpcionSugeridaaSeleccionarCallToActionP360 As String = "black"
    Public vg_colorFondoBotonSinFocoP360 As String = "black"
    Public vg_colorFondoBotonCallToActionP360 As String = "black"

    'efineimos las variables de colores de las series de los chart más importantes del sistema, esto para controlar que sean iguales en todo el aplicativo

    Public vg_color_ChartSELLIN_SeriePlan_DashboardsandReportsP360 As String = "black"
    ''' <summary>
    ''' Every chart series color also defaults to black, so series stay indistinguishable until
    ''' configuration assigns different names.
    ''' </summary>
    Public vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360 As String = "black"
    Public vg_color_ChartSELLIN_SerieVentaAnterior_DashboardsandReportsP360 As String = "black"

    Public vg_color_ChartSELLINandSELLOUT_SerieCumplimiento_DashboardsandReportsP360 As String = "black"


    Public vg_color_ChartSELLOUT_SeriePlan_DashboardsandReportsP360 As String = "black"
    Public vg_color_ChartSELLOUT_SerieVentaActual_DashboardsandReportsP360 As String = "black"
    Public vg_color_ChartSELLOUT_SerieVentaAnterior_DashboardsandReportsP360 As String = "black"

    Public vg_color_ChartAUDITS_SerieDataMercado_DashboardsandReportsP360 As String = "black"
    Public vg_color_ChartAUDITS_SerieDataLaboratorio_DashboardsandReportsP360 As String = "black"
    ''' <summary>
    ''' Analysis mode for the cube view, held as a free text key that callers compare against.
    ''' </summary>
    Public vg_modalidadAnalisisCubo As String = "modolibre"


    ''' <summary>
    ''' Assembly name held as a plain string; it must be kept in step with the real assembly name
    ''' wherever it is used to resolve resources.
    ''' </summary>
    Public vg_nombreEnsamblado As String = "Pharma360"
    'nombre de las tablas de la base de datos central que seran grabadas localmente en la maquina del usuario desktop, esto para que cuando cree los jobs pueda monitorear 

    Public Const vg_Tabla_ClientesyDistribuidoresP360 As String = "T_CLIDISTRIB"
    ''' <summary>
    ''' Names without a schema prefix, such as this one, resolve against the connection's default
    ''' schema, while the prefixed names below point at fixed schemas.
    ''' </summary>
    Public Const vg_Tabla_PoblacionesP360 As String = "T_POBLACION"
    Public Const vg_Tabla_ItemsP360 As String = "T_ITEMS"
    Public Const vg_Tabla_RegionesVisitaFuerzaVentasP360 As String = "T_POBLACIONXREPRESXVISITA"
    Public Const vg_Tabla_SegmentosCompetitivosFuerzaVentasP360 As String = "ddd.T_SEGMENTOSXCOLABORADOR"
    Public Const vg_Tabla_BricksxColaboradorP360 As String = "ddd.T_BRICK_REP_SEG"
    Public Const vg_Tabla_FicheroMedicoP360 As String = "prescr.T_CRUCE_FICHERO"

    Public Const vg_Tabla_PesosPorcentualesSegmentosxColaboradorxPoblacionP360 As String = "dbo.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION"
    Public Const vg_Tabla_PesosRubrosComisionesxSegmentoxColaboradorP360 As String = "incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO"
    Public Const vg_Tabla_PresentacionesxSegentoDDDP360 As String = "ddd.T_PRESENTACIONESXSEGMENTO_DDD"
    Public Const vg_Tabla_PresentacionesxSegentoRXP360 As String = "prescr.T_PRESENTACIONESXSEGMENTO_RX"

    Public Const vg_Tabla_VentasRealesP360 As String = "T_VENTASREAL"
    Public Const vg_Tabla_VentasRealesDiariasP360 As String = "T_VENTASREAL_DIARIA"

    Public Const vg_Vista_FactVentas As String = "V_VENTAS_FACT"

    Public Const vg_Tabla_RotacionRealP360 As String = "TT_VTASROTACIONREAL"

    Public Const vg_Vista_Rotacion As String = "V_ROTACION_FACT"

    ''' <summary>
    ''' Each filter is a predicate that selects rows by the pair of columns nombretabla and
    ''' nombrecampo, naming one column of one table; they are constants, so no user input enters
    ''' them.
    ''' </summary>
    Public Const vg_filtro_T_CLIDISTRIBxGrupo As String = "nombretabla='T_CLIDISTRIB' and nombrecampo='GRUPO'"
    Public Const vg_filtro_T_CLIDISTRIBxGrupoCadena As String = "nombretabla='T_CLIDISTRIB' and nombrecampo='GRUPO_CADENA'"
    Public Const vg_filtro_T_CLIDISTRIBxCategoria As String = "nombretabla='T_CLIDISTRIB' and nombrecampo='CATEGORIA_CLIENTE'"
    Public Const vg_filtro_T_CLIDISTRIBxAtributo1 As String = "nombretabla='T_CLIDISTRIB' and nombrecampo='ATRIBUTO1'"
    Public Const vg_filtro_T_CLIDISTRIBxAtributo2 As String = "nombretabla='T_CLIDISTRIB' and nombrecampo='ATRIBUTO2'"
    Public Const vg_filtro_T_CLIDISTRIBxAtributo3 As String = "nombretabla='T_CLIDISTRIB' and nombrecampo='ATRIBUTO3'"
    Public Const vg_filtro_T_CLIDISTRIBxAtributo4 As String = "nombretabla='T_CLIDISTRIB' and nombrecampo='ATRIBUTO4'"

    ''' <summary>
    ''' Same pattern as above, over the geographic columns of T_POBLACION.
    ''' </summary>
    Public Const vg_filtro_T_POBLACIONxCodpais As String = "nombretabla='T_POBLACION' and nombrecampo='CODPAIS'"
    Public Const vg_filtro_T_POBLACIONxPais As String = "nombretabla='T_POBLACION' and nombrecampo='PAIS'"
    Public Const vg_filtro_T_POBLACIONxRegion As String = "nombretabla='T_POBLACION' and nombrecampo='REGION'"
    Public Const vg_filtro_T_POBLACIONxDistrito As String = "nombretabla='T_POBLACION' and nombrecampo='DISTRITO'"
    Public Const vg_filtro_T_POBLACIONxCodDistrito As String = "nombretabla='T_POBLACION' and nombrecampo='CODDISTRITO'"
    Public Const vg_filtro_T_POBLACIONxProvincia As String = "nombretabla='T_POBLACION' and nombrecampo='PROVINCIA'"
    Public Const vg_filtro_T_POBLACIONxCiudad As String = "nombretabla='T_POBLACION' and nombrecampo='CIUDAD'"

    ''' <summary>
    ''' Same pattern, over the item classification columns of T_ITEMS.
    ''' </summary>
    Public Const vg_filtro_T_ITEMSxTipo As String = "nombretabla='T_ITEMS' and nombrecampo='DES_COD'"
    Public Const vg_filtro_T_ITEMSxMarca As String = "nombretabla='T_ITEMS' and nombrecampo='MARCA'"
    Public Const vg_filtro_T_ITEMSxVersion As String = "nombretabla='T_ITEMS' and nombrecampo='VERSION'"
    Public Const vg_filtro_T_ITEMSxCategoria As String = "nombretabla='T_ITEMS' and nombrecampo='CATEGORIA_ITEM'"
    Public Const vg_filtro_T_ITEMSxFamilia1 As String = "nombretabla='T_ITEMS' and nombrecampo='FAMILIA1'"
    Public Const vg_filtro_T_ITEMSxFamilia2 As String = "nombretabla='T_ITEMS' and nombrecampo='FAMILIA2'"
    Public Const vg_filtro_T_ITEMSxFamilia3 As String = "nombretabla='T_ITEMS' and nombrecampo='FAMILIA3'"
    Public Const vg_filtro_T_ITEMSxAtributo1 As String = "nombretabla='T_ITEMS' and nombrecampo='ATRIBUTO1'"
    Public Const vg_filtro_T_ITEMSxAtributo2 As String = "nombretabla='T_ITEMS' and nombrecampo='ATRIBUTO2'"
    Public Const vg_filtro_T_ITEMSxAtributo3 As String = "nombretabla='T_ITEMS' and nombrecampo='ATRIBUTO3'"
    Public Const vg_filtro_T_ITEMSxAtributo4 As String = "nombretabla='T_ITEMS' and nombrecampo='ATRIBUTO4'"

    Public Const vg_filtro_V_ITEMSxPacksYCombos As String = "DES_COD IN ('Combo','Pack')"
    ''' <summary>
    ''' isnull keeps items whose DES_COD is null in the non-pack set; without it a null compared
    ''' with NOT IN yields unknown and those rows would drop out of both filters.
    ''' </summary>
    Public Const vg_filtro_V_ITEMSxNOPacksNICombos As String = "isnull(DES_COD,'') NOT IN ('Combo','Pack')"

    ''' <summary>
    ''' Reads one row and turns a null PROCESANDO into 0, so the caller always gets a numeric value
    ''' in the column named procesando.
    ''' </summary>
    Public Const vg_SqlControlCargaVentas As String = "SELECT top 1 isnull(PROCESANDO,0) procesando FROM T_CONTROLCARGAVENTAS"

    Public Const vg_SqlObtieneFuncionColaborador As String = "SELECT dbo.fn_obtieneTipoColaborador(@p_cod_colab) AS TIPO_COLABORADOR"

    Public Const vg_SqlLineasdeNegocio As String = "SELECT distinct nombre as linea FROM T_LINEAS order by nombre asc"
    Public Const vg_SqlDistribuidores As String = "SELECT DISTINCT distribuidor,fantasiacomercial FROM dbo.t_distribuidores"
    Public Const vg_SqlPlanExclusion As String = "SELECT COD_EXCLUSION, VERSION FROM dbo.T_PLANEXCLUSION_ITEMS order by COD_EXCLUSION desc"
    ''' <summary>
    ''' Both selects return a code column plus a display column, in a shape that suits a lookup
    ''' list.
    ''' </summary>
    Public Const vg_SqlVersionPagoComisiones As String = "SELECT cod_versionpagos,descripcion FROM incentivos.V_VERSION_PAGOS order by descripcion asc"
    Public Const vg_SqlVersionFicheroMedico As String = "SELECT  cod_fichero, nombre_completo, vigente FROM prescr.V_FICHERO order by  cod_fichero desc "
    ''' <summary>
    ''' Returns the year and month periods that have executions for both FACT_RX and FACT_VENTAS,
    ''' newest first; the month name is built by casting ANIO plus MES plus '01' to a date, so MES
    ''' must be two characters, for example ANIO 2023 with MES '04' gives '20230401' and DATENAME
    ''' returns that month in the session language.
    ''' </summary>
    Public Const vg_SqlValidacionHabilitacionProcesamientoComisiones As String = "SELECT DISTINCT ANIO,DATENAME(month , cast(cast(ANIO as varchar)+MES+'01' as date)) as Mes,fecha_ord FROM V_EJECUCIONES_PROCESOS where proceso='FACT_RX' intersect SELECT DISTINCT ANIO,DATENAME(month , cast(cast(ANIO as varchar)+MES+'01' as date)) as Mes,fecha_ord FROM V_EJECUCIONES_PROCESOS where proceso='FACT_VENTAS' ORDER BY  fecha_ord desc"

End Module
