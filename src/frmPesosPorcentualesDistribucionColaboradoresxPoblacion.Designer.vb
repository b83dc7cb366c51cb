Partial Class frmPesosPorcentualesDistribucionColaboradoresxPoblacion
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
    Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
    Dim FormatConditionRuleExpression3 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
    Dim GridFormatRule4 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
    Dim FormatConditionRuleExpression4 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
    Dim GridFormatRule5 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
    Dim FormatConditionRuleExpression5 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
    Dim GridFormatRule7 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
    Dim FormatConditionRuleExpression7 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
    Dim GridFormatRule8 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
    Dim FormatConditionRuleExpression8 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
    Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
    Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
    Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
    Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
    Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPesosPorcentualesDistribucionColaboradoresxPoblacion))
    Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
    Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
    Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
    Dim ToolTipSeparatorItem1 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
    Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
    Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
    Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
    Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
    Dim ToolTipSeparatorItem2 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
    Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
    Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
    Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
    Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
    Dim ToolTipSeparatorItem4 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
    Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
    Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.GridControlConfiguracionPorcentajesPesosRepsPoblSegmentos = New DevExpress.XtraGrid.GridControl()
    Me.TPORCENTAJESDISTRIBUCIONREPSXPOBLACIONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.DS_t_porcentajesdistribucion_repsxpoblacion = New Pharma360.DS_t_porcentajesdistribucion_repsxpoblacion()
    Me.DataGridView_Porcentajes_tabla = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.colCOD_LINEA = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.RepositoryItemCheckedComboBoxEdit_V_LINEA = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
    Me.TLINEASBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.DS_lineas_ADM = New Pharma360.DS_lineas_ADM()
    Me.RepositoryItemGridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.colCOD_SEG = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
    Me.VSEGMENTOSXLINEABindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.DS_V_SEGMENTOSXLINEA = New Pharma360.DS_V_SEGMENTOSXLINEA()
    Me.RepositoryItemGridLookUpEdit2View = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.colCOD_LINEA_QUEAPOYA = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colSeg_QUEAPOYA = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colCOD_COLAB = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.RepositoryItemGridLookUpEditColaborador = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
    Me.VINTERFASECOLABORADORBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.DS_V_INTERFASE_COLABORADOR = New Pharma360.DS_V_INTERFASE_COLABORADOR()
    Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.colTIPOVISITA = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colCOD_POBL = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.RepositoryItemGridLookUpEdit_Poblacion = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
    Me.VINTERFASEPOBLACIONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.PoblacionDataSet = New Pharma360.PoblacionDataSet()
    Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.colFACTOR_ORIGINAL = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPORCENTAJE_ORIGINAL = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
    Me.colPORCENTAJE_AJUSTADO = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
    Me.colEXCLUSION_RX = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.RepositoryItemToggleSwitch1 = New DevExpress.XtraEditors.Repository.RepositoryItemToggleSwitch()
    Me.colUSUARIO = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colAnio = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colMes = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.RepositoryItemComboBox14 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
    Me.RepositoryItemPopupContainerEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
    Me.RepositoryItemCheckedComboBoxEdit11 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
    Me.RepositoryItemCheckedComboBoxEdit10 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
    Me.RepositoryItemPopupContainerEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
    Me.RepositoryItemCheckedComboBoxEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
    Me.RepositoryItemCheckedComboBoxEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
    Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
    Me.DataGridView_Porcentajes_card = New DevExpress.XtraGrid.Views.Card.CardView()
    Me.DataGridView_Porcentajes_Banded = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
    Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
    Me.VLINEASBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.CmbLineasDSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.TabPorcentajesDistribucionRepsxPoblacion = New DevExpress.XtraTab.XtraTabControl()
    Me.xtp_DeterminacionEsquemaPesosPorcentuales = New DevExpress.XtraTab.XtraTabPage()
    Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
    Me.GroupBox1 = New System.Windows.Forms.GroupBox()
    Me.GroupBoxVersionPesos = New System.Windows.Forms.GroupBox()
    Me.CheckBoxVigente = New System.Windows.Forms.CheckBox()
    Me.cmbVersionPesosPorcentualesRedistribucion = New System.Windows.Forms.ComboBox()
    Me.lblAnioMesSegsxColabVigente = New System.Windows.Forms.Label()
    Me.lblAnioMesPoblxColabVigente = New System.Windows.Forms.Label()
    Me.lblAnioMesVigente = New System.Windows.Forms.Label()
    Me.btnActualizarParametro = New DevExpress.XtraEditors.SimpleButton()
    Me.lblAnioMesSeleccionados = New System.Windows.Forms.Label()
    Me.GroupBoxSegmentosApoyo = New System.Windows.Forms.GroupBox()
    Me.ToggleSwitchUniversoApoyo = New DevExpress.XtraEditors.ToggleSwitch()
    Me.btnActualizacionPesosyPorcentajesDistribucionRepsxPoblacion = New System.Windows.Forms.Button()
    Me.ToggleSwitchForzarApoyo100 = New DevExpress.XtraEditors.CheckEdit()
    Me.GroupBoxSincronizacionPesosApoyoGira = New System.Windows.Forms.GroupBox()
    Me.btnValidacionDistribucionPorcentual = New System.Windows.Forms.Button()
    Me.TipoGiraSegmentosApoyo = New DevExpress.XtraEditors.ComboBoxEdit()
    Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
    Me.btnImprimeInformacionPesosSP_DistribuirPresupuestoyVenta = New DevExpress.XtraEditors.CheckButton()
    Me.GroupBoxCopiaVersion = New System.Windows.Forms.GroupBox()
    Me.btnCopiar = New System.Windows.Forms.Button()
    Me.cmbMesDes = New System.Windows.Forms.ComboBox()
    Me.cmbAnioDes = New System.Windows.Forms.ComboBox()
    Me.LabelControl_descripcionApoyo = New DevExpress.XtraEditors.LabelControl()
    Me.chk_RegistrosProblemasValidacion = New System.Windows.Forms.CheckBox()
    Me.btnRefreshPesosPorcentuales = New System.Windows.Forms.Button()
    Me.BindingPesosPorcentuales = New System.Windows.Forms.BindingNavigator(Me.components)
    Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
    Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
    Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
    Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
    Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
    Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
    Me.btnGrabapesosporcentualesLineasApoyo = New System.Windows.Forms.ToolStripButton()
    Me.DefaultToolTipController1 = New DevExpress.Utils.DefaultToolTipController(Me.components)
    Me.btnRefreshLineas = New System.Windows.Forms.Button()
    Me.BindingNavigato_lineas = New System.Windows.Forms.BindingNavigator(Me.components)
    Me.ToolStripButton29 = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
    Me.ToolStripButton30 = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripButton31 = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripButton32 = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
    Me.ToolStripTextBox5 = New System.Windows.Forms.ToolStripTextBox()
    Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
    Me.ToolStripButton33 = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripButton34 = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
    Me.ToolStripButton35 = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripBtnGrabarSegmentosxColaborador = New System.Windows.Forms.ToolStripButton()
    Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
    Me.V_SEGMENTOSXLINEATableAdapter = New Pharma360.DS_V_SEGMENTOSXLINEATableAdapters.V_SEGMENTOSXLINEATableAdapter()
    Me.DS_v_colaborador = New Pharma360.DS_v_colaborador()
    Me.VCOLABORADORBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.V_COLABORADORTableAdapter = New Pharma360.DS_v_colaboradorTableAdapters.V_COLABORADORTableAdapter()
    Me.V_INTERFASE_COLABORADORTableAdapter = New Pharma360.DS_V_INTERFASE_COLABORADORTableAdapters.V_INTERFASE_COLABORADORTableAdapter()
    Me.V_INTERFASE_POBLACIONTableAdapter = New Pharma360.PoblacionDataSetTableAdapters.V_INTERFASE_POBLACIONTableAdapter()
    Me.prn_ImpresionInformes = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
    Me.PrintableComponentLinkPivotGridConfiguracionPorcentajesPesosRepsPoblSegmentos = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
    Me.T_LINEASTableAdapter = New Pharma360.DS_lineas_ADMTableAdapters.T_LINEASTableAdapter()
    Me.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONTableAdapter = New Pharma360.DS_t_porcentajesdistribucion_repsxpoblacionTableAdapters.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONTableAdapter()
    CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridControlConfiguracionPorcentajesPesosRepsPoblSegmentos, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TPORCENTAJESDISTRIBUCIONREPSXPOBLACIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DS_t_porcentajesdistribucion_repsxpoblacion, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DataGridView_Porcentajes_tabla, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemCheckedComboBoxEdit_V_LINEA, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TLINEASBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DS_lineas_ADM, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.VSEGMENTOSXLINEABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DS_V_SEGMENTOSXLINEA, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemGridLookUpEdit2View, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemGridLookUpEditColaborador, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.VINTERFASECOLABORADORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DS_V_INTERFASE_COLABORADOR, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemGridLookUpEdit_Poblacion, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.VINTERFASEPOBLACIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PoblacionDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemToggleSwitch1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemComboBox14, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemPopupContainerEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemCheckedComboBoxEdit11, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemCheckedComboBoxEdit10, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemCheckedComboBoxEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemCheckedComboBoxEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DataGridView_Porcentajes_card, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DataGridView_Porcentajes_Banded, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.VLINEASBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CmbLineasDSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TabPorcentajesDistribucionRepsxPoblacion, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabPorcentajesDistribucionRepsxPoblacion.SuspendLayout()
    Me.xtp_DeterminacionEsquemaPesosPorcentuales.SuspendLayout()
    CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SplitContainerControl1.Panel1.SuspendLayout()
    CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SplitContainerControl1.Panel2.SuspendLayout()
    Me.SplitContainerControl1.SuspendLayout()
    Me.GroupBox1.SuspendLayout()
    Me.GroupBoxVersionPesos.SuspendLayout()
    Me.GroupBoxSegmentosApoyo.SuspendLayout()
    CType(Me.ToggleSwitchUniversoApoyo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ToggleSwitchForzarApoyo100.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBoxSincronizacionPesosApoyoGira.SuspendLayout()
    CType(Me.TipoGiraSegmentosApoyo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBoxCopiaVersion.SuspendLayout()
    CType(Me.BindingPesosPorcentuales, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.BindingPesosPorcentuales.SuspendLayout()
    CType(Me.BindingNavigato_lineas, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.BindingNavigato_lineas.SuspendLayout()
    CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DS_v_colaborador, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.VCOLABORADORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.prn_ImpresionInformes, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'GridView3
    '
    Me.GridView3.GridControl = Me.GridControlConfiguracionPorcentajesPesosRepsPoblSegmentos
    Me.GridView3.Name = "GridView3"
    '
    'GridControlConfiguracionPorcentajesPesosRepsPoblSegmentos
    '
    Me.GridControlConfiguracionPorcentajesPesosRepsPoblSegmentos.DataSource = Me.TPORCENTAJESDISTRIBUCIONREPSXPOBLACIONBindingSource
    Me.GridControlConfiguracionPorcentajesPesosRepsPoblSegmentos.Dock = System.Windows.Forms.DockStyle.Fill
    GridLevelNode1.LevelTemplate = Me.GridView3
    GridLevelNode1.RelationName = "Level1"
    Me.GridControlConfiguracionPorcentajesPesosRepsPoblSegmentos.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
    Me.GridControlConfiguracionPorcentajesPesosRepsPoblSegmentos.Location = New System.Drawing.Point(0, 0)
    Me.GridControlConfiguracionPorcentajesPesosRepsPoblSegmentos.MainView = Me.DataGridView_Porcentajes_tabla
    Me.GridControlConfiguracionPorcentajesPesosRepsPoblSegmentos.Name = "GridControlConfiguracionPorcentajesPesosRepsPoblSegmentos"
    Me.GridControlConfiguracionPorcentajesPesosRepsPoblSegmentos.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox14, Me.RepositoryItemPopupContainerEdit5, Me.RepositoryItemCheckedComboBoxEdit11, Me.RepositoryItemCheckedComboBoxEdit10, Me.RepositoryItemPopupContainerEdit1, Me.RepositoryItemCheckedComboBoxEdit1, Me.RepositoryItemCheckedComboBoxEdit2, Me.RepositoryItemCheckedComboBoxEdit_V_LINEA, Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo, Me.RepositoryItemComboBox1, Me.RepositoryItemGridLookUpEditColaborador, Me.RepositoryItemGridLookUpEdit_Poblacion, Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2, Me.RepositoryItemToggleSwitch1})
    Me.GridControlConfiguracionPorcentajesPesosRepsPoblSegmentos.Size = New System.Drawing.Size(1344, 586)
    Me.GridControlConfiguracionPorcentajesPesosRepsPoblSegmentos.TabIndex = 72
    Me.GridControlConfiguracionPorcentajesPesosRepsPoblSegmentos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.DataGridView_Porcentajes_tabla, Me.DataGridView_Porcentajes_card, Me.DataGridView_Porcentajes_Banded, Me.GridView3})
    '
    'TPORCENTAJESDISTRIBUCIONREPSXPOBLACIONBindingSource
    '
    Me.TPORCENTAJESDISTRIBUCIONREPSXPOBLACIONBindingSource.DataMember = "T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION"
    Me.TPORCENTAJESDISTRIBUCIONREPSXPOBLACIONBindingSource.DataSource = Me.DS_t_porcentajesdistribucion_repsxpoblacion
    '
    'DS_t_porcentajesdistribucion_repsxpoblacion
    '
    Me.DS_t_porcentajesdistribucion_repsxpoblacion.DataSetName = "DS_t_porcentajesdistribucion_repsxpoblacion"
    Me.DS_t_porcentajesdistribucion_repsxpoblacion.EnforceConstraints = False
    Me.DS_t_porcentajesdistribucion_repsxpoblacion.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'DataGridView_Porcentajes_tabla
    '
    Me.DataGridView_Porcentajes_tabla.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
    Me.DataGridView_Porcentajes_tabla.Appearance.ColumnFilterButton.Options.UseBackColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.ColumnFilterButton.Options.UseBorderColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.ColumnFilterButton.Options.UseForeColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
    Me.DataGridView_Porcentajes_tabla.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.Empty.Options.UseBackColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
    Me.DataGridView_Porcentajes_tabla.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
    Me.DataGridView_Porcentajes_tabla.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
    Me.DataGridView_Porcentajes_tabla.Appearance.EvenRow.Options.UseBackColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.EvenRow.Options.UseForeColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
    Me.DataGridView_Porcentajes_tabla.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
    Me.DataGridView_Porcentajes_tabla.Appearance.FilterCloseButton.Options.UseBackColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.FilterCloseButton.Options.UseBorderColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.FilterCloseButton.Options.UseForeColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
    Me.DataGridView_Porcentajes_tabla.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
    Me.DataGridView_Porcentajes_tabla.Appearance.FilterPanel.Options.UseBackColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.FilterPanel.Options.UseForeColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.FixedLine.Options.UseBackColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
    Me.DataGridView_Porcentajes_tabla.Appearance.FocusedRow.Options.UseBackColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.FocusedRow.Options.UseForeColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
    Me.DataGridView_Porcentajes_tabla.Appearance.FooterPanel.Options.UseBackColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.FooterPanel.Options.UseBorderColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.FooterPanel.Options.UseForeColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
    Me.DataGridView_Porcentajes_tabla.Appearance.GroupButton.Options.UseBackColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.GroupButton.Options.UseBorderColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.GroupButton.Options.UseForeColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
    Me.DataGridView_Porcentajes_tabla.Appearance.GroupFooter.Options.UseBackColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.GroupFooter.Options.UseBorderColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.GroupFooter.Options.UseForeColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
    Me.DataGridView_Porcentajes_tabla.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
    Me.DataGridView_Porcentajes_tabla.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
    Me.DataGridView_Porcentajes_tabla.Appearance.GroupPanel.Options.UseBackColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.GroupPanel.Options.UseFont = True
    Me.DataGridView_Porcentajes_tabla.Appearance.GroupPanel.Options.UseForeColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
    Me.DataGridView_Porcentajes_tabla.Appearance.GroupRow.Options.UseBackColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.GroupRow.Options.UseForeColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
    Me.DataGridView_Porcentajes_tabla.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
    Me.DataGridView_Porcentajes_tabla.Appearance.HeaderPanel.Options.UseBackColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.HeaderPanel.Options.UseBorderColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.HeaderPanel.Options.UseFont = True
    Me.DataGridView_Porcentajes_tabla.Appearance.HeaderPanel.Options.UseForeColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
    Me.DataGridView_Porcentajes_tabla.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.HideSelectionRow.Options.UseBackColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.HideSelectionRow.Options.UseForeColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.HorzLine.Options.UseBackColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
    Me.DataGridView_Porcentajes_tabla.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
    Me.DataGridView_Porcentajes_tabla.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
    Me.DataGridView_Porcentajes_tabla.Appearance.OddRow.Options.UseBackColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.OddRow.Options.UseForeColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.Preview.BackColor2 = System.Drawing.Color.White
    Me.DataGridView_Porcentajes_tabla.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.Preview.Options.UseBackColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.Preview.Options.UseForeColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.Row.BackColor = System.Drawing.Color.White
    Me.DataGridView_Porcentajes_tabla.Appearance.Row.ForeColor = System.Drawing.Color.Black
    Me.DataGridView_Porcentajes_tabla.Appearance.Row.Options.UseBackColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.Row.Options.UseForeColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
    Me.DataGridView_Porcentajes_tabla.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.RowSeparator.Options.UseBackColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
    Me.DataGridView_Porcentajes_tabla.Appearance.SelectedRow.Options.UseBackColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.SelectedRow.Options.UseForeColor = True
    Me.DataGridView_Porcentajes_tabla.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
    Me.DataGridView_Porcentajes_tabla.Appearance.VertLine.Options.UseBackColor = True
    Me.DataGridView_Porcentajes_tabla.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCOD_LINEA, Me.colCOD_SEG, Me.colCOD_LINEA_QUEAPOYA, Me.colSeg_QUEAPOYA, Me.colCOD_COLAB, Me.colTIPOVISITA, Me.colCOD_POBL, Me.colFACTOR_ORIGINAL, Me.colPORCENTAJE_ORIGINAL, Me.colPORCENTAJE_AJUSTADO, Me.colEXCLUSION_RX, Me.colUSUARIO, Me.colAnio, Me.colMes})
    GridFormatRule3.Column = Me.colPORCENTAJE_ORIGINAL
    GridFormatRule3.Name = "cambioPorcentajeOriginal"
    FormatConditionRuleExpression3.AllowAnimation = DevExpress.Utils.DefaultBoolean.[True]
    FormatConditionRuleExpression3.Expression = "[PORCENTAJE_ORIGINAL] > 1 Or [PORCENTAJE_ORIGINAL] < 0"
    GridFormatRule3.Rule = FormatConditionRuleExpression3
    GridFormatRule4.Column = Me.colPORCENTAJE_AJUSTADO
    GridFormatRule4.Name = "cambioPorcentajeAjustado"
    FormatConditionRuleExpression4.AllowAnimation = DevExpress.Utils.DefaultBoolean.[True]
    FormatConditionRuleExpression4.Appearance.ForeColor = System.Drawing.Color.Red
    FormatConditionRuleExpression4.Appearance.Options.UseForeColor = True
    FormatConditionRuleExpression4.Expression = "[PORCENTAJE_AJUSTADO] > 1 Or [PORCENTAJE_AJUSTADO] < 0"
    GridFormatRule4.Rule = FormatConditionRuleExpression4
    GridFormatRule5.Column = Me.colPORCENTAJE_AJUSTADO
    GridFormatRule5.Name = "cambioPorcentajeAjustadoValorCero"
    FormatConditionRuleExpression5.Appearance.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Warning
    FormatConditionRuleExpression5.Appearance.Options.UseForeColor = True
    FormatConditionRuleExpression5.Expression = "[PORCENTAJE_AJUSTADO] = 0"
    GridFormatRule5.Rule = FormatConditionRuleExpression5
    GridFormatRule7.ApplyToRow = True
    GridFormatRule7.Name = "CambiosAjustadosVSNormales"
    FormatConditionRuleExpression7.AllowAnimation = DevExpress.Utils.DefaultBoolean.[True]
    FormatConditionRuleExpression7.Appearance.BackColor = System.Drawing.Color.Aqua
    FormatConditionRuleExpression7.Appearance.Options.UseBackColor = True
    FormatConditionRuleExpression7.Expression = "Round([PORCENTAJE_ORIGINAL], 4) <> Round([PORCENTAJE_AJUSTADO], 4)"
    GridFormatRule7.Rule = FormatConditionRuleExpression7
    GridFormatRule8.Column = Me.colTIPOVISITA
    GridFormatRule8.Name = "ColordeTipoVisitaSEDE"
    FormatConditionRuleExpression8.Appearance.ForeColor = System.Drawing.Color.SteelBlue
    FormatConditionRuleExpression8.Appearance.Options.UseForeColor = True
    FormatConditionRuleExpression8.Expression = "Upper([TIPO]) = 'SEDE'"
    GridFormatRule8.Rule = FormatConditionRuleExpression8
    GridFormatRule1.Column = Me.colEXCLUSION_RX
    GridFormatRule1.Name = "ColorExclusionRX"
    FormatConditionRuleExpression1.Appearance.BackColor = System.Drawing.Color.MistyRose
    FormatConditionRuleExpression1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    FormatConditionRuleExpression1.Appearance.ForeColor = System.Drawing.Color.Blue
    FormatConditionRuleExpression1.Appearance.Options.UseBackColor = True
    FormatConditionRuleExpression1.Appearance.Options.UseFont = True
    FormatConditionRuleExpression1.Appearance.Options.UseForeColor = True
    FormatConditionRuleExpression1.Expression = "[EXCLUSION_RX]"
    GridFormatRule1.Rule = FormatConditionRuleExpression1
    Me.DataGridView_Porcentajes_tabla.FormatRules.Add(GridFormatRule3)
    Me.DataGridView_Porcentajes_tabla.FormatRules.Add(GridFormatRule4)
    Me.DataGridView_Porcentajes_tabla.FormatRules.Add(GridFormatRule5)
    Me.DataGridView_Porcentajes_tabla.FormatRules.Add(GridFormatRule7)
    Me.DataGridView_Porcentajes_tabla.FormatRules.Add(GridFormatRule8)
    Me.DataGridView_Porcentajes_tabla.FormatRules.Add(GridFormatRule1)
    Me.DataGridView_Porcentajes_tabla.GridControl = Me.GridControlConfiguracionPorcentajesPesosRepsPoblSegmentos
    Me.DataGridView_Porcentajes_tabla.GroupCount = 3
    Me.DataGridView_Porcentajes_tabla.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PORCENTAJE_ORIGINAL", Me.colPORCENTAJE_ORIGINAL, "Suma={0:p}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Average, "PORCENTAJE_ORIGINAL", Me.colCOD_SEG, "Promedio={0:p}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PORCENTAJE_AJUSTADO", Me.colPORCENTAJE_AJUSTADO, "Suma={0:p}")})
    Me.DataGridView_Porcentajes_tabla.Name = "DataGridView_Porcentajes_tabla"
    Me.DataGridView_Porcentajes_tabla.OptionsView.EnableAppearanceEvenRow = True
    Me.DataGridView_Porcentajes_tabla.OptionsView.EnableAppearanceOddRow = True
    Me.DataGridView_Porcentajes_tabla.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCOD_LINEA, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCOD_SEG, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCOD_POBL, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPORCENTAJE_ORIGINAL, DevExpress.Data.ColumnSortOrder.Ascending)})
    '
    'colCOD_LINEA
    '
    Me.colCOD_LINEA.Caption = "Línea"
    Me.colCOD_LINEA.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit_V_LINEA
    Me.colCOD_LINEA.FieldName = "COD_LINEA"
    Me.colCOD_LINEA.Name = "colCOD_LINEA"
    Me.colCOD_LINEA.OptionsColumn.AllowEdit = False
    Me.colCOD_LINEA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.[Like]
    Me.colCOD_LINEA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.List
    Me.colCOD_LINEA.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[True]
    Me.colCOD_LINEA.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[True]
    Me.colCOD_LINEA.Width = 100
    '
    'RepositoryItemCheckedComboBoxEdit_V_LINEA
    '
    Me.RepositoryItemCheckedComboBoxEdit_V_LINEA.AutoHeight = False
    Me.RepositoryItemCheckedComboBoxEdit_V_LINEA.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.RepositoryItemCheckedComboBoxEdit_V_LINEA.DataSource = Me.TLINEASBindingSource
    Me.RepositoryItemCheckedComboBoxEdit_V_LINEA.DisplayMember = "NOMBRE"
    Me.RepositoryItemCheckedComboBoxEdit_V_LINEA.Name = "RepositoryItemCheckedComboBoxEdit_V_LINEA"
    Me.RepositoryItemCheckedComboBoxEdit_V_LINEA.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.StartsWith
    Me.RepositoryItemCheckedComboBoxEdit_V_LINEA.PopupView = Me.RepositoryItemGridLookUpEdit1View
    Me.RepositoryItemCheckedComboBoxEdit_V_LINEA.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
    Me.RepositoryItemCheckedComboBoxEdit_V_LINEA.ValidateOnEnterKey = True
    Me.RepositoryItemCheckedComboBoxEdit_V_LINEA.ValueMember = "COD_LINEA"
    '
    'TLINEASBindingSource
    '
    Me.TLINEASBindingSource.DataMember = "T_LINEAS"
    Me.TLINEASBindingSource.DataSource = Me.DS_lineas_ADM
    '
    'DS_lineas_ADM
    '
    Me.DS_lineas_ADM.DataSetName = "DS_lineas_ADM"
    Me.DS_lineas_ADM.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'RepositoryItemGridLookUpEdit1View
    '
    Me.RepositoryItemGridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
    Me.RepositoryItemGridLookUpEdit1View.Name = "RepositoryItemGridLookUpEdit1View"
    Me.RepositoryItemGridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
    Me.RepositoryItemGridLookUpEdit1View.OptionsView.ShowGroupPanel = False
    '
    'colCOD_SEG
    '
    Me.colCOD_SEG.Caption = "Segmento(Apoyado)"
    Me.colCOD_SEG.ColumnEdit = Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo
    Me.colCOD_SEG.FieldName = "COD_SEG"
    Me.colCOD_SEG.Name = "colCOD_SEG"
    Me.colCOD_SEG.OptionsColumn.AllowEdit = False
    '
    'RepositoryItemGridLookUpEdit_segmentoCompetitivo
    '
    Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.AutoHeight = False
    Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.DataSource = Me.VSEGMENTOSXLINEABindingSource
    Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.DisplayMember = "DES_COMPLETA_PRODUCTO"
    Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.Name = "RepositoryItemGridLookUpEdit_segmentoCompetitivo"
    Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.StartsWith
    Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.PopupView = Me.RepositoryItemGridLookUpEdit2View
    Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
    Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.ValidateOnEnterKey = True
    Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.ValueMember = "COD_SEG"
    '
    'VSEGMENTOSXLINEABindingSource
    '
    Me.VSEGMENTOSXLINEABindingSource.DataMember = "V_SEGMENTOSXLINEA"
    Me.VSEGMENTOSXLINEABindingSource.DataSource = Me.DS_V_SEGMENTOSXLINEA
    '
    'DS_V_SEGMENTOSXLINEA
    '
    Me.DS_V_SEGMENTOSXLINEA.DataSetName = "DS_V_SEGMENTOSXLINEA"
    Me.DS_V_SEGMENTOSXLINEA.EnforceConstraints = False
    Me.DS_V_SEGMENTOSXLINEA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'RepositoryItemGridLookUpEdit2View
    '
    Me.RepositoryItemGridLookUpEdit2View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
    Me.RepositoryItemGridLookUpEdit2View.Name = "RepositoryItemGridLookUpEdit2View"
    Me.RepositoryItemGridLookUpEdit2View.OptionsSelection.EnableAppearanceFocusedCell = False
    Me.RepositoryItemGridLookUpEdit2View.OptionsView.ShowGroupPanel = False
    '
    'colCOD_LINEA_QUEAPOYA
    '
    Me.colCOD_LINEA_QUEAPOYA.Caption = "Línea(APM que apoya)"
    Me.colCOD_LINEA_QUEAPOYA.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit_V_LINEA
    Me.colCOD_LINEA_QUEAPOYA.FieldName = "COD_LINEA_QUEAPOYA"
    Me.colCOD_LINEA_QUEAPOYA.Name = "colCOD_LINEA_QUEAPOYA"
    Me.colCOD_LINEA_QUEAPOYA.OptionsColumn.AllowEdit = False
    Me.colCOD_LINEA_QUEAPOYA.Visible = True
    Me.colCOD_LINEA_QUEAPOYA.VisibleIndex = 0
    Me.colCOD_LINEA_QUEAPOYA.Width = 167
    '
    'colSeg_QUEAPOYA
    '
    Me.colSeg_QUEAPOYA.Caption = "Segmento(APM que apoya)"
    Me.colSeg_QUEAPOYA.ColumnEdit = Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo
    Me.colSeg_QUEAPOYA.FieldName = "COD_SEG_QUEAPOYA"
    Me.colSeg_QUEAPOYA.Name = "colSeg_QUEAPOYA"
    Me.colSeg_QUEAPOYA.OptionsColumn.AllowEdit = False
    Me.colSeg_QUEAPOYA.Visible = True
    Me.colSeg_QUEAPOYA.VisibleIndex = 1
    Me.colSeg_QUEAPOYA.Width = 166
    '
    'colCOD_COLAB
    '
    Me.colCOD_COLAB.Caption = "Colaborador(APM)"
    Me.colCOD_COLAB.ColumnEdit = Me.RepositoryItemGridLookUpEditColaborador
    Me.colCOD_COLAB.FieldName = "COD_COLAB"
    Me.colCOD_COLAB.Name = "colCOD_COLAB"
    Me.colCOD_COLAB.OptionsColumn.AllowEdit = False
    Me.colCOD_COLAB.Visible = True
    Me.colCOD_COLAB.VisibleIndex = 2
    Me.colCOD_COLAB.Width = 222
    '
    'RepositoryItemGridLookUpEditColaborador
    '
    Me.RepositoryItemGridLookUpEditColaborador.AutoHeight = False
    Me.RepositoryItemGridLookUpEditColaborador.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.RepositoryItemGridLookUpEditColaborador.DataSource = Me.VINTERFASECOLABORADORBindingSource
    Me.RepositoryItemGridLookUpEditColaborador.DisplayMember = "NOMBRE"
    Me.RepositoryItemGridLookUpEditColaborador.Name = "RepositoryItemGridLookUpEditColaborador"
    Me.RepositoryItemGridLookUpEditColaborador.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.StartsWith
    Me.RepositoryItemGridLookUpEditColaborador.PopupView = Me.GridView1
    Me.RepositoryItemGridLookUpEditColaborador.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
    Me.RepositoryItemGridLookUpEditColaborador.ValidateOnEnterKey = True
    Me.RepositoryItemGridLookUpEditColaborador.ValueMember = "CODIGO"
    '
    'VINTERFASECOLABORADORBindingSource
    '
    Me.VINTERFASECOLABORADORBindingSource.DataMember = "V_INTERFASE_COLABORADOR"
    Me.VINTERFASECOLABORADORBindingSource.DataSource = Me.DS_V_INTERFASE_COLABORADOR
    '
    'DS_V_INTERFASE_COLABORADOR
    '
    Me.DS_V_INTERFASE_COLABORADOR.DataSetName = "DS_V_INTERFASE_COLABORADOR"
    Me.DS_V_INTERFASE_COLABORADOR.EnforceConstraints = False
    Me.DS_V_INTERFASE_COLABORADOR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'GridView1
    '
    Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
    Me.GridView1.Name = "GridView1"
    Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
    Me.GridView1.OptionsView.ShowGroupPanel = False
    '
    'colTIPOVISITA
    '
    Me.colTIPOVISITA.Caption = "Tipo Visita"
    Me.colTIPOVISITA.FieldName = "TIPO"
    Me.colTIPOVISITA.Name = "colTIPOVISITA"
    Me.colTIPOVISITA.OptionsColumn.AllowEdit = False
    Me.colTIPOVISITA.Visible = True
    Me.colTIPOVISITA.VisibleIndex = 3
    Me.colTIPOVISITA.Width = 81
    '
    'colCOD_POBL
    '
    Me.colCOD_POBL.Caption = "Población"
    Me.colCOD_POBL.ColumnEdit = Me.RepositoryItemGridLookUpEdit_Poblacion
    Me.colCOD_POBL.FieldName = "COD_POBL"
    Me.colCOD_POBL.Name = "colCOD_POBL"
    Me.colCOD_POBL.OptionsColumn.AllowEdit = False
    '
    'RepositoryItemGridLookUpEdit_Poblacion
    '
    Me.RepositoryItemGridLookUpEdit_Poblacion.AutoHeight = False
    Me.RepositoryItemGridLookUpEdit_Poblacion.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.RepositoryItemGridLookUpEdit_Poblacion.DataSource = Me.VINTERFASEPOBLACIONBindingSource
    Me.RepositoryItemGridLookUpEdit_Poblacion.DisplayMember = "POBLACION"
    Me.RepositoryItemGridLookUpEdit_Poblacion.Name = "RepositoryItemGridLookUpEdit_Poblacion"
    Me.RepositoryItemGridLookUpEdit_Poblacion.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.StartsWith
    Me.RepositoryItemGridLookUpEdit_Poblacion.PopupView = Me.GridView2
    Me.RepositoryItemGridLookUpEdit_Poblacion.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
    Me.RepositoryItemGridLookUpEdit_Poblacion.ValidateOnEnterKey = True
    Me.RepositoryItemGridLookUpEdit_Poblacion.ValueMember = "POBL_COD"
    '
    'VINTERFASEPOBLACIONBindingSource
    '
    Me.VINTERFASEPOBLACIONBindingSource.DataMember = "V_INTERFASE_POBLACION"
    Me.VINTERFASEPOBLACIONBindingSource.DataSource = Me.PoblacionDataSet
    '
    'PoblacionDataSet
    '
    Me.PoblacionDataSet.DataSetName = "PoblacionDataSet"
    Me.PoblacionDataSet.EnforceConstraints = False
    Me.PoblacionDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'GridView2
    '
    Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
    Me.GridView2.Name = "GridView2"
    Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
    Me.GridView2.OptionsView.ShowGroupPanel = False
    '
    'colFACTOR_ORIGINAL
    '
    Me.colFACTOR_ORIGINAL.Caption = "# Reps visitan Prod/Pobl"
    Me.colFACTOR_ORIGINAL.FieldName = "FACTOR_ORIGINAL"
    Me.colFACTOR_ORIGINAL.Name = "colFACTOR_ORIGINAL"
    Me.colFACTOR_ORIGINAL.OptionsColumn.AllowEdit = False
    Me.colFACTOR_ORIGINAL.Visible = True
    Me.colFACTOR_ORIGINAL.VisibleIndex = 4
    Me.colFACTOR_ORIGINAL.Width = 168
    '
    'colPORCENTAJE_ORIGINAL
    '
    Me.colPORCENTAJE_ORIGINAL.Caption = "% Normal (# Reps)"
    Me.colPORCENTAJE_ORIGINAL.ColumnEdit = Me.RepositoryItemTextEdit1
    Me.colPORCENTAJE_ORIGINAL.DisplayFormat.FormatString = "p"
    Me.colPORCENTAJE_ORIGINAL.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
    Me.colPORCENTAJE_ORIGINAL.FieldName = "PORCENTAJE_ORIGINAL"
    Me.colPORCENTAJE_ORIGINAL.GroupFormat.FormatString = "p"
    Me.colPORCENTAJE_ORIGINAL.GroupFormat.FormatType = DevExpress.Utils.FormatType.Custom
    Me.colPORCENTAJE_ORIGINAL.Name = "colPORCENTAJE_ORIGINAL"
    Me.colPORCENTAJE_ORIGINAL.OptionsColumn.AllowEdit = False
    Me.colPORCENTAJE_ORIGINAL.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowForFocusedCell
    Me.colPORCENTAJE_ORIGINAL.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
    Me.colPORCENTAJE_ORIGINAL.Visible = True
    Me.colPORCENTAJE_ORIGINAL.VisibleIndex = 5
    Me.colPORCENTAJE_ORIGINAL.Width = 147
    '
    'RepositoryItemTextEdit1
    '
    Me.RepositoryItemTextEdit1.AutoHeight = False
    Me.RepositoryItemTextEdit1.DisplayFormat.FormatString = "p"
    Me.RepositoryItemTextEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
    Me.RepositoryItemTextEdit1.EditFormat.FormatString = "p"
    Me.RepositoryItemTextEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
    Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
    '
    'colPORCENTAJE_AJUSTADO
    '
    Me.colPORCENTAJE_AJUSTADO.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
    Me.colPORCENTAJE_AJUSTADO.AppearanceHeader.Options.UseForeColor = True
    Me.colPORCENTAJE_AJUSTADO.Caption = "% Ajustado (Manual)"
    Me.colPORCENTAJE_AJUSTADO.ColumnEdit = Me.RepositoryItemTextEdit2
    Me.colPORCENTAJE_AJUSTADO.DisplayFormat.FormatString = "p2"
    Me.colPORCENTAJE_AJUSTADO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colPORCENTAJE_AJUSTADO.FieldName = "PORCENTAJE_AJUSTADO"
    Me.colPORCENTAJE_AJUSTADO.Name = "colPORCENTAJE_AJUSTADO"
    Me.colPORCENTAJE_AJUSTADO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PORCENTAJE_AJUSTADO", "p2")})
    Me.colPORCENTAJE_AJUSTADO.Visible = True
    Me.colPORCENTAJE_AJUSTADO.VisibleIndex = 6
    Me.colPORCENTAJE_AJUSTADO.Width = 164
    '
    'RepositoryItemTextEdit2
    '
    Me.RepositoryItemTextEdit2.AutoHeight = False
    Me.RepositoryItemTextEdit2.DisplayFormat.FormatString = "p2"
    Me.RepositoryItemTextEdit2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
    Me.RepositoryItemTextEdit2.EditFormat.FormatString = "p2"
    Me.RepositoryItemTextEdit2.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
    Me.RepositoryItemTextEdit2.Mask.EditMask = "p2"
    Me.RepositoryItemTextEdit2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
    Me.RepositoryItemTextEdit2.MaxLength = 6
    Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
    '
    'colEXCLUSION_RX
    '
    Me.colEXCLUSION_RX.Caption = "¿Excluir RX?"
    Me.colEXCLUSION_RX.ColumnEdit = Me.RepositoryItemToggleSwitch1
    Me.colEXCLUSION_RX.FieldName = "EXCLUSION_RX"
    Me.colEXCLUSION_RX.Name = "colEXCLUSION_RX"
    Me.colEXCLUSION_RX.Visible = True
    Me.colEXCLUSION_RX.VisibleIndex = 7
    Me.colEXCLUSION_RX.Width = 90
    '
    'RepositoryItemToggleSwitch1
    '
    Me.RepositoryItemToggleSwitch1.AutoHeight = False
    Me.RepositoryItemToggleSwitch1.Name = "RepositoryItemToggleSwitch1"
    Me.RepositoryItemToggleSwitch1.OffText = "Off"
    Me.RepositoryItemToggleSwitch1.OnText = "On"
    '
    'colUSUARIO
    '
    Me.colUSUARIO.FieldName = "USUARIO"
    Me.colUSUARIO.Name = "colUSUARIO"
    Me.colUSUARIO.OptionsColumn.AllowEdit = False
    '
    'colAnio
    '
    Me.colAnio.Caption = "Año"
    Me.colAnio.FieldName = "ANIO"
    Me.colAnio.Name = "colAnio"
    Me.colAnio.OptionsColumn.AllowEdit = False
    Me.colAnio.Visible = True
    Me.colAnio.VisibleIndex = 8
    Me.colAnio.Width = 33
    '
    'colMes
    '
    Me.colMes.Caption = "Mes"
    Me.colMes.FieldName = "MES"
    Me.colMes.Name = "colMes"
    Me.colMes.OptionsColumn.AllowEdit = False
    Me.colMes.Visible = True
    Me.colMes.VisibleIndex = 9
    Me.colMes.Width = 87
    '
    'RepositoryItemComboBox14
    '
    Me.RepositoryItemComboBox14.AutoHeight = False
    Me.RepositoryItemComboBox14.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.RepositoryItemComboBox14.Name = "RepositoryItemComboBox14"
    '
    'RepositoryItemPopupContainerEdit5
    '
    Me.RepositoryItemPopupContainerEdit5.AutoHeight = False
    Me.RepositoryItemPopupContainerEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.RepositoryItemPopupContainerEdit5.Name = "RepositoryItemPopupContainerEdit5"
    '
    'RepositoryItemCheckedComboBoxEdit11
    '
    Me.RepositoryItemCheckedComboBoxEdit11.AutoHeight = False
    Me.RepositoryItemCheckedComboBoxEdit11.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.RepositoryItemCheckedComboBoxEdit11.DisplayMember = "ITEM"
    Me.RepositoryItemCheckedComboBoxEdit11.Name = "RepositoryItemCheckedComboBoxEdit11"
    Me.RepositoryItemCheckedComboBoxEdit11.ValueMember = "ITEM_COD"
    '
    'RepositoryItemCheckedComboBoxEdit10
    '
    Me.RepositoryItemCheckedComboBoxEdit10.AutoHeight = False
    Me.RepositoryItemCheckedComboBoxEdit10.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.RepositoryItemCheckedComboBoxEdit10.DisplayMember = "fantasiacomercial"
    Me.RepositoryItemCheckedComboBoxEdit10.Name = "RepositoryItemCheckedComboBoxEdit10"
    Me.RepositoryItemCheckedComboBoxEdit10.ValueMember = "distribuidor"
    '
    'RepositoryItemPopupContainerEdit1
    '
    Me.RepositoryItemPopupContainerEdit1.AutoHeight = False
    Me.RepositoryItemPopupContainerEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.RepositoryItemPopupContainerEdit1.Name = "RepositoryItemPopupContainerEdit1"
    '
    'RepositoryItemCheckedComboBoxEdit1
    '
    Me.RepositoryItemCheckedComboBoxEdit1.AutoHeight = False
    Me.RepositoryItemCheckedComboBoxEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.RepositoryItemCheckedComboBoxEdit1.DisplayMember = "empleado"
    Me.RepositoryItemCheckedComboBoxEdit1.Items.AddRange(New DevExpress.XtraEditors.Controls.CheckedListBoxItem() {New DevExpress.XtraEditors.Controls.CheckedListBoxItem(Nothing)})
    Me.RepositoryItemCheckedComboBoxEdit1.Name = "RepositoryItemCheckedComboBoxEdit1"
    Me.RepositoryItemCheckedComboBoxEdit1.ValueMember = "codigo"
    '
    'RepositoryItemCheckedComboBoxEdit2
    '
    Me.RepositoryItemCheckedComboBoxEdit2.AutoHeight = False
    Me.RepositoryItemCheckedComboBoxEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.RepositoryItemCheckedComboBoxEdit2.DisplayMember = "DES_COMPLETA_SEGMENTO"
    Me.RepositoryItemCheckedComboBoxEdit2.Name = "RepositoryItemCheckedComboBoxEdit2"
    Me.RepositoryItemCheckedComboBoxEdit2.ValueMember = "COD_SEG"
    '
    'RepositoryItemComboBox1
    '
    Me.RepositoryItemComboBox1.AutoHeight = False
    Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
    '
    'DataGridView_Porcentajes_card
    '
    Me.DataGridView_Porcentajes_card.GridControl = Me.GridControlConfiguracionPorcentajesPesosRepsPoblSegmentos
    Me.DataGridView_Porcentajes_card.Name = "DataGridView_Porcentajes_card"
    '
    'DataGridView_Porcentajes_Banded
    '
    Me.DataGridView_Porcentajes_Banded.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1})
    Me.DataGridView_Porcentajes_Banded.GridControl = Me.GridControlConfiguracionPorcentajesPesosRepsPoblSegmentos
    Me.DataGridView_Porcentajes_Banded.Name = "DataGridView_Porcentajes_Banded"
    '
    'GridBand1
    '
    Me.GridBand1.Caption = "GridBand1"
    Me.GridBand1.Name = "GridBand1"
    Me.GridBand1.VisibleIndex = 0
    '
    'VLINEASBindingSource
    '
    Me.VLINEASBindingSource.DataMember = "V_LINEAS"
    '
    'TabPorcentajesDistribucionRepsxPoblacion
    '
    Me.TabPorcentajesDistribucionRepsxPoblacion.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TabPorcentajesDistribucionRepsxPoblacion.Location = New System.Drawing.Point(0, 0)
    Me.TabPorcentajesDistribucionRepsxPoblacion.Name = "TabPorcentajesDistribucionRepsxPoblacion"
    Me.TabPorcentajesDistribucionRepsxPoblacion.SelectedTabPage = Me.xtp_DeterminacionEsquemaPesosPorcentuales
    Me.TabPorcentajesDistribucionRepsxPoblacion.Size = New System.Drawing.Size(1352, 766)
    Me.TabPorcentajesDistribucionRepsxPoblacion.TabIndex = 0
    Me.TabPorcentajesDistribucionRepsxPoblacion.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtp_DeterminacionEsquemaPesosPorcentuales})
    '
    'xtp_DeterminacionEsquemaPesosPorcentuales
    '
    Me.xtp_DeterminacionEsquemaPesosPorcentuales.Controls.Add(Me.SplitContainerControl1)
    Me.xtp_DeterminacionEsquemaPesosPorcentuales.Controls.Add(Me.btnRefreshLineas)
    Me.xtp_DeterminacionEsquemaPesosPorcentuales.Controls.Add(Me.BindingNavigato_lineas)
    Me.xtp_DeterminacionEsquemaPesosPorcentuales.Name = "xtp_DeterminacionEsquemaPesosPorcentuales"
    Me.xtp_DeterminacionEsquemaPesosPorcentuales.Size = New System.Drawing.Size(1344, 737)
    ToolTipTitleItem1.Text = "Determinación de pesos porcentuales"
    ToolTipItem1.LeftIndent = 6
    ToolTipItem1.Text = "Determinación de pesos porcentuales para la asignación del Plan y la Venta a la F" &
    "uerza de Ventas"
    SuperToolTip1.Items.Add(ToolTipTitleItem1)
    SuperToolTip1.Items.Add(ToolTipItem1)
    Me.xtp_DeterminacionEsquemaPesosPorcentuales.SuperTip = SuperToolTip1
    Me.xtp_DeterminacionEsquemaPesosPorcentuales.Text = "Determinación esquema pesos porcentuales"
    '
    'SplitContainerControl1
    '
    Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SplitContainerControl1.Horizontal = False
    Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
    Me.SplitContainerControl1.Margin = New System.Windows.Forms.Padding(2)
    Me.SplitContainerControl1.Name = "SplitContainerControl1"
    '
    'SplitContainerControl1.Panel1
    '
    Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupBox1)
    Me.SplitContainerControl1.Panel1.Text = "Panel1"
    '
    'SplitContainerControl1.Panel2
    '
    Me.SplitContainerControl1.Panel2.Controls.Add(Me.chk_RegistrosProblemasValidacion)
    Me.SplitContainerControl1.Panel2.Controls.Add(Me.btnRefreshPesosPorcentuales)
    Me.SplitContainerControl1.Panel2.Controls.Add(Me.BindingPesosPorcentuales)
    Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControlConfiguracionPorcentajesPesosRepsPoblSegmentos)
    Me.SplitContainerControl1.Panel2.Text = "Panel2"
    Me.SplitContainerControl1.Size = New System.Drawing.Size(1344, 737)
    Me.SplitContainerControl1.SplitterPosition = 143
    Me.SplitContainerControl1.TabIndex = 97
    Me.SplitContainerControl1.ToolTipController = Me.DefaultToolTipController1.DefaultController
    '
    'GroupBox1
    '
    Me.DefaultToolTipController1.SetAllowHtmlText(Me.GroupBox1, DevExpress.Utils.DefaultBoolean.[Default])
    Me.GroupBox1.Controls.Add(Me.GroupBoxVersionPesos)
    Me.GroupBox1.Controls.Add(Me.GroupBoxSegmentosApoyo)
    Me.GroupBox1.Controls.Add(Me.GroupBoxSincronizacionPesosApoyoGira)
    Me.GroupBox1.Controls.Add(Me.btnImprimeInformacionPesosSP_DistribuirPresupuestoyVenta)
    Me.GroupBox1.Controls.Add(Me.GroupBoxCopiaVersion)
    Me.GroupBox1.Controls.Add(Me.LabelControl_descripcionApoyo)
    Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Size = New System.Drawing.Size(1344, 143)
    Me.GroupBox1.TabIndex = 96
    Me.GroupBox1.TabStop = False
    '
    'GroupBoxVersionPesos
    '
    Me.DefaultToolTipController1.SetAllowHtmlText(Me.GroupBoxVersionPesos, DevExpress.Utils.DefaultBoolean.[Default])
    Me.GroupBoxVersionPesos.Controls.Add(Me.CheckBoxVigente)
    Me.GroupBoxVersionPesos.Controls.Add(Me.cmbVersionPesosPorcentualesRedistribucion)
    Me.GroupBoxVersionPesos.Controls.Add(Me.lblAnioMesSegsxColabVigente)
    Me.GroupBoxVersionPesos.Controls.Add(Me.lblAnioMesPoblxColabVigente)
    Me.GroupBoxVersionPesos.Controls.Add(Me.lblAnioMesVigente)
    Me.GroupBoxVersionPesos.Controls.Add(Me.btnActualizarParametro)
    Me.GroupBoxVersionPesos.Controls.Add(Me.lblAnioMesSeleccionados)
    Me.GroupBoxVersionPesos.Location = New System.Drawing.Point(6, 16)
    Me.GroupBoxVersionPesos.Name = "GroupBoxVersionPesos"
    Me.GroupBoxVersionPesos.Size = New System.Drawing.Size(417, 121)
    Me.GroupBoxVersionPesos.TabIndex = 108
    Me.GroupBoxVersionPesos.TabStop = False
    Me.GroupBoxVersionPesos.Text = "Versión pesos porcentuales:"
    '
    'CheckBoxVigente
    '
    Me.DefaultToolTipController1.SetAllowHtmlText(Me.CheckBoxVigente, DevExpress.Utils.DefaultBoolean.[Default])
    Me.CheckBoxVigente.AutoSize = True
    Me.CheckBoxVigente.Enabled = False
    Me.CheckBoxVigente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CheckBoxVigente.Location = New System.Drawing.Point(186, 34)
    Me.CheckBoxVigente.Name = "CheckBoxVigente"
    Me.CheckBoxVigente.Size = New System.Drawing.Size(121, 17)
    Me.CheckBoxVigente.TabIndex = 103
    Me.CheckBoxVigente.Text = "Versión vigente?"
    Me.CheckBoxVigente.UseVisualStyleBackColor = True
    '
    'cmbVersionPesosPorcentualesRedistribucion
    '
    Me.DefaultToolTipController1.SetAllowHtmlText(Me.cmbVersionPesosPorcentualesRedistribucion, DevExpress.Utils.DefaultBoolean.[Default])
    Me.cmbVersionPesosPorcentualesRedistribucion.FormattingEnabled = True
    Me.cmbVersionPesosPorcentualesRedistribucion.Items.AddRange(New Object() {"2010", "2011", "2012", "2013", "2014"})
    Me.cmbVersionPesosPorcentualesRedistribucion.Location = New System.Drawing.Point(42, 32)
    Me.cmbVersionPesosPorcentualesRedistribucion.Name = "cmbVersionPesosPorcentualesRedistribucion"
    Me.cmbVersionPesosPorcentualesRedistribucion.Size = New System.Drawing.Size(138, 21)
    Me.cmbVersionPesosPorcentualesRedistribucion.TabIndex = 96
    '
    'lblAnioMesSegsxColabVigente
    '
    Me.DefaultToolTipController1.SetAllowHtmlText(Me.lblAnioMesSegsxColabVigente, DevExpress.Utils.DefaultBoolean.[Default])
    Me.lblAnioMesSegsxColabVigente.AutoSize = True
    Me.lblAnioMesSegsxColabVigente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblAnioMesSegsxColabVigente.ForeColor = System.Drawing.Color.Navy
    Me.lblAnioMesSegsxColabVigente.Location = New System.Drawing.Point(2, 85)
    Me.lblAnioMesSegsxColabVigente.Name = "lblAnioMesSegsxColabVigente"
    Me.lblAnioMesSegsxColabVigente.Size = New System.Drawing.Size(19, 13)
    Me.lblAnioMesSegsxColabVigente.TabIndex = 98
    Me.lblAnioMesSegsxColabVigente.Text = "<>"
    '
    'lblAnioMesPoblxColabVigente
    '
    Me.DefaultToolTipController1.SetAllowHtmlText(Me.lblAnioMesPoblxColabVigente, DevExpress.Utils.DefaultBoolean.[Default])
    Me.lblAnioMesPoblxColabVigente.AutoSize = True
    Me.lblAnioMesPoblxColabVigente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblAnioMesPoblxColabVigente.ForeColor = System.Drawing.Color.Navy
    Me.lblAnioMesPoblxColabVigente.Location = New System.Drawing.Point(2, 102)
    Me.lblAnioMesPoblxColabVigente.Name = "lblAnioMesPoblxColabVigente"
    Me.lblAnioMesPoblxColabVigente.Size = New System.Drawing.Size(19, 13)
    Me.lblAnioMesPoblxColabVigente.TabIndex = 99
    Me.lblAnioMesPoblxColabVigente.Text = "<>"
    '
    'lblAnioMesVigente
    '
    Me.DefaultToolTipController1.SetAllowHtmlText(Me.lblAnioMesVigente, DevExpress.Utils.DefaultBoolean.[Default])
    Me.lblAnioMesVigente.AutoSize = True
    Me.lblAnioMesVigente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblAnioMesVigente.ForeColor = System.Drawing.Color.Navy
    Me.lblAnioMesVigente.Location = New System.Drawing.Point(186, 54)
    Me.lblAnioMesVigente.Name = "lblAnioMesVigente"
    Me.lblAnioMesVigente.Size = New System.Drawing.Size(19, 13)
    Me.lblAnioMesVigente.TabIndex = 104
    Me.lblAnioMesVigente.Text = "<>"
    '
    'btnActualizarParametro
    '
    Me.btnActualizarParametro.ImageOptions.Image = CType(resources.GetObject("btnActualizarParametro.ImageOptions.Image"), System.Drawing.Image)
    Me.btnActualizarParametro.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
    Me.btnActualizarParametro.Location = New System.Drawing.Point(2, 26)
    Me.btnActualizarParametro.Name = "btnActualizarParametro"
    Me.btnActualizarParametro.Size = New System.Drawing.Size(32, 32)
    ToolTipTitleItem3.ImageOptions.Image = CType(resources.GetObject("resource.Image"), System.Drawing.Image)
    ToolTipTitleItem3.Text = "Establecer versión vigente pesos % segmentos, poblaciones, colaboradores."
    ToolTipItem2.LeftIndent = 6
    ToolTipItem2.Text = resources.GetString("ToolTipItem1.Text")
    ToolTipTitleItem5.LeftIndent = 6
    ToolTipTitleItem5.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ejecutar cada cambio de configuración en la  FFVV."
    SuperToolTip4.Items.Add(ToolTipTitleItem3)
    SuperToolTip4.Items.Add(ToolTipItem2)
    SuperToolTip4.Items.Add(ToolTipSeparatorItem1)
    SuperToolTip4.Items.Add(ToolTipTitleItem5)
    Me.btnActualizarParametro.SuperTip = SuperToolTip4
    Me.btnActualizarParametro.TabIndex = 101
    '
    'lblAnioMesSeleccionados
    '
    Me.DefaultToolTipController1.SetAllowHtmlText(Me.lblAnioMesSeleccionados, DevExpress.Utils.DefaultBoolean.[Default])
    Me.lblAnioMesSeleccionados.AutoSize = True
    Me.lblAnioMesSeleccionados.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblAnioMesSeleccionados.ForeColor = System.Drawing.Color.Black
    Me.lblAnioMesSeleccionados.Location = New System.Drawing.Point(2, 67)
    Me.lblAnioMesSeleccionados.Name = "lblAnioMesSeleccionados"
    Me.lblAnioMesSeleccionados.Size = New System.Drawing.Size(19, 13)
    Me.lblAnioMesSeleccionados.TabIndex = 102
    Me.lblAnioMesSeleccionados.Text = "<>"
    '
    'GroupBoxSegmentosApoyo
    '
    Me.DefaultToolTipController1.SetAllowHtmlText(Me.GroupBoxSegmentosApoyo, DevExpress.Utils.DefaultBoolean.[Default])
    Me.GroupBoxSegmentosApoyo.Controls.Add(Me.ToggleSwitchUniversoApoyo)
    Me.GroupBoxSegmentosApoyo.Controls.Add(Me.btnActualizacionPesosyPorcentajesDistribucionRepsxPoblacion)
    Me.GroupBoxSegmentosApoyo.Controls.Add(Me.ToggleSwitchForzarApoyo100)
    Me.GroupBoxSegmentosApoyo.Location = New System.Drawing.Point(707, 16)
    Me.GroupBoxSegmentosApoyo.Name = "GroupBoxSegmentosApoyo"
    Me.GroupBoxSegmentosApoyo.Size = New System.Drawing.Size(268, 94)
    Me.GroupBoxSegmentosApoyo.TabIndex = 107
    Me.GroupBoxSegmentosApoyo.TabStop = False
    Me.GroupBoxSegmentosApoyo.Text = "Aplicación automática pesos apoyo: "
    Me.GroupBoxSegmentosApoyo.Visible = False
    '
    'ToggleSwitchUniversoApoyo
    '
    Me.ToggleSwitchUniversoApoyo.Location = New System.Drawing.Point(84, 56)
    Me.ToggleSwitchUniversoApoyo.Margin = New System.Windows.Forms.Padding(2)
    Me.ToggleSwitchUniversoApoyo.Name = "ToggleSwitchUniversoApoyo"
    Me.ToggleSwitchUniversoApoyo.Properties.OffText = "Solo a Inconsistentes"
    Me.ToggleSwitchUniversoApoyo.Properties.OnText = "A todos"
    Me.ToggleSwitchUniversoApoyo.Size = New System.Drawing.Size(181, 24)
    Me.ToggleSwitchUniversoApoyo.TabIndex = 94
    '
    'btnActualizacionPesosyPorcentajesDistribucionRepsxPoblacion
    '
    Me.DefaultToolTipController1.SetAllowHtmlText(Me.btnActualizacionPesosyPorcentajesDistribucionRepsxPoblacion, DevExpress.Utils.DefaultBoolean.[Default])
    Me.btnActualizacionPesosyPorcentajesDistribucionRepsxPoblacion.BackColor = System.Drawing.Color.PaleTurquoise
    Me.btnActualizacionPesosyPorcentajesDistribucionRepsxPoblacion.Image = My.Resources.Resources.img_rrs
    Me.btnActualizacionPesosyPorcentajesDistribucionRepsxPoblacion.Location = New System.Drawing.Point(6, 17)
    Me.btnActualizacionPesosyPorcentajesDistribucionRepsxPoblacion.Name = "btnActualizacionPesosyPorcentajesDistribucionRepsxPoblacion"
    Me.btnActualizacionPesosyPorcentajesDistribucionRepsxPoblacion.Size = New System.Drawing.Size(73, 70)
    ToolTipTitleItem6.ImageOptions.Image = CType(resources.GetObject("resource.Image1"), System.Drawing.Image)
    ToolTipTitleItem6.Text = "Aplicación automática pesos segmentos de apoyo (funcionalodad opcional): "
    ToolTipItem4.LeftIndent = 6
    ToolTipItem4.Text = resources.GetString("ToolTipItem2.Text")
    ToolTipTitleItem8.LeftIndent = 6
    ToolTipTitleItem8.Text = "Aplicación automática pesos segmentos de apoyo "
    SuperToolTip3.Items.Add(ToolTipTitleItem6)
    SuperToolTip3.Items.Add(ToolTipItem4)
    SuperToolTip3.Items.Add(ToolTipSeparatorItem2)
    SuperToolTip3.Items.Add(ToolTipTitleItem8)
    Me.DefaultToolTipController1.SetSuperTip(Me.btnActualizacionPesosyPorcentajesDistribucionRepsxPoblacion, SuperToolTip3)
    Me.btnActualizacionPesosyPorcentajesDistribucionRepsxPoblacion.TabIndex = 92
    Me.btnActualizacionPesosyPorcentajesDistribucionRepsxPoblacion.UseVisualStyleBackColor = False
    '
    'ToggleSwitchForzarApoyo100
    '
    Me.ToggleSwitchForzarApoyo100.EditValue = CType(1, Short)
    Me.ToggleSwitchForzarApoyo100.Location = New System.Drawing.Point(89, 33)
    Me.ToggleSwitchForzarApoyo100.Margin = New System.Windows.Forms.Padding(2)
    Me.ToggleSwitchForzarApoyo100.Name = "ToggleSwitchForzarApoyo100"
    Me.ToggleSwitchForzarApoyo100.Properties.Caption = "Forzar apoyos al 100%"
    Me.ToggleSwitchForzarApoyo100.Properties.ValueChecked = CType(1, Short)
    Me.ToggleSwitchForzarApoyo100.Properties.ValueGrayed = "1"
    Me.ToggleSwitchForzarApoyo100.Properties.ValueUnchecked = CType(0, Short)
    Me.ToggleSwitchForzarApoyo100.Size = New System.Drawing.Size(144, 19)
    Me.ToggleSwitchForzarApoyo100.TabIndex = 95
    '
    'GroupBoxSincronizacionPesosApoyoGira
    '
    Me.DefaultToolTipController1.SetAllowHtmlText(Me.GroupBoxSincronizacionPesosApoyoGira, DevExpress.Utils.DefaultBoolean.[Default])
    Me.GroupBoxSincronizacionPesosApoyoGira.Controls.Add(Me.btnValidacionDistribucionPorcentual)
    Me.GroupBoxSincronizacionPesosApoyoGira.Controls.Add(Me.TipoGiraSegmentosApoyo)
    Me.GroupBoxSincronizacionPesosApoyoGira.Controls.Add(Me.LabelControl2)
    Me.GroupBoxSincronizacionPesosApoyoGira.Location = New System.Drawing.Point(429, 16)
    Me.GroupBoxSincronizacionPesosApoyoGira.Name = "GroupBoxSincronizacionPesosApoyoGira"
    Me.GroupBoxSincronizacionPesosApoyoGira.Size = New System.Drawing.Size(271, 94)
    Me.GroupBoxSincronizacionPesosApoyoGira.TabIndex = 106
    Me.GroupBoxSincronizacionPesosApoyoGira.TabStop = False
    Me.GroupBoxSincronizacionPesosApoyoGira.Text = "Sincronización pesos:"
    Me.GroupBoxSincronizacionPesosApoyoGira.Visible = False
    '
    'btnValidacionDistribucionPorcentual
    '
    Me.DefaultToolTipController1.SetAllowHtmlText(Me.btnValidacionDistribucionPorcentual, DevExpress.Utils.DefaultBoolean.[Default])
    Me.btnValidacionDistribucionPorcentual.BackColor = System.Drawing.Color.PaleTurquoise
    Me.btnValidacionDistribucionPorcentual.Image = My.Resources.Resources.FFVVapoyo
    Me.btnValidacionDistribucionPorcentual.Location = New System.Drawing.Point(184, 17)
    Me.btnValidacionDistribucionPorcentual.Name = "btnValidacionDistribucionPorcentual"
    Me.btnValidacionDistribucionPorcentual.Size = New System.Drawing.Size(73, 70)
    ToolTipTitleItem2.ImageOptions.Image = My.Resources.Resources.Ayuda_32
    ToolTipTitleItem2.Text = "Sincronización pesos Poblaciones y Segmentos de Representantes:"
    ToolTipItem7.LeftIndent = 6
    ToolTipItem7.Text = "Toma en cuenta la versión de segmentos vigente y la versión de poblaciones vigent" &
    "e para cada colaborador y hace el respectivo cruce para generar los pesos de cad" &
    "a uno de estos rubros." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
    ToolTipTitleItem4.LeftIndent = 6
    ToolTipTitleItem4.Text = "Sincronización pesos Poblaciones y Segmentos de Representantes:"
    SuperToolTip2.Items.Add(ToolTipTitleItem2)
    SuperToolTip2.Items.Add(ToolTipItem7)
    SuperToolTip2.Items.Add(ToolTipSeparatorItem4)
    SuperToolTip2.Items.Add(ToolTipTitleItem4)
    Me.DefaultToolTipController1.SetSuperTip(Me.btnValidacionDistribucionPorcentual, SuperToolTip2)
    Me.btnValidacionDistribucionPorcentual.TabIndex = 77
    Me.btnValidacionDistribucionPorcentual.UseVisualStyleBackColor = False
    '
    'TipoGiraSegmentosApoyo
    '
    Me.TipoGiraSegmentosApoyo.EditValue = "SEDE Y GIRA"
    Me.TipoGiraSegmentosApoyo.Location = New System.Drawing.Point(92, 55)
    Me.TipoGiraSegmentosApoyo.Name = "TipoGiraSegmentosApoyo"
    Me.TipoGiraSegmentosApoyo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.TipoGiraSegmentosApoyo.Properties.Items.AddRange(New Object() {"SEDE Y GIRA", "GIRA", "SEDE"})
    Me.TipoGiraSegmentosApoyo.Size = New System.Drawing.Size(86, 20)
    Me.TipoGiraSegmentosApoyo.TabIndex = 89
    '
    'LabelControl2
    '
    Me.LabelControl2.Location = New System.Drawing.Point(8, 42)
    Me.LabelControl2.Name = "LabelControl2"
    Me.LabelControl2.Size = New System.Drawing.Size(147, 26)
    Me.LabelControl2.TabIndex = 91
    Me.LabelControl2.Text = "Poblaciones en las que apoyan " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "APMS de Apoyo :"
    '
    'btnImprimeInformacionPesosSP_DistribuirPresupuestoyVenta
    '
    Me.btnImprimeInformacionPesosSP_DistribuirPresupuestoyVenta.Appearance.Options.UseTextOptions = True
    Me.btnImprimeInformacionPesosSP_DistribuirPresupuestoyVenta.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.btnImprimeInformacionPesosSP_DistribuirPresupuestoyVenta.ImageOptions.Image = CType(resources.GetObject("btnImprimeInformacionPesosSP_DistribuirPresupuestoyVenta.ImageOptions.Image"), System.Drawing.Image)
    Me.btnImprimeInformacionPesosSP_DistribuirPresupuestoyVenta.Location = New System.Drawing.Point(1262, 35)
    Me.btnImprimeInformacionPesosSP_DistribuirPresupuestoyVenta.Name = "btnImprimeInformacionPesosSP_DistribuirPresupuestoyVenta"
    Me.btnImprimeInformacionPesosSP_DistribuirPresupuestoyVenta.Size = New System.Drawing.Size(78, 56)
    Me.btnImprimeInformacionPesosSP_DistribuirPresupuestoyVenta.TabIndex = 96
    '
    'GroupBoxCopiaVersion
    '
    Me.DefaultToolTipController1.SetAllowHtmlText(Me.GroupBoxCopiaVersion, DevExpress.Utils.DefaultBoolean.[Default])
    Me.GroupBoxCopiaVersion.Controls.Add(Me.btnCopiar)
    Me.GroupBoxCopiaVersion.Controls.Add(Me.cmbMesDes)
    Me.GroupBoxCopiaVersion.Controls.Add(Me.cmbAnioDes)
    Me.GroupBoxCopiaVersion.Location = New System.Drawing.Point(982, 16)
    Me.GroupBoxCopiaVersion.Name = "GroupBoxCopiaVersion"
    Me.GroupBoxCopiaVersion.Size = New System.Drawing.Size(273, 94)
    Me.GroupBoxCopiaVersion.TabIndex = 105
    Me.GroupBoxCopiaVersion.TabStop = False
    Me.GroupBoxCopiaVersion.Text = "Duplicar pesos porcentuales Distribución:"
    Me.GroupBoxCopiaVersion.Visible = False
    '
    'btnCopiar
    '
    Me.DefaultToolTipController1.SetAllowHtmlText(Me.btnCopiar, DevExpress.Utils.DefaultBoolean.[Default])
    Me.btnCopiar.Image = My.Resources.Resources.duplicarplan
    Me.btnCopiar.Location = New System.Drawing.Point(207, 24)
    Me.btnCopiar.Name = "btnCopiar"
    Me.btnCopiar.Size = New System.Drawing.Size(55, 54)
    Me.btnCopiar.TabIndex = 79
    Me.btnCopiar.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.btnCopiar.UseVisualStyleBackColor = True
    '
    'cmbMesDes
    '
    Me.DefaultToolTipController1.SetAllowHtmlText(Me.cmbMesDes, DevExpress.Utils.DefaultBoolean.[Default])
    Me.cmbMesDes.FormattingEnabled = True
    Me.cmbMesDes.Items.AddRange(New Object() {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"})
    Me.cmbMesDes.Location = New System.Drawing.Point(5, 41)
    Me.cmbMesDes.Name = "cmbMesDes"
    Me.cmbMesDes.Size = New System.Drawing.Size(111, 21)
    Me.cmbMesDes.TabIndex = 9
    '
    'cmbAnioDes
    '
    Me.DefaultToolTipController1.SetAllowHtmlText(Me.cmbAnioDes, DevExpress.Utils.DefaultBoolean.[Default])
    Me.cmbAnioDes.FormattingEnabled = True
    Me.cmbAnioDes.Items.AddRange(New Object() {"2013", "2014", "2015", "2016", "2017", "2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030"})
    Me.cmbAnioDes.Location = New System.Drawing.Point(124, 41)
    Me.cmbAnioDes.Name = "cmbAnioDes"
    Me.cmbAnioDes.Size = New System.Drawing.Size(64, 21)
    Me.cmbAnioDes.TabIndex = 8
    '
    'LabelControl_descripcionApoyo
    '
    Me.LabelControl_descripcionApoyo.Location = New System.Drawing.Point(429, 121)
    Me.LabelControl_descripcionApoyo.Name = "LabelControl_descripcionApoyo"
    Me.LabelControl_descripcionApoyo.Size = New System.Drawing.Size(16, 13)
    Me.LabelControl_descripcionApoyo.TabIndex = 90
    Me.LabelControl_descripcionApoyo.Text = "<>"
    '
    'chk_RegistrosProblemasValidacion
    '
    Me.chk_RegistrosProblemasValidacion.AccessibleName = "Mostrar solo los registros con inconsistencias"
    Me.DefaultToolTipController1.SetAllowHtmlText(Me.chk_RegistrosProblemasValidacion, DevExpress.Utils.DefaultBoolean.[Default])
    Me.chk_RegistrosProblemasValidacion.AutoSize = True
    Me.chk_RegistrosProblemasValidacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.chk_RegistrosProblemasValidacion.ForeColor = System.Drawing.Color.MediumBlue
    Me.chk_RegistrosProblemasValidacion.Location = New System.Drawing.Point(1064, 40)
    Me.chk_RegistrosProblemasValidacion.Name = "chk_RegistrosProblemasValidacion"
    Me.chk_RegistrosProblemasValidacion.Size = New System.Drawing.Size(273, 19)
    Me.chk_RegistrosProblemasValidacion.TabIndex = 87
    Me.chk_RegistrosProblemasValidacion.Text = "Mostrar solo los registros con inconsistencias"
    Me.chk_RegistrosProblemasValidacion.UseVisualStyleBackColor = True
    '
    'btnRefreshPesosPorcentuales
    '
    Me.DefaultToolTipController1.SetAllowHtmlText(Me.btnRefreshPesosPorcentuales, DevExpress.Utils.DefaultBoolean.[Default])
    Me.btnRefreshPesosPorcentuales.Image = CType(resources.GetObject("btnRefreshPesosPorcentuales.Image"), System.Drawing.Image)
    Me.btnRefreshPesosPorcentuales.Location = New System.Drawing.Point(1024, 34)
    Me.btnRefreshPesosPorcentuales.Name = "btnRefreshPesosPorcentuales"
    Me.btnRefreshPesosPorcentuales.Size = New System.Drawing.Size(37, 30)
    Me.btnRefreshPesosPorcentuales.TabIndex = 76
    Me.btnRefreshPesosPorcentuales.UseVisualStyleBackColor = True
    '
    'BindingPesosPorcentuales
    '
    Me.BindingPesosPorcentuales.AddNewItem = Me.ToolStripButton1
    Me.DefaultToolTipController1.SetAllowHtmlText(Me.BindingPesosPorcentuales, DevExpress.Utils.DefaultBoolean.[Default])
    Me.BindingPesosPorcentuales.BindingSource = Me.TPORCENTAJESDISTRIBUCIONREPSXPOBLACIONBindingSource
    Me.BindingPesosPorcentuales.CountItem = Me.ToolStripLabel1
    Me.BindingPesosPorcentuales.DeleteItem = Me.ToolStripButton2
    Me.BindingPesosPorcentuales.Dock = System.Windows.Forms.DockStyle.None
    Me.BindingPesosPorcentuales.ImageScalingSize = New System.Drawing.Size(20, 20)
    Me.BindingPesosPorcentuales.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator3, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton7, Me.btnGrabapesosporcentualesLineasApoyo})
    Me.BindingPesosPorcentuales.Location = New System.Drawing.Point(550, 36)
    Me.BindingPesosPorcentuales.MoveFirstItem = Me.ToolStripButton3
    Me.BindingPesosPorcentuales.MoveLastItem = Me.ToolStripButton6
    Me.BindingPesosPorcentuales.MoveNextItem = Me.ToolStripButton5
    Me.BindingPesosPorcentuales.MovePreviousItem = Me.ToolStripButton4
    Me.BindingPesosPorcentuales.Name = "BindingPesosPorcentuales"
    Me.BindingPesosPorcentuales.PositionItem = Me.ToolStripTextBox1
    Me.BindingPesosPorcentuales.Size = New System.Drawing.Size(262, 27)
    Me.BindingPesosPorcentuales.TabIndex = 75
    Me.BindingPesosPorcentuales.Text = "BindingNavigator1"
    '
    'ToolStripButton1
    '
    Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
    Me.ToolStripButton1.Name = "ToolStripButton1"
    Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
    Me.ToolStripButton1.Size = New System.Drawing.Size(24, 24)
    Me.ToolStripButton1.Text = "Add new"
    Me.ToolStripButton1.Visible = False
    '
    'ToolStripLabel1
    '
    Me.ToolStripLabel1.Name = "ToolStripLabel1"
    Me.ToolStripLabel1.Size = New System.Drawing.Size(37, 24)
    Me.ToolStripLabel1.Text = "de {0}"
    Me.ToolStripLabel1.ToolTipText = "Total number of items"
    '
    'ToolStripButton2
    '
    Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.ToolStripButton2.Enabled = False
    Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
    Me.ToolStripButton2.Name = "ToolStripButton2"
    Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
    Me.ToolStripButton2.Size = New System.Drawing.Size(24, 24)
    Me.ToolStripButton2.Text = "Delete"
    Me.ToolStripButton2.Visible = False
    '
    'ToolStripButton3
    '
    Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
    Me.ToolStripButton3.Name = "ToolStripButton3"
    Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
    Me.ToolStripButton3.Size = New System.Drawing.Size(24, 24)
    Me.ToolStripButton3.Text = "Move first"
    '
    'ToolStripButton4
    '
    Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
    Me.ToolStripButton4.Name = "ToolStripButton4"
    Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
    Me.ToolStripButton4.Size = New System.Drawing.Size(24, 24)
    Me.ToolStripButton4.Text = "Move previous"
    '
    'ToolStripSeparator1
    '
    Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
    Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 27)
    '
    'ToolStripTextBox1
    '
    Me.ToolStripTextBox1.AccessibleName = "Position"
    Me.ToolStripTextBox1.AutoSize = False
    Me.ToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
    Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
    Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 23)
    Me.ToolStripTextBox1.Text = "0"
    Me.ToolStripTextBox1.ToolTipText = "Current position"
    '
    'ToolStripSeparator2
    '
    Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
    Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 27)
    '
    'ToolStripButton5
    '
    Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
    Me.ToolStripButton5.Name = "ToolStripButton5"
    Me.ToolStripButton5.RightToLeftAutoMirrorImage = True
    Me.ToolStripButton5.Size = New System.Drawing.Size(24, 24)
    Me.ToolStripButton5.Text = "Move next"
    '
    'ToolStripButton6
    '
    Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
    Me.ToolStripButton6.Name = "ToolStripButton6"
    Me.ToolStripButton6.RightToLeftAutoMirrorImage = True
    Me.ToolStripButton6.Size = New System.Drawing.Size(24, 24)
    Me.ToolStripButton6.Text = "Move last"
    '
    'ToolStripSeparator3
    '
    Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
    Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 27)
    '
    'ToolStripButton7
    '
    Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.ToolStripButton7.Name = "ToolStripButton7"
    Me.ToolStripButton7.Size = New System.Drawing.Size(23, 24)
    Me.ToolStripButton7.Text = "ToolStripButton1"
    '
    'btnGrabapesosporcentualesLineasApoyo
    '
    Me.btnGrabapesosporcentualesLineasApoyo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.btnGrabapesosporcentualesLineasApoyo.Image = CType(resources.GetObject("btnGrabapesosporcentualesLineasApoyo.Image"), System.Drawing.Image)
    Me.btnGrabapesosporcentualesLineasApoyo.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.btnGrabapesosporcentualesLineasApoyo.Name = "btnGrabapesosporcentualesLineasApoyo"
    Me.btnGrabapesosporcentualesLineasApoyo.Size = New System.Drawing.Size(24, 24)
    Me.btnGrabapesosporcentualesLineasApoyo.Text = "Grabar Información"
    '
    'btnRefreshLineas
    '
    Me.DefaultToolTipController1.SetAllowHtmlText(Me.btnRefreshLineas, DevExpress.Utils.DefaultBoolean.[Default])
    Me.btnRefreshLineas.Image = CType(resources.GetObject("btnRefreshLineas.Image"), System.Drawing.Image)
    Me.btnRefreshLineas.Location = New System.Drawing.Point(262, -72)
    Me.btnRefreshLineas.Name = "btnRefreshLineas"
    Me.btnRefreshLineas.Size = New System.Drawing.Size(37, 30)
    Me.btnRefreshLineas.TabIndex = 74
    Me.btnRefreshLineas.UseVisualStyleBackColor = True
    '
    'BindingNavigato_lineas
    '
    Me.BindingNavigato_lineas.AddNewItem = Me.ToolStripButton29
    Me.DefaultToolTipController1.SetAllowHtmlText(Me.BindingNavigato_lineas, DevExpress.Utils.DefaultBoolean.[Default])
    Me.BindingNavigato_lineas.CountItem = Me.ToolStripLabel5
    Me.BindingNavigato_lineas.DeleteItem = Me.ToolStripButton30
    Me.BindingNavigato_lineas.Dock = System.Windows.Forms.DockStyle.None
    Me.BindingNavigato_lineas.ImageScalingSize = New System.Drawing.Size(20, 20)
    Me.BindingNavigato_lineas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton31, Me.ToolStripButton32, Me.ToolStripSeparator13, Me.ToolStripTextBox5, Me.ToolStripLabel5, Me.ToolStripSeparator14, Me.ToolStripButton33, Me.ToolStripButton34, Me.ToolStripSeparator15, Me.ToolStripButton29, Me.ToolStripButton30, Me.ToolStripButton35, Me.ToolStripBtnGrabarSegmentosxColaborador})
    Me.BindingNavigato_lineas.Location = New System.Drawing.Point(-82, -67)
    Me.BindingNavigato_lineas.MoveFirstItem = Me.ToolStripButton31
    Me.BindingNavigato_lineas.MoveLastItem = Me.ToolStripButton34
    Me.BindingNavigato_lineas.MoveNextItem = Me.ToolStripButton33
    Me.BindingNavigato_lineas.MovePreviousItem = Me.ToolStripButton32
    Me.BindingNavigato_lineas.Name = "BindingNavigato_lineas"
    Me.BindingNavigato_lineas.PositionItem = Me.ToolStripTextBox5
    Me.BindingNavigato_lineas.Size = New System.Drawing.Size(310, 27)
    Me.BindingNavigato_lineas.TabIndex = 73
    Me.BindingNavigato_lineas.Text = "BindingNavigator1"
    '
    'ToolStripButton29
    '
    Me.ToolStripButton29.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.ToolStripButton29.Image = CType(resources.GetObject("ToolStripButton29.Image"), System.Drawing.Image)
    Me.ToolStripButton29.Name = "ToolStripButton29"
    Me.ToolStripButton29.RightToLeftAutoMirrorImage = True
    Me.ToolStripButton29.Size = New System.Drawing.Size(24, 24)
    Me.ToolStripButton29.Text = "Add new"
    '
    'ToolStripLabel5
    '
    Me.ToolStripLabel5.Name = "ToolStripLabel5"
    Me.ToolStripLabel5.Size = New System.Drawing.Size(37, 24)
    Me.ToolStripLabel5.Text = "de {0}"
    Me.ToolStripLabel5.ToolTipText = "Total number of items"
    '
    'ToolStripButton30
    '
    Me.ToolStripButton30.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.ToolStripButton30.Image = CType(resources.GetObject("ToolStripButton30.Image"), System.Drawing.Image)
    Me.ToolStripButton30.Name = "ToolStripButton30"
    Me.ToolStripButton30.RightToLeftAutoMirrorImage = True
    Me.ToolStripButton30.Size = New System.Drawing.Size(24, 24)
    Me.ToolStripButton30.Text = "Delete"
    '
    'ToolStripButton31
    '
    Me.ToolStripButton31.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.ToolStripButton31.Image = CType(resources.GetObject("ToolStripButton31.Image"), System.Drawing.Image)
    Me.ToolStripButton31.Name = "ToolStripButton31"
    Me.ToolStripButton31.RightToLeftAutoMirrorImage = True
    Me.ToolStripButton31.Size = New System.Drawing.Size(24, 24)
    Me.ToolStripButton31.Text = "Move first"
    '
    'ToolStripButton32
    '
    Me.ToolStripButton32.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.ToolStripButton32.Image = CType(resources.GetObject("ToolStripButton32.Image"), System.Drawing.Image)
    Me.ToolStripButton32.Name = "ToolStripButton32"
    Me.ToolStripButton32.RightToLeftAutoMirrorImage = True
    Me.ToolStripButton32.Size = New System.Drawing.Size(24, 24)
    Me.ToolStripButton32.Text = "Move previous"
    '
    'ToolStripSeparator13
    '
    Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
    Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 27)
    '
    'ToolStripTextBox5
    '
    Me.ToolStripTextBox5.AccessibleName = "Position"
    Me.ToolStripTextBox5.AutoSize = False
    Me.ToolStripTextBox5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
    Me.ToolStripTextBox5.Name = "ToolStripTextBox5"
    Me.ToolStripTextBox5.Size = New System.Drawing.Size(50, 23)
    Me.ToolStripTextBox5.Text = "0"
    Me.ToolStripTextBox5.ToolTipText = "Current position"
    '
    'ToolStripSeparator14
    '
    Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
    Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 27)
    '
    'ToolStripButton33
    '
    Me.ToolStripButton33.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.ToolStripButton33.Image = CType(resources.GetObject("ToolStripButton33.Image"), System.Drawing.Image)
    Me.ToolStripButton33.Name = "ToolStripButton33"
    Me.ToolStripButton33.RightToLeftAutoMirrorImage = True
    Me.ToolStripButton33.Size = New System.Drawing.Size(24, 24)
    Me.ToolStripButton33.Text = "Move next"
    '
    'ToolStripButton34
    '
    Me.ToolStripButton34.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.ToolStripButton34.Image = CType(resources.GetObject("ToolStripButton34.Image"), System.Drawing.Image)
    Me.ToolStripButton34.Name = "ToolStripButton34"
    Me.ToolStripButton34.RightToLeftAutoMirrorImage = True
    Me.ToolStripButton34.Size = New System.Drawing.Size(24, 24)
    Me.ToolStripButton34.Text = "Move last"
    '
    'ToolStripSeparator15
    '
    Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
    Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 27)
    '
    'ToolStripButton35
    '
    Me.ToolStripButton35.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.ToolStripButton35.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.ToolStripButton35.Name = "ToolStripButton35"
    Me.ToolStripButton35.Size = New System.Drawing.Size(23, 24)
    Me.ToolStripButton35.Text = "ToolStripButton1"
    '
    'ToolStripBtnGrabarSegmentosxColaborador
    '
    Me.ToolStripBtnGrabarSegmentosxColaborador.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.ToolStripBtnGrabarSegmentosxColaborador.Image = CType(resources.GetObject("ToolStripBtnGrabarSegmentosxColaborador.Image"), System.Drawing.Image)
    Me.ToolStripBtnGrabarSegmentosxColaborador.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.ToolStripBtnGrabarSegmentosxColaborador.Name = "ToolStripBtnGrabarSegmentosxColaborador"
    Me.ToolStripBtnGrabarSegmentosxColaborador.Size = New System.Drawing.Size(24, 24)
    Me.ToolStripBtnGrabarSegmentosxColaborador.Text = "Grabar Información"
    '
    'ImageCollection1
    '
    Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
    Me.ImageCollection1.Images.SetKeyName(0, "ipad.png")
    '
    'V_SEGMENTOSXLINEATableAdapter
    '
    Me.V_SEGMENTOSXLINEATableAdapter.ClearBeforeFill = True
    '
    'DS_v_colaborador
    '
    Me.DS_v_colaborador.DataSetName = "DS_v_colaborador"
    Me.DS_v_colaborador.EnforceConstraints = False
    Me.DS_v_colaborador.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'VCOLABORADORBindingSource
    '
    Me.VCOLABORADORBindingSource.DataMember = "V_COLABORADOR"
    Me.VCOLABORADORBindingSource.DataSource = Me.DS_v_colaborador
    '
    'V_COLABORADORTableAdapter
    '
    Me.V_COLABORADORTableAdapter.ClearBeforeFill = True
    '
    'V_INTERFASE_COLABORADORTableAdapter
    '
    Me.V_INTERFASE_COLABORADORTableAdapter.ClearBeforeFill = True
    '
    'V_INTERFASE_POBLACIONTableAdapter
    '
    Me.V_INTERFASE_POBLACIONTableAdapter.ClearBeforeFill = True
    '
    'prn_ImpresionInformes
    '
    Me.prn_ImpresionInformes.Links.AddRange(New Object() {Me.PrintableComponentLinkPivotGridConfiguracionPorcentajesPesosRepsPoblSegmentos})
    '
    'PrintableComponentLinkPivotGridConfiguracionPorcentajesPesosRepsPoblSegmentos
    '
    Me.PrintableComponentLinkPivotGridConfiguracionPorcentajesPesosRepsPoblSegmentos.Component = Me.GridControlConfiguracionPorcentajesPesosRepsPoblSegmentos
    Me.PrintableComponentLinkPivotGridConfiguracionPorcentajesPesosRepsPoblSegmentos.Landscape = True
    Me.PrintableComponentLinkPivotGridConfiguracionPorcentajesPesosRepsPoblSegmentos.Margins = New System.Drawing.Printing.Margins(40, 40, 100, 100)
    Me.PrintableComponentLinkPivotGridConfiguracionPorcentajesPesosRepsPoblSegmentos.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
    Me.PrintableComponentLinkPivotGridConfiguracionPorcentajesPesosRepsPoblSegmentos.PrintingSystemBase = Me.prn_ImpresionInformes
    '
    'T_LINEASTableAdapter
    '
    Me.T_LINEASTableAdapter.ClearBeforeFill = True
    '
    'T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONTableAdapter
    '
    Me.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONTableAdapter.ClearBeforeFill = True
    '
    'frmPesosPorcentualesDistribucionColaboradoresxPoblacion
    '
    Me.DefaultToolTipController1.SetAllowHtmlText(Me, DevExpress.Utils.DefaultBoolean.[Default])
    Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
    Me.ClientSize = New System.Drawing.Size(1352, 766)
    Me.Controls.Add(Me.TabPorcentajesDistribucionRepsxPoblacion)
    Me.MaximizeBox = False
    Me.Name = "frmPesosPorcentualesDistribucionColaboradoresxPoblacion"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Configuración pesos representación distribución Plan y Venta FFVV & exclusiones " &
    "RX por [zonas/segmentos/colaboradores]."
    CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GridControlConfiguracionPorcentajesPesosRepsPoblSegmentos, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TPORCENTAJESDISTRIBUCIONREPSXPOBLACIONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DS_t_porcentajesdistribucion_repsxpoblacion, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DataGridView_Porcentajes_tabla, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemCheckedComboBoxEdit_V_LINEA, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TLINEASBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DS_lineas_ADM, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.VSEGMENTOSXLINEABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DS_V_SEGMENTOSXLINEA, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemGridLookUpEdit2View, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemGridLookUpEditColaborador, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.VINTERFASECOLABORADORBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DS_V_INTERFASE_COLABORADOR, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemGridLookUpEdit_Poblacion, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.VINTERFASEPOBLACIONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PoblacionDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemToggleSwitch1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemComboBox14, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemPopupContainerEdit5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemCheckedComboBoxEdit11, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemCheckedComboBoxEdit10, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemCheckedComboBoxEdit1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemCheckedComboBoxEdit2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DataGridView_Porcentajes_card, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DataGridView_Porcentajes_Banded, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.VLINEASBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.CmbLineasDSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TabPorcentajesDistribucionRepsxPoblacion, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabPorcentajesDistribucionRepsxPoblacion.ResumeLayout(False)
    Me.xtp_DeterminacionEsquemaPesosPorcentuales.ResumeLayout(False)
    Me.xtp_DeterminacionEsquemaPesosPorcentuales.PerformLayout()
    CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SplitContainerControl1.Panel1.ResumeLayout(False)
    CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SplitContainerControl1.Panel2.ResumeLayout(False)
    Me.SplitContainerControl1.Panel2.PerformLayout()
    CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SplitContainerControl1.ResumeLayout(False)
    Me.GroupBox1.ResumeLayout(False)
    Me.GroupBox1.PerformLayout()
    Me.GroupBoxVersionPesos.ResumeLayout(False)
    Me.GroupBoxVersionPesos.PerformLayout()
    Me.GroupBoxSegmentosApoyo.ResumeLayout(False)
    CType(Me.ToggleSwitchUniversoApoyo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ToggleSwitchForzarApoyo100.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBoxSincronizacionPesosApoyoGira.ResumeLayout(False)
    Me.GroupBoxSincronizacionPesosApoyoGira.PerformLayout()
    CType(Me.TipoGiraSegmentosApoyo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBoxCopiaVersion.ResumeLayout(False)
    CType(Me.BindingPesosPorcentuales, System.ComponentModel.ISupportInitialize).EndInit()
    Me.BindingPesosPorcentuales.ResumeLayout(False)
    Me.BindingPesosPorcentuales.PerformLayout()
    CType(Me.BindingNavigato_lineas, System.ComponentModel.ISupportInitialize).EndInit()
    Me.BindingNavigato_lineas.ResumeLayout(False)
    Me.BindingNavigato_lineas.PerformLayout()
    CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DS_v_colaborador, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.VCOLABORADORBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.prn_ImpresionInformes, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub

End Class
