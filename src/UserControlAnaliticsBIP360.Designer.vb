Partial Class UserControlAnaliticsBIP360
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControlAnaliticsBIP360))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem1 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem2 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem3 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.btnRefrescarParametrosReportes = New System.Windows.Forms.Button()
        Me.Label_ListBox_CampanasMedicas_Reportes = New DevExpress.XtraEditors.LabelControl()
        Me.Label_CheckBox_enviaMail_Reportes = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.ListBox_Regiones_Reportes = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.VINTERFASEREGIONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_INTERFASE_REGION = New Pharma360.DS_V_INTERFASE_REGION()
        Me.ListBox_LineasNegocio_Reportes = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.VLINEASBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_LINEAS = New Pharma360.DS_V_LINEAS()
        Me.Label_ListBox_Regiones_Reportes = New DevExpress.XtraEditors.LabelControl()
        Me.Label_ComboBox_periodo_Reportes = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBox_periodo_Reportes = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.Label_ComboBox_fechaCorteInicio_Reportes = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBox_fechaCorteInicio_Reportes = New DevExpress.XtraEditors.DateEdit()
        Me.CheckBox_enviaMail_Reportes = New System.Windows.Forms.CheckBox()
        Me.PictureBox_PreviewReport = New System.Windows.Forms.PictureBox()
        Me.btnCentralEjecucionReportes = New System.Windows.Forms.Button()
        Me.barraNavegacionReportes = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBar_ReportesGerenciales = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBar_Item_ReporteEstrategico_Estrategico1 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBar_Item_ReporteGerencialVentasRotacion = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBar_Item_ReporteEstrategico_DashBoardExcel1 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBar_ReportesCyritias = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBar_Item_ReporteCyritia_Cyritia1 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBar_Item_ReporteCyritia_Cyritia2 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBar_Item_ReporteCyritia_Cyritia3 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBar_ReportesFuerzaVentas = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBar_Item_ReporteFFVV_Integral = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBar_Item_ReporteFFVV_Integral_sinDDD = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBar_Item_ReporteProductividadFFVV = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBar_ReportesVisitaPedidosyCRM = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBar_Item_ReportelVisitaxCapacitacion = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBar_Item_ReporteGeneralVisitaxCaras = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBar_Item_ReporteGeneralVisitaxExhibiciones = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBar_Item_ReportePerformanceVisita = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBar_Item_ReportePerformanceVisitaxSupervisor = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBar_Item_ReportesIncentivosModelo1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBar_Item_ReporteFFVVComisionesConsolidadoRanking_Modelo3 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBar_Item_ReporteFFVVComisionesVentas_Modelo3 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBar_Item_ReporteFFVVComisionesPrescripciones_Modelo3 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBar_Item_ReporteFFVVComisionesMercado_Modelo3 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBar_Item_ReporteFFVVComisionesColaboradores_Modelo3 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBar_Item_ReportesIncentivosModelo2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBar_Item_ReporteConfiguracionParametrosIncentivos_Modelo1 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBar_Item_ReporteResultadosSegmentos_Modelo1 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBar_Item_ReporteResultadosIncentivos_Modelo1 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBar_Item_ReportesIncentivosModelo3 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBar_Item_ReporteResultadosIncentivos_Modelo2 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBar_Item_InfoB2B = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBar_Item_GeneracionInformacionB2B = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBar_ReporteOperativo_Operativo1 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBar_ReporteOperativo_Operativo2 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBar_ReporteOperativo_Operativo3 = New DevExpress.XtraNavBar.NavBarItem()
        Me.Memo_ayudaReportes = New DevExpress.XtraEditors.MemoEdit()
        Me.ListBox_ColaboradoresContactosNotificaciones = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.VINTERFASECOLABORADORBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSVINTERFASECOLABORADOR = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_INTERFASE_COLABORADOR = New Pharma360.DS_V_INTERFASE_COLABORADOR()
        Me.ListBox_CampanasMedicas_Reportes = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.VAPPCAMPANASPANELMEDICOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSVAPPCAMPANASPANELMEDICOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_APP_CAMPANAS_PANELMEDICO = New Pharma360.DS_V_APP_CAMPANAS_PANELMEDICO()
        Me.V_APP_CAMPANAS_PANELMEDICOTableAdapter = New Pharma360.DS_V_APP_CAMPANAS_PANELMEDICOTableAdapters.V_APP_CAMPANAS_PANELMEDICOTableAdapter()
        Me.V_INTERFASE_COLABORADORTableAdapter = New Pharma360.DS_V_INTERFASE_COLABORADORTableAdapters.V_INTERFASE_COLABORADORTableAdapter()
        Me.V_INTERFASE_REGIONTableAdapter = New Pharma360.DS_V_INTERFASE_REGIONTableAdapters.V_INTERFASE_POBLACIONTableAdapter()
        Me.V_LINEASTableAdapter = New Pharma360.DS_V_LINEASTableAdapters.V_LINEASTableAdapter()
        Me.SplitContainerControlAnaliticsBIP360 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControlAnaliticsBIP360_B = New DevExpress.XtraEditors.SplitContainerControl()
        Me.LabelControlNombreReporteVigente = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControlColaboradoresContactosNotificaciones = New DevExpress.XtraEditors.GroupControl()
        Me.CheckButtonOnlyGERs = New DevExpress.XtraEditors.CheckButton()
        Me.ToggleSwitchSelectUnSelect = New DevExpress.XtraEditors.ToggleSwitch()
        Me.ButtonRefresh = New System.Windows.Forms.Button()
        Me.CheckButtonOnlySUPs = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButtonOnlyREPs = New DevExpress.XtraEditors.CheckButton()
        Me.GroupControlParametrosConsultaReportes = New DevExpress.XtraEditors.GroupControl()
        Me.Label_cmbVersionFicheroMedico_RX = New DevExpress.XtraEditors.LabelControl()
        Me.cmbVersionFicheroMedico_RX = New System.Windows.Forms.ComboBox()
        Me.ComboBox_fechaCorteFin_Reportes = New DevExpress.XtraEditors.DateEdit()
        Me.Label_ComboBox_fechaCorteFin_Reportes = New DevExpress.XtraEditors.LabelControl()
        Me.Label_ListBox_LineasNegocio_Reportes = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.ListBox_Regiones_Reportes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VINTERFASEREGIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_INTERFASE_REGION, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListBox_LineasNegocio_Reportes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VLINEASBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_LINEAS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBox_periodo_Reportes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBox_fechaCorteInicio_Reportes.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBox_fechaCorteInicio_Reportes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_PreviewReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barraNavegacionReportes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Memo_ayudaReportes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListBox_ColaboradoresContactosNotificaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VINTERFASECOLABORADORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSVINTERFASECOLABORADOR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_INTERFASE_COLABORADOR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListBox_CampanasMedicas_Reportes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPCAMPANASPANELMEDICOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSVAPPCAMPANASPANELMEDICOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_APP_CAMPANAS_PANELMEDICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlAnaliticsBIP360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlAnaliticsBIP360.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlAnaliticsBIP360.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlAnaliticsBIP360.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlAnaliticsBIP360.Panel2.SuspendLayout()
        Me.SplitContainerControlAnaliticsBIP360.SuspendLayout()
        CType(Me.SplitContainerControlAnaliticsBIP360_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlAnaliticsBIP360_B.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlAnaliticsBIP360_B.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlAnaliticsBIP360_B.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlAnaliticsBIP360_B.Panel2.SuspendLayout()
        Me.SplitContainerControlAnaliticsBIP360_B.SuspendLayout()
        CType(Me.GroupControlColaboradoresContactosNotificaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlColaboradoresContactosNotificaciones.SuspendLayout()
        CType(Me.ToggleSwitchSelectUnSelect.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControlParametrosConsultaReportes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlParametrosConsultaReportes.SuspendLayout()
        CType(Me.ComboBox_fechaCorteFin_Reportes.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBox_fechaCorteFin_Reportes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnRefrescarParametrosReportes
        '
        Me.btnRefrescarParametrosReportes.Image = CType(resources.GetObject("btnRefrescarParametrosReportes.Image"), System.Drawing.Image)
        Me.btnRefrescarParametrosReportes.Location = New System.Drawing.Point(0, 17)
        Me.btnRefrescarParametrosReportes.Name = "btnRefrescarParametrosReportes"
        Me.btnRefrescarParametrosReportes.Size = New System.Drawing.Size(44, 41)
        Me.btnRefrescarParametrosReportes.TabIndex = 126
        Me.btnRefrescarParametrosReportes.UseVisualStyleBackColor = True
        '
        'Label_ListBox_CampanasMedicas_Reportes
        '
        Me.Label_ListBox_CampanasMedicas_Reportes.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label_ListBox_CampanasMedicas_Reportes.Appearance.Options.UseFont = True
        Me.Label_ListBox_CampanasMedicas_Reportes.Location = New System.Drawing.Point(13, 96)
        Me.Label_ListBox_CampanasMedicas_Reportes.Name = "Label_ListBox_CampanasMedicas_Reportes"
        Me.Label_ListBox_CampanasMedicas_Reportes.Size = New System.Drawing.Size(109, 14)
        Me.Label_ListBox_CampanasMedicas_Reportes.TabIndex = 125
        Me.Label_ListBox_CampanasMedicas_Reportes.Text = "Campañas médicas :"
        '
        'Label_CheckBox_enviaMail_Reportes
        '
        Me.Label_CheckBox_enviaMail_Reportes.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label_CheckBox_enviaMail_Reportes.Appearance.Options.UseFont = True
        Me.Label_CheckBox_enviaMail_Reportes.Location = New System.Drawing.Point(362, 413)
        Me.Label_CheckBox_enviaMail_Reportes.Name = "Label_CheckBox_enviaMail_Reportes"
        Me.Label_CheckBox_enviaMail_Reportes.Size = New System.Drawing.Size(77, 14)
        Me.Label_CheckBox_enviaMail_Reportes.TabIndex = 124
        Me.Label_CheckBox_enviaMail_Reportes.Text = "Enviar Email ? "
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl6.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.LabelControl6.Location = New System.Drawing.Point(184, 23)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(132, 11)
        Me.LabelControl6.TabIndex = 120
        Me.LabelControl6.Text = "             P A R A M E T R O S"
        '
        'ListBox_Regiones_Reportes
        '
        Me.ListBox_Regiones_Reportes.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListBox_Regiones_Reportes.Appearance.Options.UseFont = True
        Me.ListBox_Regiones_Reportes.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBox_Regiones_Reportes.DataSource = Me.VINTERFASEREGIONBindingSource
        Me.ListBox_Regiones_Reportes.DisplayMember = "REGION"
        Me.ListBox_Regiones_Reportes.Enabled = False
        Me.ListBox_Regiones_Reportes.IncrementalSearch = True
        Me.ListBox_Regiones_Reportes.Location = New System.Drawing.Point(13, 165)
        Me.ListBox_Regiones_Reportes.Name = "ListBox_Regiones_Reportes"
        Me.ListBox_Regiones_Reportes.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.ListBox_Regiones_Reportes.Size = New System.Drawing.Size(331, 151)
        Me.ListBox_Regiones_Reportes.TabIndex = 119
        Me.ListBox_Regiones_Reportes.ValueMember = "REGION"
        '
        'VINTERFASEREGIONBindingSource
        '
        Me.VINTERFASEREGIONBindingSource.DataMember = "V_INTERFASE_POBLACION"
        Me.VINTERFASEREGIONBindingSource.DataSource = Me.DS_V_INTERFASE_REGION
        '
        'DS_V_INTERFASE_REGION
        '
        Me.DS_V_INTERFASE_REGION.DataSetName = "DS_V_INTERFASE_REGION"
        Me.DS_V_INTERFASE_REGION.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ListBox_LineasNegocio_Reportes
        '
        Me.ListBox_LineasNegocio_Reportes.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListBox_LineasNegocio_Reportes.Appearance.Options.UseFont = True
        Me.ListBox_LineasNegocio_Reportes.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBox_LineasNegocio_Reportes.DataSource = Me.VLINEASBindingSource
        Me.ListBox_LineasNegocio_Reportes.DisplayMember = "LINEA"
        Me.ListBox_LineasNegocio_Reportes.Enabled = False
        Me.ListBox_LineasNegocio_Reportes.IncrementalSearch = True
        Me.ListBox_LineasNegocio_Reportes.Location = New System.Drawing.Point(345, 49)
        Me.ListBox_LineasNegocio_Reportes.Name = "ListBox_LineasNegocio_Reportes"
        Me.ListBox_LineasNegocio_Reportes.Size = New System.Drawing.Size(326, 230)
        Me.ListBox_LineasNegocio_Reportes.TabIndex = 118
        Me.ListBox_LineasNegocio_Reportes.ValueMember = "COD_LINEA"
        '
        'VLINEASBindingSource
        '
        Me.VLINEASBindingSource.DataMember = "V_LINEAS"
        Me.VLINEASBindingSource.DataSource = Me.DS_V_LINEAS
        '
        'DS_V_LINEAS
        '
        Me.DS_V_LINEAS.DataSetName = "DS_V_LINEAS"
        Me.DS_V_LINEAS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label_ListBox_Regiones_Reportes
        '
        Me.Label_ListBox_Regiones_Reportes.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label_ListBox_Regiones_Reportes.Appearance.Options.UseFont = True
        Me.Label_ListBox_Regiones_Reportes.Location = New System.Drawing.Point(13, 146)
        Me.Label_ListBox_Regiones_Reportes.Name = "Label_ListBox_Regiones_Reportes"
        Me.Label_ListBox_Regiones_Reportes.Size = New System.Drawing.Size(45, 14)
        Me.Label_ListBox_Regiones_Reportes.TabIndex = 111
        Me.Label_ListBox_Regiones_Reportes.Text = "Región :"
        '
        'Label_ComboBox_periodo_Reportes
        '
        Me.Label_ComboBox_periodo_Reportes.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label_ComboBox_periodo_Reportes.Appearance.Options.UseFont = True
        Me.Label_ComboBox_periodo_Reportes.Location = New System.Drawing.Point(13, 96)
        Me.Label_ComboBox_periodo_Reportes.Name = "Label_ComboBox_periodo_Reportes"
        Me.Label_ComboBox_periodo_Reportes.Size = New System.Drawing.Size(97, 14)
        Me.Label_ComboBox_periodo_Reportes.TabIndex = 110
        Me.Label_ComboBox_periodo_Reportes.Text = "Periodo Reporte :"
        '
        'ComboBox_periodo_Reportes
        '
        Me.ComboBox_periodo_Reportes.EditValue = "MAT"
        Me.ComboBox_periodo_Reportes.Enabled = False
        Me.ComboBox_periodo_Reportes.Location = New System.Drawing.Point(138, 93)
        Me.ComboBox_periodo_Reportes.Name = "ComboBox_periodo_Reportes"
        Me.ComboBox_periodo_Reportes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ComboBox_periodo_Reportes.Properties.Appearance.Options.UseFont = True
        Me.ComboBox_periodo_Reportes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBox_periodo_Reportes.Properties.Items.AddRange(New Object() {"MAT", "YTD", "QTD"})
        Me.ComboBox_periodo_Reportes.Size = New System.Drawing.Size(188, 20)
        Me.ComboBox_periodo_Reportes.TabIndex = 109
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(674, -272)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(148, 11)
        Me.LabelControl11.TabIndex = 116
        Me.LabelControl11.Text = "E J E C U C I O N  R E P O R T E"
        '
        'Label_ComboBox_fechaCorteInicio_Reportes
        '
        Me.Label_ComboBox_fechaCorteInicio_Reportes.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label_ComboBox_fechaCorteInicio_Reportes.Appearance.Options.UseFont = True
        Me.Label_ComboBox_fechaCorteInicio_Reportes.Location = New System.Drawing.Point(48, 44)
        Me.Label_ComboBox_fechaCorteInicio_Reportes.Name = "Label_ComboBox_fechaCorteInicio_Reportes"
        Me.Label_ComboBox_fechaCorteInicio_Reportes.Size = New System.Drawing.Size(74, 14)
        Me.Label_ComboBox_fechaCorteInicio_Reportes.TabIndex = 107
        Me.Label_ComboBox_fechaCorteInicio_Reportes.Text = "Fecha Corte :"
        '
        'ComboBox_fechaCorteInicio_Reportes
        '
        Me.ComboBox_fechaCorteInicio_Reportes.EditValue = Nothing
        Me.ComboBox_fechaCorteInicio_Reportes.Enabled = False
        Me.ComboBox_fechaCorteInicio_Reportes.Location = New System.Drawing.Point(138, 41)
        Me.ComboBox_fechaCorteInicio_Reportes.Name = "ComboBox_fechaCorteInicio_Reportes"
        Me.ComboBox_fechaCorteInicio_Reportes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ComboBox_fechaCorteInicio_Reportes.Properties.Appearance.Options.UseFont = True
        Me.ComboBox_fechaCorteInicio_Reportes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBox_fechaCorteInicio_Reportes.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ComboBox_fechaCorteInicio_Reportes.Properties.CalendarTimeProperties.DisplayFormat.FormatString = "D"
        Me.ComboBox_fechaCorteInicio_Reportes.Properties.CalendarTimeProperties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.ComboBox_fechaCorteInicio_Reportes.Properties.CalendarTimeProperties.EditFormat.FormatString = "D"
        Me.ComboBox_fechaCorteInicio_Reportes.Properties.CalendarTimeProperties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.ComboBox_fechaCorteInicio_Reportes.Properties.DisplayFormat.FormatString = "D"
        Me.ComboBox_fechaCorteInicio_Reportes.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.ComboBox_fechaCorteInicio_Reportes.Properties.EditFormat.FormatString = "D"
        Me.ComboBox_fechaCorteInicio_Reportes.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.ComboBox_fechaCorteInicio_Reportes.Properties.Mask.BeepOnError = True
        Me.ComboBox_fechaCorteInicio_Reportes.Properties.MaskSettings.Set("mask", "y")
        Me.ComboBox_fechaCorteInicio_Reportes.Size = New System.Drawing.Size(188, 20)
        Me.ComboBox_fechaCorteInicio_Reportes.TabIndex = 105
        '
        'CheckBox_enviaMail_Reportes
        '
        Me.CheckBox_enviaMail_Reportes.AutoSize = True
        Me.CheckBox_enviaMail_Reportes.BackColor = System.Drawing.Color.AntiqueWhite
        Me.CheckBox_enviaMail_Reportes.Enabled = False
        Me.CheckBox_enviaMail_Reportes.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBox_enviaMail_Reportes.Image = CType(resources.GetObject("CheckBox_enviaMail_Reportes.Image"), System.Drawing.Image)
        Me.CheckBox_enviaMail_Reportes.Location = New System.Drawing.Point(307, 404)
        Me.CheckBox_enviaMail_Reportes.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.CheckBox_enviaMail_Reportes.Name = "CheckBox_enviaMail_Reportes"
        Me.CheckBox_enviaMail_Reportes.Size = New System.Drawing.Size(47, 32)
        Me.CheckBox_enviaMail_Reportes.TabIndex = 106
        Me.CheckBox_enviaMail_Reportes.UseVisualStyleBackColor = False
        '
        'PictureBox_PreviewReport
        '
        Me.PictureBox_PreviewReport.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox_PreviewReport.Image = My.Resources.Resources.preview_general
        Me.PictureBox_PreviewReport.Location = New System.Drawing.Point(8, 322)
        Me.PictureBox_PreviewReport.Name = "PictureBox_PreviewReport"
        Me.PictureBox_PreviewReport.Size = New System.Drawing.Size(663, 268)
        Me.PictureBox_PreviewReport.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_PreviewReport.TabIndex = 112
        Me.PictureBox_PreviewReport.TabStop = False
        '
        'btnCentralEjecucionReportes
        '
        Me.btnCentralEjecucionReportes.Image = CType(resources.GetObject("btnCentralEjecucionReportes.Image"), System.Drawing.Image)
        Me.btnCentralEjecucionReportes.Location = New System.Drawing.Point(84, 470)
        Me.btnCentralEjecucionReportes.Name = "btnCentralEjecucionReportes"
        Me.btnCentralEjecucionReportes.Size = New System.Drawing.Size(306, 197)
        Me.btnCentralEjecucionReportes.TabIndex = 108
        Me.btnCentralEjecucionReportes.Text = " "
        Me.btnCentralEjecucionReportes.UseVisualStyleBackColor = True
        '
        'barraNavegacionReportes
        '
        Me.barraNavegacionReportes.ActiveGroup = Me.NavBar_ReportesGerenciales
        Me.barraNavegacionReportes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.barraNavegacionReportes.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBar_ReportesGerenciales, Me.NavBar_ReportesCyritias, Me.NavBar_ReportesFuerzaVentas, Me.NavBar_ReportesVisitaPedidosyCRM, Me.NavBar_Item_ReportesIncentivosModelo1, Me.NavBar_Item_ReportesIncentivosModelo2, Me.NavBar_Item_ReportesIncentivosModelo3, Me.NavBar_Item_InfoB2B})
        Me.barraNavegacionReportes.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavBar_Item_ReporteGerencialVentasRotacion, Me.NavBar_Item_ReporteResultadosIncentivos_Modelo2, Me.NavBar_Item_ReporteResultadosSegmentos_Modelo1, Me.NavBar_Item_ReporteResultadosIncentivos_Modelo1, Me.NavBar_Item_ReporteConfiguracionParametrosIncentivos_Modelo1, Me.NavBar_Item_ReporteFFVV_Integral, Me.NavBar_Item_ReporteCyritia_Cyritia1, Me.NavBar_Item_ReporteCyritia_Cyritia2, Me.NavBar_Item_ReporteCyritia_Cyritia3, Me.NavBar_ReporteOperativo_Operativo1, Me.NavBar_ReporteOperativo_Operativo2, Me.NavBar_ReporteOperativo_Operativo3, Me.NavBar_Item_ReporteEstrategico_Estrategico1, Me.NavBar_Item_ReporteFFVV_Integral_sinDDD, Me.NavBar_Item_ReporteProductividadFFVV, Me.NavBar_Item_ReporteEstrategico_DashBoardExcel1, Me.NavBar_Item_ReporteFFVVComisionesColaboradores_Modelo3, Me.NavBar_Item_ReporteFFVVComisionesConsolidadoRanking_Modelo3, Me.NavBar_Item_ReporteFFVVComisionesVentas_Modelo3, Me.NavBar_Item_ReporteFFVVComisionesPrescripciones_Modelo3, Me.NavBar_Item_ReporteFFVVComisionesMercado_Modelo3, Me.NavBar_Item_GeneracionInformacionB2B, Me.NavBar_Item_ReporteGeneralVisitaxCaras, Me.NavBar_Item_ReportelVisitaxCapacitacion, Me.NavBar_Item_ReporteGeneralVisitaxExhibiciones, Me.NavBar_Item_ReportePerformanceVisita, Me.NavBar_Item_ReportePerformanceVisitaxSupervisor})
        Me.barraNavegacionReportes.Location = New System.Drawing.Point(0, 0)
        Me.barraNavegacionReportes.Name = "barraNavegacionReportes"
        Me.barraNavegacionReportes.OptionsNavPane.ExpandedWidth = 244
        Me.barraNavegacionReportes.Size = New System.Drawing.Size(244, 720)
        Me.barraNavegacionReportes.StoreDefaultPaintStyleName = True
        Me.barraNavegacionReportes.TabIndex = 104
        Me.barraNavegacionReportes.Text = "NavBarControl2"
        '
        'NavBar_ReportesGerenciales
        '
        Me.NavBar_ReportesGerenciales.Caption = "Reportes Gerenciales"
        Me.NavBar_ReportesGerenciales.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.LargeIconsList
        Me.NavBar_ReportesGerenciales.ImageOptions.SmallImage = CType(resources.GetObject("NavBar_ReportesGerenciales.ImageOptions.SmallImage"), System.Drawing.Image)
        Me.NavBar_ReportesGerenciales.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBar_Item_ReporteEstrategico_Estrategico1), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBar_Item_ReporteGerencialVentasRotacion), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBar_Item_ReporteEstrategico_DashBoardExcel1)})
        Me.NavBar_ReportesGerenciales.Name = "NavBar_ReportesGerenciales"
        Me.NavBar_ReportesGerenciales.TopVisibleLinkIndex = 2
        '
        'NavBar_Item_ReporteEstrategico_Estrategico1
        '
        Me.NavBar_Item_ReporteEstrategico_Estrategico1.Caption = "RESUMEN GERENCIAL VENTAS"
        Me.NavBar_Item_ReporteEstrategico_Estrategico1.ImageOptions.LargeImage = CType(resources.GetObject("NavBar_Item_ReporteEstrategico_Estrategico1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.NavBar_Item_ReporteEstrategico_Estrategico1.Name = "NavBar_Item_ReporteEstrategico_Estrategico1"
        '
        'NavBar_Item_ReporteGerencialVentasRotacion
        '
        Me.NavBar_Item_ReporteGerencialVentasRotacion.Caption = "RESUMEN GERENCIAL VENTAS/ROTACIÓN"
        Me.NavBar_Item_ReporteGerencialVentasRotacion.ImageOptions.LargeImage = CType(resources.GetObject("NavBar_Item_ReporteGerencialVentasRotacion.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.NavBar_Item_ReporteGerencialVentasRotacion.Name = "NavBar_Item_ReporteGerencialVentasRotacion"
        '
        'NavBar_Item_ReporteEstrategico_DashBoardExcel1
        '
        Me.NavBar_Item_ReporteEstrategico_DashBoardExcel1.Caption = "DASHBOARD EXCEL"
        Me.NavBar_Item_ReporteEstrategico_DashBoardExcel1.ImageOptions.LargeImage = CType(resources.GetObject("NavBar_Item_ReporteEstrategico_DashBoardExcel1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.NavBar_Item_ReporteEstrategico_DashBoardExcel1.Name = "NavBar_Item_ReporteEstrategico_DashBoardExcel1"
        '
        'NavBar_ReportesCyritias
        '
        Me.NavBar_ReportesCyritias.Caption = "Reportes Tácticos"
        Me.NavBar_ReportesCyritias.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.LargeIconsList
        Me.NavBar_ReportesCyritias.ImageOptions.SmallImage = CType(resources.GetObject("NavBar_ReportesCyritias.ImageOptions.SmallImage"), System.Drawing.Image)
        Me.NavBar_ReportesCyritias.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBar_Item_ReporteCyritia_Cyritia1), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBar_Item_ReporteCyritia_Cyritia2), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBar_Item_ReporteCyritia_Cyritia3)})
        Me.NavBar_ReportesCyritias.Name = "NavBar_ReportesCyritias"
        '
        'NavBar_Item_ReporteCyritia_Cyritia1
        '
        Me.NavBar_Item_ReporteCyritia_Cyritia1.Caption = "RESUMEN CYRITIA REGIONAL DE VENTAS"
        Me.NavBar_Item_ReporteCyritia_Cyritia1.ImageOptions.LargeImage = CType(resources.GetObject("NavBar_Item_ReporteCyritia_Cyritia1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.NavBar_Item_ReporteCyritia_Cyritia1.Name = "NavBar_Item_ReporteCyritia_Cyritia1"
        '
        'NavBar_Item_ReporteCyritia_Cyritia2
        '
        Me.NavBar_Item_ReporteCyritia_Cyritia2.Caption = "RESUMEN CYRITIA LINEAS DE VENTAS"
        Me.NavBar_Item_ReporteCyritia_Cyritia2.ImageOptions.LargeImage = CType(resources.GetObject("NavBar_Item_ReporteCyritia_Cyritia2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.NavBar_Item_ReporteCyritia_Cyritia2.Name = "NavBar_Item_ReporteCyritia_Cyritia2"
        '
        'NavBar_Item_ReporteCyritia_Cyritia3
        '
        Me.NavBar_Item_ReporteCyritia_Cyritia3.Caption = "Reporte Táctico3"
        Me.NavBar_Item_ReporteCyritia_Cyritia3.ImageOptions.LargeImage = CType(resources.GetObject("NavBar_Item_ReporteCyritia_Cyritia3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.NavBar_Item_ReporteCyritia_Cyritia3.Name = "NavBar_Item_ReporteCyritia_Cyritia3"
        Me.NavBar_Item_ReporteCyritia_Cyritia3.Visible = False
        '
        'NavBar_ReportesFuerzaVentas
        '
        Me.NavBar_ReportesFuerzaVentas.Caption = "Reportes Fuerza Ventas"
        Me.NavBar_ReportesFuerzaVentas.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.LargeIconsList
        Me.NavBar_ReportesFuerzaVentas.ImageOptions.SmallImage = CType(resources.GetObject("NavBar_ReportesFuerzaVentas.ImageOptions.SmallImage"), System.Drawing.Image)
        Me.NavBar_ReportesFuerzaVentas.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBar_Item_ReporteFFVV_Integral), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBar_Item_ReporteFFVV_Integral_sinDDD), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBar_Item_ReporteProductividadFFVV)})
        Me.NavBar_ReportesFuerzaVentas.Name = "NavBar_ReportesFuerzaVentas"
        '
        'NavBar_Item_ReporteFFVV_Integral
        '
        Me.NavBar_Item_ReporteFFVV_Integral.Caption = "REPORTE INTEGRAL FUERZA VENTAS"
        Me.NavBar_Item_ReporteFFVV_Integral.ImageOptions.LargeImage = CType(resources.GetObject("NavBar_Item_ReporteFFVV_Integral.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.NavBar_Item_ReporteFFVV_Integral.Name = "NavBar_Item_ReporteFFVV_Integral"
        '
        'NavBar_Item_ReporteFFVV_Integral_sinDDD
        '
        Me.NavBar_Item_ReporteFFVV_Integral_sinDDD.Caption = "REPORTE INTEGRAL FUERZA VENTAS(sin MDO)"
        Me.NavBar_Item_ReporteFFVV_Integral_sinDDD.ImageOptions.LargeImage = CType(resources.GetObject("NavBar_Item_ReporteFFVV_Integral_sinDDD.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.NavBar_Item_ReporteFFVV_Integral_sinDDD.Name = "NavBar_Item_ReporteFFVV_Integral_sinDDD"
        '
        'NavBar_Item_ReporteProductividadFFVV
        '
        Me.NavBar_Item_ReporteProductividadFFVV.Caption = "REPORTE PRODUCTIVIDAD RECETARIA"
        Me.NavBar_Item_ReporteProductividadFFVV.ImageOptions.LargeImage = CType(resources.GetObject("NavBar_Item_ReporteProductividadFFVV.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.NavBar_Item_ReporteProductividadFFVV.Name = "NavBar_Item_ReporteProductividadFFVV"
        '
        'NavBar_ReportesVisitaPedidosyCRM
        '
        Me.NavBar_ReportesVisitaPedidosyCRM.Caption = "Reportes Gestión Visita & CRM"
        Me.NavBar_ReportesVisitaPedidosyCRM.Expanded = True
        Me.NavBar_ReportesVisitaPedidosyCRM.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.LargeIconsList
        Me.NavBar_ReportesVisitaPedidosyCRM.ImageOptions.SmallImage = CType(resources.GetObject("NavBar_ReportesVisitaPedidosyCRM.ImageOptions.SmallImage"), System.Drawing.Image)
        Me.NavBar_ReportesVisitaPedidosyCRM.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBar_Item_ReportelVisitaxCapacitacion), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBar_Item_ReporteGeneralVisitaxCaras), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBar_Item_ReporteGeneralVisitaxExhibiciones), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBar_Item_ReportePerformanceVisita), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBar_Item_ReportePerformanceVisitaxSupervisor)})
        Me.NavBar_ReportesVisitaPedidosyCRM.Name = "NavBar_ReportesVisitaPedidosyCRM"
        '
        'NavBar_Item_ReportelVisitaxCapacitacion
        '
        Me.NavBar_Item_ReportelVisitaxCapacitacion.Caption = "Reporte Capacitaciones"
        Me.NavBar_Item_ReportelVisitaxCapacitacion.ImageOptions.LargeImage = My.Resources.Resources.Icono_accionComercial_CapacitacionVisita_98
        Me.NavBar_Item_ReportelVisitaxCapacitacion.ImageOptions.SmallImage = My.Resources.Resources.Icono_accionComercial_CapacitacionVisita_98
        Me.NavBar_Item_ReportelVisitaxCapacitacion.Name = "NavBar_Item_ReportelVisitaxCapacitacion"
        '
        'NavBar_Item_ReporteGeneralVisitaxCaras
        '
        Me.NavBar_Item_ReporteGeneralVisitaxCaras.Caption = "Reporte Caras"
        Me.NavBar_Item_ReporteGeneralVisitaxCaras.ImageOptions.LargeImage = My.Resources.Resources.Icono_accionComercial_carasPercheo_98
        Me.NavBar_Item_ReporteGeneralVisitaxCaras.ImageOptions.SmallImage = My.Resources.Resources.Icono_accionComercial_carasPercheo_98
        Me.NavBar_Item_ReporteGeneralVisitaxCaras.Name = "NavBar_Item_ReporteGeneralVisitaxCaras"
        '
        'NavBar_Item_ReporteGeneralVisitaxExhibiciones
        '
        Me.NavBar_Item_ReporteGeneralVisitaxExhibiciones.Caption = "Reporte Exhibiciones"
        Me.NavBar_Item_ReporteGeneralVisitaxExhibiciones.ImageOptions.LargeImage = My.Resources.Resources.Icono_accionComercial_exhibiciones_98
        Me.NavBar_Item_ReporteGeneralVisitaxExhibiciones.ImageOptions.LargeImageSize = New System.Drawing.Size(90, 90)
        Me.NavBar_Item_ReporteGeneralVisitaxExhibiciones.ImageOptions.SmallImage = My.Resources.Resources.Icono_accionComercial_exhibiciones_98
        Me.NavBar_Item_ReporteGeneralVisitaxExhibiciones.Name = "NavBar_Item_ReporteGeneralVisitaxExhibiciones"
        '
        'NavBar_Item_ReportePerformanceVisita
        '
        Me.NavBar_Item_ReportePerformanceVisita.Caption = "Performance Visita"
        Me.NavBar_Item_ReportePerformanceVisita.ImageOptions.LargeImage = My.Resources.Resources.Icono_accionComercial_PerformanceVisitasxRep_98
        Me.NavBar_Item_ReportePerformanceVisita.ImageOptions.SmallImage = My.Resources.Resources.Icono_accionComercial_PerformanceVisitasxRep_98
        Me.NavBar_Item_ReportePerformanceVisita.Name = "NavBar_Item_ReportePerformanceVisita"
        '
        'NavBar_Item_ReportePerformanceVisitaxSupervisor
        '
        Me.NavBar_Item_ReportePerformanceVisitaxSupervisor.Caption = "Performance Visita Supervisor"
        Me.NavBar_Item_ReportePerformanceVisitaxSupervisor.ImageOptions.LargeImage = My.Resources.Resources.Icono_accionComercial_PerformanceVisitasxSup_98
        Me.NavBar_Item_ReportePerformanceVisitaxSupervisor.ImageOptions.SmallImage = My.Resources.Resources.Icono_accionComercial_PerformanceVisitasxSup_98
        Me.NavBar_Item_ReportePerformanceVisitaxSupervisor.Name = "NavBar_Item_ReportePerformanceVisitaxSupervisor"
        '
        'NavBar_Item_ReportesIncentivosModelo1
        '
        Me.NavBar_Item_ReportesIncentivosModelo1.Caption = "Reportes comisiones- incentivos"
        Me.NavBar_Item_ReportesIncentivosModelo1.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.LargeIconsList
        Me.NavBar_Item_ReportesIncentivosModelo1.ImageOptions.SmallImage = CType(resources.GetObject("NavBar_Item_ReportesIncentivosModelo1.ImageOptions.SmallImage"), System.Drawing.Image)
        Me.NavBar_Item_ReportesIncentivosModelo1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBar_Item_ReporteFFVVComisionesConsolidadoRanking_Modelo3), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBar_Item_ReporteFFVVComisionesVentas_Modelo3), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBar_Item_ReporteFFVVComisionesPrescripciones_Modelo3), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBar_Item_ReporteFFVVComisionesMercado_Modelo3), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBar_Item_ReporteFFVVComisionesColaboradores_Modelo3)})
        Me.NavBar_Item_ReportesIncentivosModelo1.Name = "NavBar_Item_ReportesIncentivosModelo1"
        '
        'NavBar_Item_ReporteFFVVComisionesConsolidadoRanking_Modelo3
        '
        Me.NavBar_Item_ReporteFFVVComisionesConsolidadoRanking_Modelo3.Caption = "RANKING FUERZA DE VENTAS"
        Me.NavBar_Item_ReporteFFVVComisionesConsolidadoRanking_Modelo3.ImageOptions.LargeImage = CType(resources.GetObject("NavBar_Item_ReporteFFVVComisionesConsolidadoRanking_Modelo3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.NavBar_Item_ReporteFFVVComisionesConsolidadoRanking_Modelo3.ImageOptions.LargeImageSize = New System.Drawing.Size(91, 62)
        Me.NavBar_Item_ReporteFFVVComisionesConsolidadoRanking_Modelo3.ImageOptions.SmallImageSize = New System.Drawing.Size(91, 62)
        Me.NavBar_Item_ReporteFFVVComisionesConsolidadoRanking_Modelo3.Name = "NavBar_Item_ReporteFFVVComisionesConsolidadoRanking_Modelo3"
        '
        'NavBar_Item_ReporteFFVVComisionesVentas_Modelo3
        '
        Me.NavBar_Item_ReporteFFVVComisionesVentas_Modelo3.Caption = "COMISIONES VENTAS(SELLIN)-Consolidado"
        Me.NavBar_Item_ReporteFFVVComisionesVentas_Modelo3.ImageOptions.LargeImage = CType(resources.GetObject("NavBar_Item_ReporteFFVVComisionesVentas_Modelo3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.NavBar_Item_ReporteFFVVComisionesVentas_Modelo3.Name = "NavBar_Item_ReporteFFVVComisionesVentas_Modelo3"
        '
        'NavBar_Item_ReporteFFVVComisionesPrescripciones_Modelo3
        '
        Me.NavBar_Item_ReporteFFVVComisionesPrescripciones_Modelo3.Caption = "COMISIONES PRESCRIPCIONES(RX)-Consolidado"
        Me.NavBar_Item_ReporteFFVVComisionesPrescripciones_Modelo3.ImageOptions.LargeImage = CType(resources.GetObject("NavBar_Item_ReporteFFVVComisionesPrescripciones_Modelo3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.NavBar_Item_ReporteFFVVComisionesPrescripciones_Modelo3.Name = "NavBar_Item_ReporteFFVVComisionesPrescripciones_Modelo3"
        '
        'NavBar_Item_ReporteFFVVComisionesMercado_Modelo3
        '
        Me.NavBar_Item_ReporteFFVVComisionesMercado_Modelo3.Caption = "COMISIONES MERCADO(MDO)-Consolidado"
        Me.NavBar_Item_ReporteFFVVComisionesMercado_Modelo3.ImageOptions.LargeImage = CType(resources.GetObject("NavBar_Item_ReporteFFVVComisionesMercado_Modelo3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.NavBar_Item_ReporteFFVVComisionesMercado_Modelo3.Name = "NavBar_Item_ReporteFFVVComisionesMercado_Modelo3"
        '
        'NavBar_Item_ReporteFFVVComisionesColaboradores_Modelo3
        '
        Me.NavBar_Item_ReporteFFVVComisionesColaboradores_Modelo3.Caption = "COMISIONES SELLIN/RX/MERCADO-por Colab."
        Me.NavBar_Item_ReporteFFVVComisionesColaboradores_Modelo3.ImageOptions.LargeImage = CType(resources.GetObject("NavBar_Item_ReporteFFVVComisionesColaboradores_Modelo3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.NavBar_Item_ReporteFFVVComisionesColaboradores_Modelo3.ImageOptions.LargeImageSize = New System.Drawing.Size(91, 62)
        Me.NavBar_Item_ReporteFFVVComisionesColaboradores_Modelo3.Name = "NavBar_Item_ReporteFFVVComisionesColaboradores_Modelo3"
        '
        'NavBar_Item_ReportesIncentivosModelo2
        '
        Me.NavBar_Item_ReportesIncentivosModelo2.Caption = "Reportes Incentivos modelo 2"
        Me.NavBar_Item_ReportesIncentivosModelo2.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.LargeIconsList
        Me.NavBar_Item_ReportesIncentivosModelo2.ImageOptions.SmallImage = CType(resources.GetObject("NavBar_Item_ReportesIncentivosModelo2.ImageOptions.SmallImage"), System.Drawing.Image)
        Me.NavBar_Item_ReportesIncentivosModelo2.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBar_Item_ReporteConfiguracionParametrosIncentivos_Modelo1), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBar_Item_ReporteResultadosSegmentos_Modelo1), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBar_Item_ReporteResultadosIncentivos_Modelo1)})
        Me.NavBar_Item_ReportesIncentivosModelo2.Name = "NavBar_Item_ReportesIncentivosModelo2"
        Me.NavBar_Item_ReportesIncentivosModelo2.TopVisibleLinkIndex = 2
        Me.NavBar_Item_ReportesIncentivosModelo2.Visible = False
        '
        'NavBar_Item_ReporteConfiguracionParametrosIncentivos_Modelo1
        '
        Me.NavBar_Item_ReporteConfiguracionParametrosIncentivos_Modelo1.Caption = "PARÁMETROS MENSUALES"
        Me.NavBar_Item_ReporteConfiguracionParametrosIncentivos_Modelo1.ImageOptions.LargeImage = CType(resources.GetObject("NavBar_Item_ReporteConfiguracionParametrosIncentivos_Modelo1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.NavBar_Item_ReporteConfiguracionParametrosIncentivos_Modelo1.Name = "NavBar_Item_ReporteConfiguracionParametrosIncentivos_Modelo1"
        '
        'NavBar_Item_ReporteResultadosSegmentos_Modelo1
        '
        Me.NavBar_Item_ReporteResultadosSegmentos_Modelo1.Caption = "RESULTADOS X RANKING"
        Me.NavBar_Item_ReporteResultadosSegmentos_Modelo1.ImageOptions.LargeImage = CType(resources.GetObject("NavBar_Item_ReporteResultadosSegmentos_Modelo1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.NavBar_Item_ReporteResultadosSegmentos_Modelo1.Name = "NavBar_Item_ReporteResultadosSegmentos_Modelo1"
        '
        'NavBar_Item_ReporteResultadosIncentivos_Modelo1
        '
        Me.NavBar_Item_ReporteResultadosIncentivos_Modelo1.Caption = "RESULTADOS COMISIONES"
        Me.NavBar_Item_ReporteResultadosIncentivos_Modelo1.ImageOptions.LargeImage = CType(resources.GetObject("NavBar_Item_ReporteResultadosIncentivos_Modelo1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.NavBar_Item_ReporteResultadosIncentivos_Modelo1.Name = "NavBar_Item_ReporteResultadosIncentivos_Modelo1"
        '
        'NavBar_Item_ReportesIncentivosModelo3
        '
        Me.NavBar_Item_ReportesIncentivosModelo3.Caption = "Reportes Incentivos modelo 3"
        Me.NavBar_Item_ReportesIncentivosModelo3.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.LargeIconsList
        Me.NavBar_Item_ReportesIncentivosModelo3.ImageOptions.SmallImage = CType(resources.GetObject("NavBar_Item_ReportesIncentivosModelo3.ImageOptions.SmallImage"), System.Drawing.Image)
        Me.NavBar_Item_ReportesIncentivosModelo3.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBar_Item_ReporteResultadosIncentivos_Modelo2)})
        Me.NavBar_Item_ReportesIncentivosModelo3.Name = "NavBar_Item_ReportesIncentivosModelo3"
        Me.NavBar_Item_ReportesIncentivosModelo3.Visible = False
        '
        'NavBar_Item_ReporteResultadosIncentivos_Modelo2
        '
        Me.NavBar_Item_ReporteResultadosIncentivos_Modelo2.Caption = "RESULTADOS COMISIONES MODELO 2"
        Me.NavBar_Item_ReporteResultadosIncentivos_Modelo2.ImageOptions.LargeImage = CType(resources.GetObject("NavBar_Item_ReporteResultadosIncentivos_Modelo2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.NavBar_Item_ReporteResultadosIncentivos_Modelo2.Name = "NavBar_Item_ReporteResultadosIncentivos_Modelo2"
        '
        'NavBar_Item_InfoB2B
        '
        Me.NavBar_Item_InfoB2B.Caption = "Generación Información B2B"
        Me.NavBar_Item_InfoB2B.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.LargeIconsList
        Me.NavBar_Item_InfoB2B.ImageOptions.SmallImage = My.Resources.Resources.B2b_market_32
        Me.NavBar_Item_InfoB2B.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBar_Item_GeneracionInformacionB2B)})
        Me.NavBar_Item_InfoB2B.Name = "NavBar_Item_InfoB2B"
        Me.NavBar_Item_InfoB2B.Visible = False
        '
        'NavBar_Item_GeneracionInformacionB2B
        '
        Me.NavBar_Item_GeneracionInformacionB2B.Caption = "GENERACIÓN DE INFORMACIÓN B2B"
        Me.NavBar_Item_GeneracionInformacionB2B.ImageOptions.LargeImage = My.Resources.Resources.B2B_65X65
        Me.NavBar_Item_GeneracionInformacionB2B.Name = "NavBar_Item_GeneracionInformacionB2B"
        '
        'NavBar_ReporteOperativo_Operativo1
        '
        Me.NavBar_ReporteOperativo_Operativo1.Caption = "Reporte Operativo1"
        Me.NavBar_ReporteOperativo_Operativo1.ImageOptions.LargeImage = CType(resources.GetObject("NavBar_ReporteOperativo_Operativo1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.NavBar_ReporteOperativo_Operativo1.Name = "NavBar_ReporteOperativo_Operativo1"
        '
        'NavBar_ReporteOperativo_Operativo2
        '
        Me.NavBar_ReporteOperativo_Operativo2.Caption = "Reporte Operativo2"
        Me.NavBar_ReporteOperativo_Operativo2.ImageOptions.LargeImage = CType(resources.GetObject("NavBar_ReporteOperativo_Operativo2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.NavBar_ReporteOperativo_Operativo2.Name = "NavBar_ReporteOperativo_Operativo2"
        '
        'NavBar_ReporteOperativo_Operativo3
        '
        Me.NavBar_ReporteOperativo_Operativo3.Caption = "Reporte Operativo3"
        Me.NavBar_ReporteOperativo_Operativo3.ImageOptions.LargeImage = CType(resources.GetObject("NavBar_ReporteOperativo_Operativo3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.NavBar_ReporteOperativo_Operativo3.Name = "NavBar_ReporteOperativo_Operativo3"
        '
        'Memo_ayudaReportes
        '
        Me.Memo_ayudaReportes.EditValue = "Reporte de resultado de ejecución de comisiones mensuales"
        Me.Memo_ayudaReportes.Location = New System.Drawing.Point(8, 600)
        Me.Memo_ayudaReportes.Name = "Memo_ayudaReportes"
        Me.Memo_ayudaReportes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Memo_ayudaReportes.Properties.Appearance.Options.UseFont = True
        Me.Memo_ayudaReportes.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.Memo_ayudaReportes.Size = New System.Drawing.Size(663, 68)
        Me.Memo_ayudaReportes.TabIndex = 113
        '
        'ListBox_ColaboradoresContactosNotificaciones
        '
        Me.ListBox_ColaboradoresContactosNotificaciones.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ListBox_ColaboradoresContactosNotificaciones.Appearance.Options.UseFont = True
        Me.ListBox_ColaboradoresContactosNotificaciones.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBox_ColaboradoresContactosNotificaciones.DataSource = Me.VINTERFASECOLABORADORBindingSource
        Me.ListBox_ColaboradoresContactosNotificaciones.DisplayMember = "NOMBRE"
        Me.ListBox_ColaboradoresContactosNotificaciones.IncrementalSearch = True
        Me.ListBox_ColaboradoresContactosNotificaciones.Location = New System.Drawing.Point(5, 86)
        Me.ListBox_ColaboradoresContactosNotificaciones.Name = "ListBox_ColaboradoresContactosNotificaciones"
        Me.ListBox_ColaboradoresContactosNotificaciones.Size = New System.Drawing.Size(443, 311)
        Me.ListBox_ColaboradoresContactosNotificaciones.TabIndex = 117
        Me.ListBox_ColaboradoresContactosNotificaciones.ValueMember = "CODIGO"
        '
        'VINTERFASECOLABORADORBindingSource
        '
        Me.VINTERFASECOLABORADORBindingSource.DataMember = "V_INTERFASE_COLABORADOR"
        Me.VINTERFASECOLABORADORBindingSource.DataSource = Me.DSVINTERFASECOLABORADOR
        '
        'DSVINTERFASECOLABORADOR
        '
        Me.DSVINTERFASECOLABORADOR.DataSource = Me.DS_V_INTERFASE_COLABORADOR
        Me.DSVINTERFASECOLABORADOR.Position = 0
        '
        'DS_V_INTERFASE_COLABORADOR
        '
        Me.DS_V_INTERFASE_COLABORADOR.DataSetName = "DS_V_INTERFASE_COLABORADOR"
        Me.DS_V_INTERFASE_COLABORADOR.EnforceConstraints = False
        Me.DS_V_INTERFASE_COLABORADOR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ListBox_CampanasMedicas_Reportes
        '
        Me.ListBox_CampanasMedicas_Reportes.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListBox_CampanasMedicas_Reportes.Appearance.Options.UseFont = True
        Me.ListBox_CampanasMedicas_Reportes.DataSource = Me.VAPPCAMPANASPANELMEDICOBindingSource
        Me.ListBox_CampanasMedicas_Reportes.DisplayMember = "CAMPANA"
        Me.ListBox_CampanasMedicas_Reportes.Enabled = False
        Me.ListBox_CampanasMedicas_Reportes.IncrementalSearch = True
        Me.ListBox_CampanasMedicas_Reportes.Location = New System.Drawing.Point(13, 116)
        Me.ListBox_CampanasMedicas_Reportes.Name = "ListBox_CampanasMedicas_Reportes"
        Me.ListBox_CampanasMedicas_Reportes.Size = New System.Drawing.Size(331, 200)
        Me.ListBox_CampanasMedicas_Reportes.TabIndex = 123
        Me.ListBox_CampanasMedicas_Reportes.ValueMember = "CODIGO_CAMPANA"
        '
        'VAPPCAMPANASPANELMEDICOBindingSource
        '
        Me.VAPPCAMPANASPANELMEDICOBindingSource.DataMember = "V_APP_CAMPANAS_PANELMEDICO"
        Me.VAPPCAMPANASPANELMEDICOBindingSource.DataSource = Me.DSVAPPCAMPANASPANELMEDICOBindingSource
        '
        'DSVAPPCAMPANASPANELMEDICOBindingSource
        '
        Me.DSVAPPCAMPANASPANELMEDICOBindingSource.DataSource = Me.DS_V_APP_CAMPANAS_PANELMEDICO
        Me.DSVAPPCAMPANASPANELMEDICOBindingSource.Position = 0
        '
        'DS_V_APP_CAMPANAS_PANELMEDICO
        '
        Me.DS_V_APP_CAMPANAS_PANELMEDICO.DataSetName = "DS_V_APP_CAMPANAS_PANELMEDICO"
        Me.DS_V_APP_CAMPANAS_PANELMEDICO.EnforceConstraints = False
        Me.DS_V_APP_CAMPANAS_PANELMEDICO.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'V_APP_CAMPANAS_PANELMEDICOTableAdapter
        '
        Me.V_APP_CAMPANAS_PANELMEDICOTableAdapter.ClearBeforeFill = True
        '
        'V_INTERFASE_COLABORADORTableAdapter
        '
        Me.V_INTERFASE_COLABORADORTableAdapter.ClearBeforeFill = True
        '
        'V_INTERFASE_REGIONTableAdapter
        '
        Me.V_INTERFASE_REGIONTableAdapter.ClearBeforeFill = True
        '
        'V_LINEASTableAdapter
        '
        Me.V_LINEASTableAdapter.ClearBeforeFill = True
        '
        'SplitContainerControlAnaliticsBIP360
        '
        Me.SplitContainerControlAnaliticsBIP360.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlAnaliticsBIP360.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlAnaliticsBIP360.Name = "SplitContainerControlAnaliticsBIP360"
        '
        'SplitContainerControlAnaliticsBIP360.Panel1
        '
        Me.SplitContainerControlAnaliticsBIP360.Panel1.Controls.Add(Me.barraNavegacionReportes)
        Me.SplitContainerControlAnaliticsBIP360.Panel1.Text = "Panel1"
        '
        'SplitContainerControlAnaliticsBIP360.Panel2
        '
        Me.SplitContainerControlAnaliticsBIP360.Panel2.Controls.Add(Me.SplitContainerControlAnaliticsBIP360_B)
        Me.SplitContainerControlAnaliticsBIP360.Panel2.Text = "Panel2"
        Me.SplitContainerControlAnaliticsBIP360.Size = New System.Drawing.Size(1360, 720)
        Me.SplitContainerControlAnaliticsBIP360.SplitterPosition = 244
        Me.SplitContainerControlAnaliticsBIP360.TabIndex = 127
        '
        'SplitContainerControlAnaliticsBIP360_B
        '
        Me.SplitContainerControlAnaliticsBIP360_B.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlAnaliticsBIP360_B.Horizontal = False
        Me.SplitContainerControlAnaliticsBIP360_B.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlAnaliticsBIP360_B.Name = "SplitContainerControlAnaliticsBIP360_B"
        '
        'SplitContainerControlAnaliticsBIP360_B.Panel1
        '
        Me.SplitContainerControlAnaliticsBIP360_B.Panel1.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.SplitContainerControlAnaliticsBIP360_B.Panel1.Appearance.Options.UseBackColor = True
        Me.SplitContainerControlAnaliticsBIP360_B.Panel1.Controls.Add(Me.LabelControlNombreReporteVigente)
        Me.SplitContainerControlAnaliticsBIP360_B.Panel1.Text = "Panel1"
        '
        'SplitContainerControlAnaliticsBIP360_B.Panel2
        '
        Me.SplitContainerControlAnaliticsBIP360_B.Panel2.Controls.Add(Me.GroupControlColaboradoresContactosNotificaciones)
        Me.SplitContainerControlAnaliticsBIP360_B.Panel2.Controls.Add(Me.GroupControlParametrosConsultaReportes)
        Me.SplitContainerControlAnaliticsBIP360_B.Panel2.Controls.Add(Me.LabelControl11)
        Me.SplitContainerControlAnaliticsBIP360_B.Panel2.Text = "Panel2"
        Me.SplitContainerControlAnaliticsBIP360_B.Size = New System.Drawing.Size(1108, 720)
        Me.SplitContainerControlAnaliticsBIP360_B.SplitterPosition = 26
        Me.SplitContainerControlAnaliticsBIP360_B.TabIndex = 127
        '
        'LabelControlNombreReporteVigente
        '
        Me.LabelControlNombreReporteVigente.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.LabelControlNombreReporteVigente.Appearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.LabelControlNombreReporteVigente.Appearance.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControlNombreReporteVigente.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControlNombreReporteVigente.Appearance.Options.UseBackColor = True
        Me.LabelControlNombreReporteVigente.Appearance.Options.UseBorderColor = True
        Me.LabelControlNombreReporteVigente.Appearance.Options.UseFont = True
        Me.LabelControlNombreReporteVigente.Appearance.Options.UseForeColor = True
        Me.LabelControlNombreReporteVigente.Location = New System.Drawing.Point(429, 5)
        Me.LabelControlNombreReporteVigente.Name = "LabelControlNombreReporteVigente"
        Me.LabelControlNombreReporteVigente.Size = New System.Drawing.Size(215, 18)
        Me.LabelControlNombreReporteVigente.TabIndex = 81
        Me.LabelControlNombreReporteVigente.Text = "NOMBRE DE REPORTE P360°"
        '
        'GroupControlColaboradoresContactosNotificaciones
        '
        Me.GroupControlColaboradoresContactosNotificaciones.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GroupControlColaboradoresContactosNotificaciones.AppearanceCaption.ForeColor = System.Drawing.Color.DodgerBlue
        Me.GroupControlColaboradoresContactosNotificaciones.AppearanceCaption.Options.UseFont = True
        Me.GroupControlColaboradoresContactosNotificaciones.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControlColaboradoresContactosNotificaciones.Controls.Add(Me.CheckButtonOnlyGERs)
        Me.GroupControlColaboradoresContactosNotificaciones.Controls.Add(Me.ToggleSwitchSelectUnSelect)
        Me.GroupControlColaboradoresContactosNotificaciones.Controls.Add(Me.LabelControl1)
        Me.GroupControlColaboradoresContactosNotificaciones.Controls.Add(Me.ButtonRefresh)
        Me.GroupControlColaboradoresContactosNotificaciones.Controls.Add(Me.CheckButtonOnlySUPs)
        Me.GroupControlColaboradoresContactosNotificaciones.Controls.Add(Me.btnCentralEjecucionReportes)
        Me.GroupControlColaboradoresContactosNotificaciones.Controls.Add(Me.CheckButtonOnlyREPs)
        Me.GroupControlColaboradoresContactosNotificaciones.Controls.Add(Me.Label_CheckBox_enviaMail_Reportes)
        Me.GroupControlColaboradoresContactosNotificaciones.Controls.Add(Me.CheckBox_enviaMail_Reportes)
        Me.GroupControlColaboradoresContactosNotificaciones.Controls.Add(Me.ListBox_ColaboradoresContactosNotificaciones)
        Me.GroupControlColaboradoresContactosNotificaciones.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControlColaboradoresContactosNotificaciones.Location = New System.Drawing.Point(653, 0)
        Me.GroupControlColaboradoresContactosNotificaciones.Name = "GroupControlColaboradoresContactosNotificaciones"
        Me.GroupControlColaboradoresContactosNotificaciones.Size = New System.Drawing.Size(455, 686)
        Me.GroupControlColaboradoresContactosNotificaciones.TabIndex = 127
        Me.GroupControlColaboradoresContactosNotificaciones.Text = "Seleccione los colaboradores para generar reporte individualizado"
        '
        'CheckButtonOnlyGERs
        '
        Me.CheckButtonOnlyGERs.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.CheckButtonOnlyGERs.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckButtonOnlyGERs.Appearance.Options.UseBackColor = True
        Me.CheckButtonOnlyGERs.Appearance.Options.UseFont = True
        Me.CheckButtonOnlyGERs.ImageOptions.Image = CType(resources.GetObject("CheckButtonOnlyGERs.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButtonOnlyGERs.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.CheckButtonOnlyGERs.Location = New System.Drawing.Point(378, 28)
        Me.CheckButtonOnlyGERs.Name = "CheckButtonOnlyGERs"
        Me.CheckButtonOnlyGERs.Size = New System.Drawing.Size(61, 53)
        SuperToolTip1.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image"), System.Drawing.Image)
        ToolTipTitleItem1.Text = "Niveles gerenciales"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Selecciona a todos los contactos de los niveles gerenciales con el objetivo de en" &
    "viar la notificación de P360°"
        ToolTipTitleItem2.LeftIndent = 6
        ToolTipTitleItem2.Text = "Distribución de información cubo analítico P360°."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.Items.Add(ToolTipSeparatorItem1)
        SuperToolTip1.Items.Add(ToolTipTitleItem2)
        Me.CheckButtonOnlyGERs.SuperTip = SuperToolTip1
        Me.CheckButtonOnlyGERs.TabIndex = 140
        Me.CheckButtonOnlyGERs.Text = "GER's"
        '
        'ToggleSwitchSelectUnSelect
        '
        Me.ToggleSwitchSelectUnSelect.Location = New System.Drawing.Point(5, 59)
        Me.ToggleSwitchSelectUnSelect.Margin = New System.Windows.Forms.Padding(2)
        Me.ToggleSwitchSelectUnSelect.Name = "ToggleSwitchSelectUnSelect"
        Me.ToggleSwitchSelectUnSelect.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ToggleSwitchSelectUnSelect.Properties.Appearance.Options.UseFont = True
        Me.ToggleSwitchSelectUnSelect.Properties.OffText = "Ninguno"
        Me.ToggleSwitchSelectUnSelect.Properties.OnText = "Todos"
        Me.ToggleSwitchSelectUnSelect.Size = New System.Drawing.Size(121, 22)
        Me.ToggleSwitchSelectUnSelect.TabIndex = 138
        '
        'ButtonRefresh
        '
        Me.ButtonRefresh.Image = CType(resources.GetObject("ButtonRefresh.Image"), System.Drawing.Image)
        Me.ButtonRefresh.Location = New System.Drawing.Point(141, 49)
        Me.ButtonRefresh.Name = "ButtonRefresh"
        Me.ButtonRefresh.Size = New System.Drawing.Size(34, 32)
        Me.ButtonRefresh.TabIndex = 137
        Me.ButtonRefresh.UseVisualStyleBackColor = True
        '
        'CheckButtonOnlySUPs
        '
        Me.CheckButtonOnlySUPs.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.CheckButtonOnlySUPs.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckButtonOnlySUPs.Appearance.Options.UseBackColor = True
        Me.CheckButtonOnlySUPs.Appearance.Options.UseFont = True
        Me.CheckButtonOnlySUPs.ImageOptions.Image = CType(resources.GetObject("CheckButtonOnlySUPs.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButtonOnlySUPs.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.CheckButtonOnlySUPs.Location = New System.Drawing.Point(295, 28)
        Me.CheckButtonOnlySUPs.Name = "CheckButtonOnlySUPs"
        Me.CheckButtonOnlySUPs.Size = New System.Drawing.Size(61, 53)
        SuperToolTip2.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem3.ImageOptions.Image = CType(resources.GetObject("resource.Image1"), System.Drawing.Image)
        ToolTipTitleItem3.Text = "Supervisores y niveles gerenciales"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Selecciona a todos los contactos de los niveles de supervisión y gerenciales con " &
    "el objetivo de enviar la notificación de P360"
        ToolTipTitleItem4.LeftIndent = 6
        ToolTipTitleItem4.Text = "Distribución de información cubo analítico P360°."
        SuperToolTip2.Items.Add(ToolTipTitleItem3)
        SuperToolTip2.Items.Add(ToolTipItem2)
        SuperToolTip2.Items.Add(ToolTipSeparatorItem2)
        SuperToolTip2.Items.Add(ToolTipTitleItem4)
        Me.CheckButtonOnlySUPs.SuperTip = SuperToolTip2
        Me.CheckButtonOnlySUPs.TabIndex = 136
        Me.CheckButtonOnlySUPs.Text = "SUP's"
        '
        'CheckButtonOnlyREPs
        '
        Me.CheckButtonOnlyREPs.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.CheckButtonOnlyREPs.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckButtonOnlyREPs.Appearance.Options.UseBackColor = True
        Me.CheckButtonOnlyREPs.Appearance.Options.UseFont = True
        Me.CheckButtonOnlyREPs.ImageOptions.Image = CType(resources.GetObject("CheckButtonOnlyREPs.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButtonOnlyREPs.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.CheckButtonOnlyREPs.Location = New System.Drawing.Point(212, 28)
        Me.CheckButtonOnlyREPs.Name = "CheckButtonOnlyREPs"
        Me.CheckButtonOnlyREPs.Size = New System.Drawing.Size(61, 53)
        SuperToolTip3.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem5.ImageOptions.Image = CType(resources.GetObject("resource.Image2"), System.Drawing.Image)
        ToolTipTitleItem5.Text = "Colaboradores fuerza de ventas"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Selecciona a todos los contactos de los niveles de fuerza de ventas con el objeti" &
    "vo de enviar la notificación de P360°"
        ToolTipTitleItem6.LeftIndent = 6
        ToolTipTitleItem6.Text = "Distribución de información cubo analítico P360°."
        SuperToolTip3.Items.Add(ToolTipTitleItem5)
        SuperToolTip3.Items.Add(ToolTipItem3)
        SuperToolTip3.Items.Add(ToolTipSeparatorItem3)
        SuperToolTip3.Items.Add(ToolTipTitleItem6)
        Me.CheckButtonOnlyREPs.SuperTip = SuperToolTip3
        Me.CheckButtonOnlyREPs.TabIndex = 135
        Me.CheckButtonOnlyREPs.Text = "REP's"
        '
        'GroupControlParametrosConsultaReportes
        '
        Me.GroupControlParametrosConsultaReportes.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GroupControlParametrosConsultaReportes.Appearance.Options.UseBackColor = True
        Me.GroupControlParametrosConsultaReportes.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControlParametrosConsultaReportes.AppearanceCaption.ForeColor = System.Drawing.Color.DodgerBlue
        Me.GroupControlParametrosConsultaReportes.AppearanceCaption.Options.UseFont = True
        Me.GroupControlParametrosConsultaReportes.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControlParametrosConsultaReportes.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GroupControlParametrosConsultaReportes.Controls.Add(Me.Label_cmbVersionFicheroMedico_RX)
        Me.GroupControlParametrosConsultaReportes.Controls.Add(Me.cmbVersionFicheroMedico_RX)
        Me.GroupControlParametrosConsultaReportes.Controls.Add(Me.ComboBox_fechaCorteFin_Reportes)
        Me.GroupControlParametrosConsultaReportes.Controls.Add(Me.Label_ComboBox_fechaCorteFin_Reportes)
        Me.GroupControlParametrosConsultaReportes.Controls.Add(Me.Label_ListBox_LineasNegocio_Reportes)
        Me.GroupControlParametrosConsultaReportes.Controls.Add(Me.ListBox_LineasNegocio_Reportes)
        Me.GroupControlParametrosConsultaReportes.Controls.Add(Me.LabelControl6)
        Me.GroupControlParametrosConsultaReportes.Controls.Add(Me.btnRefrescarParametrosReportes)
        Me.GroupControlParametrosConsultaReportes.Controls.Add(Me.Memo_ayudaReportes)
        Me.GroupControlParametrosConsultaReportes.Controls.Add(Me.ListBox_Regiones_Reportes)
        Me.GroupControlParametrosConsultaReportes.Controls.Add(Me.ComboBox_periodo_Reportes)
        Me.GroupControlParametrosConsultaReportes.Controls.Add(Me.ComboBox_fechaCorteInicio_Reportes)
        Me.GroupControlParametrosConsultaReportes.Controls.Add(Me.PictureBox_PreviewReport)
        Me.GroupControlParametrosConsultaReportes.Controls.Add(Me.Label_ListBox_Regiones_Reportes)
        Me.GroupControlParametrosConsultaReportes.Controls.Add(Me.Label_ComboBox_fechaCorteInicio_Reportes)
        Me.GroupControlParametrosConsultaReportes.Controls.Add(Me.Label_ComboBox_periodo_Reportes)
        Me.GroupControlParametrosConsultaReportes.Controls.Add(Me.ListBox_CampanasMedicas_Reportes)
        Me.GroupControlParametrosConsultaReportes.Controls.Add(Me.Label_ListBox_CampanasMedicas_Reportes)
        Me.GroupControlParametrosConsultaReportes.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControlParametrosConsultaReportes.Location = New System.Drawing.Point(0, 0)
        Me.GroupControlParametrosConsultaReportes.Name = "GroupControlParametrosConsultaReportes"
        Me.GroupControlParametrosConsultaReportes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupControlParametrosConsultaReportes.Size = New System.Drawing.Size(681, 686)
        Me.GroupControlParametrosConsultaReportes.TabIndex = 129
        Me.GroupControlParametrosConsultaReportes.Text = "P A R A M E T R O S"
        '
        'Label_cmbVersionFicheroMedico_RX
        '
        Me.Label_cmbVersionFicheroMedico_RX.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label_cmbVersionFicheroMedico_RX.Appearance.Options.UseFont = True
        Me.Label_cmbVersionFicheroMedico_RX.Location = New System.Drawing.Point(280, 147)
        Me.Label_cmbVersionFicheroMedico_RX.Name = "Label_cmbVersionFicheroMedico_RX"
        Me.Label_cmbVersionFicheroMedico_RX.Size = New System.Drawing.Size(134, 14)
        Me.Label_cmbVersionFicheroMedico_RX.TabIndex = 131
        Me.Label_cmbVersionFicheroMedico_RX.Text = "Versión fichero de visitas"
        '
        'cmbVersionFicheroMedico_RX
        '
        Me.cmbVersionFicheroMedico_RX.AccessibleDescription = "Versión fichero de visitas"
        Me.cmbVersionFicheroMedico_RX.AccessibleName = "Versión fichero de visitas"
        Me.cmbVersionFicheroMedico_RX.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cmbVersionFicheroMedico_RX.ItemHeight = 14
        Me.cmbVersionFicheroMedico_RX.Location = New System.Drawing.Point(87, 166)
        Me.cmbVersionFicheroMedico_RX.Name = "cmbVersionFicheroMedico_RX"
        Me.cmbVersionFicheroMedico_RX.Size = New System.Drawing.Size(520, 22)
        Me.cmbVersionFicheroMedico_RX.TabIndex = 130
        '
        'ComboBox_fechaCorteFin_Reportes
        '
        Me.ComboBox_fechaCorteFin_Reportes.EditValue = Nothing
        Me.ComboBox_fechaCorteFin_Reportes.Enabled = False
        Me.ComboBox_fechaCorteFin_Reportes.Location = New System.Drawing.Point(138, 67)
        Me.ComboBox_fechaCorteFin_Reportes.Name = "ComboBox_fechaCorteFin_Reportes"
        Me.ComboBox_fechaCorteFin_Reportes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ComboBox_fechaCorteFin_Reportes.Properties.Appearance.Options.UseFont = True
        Me.ComboBox_fechaCorteFin_Reportes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBox_fechaCorteFin_Reportes.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ComboBox_fechaCorteFin_Reportes.Properties.CalendarTimeProperties.DisplayFormat.FormatString = "D"
        Me.ComboBox_fechaCorteFin_Reportes.Properties.CalendarTimeProperties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.ComboBox_fechaCorteFin_Reportes.Properties.CalendarTimeProperties.EditFormat.FormatString = "D"
        Me.ComboBox_fechaCorteFin_Reportes.Properties.CalendarTimeProperties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.ComboBox_fechaCorteFin_Reportes.Properties.DisplayFormat.FormatString = "D"
        Me.ComboBox_fechaCorteFin_Reportes.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.ComboBox_fechaCorteFin_Reportes.Properties.EditFormat.FormatString = "D"
        Me.ComboBox_fechaCorteFin_Reportes.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.ComboBox_fechaCorteFin_Reportes.Properties.Mask.BeepOnError = True
        Me.ComboBox_fechaCorteFin_Reportes.Properties.Mask.EditMask = "y"
        Me.ComboBox_fechaCorteFin_Reportes.Size = New System.Drawing.Size(188, 20)
        Me.ComboBox_fechaCorteFin_Reportes.TabIndex = 129
        '
        'Label_ComboBox_fechaCorteFin_Reportes
        '
        Me.Label_ComboBox_fechaCorteFin_Reportes.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label_ComboBox_fechaCorteFin_Reportes.Appearance.Options.UseFont = True
        Me.Label_ComboBox_fechaCorteFin_Reportes.Location = New System.Drawing.Point(48, 70)
        Me.Label_ComboBox_fechaCorteFin_Reportes.Name = "Label_ComboBox_fechaCorteFin_Reportes"
        Me.Label_ComboBox_fechaCorteFin_Reportes.Size = New System.Drawing.Size(74, 14)
        Me.Label_ComboBox_fechaCorteFin_Reportes.TabIndex = 128
        Me.Label_ComboBox_fechaCorteFin_Reportes.Text = "Fecha Hasta :"
        '
        'Label_ListBox_LineasNegocio_Reportes
        '
        Me.Label_ListBox_LineasNegocio_Reportes.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label_ListBox_LineasNegocio_Reportes.Appearance.Options.UseFont = True
        Me.Label_ListBox_LineasNegocio_Reportes.Location = New System.Drawing.Point(345, 30)
        Me.Label_ListBox_LineasNegocio_Reportes.Name = "Label_ListBox_LineasNegocio_Reportes"
        Me.Label_ListBox_LineasNegocio_Reportes.Size = New System.Drawing.Size(41, 14)
        Me.Label_ListBox_LineasNegocio_Reportes.TabIndex = 127
        Me.Label_ListBox_LineasNegocio_Reportes.Text = "Lineas :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(200, 457)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(88, 19)
        Me.LabelControl1.TabIndex = 128
        Me.LabelControl1.Text = "EJECUTAR"
        '
        'UserControlAnaliticsBIP360
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerControlAnaliticsBIP360)
        Me.Name = "UserControlAnaliticsBIP360"
        Me.Size = New System.Drawing.Size(1360, 720)
        CType(Me.ListBox_Regiones_Reportes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VINTERFASEREGIONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_INTERFASE_REGION, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListBox_LineasNegocio_Reportes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VLINEASBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_LINEAS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBox_periodo_Reportes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBox_fechaCorteInicio_Reportes.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBox_fechaCorteInicio_Reportes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_PreviewReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barraNavegacionReportes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Memo_ayudaReportes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListBox_ColaboradoresContactosNotificaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VINTERFASECOLABORADORBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSVINTERFASECOLABORADOR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_INTERFASE_COLABORADOR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListBox_CampanasMedicas_Reportes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VAPPCAMPANASPANELMEDICOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSVAPPCAMPANASPANELMEDICOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_APP_CAMPANAS_PANELMEDICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControlAnaliticsBIP360.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlAnaliticsBIP360.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControlAnaliticsBIP360.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlAnaliticsBIP360.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControlAnaliticsBIP360, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlAnaliticsBIP360.ResumeLayout(False)
        CType(Me.SplitContainerControlAnaliticsBIP360_B.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlAnaliticsBIP360_B.Panel1.ResumeLayout(False)
        Me.SplitContainerControlAnaliticsBIP360_B.Panel1.PerformLayout()
        CType(Me.SplitContainerControlAnaliticsBIP360_B.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlAnaliticsBIP360_B.Panel2.ResumeLayout(False)
        Me.SplitContainerControlAnaliticsBIP360_B.Panel2.PerformLayout()
        CType(Me.SplitContainerControlAnaliticsBIP360_B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlAnaliticsBIP360_B.ResumeLayout(False)
        CType(Me.GroupControlColaboradoresContactosNotificaciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlColaboradoresContactosNotificaciones.ResumeLayout(False)
        Me.GroupControlColaboradoresContactosNotificaciones.PerformLayout()
        CType(Me.ToggleSwitchSelectUnSelect.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControlParametrosConsultaReportes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlParametrosConsultaReportes.ResumeLayout(False)
        Me.GroupControlParametrosConsultaReportes.PerformLayout()
        CType(Me.ComboBox_fechaCorteFin_Reportes.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBox_fechaCorteFin_Reportes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
