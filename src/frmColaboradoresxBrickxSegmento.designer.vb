Partial Class frmColaboradoresxBrickxSegmento
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmColaboradoresxBrickxSegmento))
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem10 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem4 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Me.colCOD_COLAB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditColaboradores = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.VINTERFASECOLABORADORBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_INTERFASE_COLABORADOR = New Pharma360.DS_V_INTERFASE_COLABORADOR()
        Me.RepositoryItemSearchLookUpEdit2View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNOMBRE1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNOMBRE_SUPERVISOR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn_EstadoColaborador = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckedComboBoxBrick = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.VAPPBRICKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_APP_BRICK = New Pharma360.DS_V_APP_BRICK()
        Me.RepositoryItemCheckedComboBoxEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.VINTERFASECOLABORADORBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemCheckedComboBoxEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.supervisoresBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemCheckedComboBoxEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.TBRICKREPSEGMENTOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_T_BRICK_REP_SEG = New Pharma360.DS_T_BRICK_REP_SEG()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblAnioMesSeleccionados = New System.Windows.Forms.Label()
        Me.lblAnioMesVigente = New System.Windows.Forms.Label()
        Me.CheckBoxVigente = New System.Windows.Forms.CheckBox()
        Me.btnActualizarParametro = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbversionAnioMesBricksOrigen = New System.Windows.Forms.ComboBox()
        Me.grpFiltros = New System.Windows.Forms.GroupBox()
        Me.lblRepresentante = New System.Windows.Forms.Label()
        Me.cmbColaboradorOrigenoPivot = New System.Windows.Forms.ComboBox()
        Me.cbmBindingSourceV_APP_BRICK = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_BRICK_REP_SEGTableAdapter = New Pharma360.DS_T_BRICK_REP_SEGTableAdapters.T_BRICK_REP_SEGTableAdapter()
        Me.V_INTERFASE_COLABORADORTableAdapter = New Pharma360.DS_V_INTERFASE_COLABORADORTableAdapters.V_INTERFASE_COLABORADORTableAdapter()
        Me.V_APP_BRICKTableAdapter = New Pharma360.DS_V_APP_BRICKTableAdapters.V_APP_BRICKTableAdapter()
        Me.grpCopiar = New System.Windows.Forms.GroupBox()
        Me.btnImprimeInformacionBloquesTerritoriales = New DevExpress.XtraEditors.CheckButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnCopiarBricksDesdeRepoMes = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.rgDuplicacionyCopiadoBricks = New DevExpress.XtraEditors.RadioGroup()
        Me.cmbColaboradorDestino = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbMesDestino = New System.Windows.Forms.ComboBox()
        Me.cmbAnioDestino = New System.Windows.Forms.ComboBox()
        Me.grpTerritoriosNoAsociadosaReps = New System.Windows.Forms.GroupBox()
        Me.lblTerritoriosNoAsociadosaReps_Provincia = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTerritoriosNoAsociadosaReps_Fecha = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTerritoriosNoAsociadosaReps_Representante = New DevExpress.XtraEditors.LabelControl()
        Me.btnBricksNoAsociados = New System.Windows.Forms.Button()
        Me.lblProvincia = New System.Windows.Forms.Label()
        Me.cmbTerritoriosNoAsociadosaReps_Provincia = New System.Windows.Forms.ComboBox()
        Me.VINTERFASEPOBLACIONDDDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_distinctProvinciasDDD = New Pharma360.DS_distinctProvinciasDDD()
        Me.V_INTERFASE_POBLACION_DDDTableAdapter = New Pharma360.DS_distinctProvinciasDDDTableAdapters.V_INTERFASE_POBLACION_DDDTableAdapter()
        Me.grpCopiarSectoresLogicos = New System.Windows.Forms.GroupBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.lblCopiaSectoresLogicos_Segmento = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.lblCopiaSectoresLogicos_Tipovisita = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.lblCopiaSectoresLogicos_Fecha = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblCopiaSectoresLogicos_Representante = New DevExpress.XtraEditors.LabelControl()
        Me.ListBox_SectoresBricks = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.VAPPSECTORBRICKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_APP_SECTOR_BRICK = New Pharma360.DS_V_APP_SECTOR_BRICK()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox_CopiaSectoresLogicos_TipoVisita = New System.Windows.Forms.ComboBox()
        Me.btnAdministrarSectoresLogicos = New System.Windows.Forms.Button()
        Me.ComboBox_CopiaSectoresLogicos_SegmentosCompetitivos = New System.Windows.Forms.ComboBox()
        Me.VSEGMENTOSXLINEABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_SEGMENTOSXLINEA = New Pharma360.DS_V_SEGMENTOSXLINEA()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnCopiarBricksDesdeSectoresLogicos = New System.Windows.Forms.Button()
        Me.TSECTORBRICKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_T_SECTOR_BRICK = New Pharma360.DS_T_SECTOR_BRICK()
        Me.GridControlAsignacionBloquesTerritorialesFuerzaVentas = New DevExpress.XtraGrid.GridControl()
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCOD_SEG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditSegmentosCompetitivos = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDES_COMPLETA_SEGMENTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCOD_BRICK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditBricks = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit3View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colbrick1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colANIO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMES = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUSUARIO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTIPOVISITA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemGridLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.RepositoryItemGridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCODIGO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNOMBRE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemGridLookUpEdit_Brick = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.RepositoryItemGridLookUpEdit2View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colbrick = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckedComboBoxEdit_V_SEGMENTO = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.BindingbRICKSXREPXSEGMENTO = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton98 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel15 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton99 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton100 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton101 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator43 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox15 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator44 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton102 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton103 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator45 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton104 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonDeleteAllSelectedRows = New System.Windows.Forms.ToolStripButton()
        Me.btnGrabarBrickxSegmentoxColaborador = New System.Windows.Forms.ToolStripButton()
        Me.T_SECTOR_BRICKTableAdapter = New Pharma360.DS_T_SECTOR_BRICKTableAdapters.T_SECTOR_BRICKTableAdapter()
        Me.V_APP_SECTOR_BRICKTableAdapter = New Pharma360.DS_V_APP_SECTOR_BRICKTableAdapters.V_APP_SECTOR_BRICKTableAdapter()
        Me.V_SEGMENTOSXLINEATableAdapter = New Pharma360.DS_V_SEGMENTOSXLINEATableAdapters.V_SEGMENTOSXLINEATableAdapter()
        Me.SplitContainerControlBricksxColaborador = New DevExpress.XtraEditors.SplitContainerControl()
        Me.prn_ImpresionInformes = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLinkGridControlBricksxColaborador = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.RepositoryItemSearchLookUpEditColaboradores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VINTERFASECOLABORADORBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_INTERFASE_COLABORADOR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit2View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxBrick, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPBRICKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_APP_BRICK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VINTERFASECOLABORADORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.supervisoresBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBRICKREPSEGMENTOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_T_BRICK_REP_SEG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.grpFiltros.SuspendLayout()
        CType(Me.cbmBindingSourceV_APP_BRICK, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCopiar.SuspendLayout()
        CType(Me.rgDuplicacionyCopiadoBricks.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTerritoriosNoAsociadosaReps.SuspendLayout()
        CType(Me.VINTERFASEPOBLACIONDDDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_distinctProvinciasDDD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCopiarSectoresLogicos.SuspendLayout()
        CType(Me.ListBox_SectoresBricks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPSECTORBRICKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_APP_SECTOR_BRICK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VSEGMENTOSXLINEABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_SEGMENTOSXLINEA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TSECTORBRICKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_T_SECTOR_BRICK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlAsignacionBloquesTerritorialesFuerzaVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditSegmentosCompetitivos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditBricks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit3View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit_Brick, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit2View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit_V_SEGMENTO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingbRICKSXREPXSEGMENTO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingbRICKSXREPXSEGMENTO.SuspendLayout()
        CType(Me.SplitContainerControlBricksxColaborador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlBricksxColaborador.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlBricksxColaborador.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlBricksxColaborador.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlBricksxColaborador.Panel2.SuspendLayout()
        Me.SplitContainerControlBricksxColaborador.SuspendLayout()
        CType(Me.prn_ImpresionInformes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colCOD_COLAB
        '
        Me.colCOD_COLAB.Caption = "Colaborador"
        Me.colCOD_COLAB.ColumnEdit = Me.RepositoryItemSearchLookUpEditColaboradores
        Me.colCOD_COLAB.FieldName = "COD_COLAB"
        Me.colCOD_COLAB.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colCOD_COLAB.Name = "colCOD_COLAB"
        Me.colCOD_COLAB.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Like
        Me.colCOD_COLAB.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colCOD_COLAB.Visible = True
        Me.colCOD_COLAB.VisibleIndex = 1
        Me.colCOD_COLAB.Width = 299
        '
        'RepositoryItemSearchLookUpEditColaboradores
        '
        Me.RepositoryItemSearchLookUpEditColaboradores.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditColaboradores.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditColaboradores.DataSource = Me.VINTERFASECOLABORADORBindingSource1
        Me.RepositoryItemSearchLookUpEditColaboradores.DisplayMember = "NOMBRE"
        Me.RepositoryItemSearchLookUpEditColaboradores.Name = "RepositoryItemSearchLookUpEditColaboradores"
        Me.RepositoryItemSearchLookUpEditColaboradores.PopupView = Me.RepositoryItemSearchLookUpEdit2View
        Me.RepositoryItemSearchLookUpEditColaboradores.ValueMember = "CODIGO"
        '
        'VINTERFASECOLABORADORBindingSource1
        '
        Me.VINTERFASECOLABORADORBindingSource1.DataMember = "V_INTERFASE_COLABORADOR"
        Me.VINTERFASECOLABORADORBindingSource1.DataSource = Me.DS_V_INTERFASE_COLABORADOR
        '
        'DS_V_INTERFASE_COLABORADOR
        '
        Me.DS_V_INTERFASE_COLABORADOR.DataSetName = "DS_V_INTERFASE_COLABORADOR"
        Me.DS_V_INTERFASE_COLABORADOR.EnforceConstraints = False
        Me.DS_V_INTERFASE_COLABORADOR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepositoryItemSearchLookUpEdit2View
        '
        Me.RepositoryItemSearchLookUpEdit2View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNOMBRE1, Me.colNOMBRE_SUPERVISOR, Me.GridColumn_EstadoColaborador})
        Me.RepositoryItemSearchLookUpEdit2View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit2View.Name = "RepositoryItemSearchLookUpEdit2View"
        Me.RepositoryItemSearchLookUpEdit2View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit2View.OptionsView.ShowGroupPanel = False
        '
        'colNOMBRE1
        '
        Me.colNOMBRE1.Caption = "Colaborador"
        Me.colNOMBRE1.FieldName = "NOMBRE"
        Me.colNOMBRE1.Name = "colNOMBRE1"
        Me.colNOMBRE1.Visible = True
        Me.colNOMBRE1.VisibleIndex = 0
        Me.colNOMBRE1.Width = 180
        '
        'colNOMBRE_SUPERVISOR
        '
        Me.colNOMBRE_SUPERVISOR.Caption = "Supervisor"
        Me.colNOMBRE_SUPERVISOR.FieldName = "NOMBRE_SUPERVISOR"
        Me.colNOMBRE_SUPERVISOR.Name = "colNOMBRE_SUPERVISOR"
        Me.colNOMBRE_SUPERVISOR.Visible = True
        Me.colNOMBRE_SUPERVISOR.VisibleIndex = 1
        Me.colNOMBRE_SUPERVISOR.Width = 150
        '
        'GridColumn_EstadoColaborador
        '
        Me.GridColumn_EstadoColaborador.Caption = "Estado"
        Me.GridColumn_EstadoColaborador.FieldName = "ESTADO_COLABORADOR"
        Me.GridColumn_EstadoColaborador.Name = "GridColumn_EstadoColaborador"
        Me.GridColumn_EstadoColaborador.Visible = True
        Me.GridColumn_EstadoColaborador.VisibleIndex = 2
        '
        'RepositoryItemCheckedComboBoxBrick
        '
        Me.RepositoryItemCheckedComboBoxBrick.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxBrick.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxBrick.DataSource = Me.VAPPBRICKBindingSource
        Me.RepositoryItemCheckedComboBoxBrick.DisplayMember = "brick"
        Me.RepositoryItemCheckedComboBoxBrick.Name = "RepositoryItemCheckedComboBoxBrick"
        Me.RepositoryItemCheckedComboBoxBrick.ValueMember = "cod_brick"
        '
        'VAPPBRICKBindingSource
        '
        Me.VAPPBRICKBindingSource.DataMember = "V_APP_BRICK"
        Me.VAPPBRICKBindingSource.DataSource = Me.DS_V_APP_BRICK
        '
        'DS_V_APP_BRICK
        '
        Me.DS_V_APP_BRICK.DataSetName = "DS_V_APP_BRICK"
        Me.DS_V_APP_BRICK.EnforceConstraints = False
        Me.DS_V_APP_BRICK.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepositoryItemCheckedComboBoxEdit2
        '
        Me.RepositoryItemCheckedComboBoxEdit2.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit2.DataSource = Me.VINTERFASECOLABORADORBindingSource
        Me.RepositoryItemCheckedComboBoxEdit2.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit2.Name = "RepositoryItemCheckedComboBoxEdit2"
        Me.RepositoryItemCheckedComboBoxEdit2.ValueMember = "CODIGO"
        '
        'VINTERFASECOLABORADORBindingSource
        '
        Me.VINTERFASECOLABORADORBindingSource.DataMember = "V_INTERFASE_COLABORADOR"
        Me.VINTERFASECOLABORADORBindingSource.DataSource = Me.DS_V_INTERFASE_COLABORADOR
        '
        'RepositoryItemCheckedComboBoxEdit3
        '
        Me.RepositoryItemCheckedComboBoxEdit3.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit3.DataSource = Me.supervisoresBindingSource1
        Me.RepositoryItemCheckedComboBoxEdit3.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit3.Name = "RepositoryItemCheckedComboBoxEdit3"
        Me.RepositoryItemCheckedComboBoxEdit3.ValueMember = "CODIGO"
        '
        'supervisoresBindingSource1
        '
        Me.supervisoresBindingSource1.DataMember = "V_INTERFASE_COLABORADOR"
        Me.supervisoresBindingSource1.DataSource = Me.DS_V_INTERFASE_COLABORADOR
        '
        'RepositoryItemCheckedComboBoxEdit4
        '
        Me.RepositoryItemCheckedComboBoxEdit4.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit4.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit4.Name = "RepositoryItemCheckedComboBoxEdit4"
        Me.RepositoryItemCheckedComboBoxEdit4.ValueMember = "COD_LINEA"
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Items.AddRange(New Object() {"SEDE", "GIRA"})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'TBRICKREPSEGMENTOBindingSource
        '
        Me.TBRICKREPSEGMENTOBindingSource.DataMember = "T_BRICK_REP_SEG"
        Me.TBRICKREPSEGMENTOBindingSource.DataSource = Me.DS_T_BRICK_REP_SEG
        '
        'DS_T_BRICK_REP_SEG
        '
        Me.DS_T_BRICK_REP_SEG.DataSetName = "DS_T_BRICK_REP_SEG"
        Me.DS_T_BRICK_REP_SEG.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblAnioMesSeleccionados)
        Me.GroupBox3.Controls.Add(Me.lblAnioMesVigente)
        Me.GroupBox3.Controls.Add(Me.CheckBoxVigente)
        Me.GroupBox3.Controls.Add(Me.btnActualizarParametro)
        Me.GroupBox3.Controls.Add(Me.cmbversionAnioMesBricksOrigen)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(467, 105)
        Me.GroupBox3.TabIndex = 18
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Versión plan bloque territorial"
        '
        'lblAnioMesSeleccionados
        '
        Me.lblAnioMesSeleccionados.AutoSize = True
        Me.lblAnioMesSeleccionados.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnioMesSeleccionados.ForeColor = System.Drawing.Color.Black
        Me.lblAnioMesSeleccionados.Location = New System.Drawing.Point(12, 62)
        Me.lblAnioMesSeleccionados.Name = "lblAnioMesSeleccionados"
        Me.lblAnioMesSeleccionados.Size = New System.Drawing.Size(19, 13)
        Me.lblAnioMesSeleccionados.TabIndex = 108
        Me.lblAnioMesSeleccionados.Text = "<>"
        '
        'lblAnioMesVigente
        '
        Me.lblAnioMesVigente.AutoSize = True
        Me.lblAnioMesVigente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnioMesVigente.ForeColor = System.Drawing.Color.Navy
        Me.lblAnioMesVigente.Location = New System.Drawing.Point(186, 42)
        Me.lblAnioMesVigente.Name = "lblAnioMesVigente"
        Me.lblAnioMesVigente.Size = New System.Drawing.Size(19, 13)
        Me.lblAnioMesVigente.TabIndex = 107
        Me.lblAnioMesVigente.Text = "<>"
        '
        'CheckBoxVigente
        '
        Me.CheckBoxVigente.AutoSize = True
        Me.CheckBoxVigente.Enabled = False
        Me.CheckBoxVigente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxVigente.Location = New System.Drawing.Point(189, 25)
        Me.CheckBoxVigente.Name = "CheckBoxVigente"
        Me.CheckBoxVigente.Size = New System.Drawing.Size(121, 17)
        Me.CheckBoxVigente.TabIndex = 106
        Me.CheckBoxVigente.Text = "Versión vigente?"
        Me.CheckBoxVigente.UseVisualStyleBackColor = True
        '
        'btnActualizarParametro
        '
        Me.btnActualizarParametro.ImageOptions.Image = CType(resources.GetObject("btnActualizarParametro.ImageOptions.Image"), System.Drawing.Image)
        Me.btnActualizarParametro.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnActualizarParametro.Location = New System.Drawing.Point(6, 18)
        Me.btnActualizarParametro.Name = "btnActualizarParametro"
        Me.btnActualizarParametro.Size = New System.Drawing.Size(32, 32)
        ToolTipTitleItem8.ImageOptions.Image = CType(resources.GetObject("resource.Image"), System.Drawing.Image)
        ToolTipTitleItem8.Text = "Establecer versión vigente pesos % segmentos, poblaciones, colaboradores."
        ToolTipItem10.LeftIndent = 6
        ToolTipItem10.Text = resources.GetString("ToolTipItem1.Text")
        ToolTipTitleItem9.LeftIndent = 6
        ToolTipTitleItem9.Text = vbCrLf & "Ejecutar cada cambio de configuración en la  FFVV."
        SuperToolTip8.Items.Add(ToolTipTitleItem8)
        SuperToolTip8.Items.Add(ToolTipItem10)
        SuperToolTip8.Items.Add(ToolTipSeparatorItem4)
        SuperToolTip8.Items.Add(ToolTipTitleItem9)
        Me.btnActualizarParametro.SuperTip = SuperToolTip8
        Me.btnActualizarParametro.TabIndex = 105
        '
        'cmbversionAnioMesBricksOrigen
        '
        Me.cmbversionAnioMesBricksOrigen.Font = New System.Drawing.Font("Tahoma", 7.8!)
        Me.cmbversionAnioMesBricksOrigen.FormattingEnabled = True
        Me.cmbversionAnioMesBricksOrigen.Items.AddRange(New Object() {"2013", "2014", "2015", "2016", "2017", "2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030"})
        Me.cmbversionAnioMesBricksOrigen.Location = New System.Drawing.Point(45, 26)
        Me.cmbversionAnioMesBricksOrigen.Name = "cmbversionAnioMesBricksOrigen"
        Me.cmbversionAnioMesBricksOrigen.Size = New System.Drawing.Size(138, 20)
        Me.cmbversionAnioMesBricksOrigen.TabIndex = 6
        '
        'grpFiltros
        '
        Me.grpFiltros.Controls.Add(Me.lblRepresentante)
        Me.grpFiltros.Controls.Add(Me.cmbColaboradorOrigenoPivot)
        Me.grpFiltros.Location = New System.Drawing.Point(9, 116)
        Me.grpFiltros.Name = "grpFiltros"
        Me.grpFiltros.Size = New System.Drawing.Size(467, 61)
        Me.grpFiltros.TabIndex = 19
        Me.grpFiltros.TabStop = False
        Me.grpFiltros.Text = "Representante Base para operaciones de copiado"
        Me.grpFiltros.Visible = False
        '
        'lblRepresentante
        '
        Me.lblRepresentante.AutoSize = True
        Me.lblRepresentante.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRepresentante.ForeColor = System.Drawing.Color.Navy
        Me.lblRepresentante.Location = New System.Drawing.Point(14, 24)
        Me.lblRepresentante.Name = "lblRepresentante"
        Me.lblRepresentante.Size = New System.Drawing.Size(64, 13)
        Me.lblRepresentante.TabIndex = 7
        Me.lblRepresentante.Text = "Colaborador"
        '
        'cmbColaboradorOrigenoPivot
        '
        Me.cmbColaboradorOrigenoPivot.DataSource = Me.VINTERFASECOLABORADORBindingSource
        Me.cmbColaboradorOrigenoPivot.DisplayMember = "NOMBRE"
        Me.cmbColaboradorOrigenoPivot.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbColaboradorOrigenoPivot.FormattingEnabled = True
        Me.cmbColaboradorOrigenoPivot.Location = New System.Drawing.Point(97, 19)
        Me.cmbColaboradorOrigenoPivot.Name = "cmbColaboradorOrigenoPivot"
        Me.cmbColaboradorOrigenoPivot.Size = New System.Drawing.Size(262, 20)
        Me.cmbColaboradorOrigenoPivot.TabIndex = 5
        Me.cmbColaboradorOrigenoPivot.ValueMember = "CODIGO"
        '
        'cbmBindingSourceV_APP_BRICK
        '
        Me.cbmBindingSourceV_APP_BRICK.DataMember = "V_APP_BRICK"
        Me.cbmBindingSourceV_APP_BRICK.DataSource = Me.DS_V_APP_BRICK
        '
        'T_BRICK_REP_SEGTableAdapter
        '
        Me.T_BRICK_REP_SEGTableAdapter.ClearBeforeFill = True
        '
        'V_INTERFASE_COLABORADORTableAdapter
        '
        Me.V_INTERFASE_COLABORADORTableAdapter.ClearBeforeFill = True
        '
        'V_APP_BRICKTableAdapter
        '
        Me.V_APP_BRICKTableAdapter.ClearBeforeFill = True
        '
        'grpCopiar
        '
        Me.grpCopiar.Controls.Add(Me.btnImprimeInformacionBloquesTerritoriales)
        Me.grpCopiar.Controls.Add(Me.Label2)
        Me.grpCopiar.Controls.Add(Me.btnCopiarBricksDesdeRepoMes)
        Me.grpCopiar.Controls.Add(Me.Label1)
        Me.grpCopiar.Controls.Add(Me.LabelControl7)
        Me.grpCopiar.Controls.Add(Me.rgDuplicacionyCopiadoBricks)
        Me.grpCopiar.Controls.Add(Me.cmbColaboradorDestino)
        Me.grpCopiar.Controls.Add(Me.Label3)
        Me.grpCopiar.Controls.Add(Me.cmbMesDestino)
        Me.grpCopiar.Controls.Add(Me.cmbAnioDestino)
        Me.grpCopiar.Location = New System.Drawing.Point(482, 181)
        Me.grpCopiar.Name = "grpCopiar"
        Me.grpCopiar.Size = New System.Drawing.Size(854, 134)
        Me.grpCopiar.TabIndex = 22
        Me.grpCopiar.TabStop = False
        Me.grpCopiar.Text = "Utilitario copia bloques territoriales: Duplicar estructura bloques territoriales," &
    " para:"
        Me.grpCopiar.Visible = False
        '
        'btnImprimeInformacionBloquesTerritoriales
        '
        Me.btnImprimeInformacionBloquesTerritoriales.AllowDrop = True
        Me.btnImprimeInformacionBloquesTerritoriales.Appearance.Options.UseTextOptions = True
        Me.btnImprimeInformacionBloquesTerritoriales.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnImprimeInformacionBloquesTerritoriales.ImageOptions.Image = CType(resources.GetObject("btnImprimeInformacionBloquesTerritoriales.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImprimeInformacionBloquesTerritoriales.Location = New System.Drawing.Point(758, 32)
        Me.btnImprimeInformacionBloquesTerritoriales.Name = "btnImprimeInformacionBloquesTerritoriales"
        Me.btnImprimeInformacionBloquesTerritoriales.Size = New System.Drawing.Size(82, 73)
        Me.btnImprimeInformacionBloquesTerritoriales.TabIndex = 98
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(382, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(154, 13)
        Me.Label2.TabIndex = 109
        Me.Label2.Text = "Colaborador destino de copia ↓"
        '
        'btnCopiarBricksDesdeRepoMes
        '
        Me.btnCopiarBricksDesdeRepoMes.Image = My.Resources.Resources.duplicarplan
        Me.btnCopiarBricksDesdeRepoMes.Location = New System.Drawing.Point(655, 56)
        Me.btnCopiarBricksDesdeRepoMes.Name = "btnCopiarBricksDesdeRepoMes"
        Me.btnCopiarBricksDesdeRepoMes.Size = New System.Drawing.Size(51, 52)
        Me.btnCopiarBricksDesdeRepoMes.TabIndex = 11
        Me.btnCopiarBricksDesdeRepoMes.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCopiarBricksDesdeRepoMes.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(64, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(132, 13)
        Me.Label1.TabIndex = 108
        Me.Label1.Text = "Versión destino de copia ↓"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(274, 73)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(8, 11)
        Me.LabelControl7.TabIndex = 98
        Me.LabelControl7.Text = "O"
        '
        'rgDuplicacionyCopiadoBricks
        '
        Me.rgDuplicacionyCopiadoBricks.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgDuplicacionyCopiadoBricks.Location = New System.Drawing.Point(23, 50)
        Me.rgDuplicacionyCopiadoBricks.Name = "rgDuplicacionyCopiadoBricks"
        Me.rgDuplicacionyCopiadoBricks.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgDuplicacionyCopiadoBricks.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rgDuplicacionyCopiadoBricks.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.rgDuplicacionyCopiadoBricks.Properties.Appearance.Options.UseBackColor = True
        Me.rgDuplicacionyCopiadoBricks.Properties.Appearance.Options.UseFont = True
        Me.rgDuplicacionyCopiadoBricks.Properties.Appearance.Options.UseForeColor = True
        Me.rgDuplicacionyCopiadoBricks.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgDuplicacionyCopiadoBricks.Properties.Columns = 2
        Me.rgDuplicacionyCopiadoBricks.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Mes completo (Remplazo total mes) :"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Heredar desde otro Colaborador:")})
        Me.rgDuplicacionyCopiadoBricks.Size = New System.Drawing.Size(743, 25)
        Me.rgDuplicacionyCopiadoBricks.TabIndex = 19
        '
        'cmbColaboradorDestino
        '
        Me.cmbColaboradorDestino.DataSource = Me.VINTERFASECOLABORADORBindingSource1
        Me.cmbColaboradorDestino.DisplayMember = "NOMBRE"
        Me.cmbColaboradorDestino.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbColaboradorDestino.FormattingEnabled = True
        Me.cmbColaboradorDestino.Location = New System.Drawing.Point(333, 91)
        Me.cmbColaboradorDestino.Name = "cmbColaboradorDestino"
        Me.cmbColaboradorDestino.Size = New System.Drawing.Size(274, 20)
        Me.cmbColaboradorDestino.TabIndex = 17
        Me.cmbColaboradorDestino.ValueMember = "CODIGO"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Location = New System.Drawing.Point(6, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 13)
        Me.Label3.TabIndex = 14
        '
        'cmbMesDestino
        '
        Me.cmbMesDestino.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMesDestino.FormattingEnabled = True
        Me.cmbMesDestino.Items.AddRange(New Object() {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"})
        Me.cmbMesDestino.Location = New System.Drawing.Point(112, 91)
        Me.cmbMesDestino.Name = "cmbMesDestino"
        Me.cmbMesDestino.Size = New System.Drawing.Size(113, 20)
        Me.cmbMesDestino.TabIndex = 9
        '
        'cmbAnioDestino
        '
        Me.cmbAnioDestino.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAnioDestino.FormattingEnabled = True
        Me.cmbAnioDestino.Items.AddRange(New Object() {"2013", "2014", "2015", "2016", "2017", "2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030"})
        Me.cmbAnioDestino.Location = New System.Drawing.Point(23, 91)
        Me.cmbAnioDestino.Name = "cmbAnioDestino"
        Me.cmbAnioDestino.Size = New System.Drawing.Size(83, 20)
        Me.cmbAnioDestino.TabIndex = 8
        '
        'grpTerritoriosNoAsociadosaReps
        '
        Me.grpTerritoriosNoAsociadosaReps.Controls.Add(Me.lblTerritoriosNoAsociadosaReps_Provincia)
        Me.grpTerritoriosNoAsociadosaReps.Controls.Add(Me.LabelControl4)
        Me.grpTerritoriosNoAsociadosaReps.Controls.Add(Me.lblTerritoriosNoAsociadosaReps_Fecha)
        Me.grpTerritoriosNoAsociadosaReps.Controls.Add(Me.LabelControl8)
        Me.grpTerritoriosNoAsociadosaReps.Controls.Add(Me.LabelControl6)
        Me.grpTerritoriosNoAsociadosaReps.Controls.Add(Me.lblTerritoriosNoAsociadosaReps_Representante)
        Me.grpTerritoriosNoAsociadosaReps.Controls.Add(Me.btnBricksNoAsociados)
        Me.grpTerritoriosNoAsociadosaReps.Controls.Add(Me.lblProvincia)
        Me.grpTerritoriosNoAsociadosaReps.Controls.Add(Me.cmbTerritoriosNoAsociadosaReps_Provincia)
        Me.grpTerritoriosNoAsociadosaReps.Location = New System.Drawing.Point(9, 181)
        Me.grpTerritoriosNoAsociadosaReps.Name = "grpTerritoriosNoAsociadosaReps"
        Me.grpTerritoriosNoAsociadosaReps.Size = New System.Drawing.Size(467, 134)
        Me.grpTerritoriosNoAsociadosaReps.TabIndex = 23
        Me.grpTerritoriosNoAsociadosaReps.TabStop = False
        Me.grpTerritoriosNoAsociadosaReps.Text = "Reporte bloques territoriales no asociados"
        Me.grpTerritoriosNoAsociadosaReps.Visible = False
        '
        'lblTerritoriosNoAsociadosaReps_Provincia
        '
        Me.lblTerritoriosNoAsociadosaReps_Provincia.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTerritoriosNoAsociadosaReps_Provincia.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblTerritoriosNoAsociadosaReps_Provincia.Appearance.Options.UseFont = True
        Me.lblTerritoriosNoAsociadosaReps_Provincia.Appearance.Options.UseForeColor = True
        Me.lblTerritoriosNoAsociadosaReps_Provincia.Location = New System.Drawing.Point(93, 113)
        Me.lblTerritoriosNoAsociadosaReps_Provincia.Name = "lblTerritoriosNoAsociadosaReps_Provincia"
        Me.lblTerritoriosNoAsociadosaReps_Provincia.Size = New System.Drawing.Size(261, 11)
        Me.lblTerritoriosNoAsociadosaReps_Provincia.TabIndex = 98
        Me.lblTerritoriosNoAsociadosaReps_Provincia.Text = "[                                                                                     ]"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(22, 113)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(64, 11)
        Me.LabelControl4.TabIndex = 97
        Me.LabelControl4.Text = "En la provincia:"
        '
        'lblTerritoriosNoAsociadosaReps_Fecha
        '
        Me.lblTerritoriosNoAsociadosaReps_Fecha.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTerritoriosNoAsociadosaReps_Fecha.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblTerritoriosNoAsociadosaReps_Fecha.Appearance.Options.UseFont = True
        Me.lblTerritoriosNoAsociadosaReps_Fecha.Appearance.Options.UseForeColor = True
        Me.lblTerritoriosNoAsociadosaReps_Fecha.Location = New System.Drawing.Point(94, 94)
        Me.lblTerritoriosNoAsociadosaReps_Fecha.Name = "lblTerritoriosNoAsociadosaReps_Fecha"
        Me.lblTerritoriosNoAsociadosaReps_Fecha.Size = New System.Drawing.Size(261, 11)
        Me.lblTerritoriosNoAsociadosaReps_Fecha.TabIndex = 96
        Me.lblTerritoriosNoAsociadosaReps_Fecha.Text = "[                                                                                     ]"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(22, 94)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(60, 11)
        Me.LabelControl8.TabIndex = 95
        Me.LabelControl8.Text = "Para la Fecha:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(45, 56)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(330, 13)
        Me.LabelControl6.TabIndex = 94
        Me.LabelControl6.Text = "Ver reporte de bloques territoriales no asignados para el colaborador"
        '
        'lblTerritoriosNoAsociadosaReps_Representante
        '
        Me.lblTerritoriosNoAsociadosaReps_Representante.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTerritoriosNoAsociadosaReps_Representante.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblTerritoriosNoAsociadosaReps_Representante.Appearance.Options.UseFont = True
        Me.lblTerritoriosNoAsociadosaReps_Representante.Appearance.Options.UseForeColor = True
        Me.lblTerritoriosNoAsociadosaReps_Representante.Location = New System.Drawing.Point(22, 75)
        Me.lblTerritoriosNoAsociadosaReps_Representante.Name = "lblTerritoriosNoAsociadosaReps_Representante"
        Me.lblTerritoriosNoAsociadosaReps_Representante.Size = New System.Drawing.Size(333, 11)
        Me.lblTerritoriosNoAsociadosaReps_Representante.TabIndex = 92
        Me.lblTerritoriosNoAsociadosaReps_Representante.Text = "[                                                                                    " &
    "                         ]"
        '
        'btnBricksNoAsociados
        '
        Me.btnBricksNoAsociados.BackColor = System.Drawing.Color.LightBlue
        Me.btnBricksNoAsociados.ForeColor = System.Drawing.Color.Black
        Me.btnBricksNoAsociados.Location = New System.Drawing.Point(384, 63)
        Me.btnBricksNoAsociados.Name = "btnBricksNoAsociados"
        Me.btnBricksNoAsociados.Size = New System.Drawing.Size(77, 65)
        Me.btnBricksNoAsociados.TabIndex = 11
        Me.btnBricksNoAsociados.Text = "Reporte bloques territoriales no asociados"
        Me.btnBricksNoAsociados.UseVisualStyleBackColor = False
        '
        'lblProvincia
        '
        Me.lblProvincia.AutoSize = True
        Me.lblProvincia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProvincia.ForeColor = System.Drawing.Color.Navy
        Me.lblProvincia.Location = New System.Drawing.Point(14, 27)
        Me.lblProvincia.Name = "lblProvincia"
        Me.lblProvincia.Size = New System.Drawing.Size(51, 13)
        Me.lblProvincia.TabIndex = 13
        Me.lblProvincia.Text = "Provincia"
        '
        'cmbTerritoriosNoAsociadosaReps_Provincia
        '
        Me.cmbTerritoriosNoAsociadosaReps_Provincia.DataSource = Me.VINTERFASEPOBLACIONDDDBindingSource
        Me.cmbTerritoriosNoAsociadosaReps_Provincia.DisplayMember = "PROVINCIA"
        Me.cmbTerritoriosNoAsociadosaReps_Provincia.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTerritoriosNoAsociadosaReps_Provincia.FormattingEnabled = True
        Me.cmbTerritoriosNoAsociadosaReps_Provincia.Location = New System.Drawing.Point(97, 24)
        Me.cmbTerritoriosNoAsociadosaReps_Provincia.Name = "cmbTerritoriosNoAsociadosaReps_Provincia"
        Me.cmbTerritoriosNoAsociadosaReps_Provincia.Size = New System.Drawing.Size(262, 20)
        Me.cmbTerritoriosNoAsociadosaReps_Provincia.TabIndex = 12
        Me.cmbTerritoriosNoAsociadosaReps_Provincia.ValueMember = "PROVINCIA"
        '
        'VINTERFASEPOBLACIONDDDBindingSource
        '
        Me.VINTERFASEPOBLACIONDDDBindingSource.DataMember = "V_INTERFASE_POBLACION_DDD"
        Me.VINTERFASEPOBLACIONDDDBindingSource.DataSource = Me.DS_distinctProvinciasDDD
        '
        'DS_distinctProvinciasDDD
        '
        Me.DS_distinctProvinciasDDD.DataSetName = "DS_distinctProvinciasDDD"
        Me.DS_distinctProvinciasDDD.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'V_INTERFASE_POBLACION_DDDTableAdapter
        '
        Me.V_INTERFASE_POBLACION_DDDTableAdapter.ClearBeforeFill = True
        '
        'grpCopiarSectoresLogicos
        '
        Me.grpCopiarSectoresLogicos.Controls.Add(Me.LabelControl10)
        Me.grpCopiarSectoresLogicos.Controls.Add(Me.LabelControl9)
        Me.grpCopiarSectoresLogicos.Controls.Add(Me.lblCopiaSectoresLogicos_Segmento)
        Me.grpCopiarSectoresLogicos.Controls.Add(Me.LabelControl5)
        Me.grpCopiarSectoresLogicos.Controls.Add(Me.lblCopiaSectoresLogicos_Tipovisita)
        Me.grpCopiarSectoresLogicos.Controls.Add(Me.LabelControl3)
        Me.grpCopiarSectoresLogicos.Controls.Add(Me.lblCopiaSectoresLogicos_Fecha)
        Me.grpCopiarSectoresLogicos.Controls.Add(Me.LabelControl2)
        Me.grpCopiarSectoresLogicos.Controls.Add(Me.LabelControl1)
        Me.grpCopiarSectoresLogicos.Controls.Add(Me.lblCopiaSectoresLogicos_Representante)
        Me.grpCopiarSectoresLogicos.Controls.Add(Me.ListBox_SectoresBricks)
        Me.grpCopiarSectoresLogicos.Controls.Add(Me.Label7)
        Me.grpCopiarSectoresLogicos.Controls.Add(Me.ComboBox_CopiaSectoresLogicos_TipoVisita)
        Me.grpCopiarSectoresLogicos.Controls.Add(Me.btnAdministrarSectoresLogicos)
        Me.grpCopiarSectoresLogicos.Controls.Add(Me.ComboBox_CopiaSectoresLogicos_SegmentosCompetitivos)
        Me.grpCopiarSectoresLogicos.Controls.Add(Me.Label5)
        Me.grpCopiarSectoresLogicos.Controls.Add(Me.Label6)
        Me.grpCopiarSectoresLogicos.Controls.Add(Me.btnCopiarBricksDesdeSectoresLogicos)
        Me.grpCopiarSectoresLogicos.Location = New System.Drawing.Point(482, 4)
        Me.grpCopiarSectoresLogicos.Name = "grpCopiarSectoresLogicos"
        Me.grpCopiarSectoresLogicos.Size = New System.Drawing.Size(854, 173)
        Me.grpCopiarSectoresLogicos.TabIndex = 24
        Me.grpCopiarSectoresLogicos.TabStop = False
        Me.grpCopiarSectoresLogicos.Text = "Utilitario copia bloques territoriales:  Copiar bloques territoriales desde secto" &
    "res lógicos:"
        Me.grpCopiarSectoresLogicos.Visible = False
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(397, 94)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(24, 18)
        Me.LabelControl10.TabIndex = 100
        Me.LabelControl10.Text = ">>"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(426, 70)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(85, 11)
        Me.LabelControl9.TabIndex = 99
        Me.LabelControl9.Text = "Para el Colaborador:"
        '
        'lblCopiaSectoresLogicos_Segmento
        '
        Me.lblCopiaSectoresLogicos_Segmento.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopiaSectoresLogicos_Segmento.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblCopiaSectoresLogicos_Segmento.Appearance.Options.UseFont = True
        Me.lblCopiaSectoresLogicos_Segmento.Appearance.Options.UseForeColor = True
        Me.lblCopiaSectoresLogicos_Segmento.Location = New System.Drawing.Point(530, 117)
        Me.lblCopiaSectoresLogicos_Segmento.Name = "lblCopiaSectoresLogicos_Segmento"
        Me.lblCopiaSectoresLogicos_Segmento.Size = New System.Drawing.Size(186, 11)
        Me.lblCopiaSectoresLogicos_Segmento.TabIndex = 98
        Me.lblCopiaSectoresLogicos_Segmento.Text = "[                                                            ]"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(426, 116)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(77, 11)
        Me.LabelControl5.TabIndex = 97
        Me.LabelControl5.Text = "Para el Segmento:"
        '
        'lblCopiaSectoresLogicos_Tipovisita
        '
        Me.lblCopiaSectoresLogicos_Tipovisita.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopiaSectoresLogicos_Tipovisita.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblCopiaSectoresLogicos_Tipovisita.Appearance.Options.UseFont = True
        Me.lblCopiaSectoresLogicos_Tipovisita.Appearance.Options.UseForeColor = True
        Me.lblCopiaSectoresLogicos_Tipovisita.Location = New System.Drawing.Point(530, 140)
        Me.lblCopiaSectoresLogicos_Tipovisita.Name = "lblCopiaSectoresLogicos_Tipovisita"
        Me.lblCopiaSectoresLogicos_Tipovisita.Size = New System.Drawing.Size(186, 11)
        Me.lblCopiaSectoresLogicos_Tipovisita.TabIndex = 96
        Me.lblCopiaSectoresLogicos_Tipovisita.Text = "[                                                            ]"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(426, 138)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(92, 11)
        Me.LabelControl3.TabIndex = 95
        Me.LabelControl3.Text = "Para el Tipo de Visita:"
        '
        'lblCopiaSectoresLogicos_Fecha
        '
        Me.lblCopiaSectoresLogicos_Fecha.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopiaSectoresLogicos_Fecha.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblCopiaSectoresLogicos_Fecha.Appearance.Options.UseFont = True
        Me.lblCopiaSectoresLogicos_Fecha.Appearance.Options.UseForeColor = True
        Me.lblCopiaSectoresLogicos_Fecha.Location = New System.Drawing.Point(530, 94)
        Me.lblCopiaSectoresLogicos_Fecha.Name = "lblCopiaSectoresLogicos_Fecha"
        Me.lblCopiaSectoresLogicos_Fecha.Size = New System.Drawing.Size(186, 11)
        Me.lblCopiaSectoresLogicos_Fecha.TabIndex = 94
        Me.lblCopiaSectoresLogicos_Fecha.Text = "[                                                            ]"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(426, 94)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(60, 11)
        Me.LabelControl2.TabIndex = 93
        Me.LabelControl2.Text = "Para la Fecha:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(429, 13)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(360, 22)
        Me.LabelControl1.TabIndex = 92
        Me.LabelControl1.Text = "Copiar la información de los bloques territoriales, correspondientes al los secto" &
    "res lógicos " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "seleccionados, para el colaborador:"
        '
        'lblCopiaSectoresLogicos_Representante
        '
        Me.lblCopiaSectoresLogicos_Representante.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopiaSectoresLogicos_Representante.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblCopiaSectoresLogicos_Representante.Appearance.Options.UseFont = True
        Me.lblCopiaSectoresLogicos_Representante.Appearance.Options.UseForeColor = True
        Me.lblCopiaSectoresLogicos_Representante.Location = New System.Drawing.Point(530, 70)
        Me.lblCopiaSectoresLogicos_Representante.Name = "lblCopiaSectoresLogicos_Representante"
        Me.lblCopiaSectoresLogicos_Representante.Size = New System.Drawing.Size(291, 11)
        Me.lblCopiaSectoresLogicos_Representante.TabIndex = 91
        Me.lblCopiaSectoresLogicos_Representante.Text = "[                                                                                      " &
    "         ]"
        '
        'ListBox_SectoresBricks
        '
        Me.ListBox_SectoresBricks.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_SectoresBricks.Appearance.Options.UseFont = True
        Me.ListBox_SectoresBricks.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBox_SectoresBricks.DataSource = Me.VAPPSECTORBRICKBindingSource
        Me.ListBox_SectoresBricks.DisplayMember = "SECTOR"
        Me.ListBox_SectoresBricks.Location = New System.Drawing.Point(9, 40)
        Me.ListBox_SectoresBricks.Name = "ListBox_SectoresBricks"
        Me.ListBox_SectoresBricks.Size = New System.Drawing.Size(382, 127)
        Me.ListBox_SectoresBricks.TabIndex = 90
        Me.ListBox_SectoresBricks.ValueMember = "cod_sector"
        '
        'VAPPSECTORBRICKBindingSource
        '
        Me.VAPPSECTORBRICKBindingSource.DataMember = "V_APP_SECTOR_BRICK"
        Me.VAPPSECTORBRICKBindingSource.DataSource = Me.DS_V_APP_SECTOR_BRICK
        '
        'DS_V_APP_SECTOR_BRICK
        '
        Me.DS_V_APP_SECTOR_BRICK.DataSetName = "DS_V_APP_SECTOR_BRICK"
        Me.DS_V_APP_SECTOR_BRICK.EnforceConstraints = False
        Me.DS_V_APP_SECTOR_BRICK.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(704, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Tipo Visita :"
        '
        'ComboBox_CopiaSectoresLogicos_TipoVisita
        '
        Me.ComboBox_CopiaSectoresLogicos_TipoVisita.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_CopiaSectoresLogicos_TipoVisita.FormattingEnabled = True
        Me.ComboBox_CopiaSectoresLogicos_TipoVisita.Items.AddRange(New Object() {"SEDE", "GIRA"})
        Me.ComboBox_CopiaSectoresLogicos_TipoVisita.Location = New System.Drawing.Point(773, 40)
        Me.ComboBox_CopiaSectoresLogicos_TipoVisita.Name = "ComboBox_CopiaSectoresLogicos_TipoVisita"
        Me.ComboBox_CopiaSectoresLogicos_TipoVisita.Size = New System.Drawing.Size(67, 20)
        Me.ComboBox_CopiaSectoresLogicos_TipoVisita.TabIndex = 19
        '
        'btnAdministrarSectoresLogicos
        '
        Me.btnAdministrarSectoresLogicos.BackColor = System.Drawing.Color.LightBlue
        Me.btnAdministrarSectoresLogicos.ForeColor = System.Drawing.Color.Black
        Me.btnAdministrarSectoresLogicos.Location = New System.Drawing.Point(242, 15)
        Me.btnAdministrarSectoresLogicos.Name = "btnAdministrarSectoresLogicos"
        Me.btnAdministrarSectoresLogicos.Size = New System.Drawing.Size(149, 25)
        Me.btnAdministrarSectoresLogicos.TabIndex = 18
        Me.btnAdministrarSectoresLogicos.Text = "Administrar sectores lógicos"
        Me.btnAdministrarSectoresLogicos.UseVisualStyleBackColor = False
        '
        'ComboBox_CopiaSectoresLogicos_SegmentosCompetitivos
        '
        Me.ComboBox_CopiaSectoresLogicos_SegmentosCompetitivos.DataSource = Me.VSEGMENTOSXLINEABindingSource
        Me.ComboBox_CopiaSectoresLogicos_SegmentosCompetitivos.DisplayMember = "DES_COMPLETA_SEGMENTO"
        Me.ComboBox_CopiaSectoresLogicos_SegmentosCompetitivos.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_CopiaSectoresLogicos_SegmentosCompetitivos.FormattingEnabled = True
        Me.ComboBox_CopiaSectoresLogicos_SegmentosCompetitivos.Location = New System.Drawing.Point(546, 40)
        Me.ComboBox_CopiaSectoresLogicos_SegmentosCompetitivos.Name = "ComboBox_CopiaSectoresLogicos_SegmentosCompetitivos"
        Me.ComboBox_CopiaSectoresLogicos_SegmentosCompetitivos.Size = New System.Drawing.Size(152, 20)
        Me.ComboBox_CopiaSectoresLogicos_SegmentosCompetitivos.TabIndex = 17
        Me.ComboBox_CopiaSectoresLogicos_SegmentosCompetitivos.ValueMember = "COD_SEG"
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
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(423, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Segmento competitivo :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Location = New System.Drawing.Point(6, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Sectores lógicos :"
        '
        'btnCopiarBricksDesdeSectoresLogicos
        '
        Me.btnCopiarBricksDesdeSectoresLogicos.Image = My.Resources.Resources.duplicarplan
        Me.btnCopiarBricksDesdeSectoresLogicos.Location = New System.Drawing.Point(770, 97)
        Me.btnCopiarBricksDesdeSectoresLogicos.Name = "btnCopiarBricksDesdeSectoresLogicos"
        Me.btnCopiarBricksDesdeSectoresLogicos.Size = New System.Drawing.Size(51, 52)
        Me.btnCopiarBricksDesdeSectoresLogicos.TabIndex = 11
        Me.btnCopiarBricksDesdeSectoresLogicos.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCopiarBricksDesdeSectoresLogicos.UseVisualStyleBackColor = True
        '
        'TSECTORBRICKBindingSource
        '
        Me.TSECTORBRICKBindingSource.DataMember = "T_SECTOR_BRICK"
        Me.TSECTORBRICKBindingSource.DataSource = Me.DS_T_SECTOR_BRICK
        '
        'DS_T_SECTOR_BRICK
        '
        Me.DS_T_SECTOR_BRICK.DataSetName = "DS_T_SECTOR_BRICK"
        Me.DS_T_SECTOR_BRICK.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridControlAsignacionBloquesTerritorialesFuerzaVentas
        '
        Me.GridControlAsignacionBloquesTerritorialesFuerzaVentas.DataSource = Me.TBRICKREPSEGMENTOBindingSource
        Me.GridControlAsignacionBloquesTerritorialesFuerzaVentas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlAsignacionBloquesTerritorialesFuerzaVentas.Location = New System.Drawing.Point(0, 0)
        Me.GridControlAsignacionBloquesTerritorialesFuerzaVentas.MainView = Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas
        Me.GridControlAsignacionBloquesTerritorialesFuerzaVentas.Name = "GridControlAsignacionBloquesTerritorialesFuerzaVentas"
        Me.GridControlAsignacionBloquesTerritorialesFuerzaVentas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemGridLookUpEdit1, Me.RepositoryItemComboBox2, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemGridLookUpEdit_Brick, Me.RepositoryItemCheckedComboBoxEdit_V_SEGMENTO, Me.RepositoryItemSearchLookUpEditSegmentosCompetitivos, Me.RepositoryItemSearchLookUpEditColaboradores, Me.RepositoryItemSearchLookUpEditBricks})
        Me.GridControlAsignacionBloquesTerritorialesFuerzaVentas.Size = New System.Drawing.Size(1358, 448)
        Me.GridControlAsignacionBloquesTerritorialesFuerzaVentas.TabIndex = 72
        Me.GridControlAsignacionBloquesTerritorialesFuerzaVentas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas})
        Me.GridControlAsignacionBloquesTerritorialesFuerzaVentas.Visible = False
        '
        'GridViewAsignacionBloquesTerritorialesFuerzaVentas
        '
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.GroupPanel.Options.UseFont = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.OddRow.Options.UseForeColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.Preview.Options.UseBackColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.Preview.Options.UseForeColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.Row.Options.UseBackColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.Row.Options.UseForeColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCOD_COLAB, Me.colCOD_BRICK, Me.colCOD_SEG, Me.colTIPOVISITA, Me.colANIO, Me.colMES, Me.colUSUARIO})
        GridFormatRule2.Column = Me.colCOD_COLAB
        GridFormatRule2.ColumnApplyTo = Me.colCOD_COLAB
        GridFormatRule2.Name = "Format0"
        FormatConditionRuleExpression2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression2.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression2.Expression = "Contains([COD_COLAB], 'Inactivo')"
        GridFormatRule2.Rule = FormatConditionRuleExpression2
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.FormatRules.Add(GridFormatRule2)
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.GridControl = Me.GridControlAsignacionBloquesTerritorialesFuerzaVentas
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.Name = "GridViewAsignacionBloquesTerritorialesFuerzaVentas"
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.OptionsSelection.MultiSelect = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCOD_COLAB, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCOD_BRICK, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colCOD_SEG
        '
        Me.colCOD_SEG.Caption = "Segmento"
        Me.colCOD_SEG.ColumnEdit = Me.RepositoryItemSearchLookUpEditSegmentosCompetitivos
        Me.colCOD_SEG.FieldName = "COD_SEG"
        Me.colCOD_SEG.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colCOD_SEG.Name = "colCOD_SEG"
        Me.colCOD_SEG.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colCOD_SEG.Visible = True
        Me.colCOD_SEG.VisibleIndex = 3
        Me.colCOD_SEG.Width = 228
        '
        'RepositoryItemSearchLookUpEditSegmentosCompetitivos
        '
        Me.RepositoryItemSearchLookUpEditSegmentosCompetitivos.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditSegmentosCompetitivos.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditSegmentosCompetitivos.DataSource = Me.VSEGMENTOSXLINEABindingSource
        Me.RepositoryItemSearchLookUpEditSegmentosCompetitivos.DisplayMember = "DES_COMPLETA_SEGMENTO"
        Me.RepositoryItemSearchLookUpEditSegmentosCompetitivos.Name = "RepositoryItemSearchLookUpEditSegmentosCompetitivos"
        Me.RepositoryItemSearchLookUpEditSegmentosCompetitivos.PopupView = Me.RepositoryItemSearchLookUpEdit1View
        Me.RepositoryItemSearchLookUpEditSegmentosCompetitivos.ValueMember = "COD_SEG"
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDES_COMPLETA_SEGMENTO})
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colDES_COMPLETA_SEGMENTO
        '
        Me.colDES_COMPLETA_SEGMENTO.Caption = "Segmento competitivo"
        Me.colDES_COMPLETA_SEGMENTO.FieldName = "DES_COMPLETA_SEGMENTO"
        Me.colDES_COMPLETA_SEGMENTO.Name = "colDES_COMPLETA_SEGMENTO"
        Me.colDES_COMPLETA_SEGMENTO.Visible = True
        Me.colDES_COMPLETA_SEGMENTO.VisibleIndex = 0
        '
        'colCOD_BRICK
        '
        Me.colCOD_BRICK.Caption = "Bloque territorial"
        Me.colCOD_BRICK.ColumnEdit = Me.RepositoryItemSearchLookUpEditBricks
        Me.colCOD_BRICK.FieldName = "COD_BRICK"
        Me.colCOD_BRICK.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colCOD_BRICK.Name = "colCOD_BRICK"
        Me.colCOD_BRICK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Like
        Me.colCOD_BRICK.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colCOD_BRICK.Visible = True
        Me.colCOD_BRICK.VisibleIndex = 2
        Me.colCOD_BRICK.Width = 402
        '
        'RepositoryItemSearchLookUpEditBricks
        '
        Me.RepositoryItemSearchLookUpEditBricks.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditBricks.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditBricks.DataSource = Me.VAPPBRICKBindingSource
        Me.RepositoryItemSearchLookUpEditBricks.DisplayMember = "brick"
        Me.RepositoryItemSearchLookUpEditBricks.Name = "RepositoryItemSearchLookUpEditBricks"
        Me.RepositoryItemSearchLookUpEditBricks.PopupView = Me.RepositoryItemSearchLookUpEdit3View
        Me.RepositoryItemSearchLookUpEditBricks.ValueMember = "cod_brick"
        '
        'RepositoryItemSearchLookUpEdit3View
        '
        Me.RepositoryItemSearchLookUpEdit3View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colbrick1})
        Me.RepositoryItemSearchLookUpEdit3View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit3View.Name = "RepositoryItemSearchLookUpEdit3View"
        Me.RepositoryItemSearchLookUpEdit3View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit3View.OptionsView.ShowGroupPanel = False
        '
        'colbrick1
        '
        Me.colbrick1.Caption = "Brick(Zona o Bloque territorial)"
        Me.colbrick1.FieldName = "brick"
        Me.colbrick1.Name = "colbrick1"
        Me.colbrick1.Visible = True
        Me.colbrick1.VisibleIndex = 0
        '
        'colANIO
        '
        Me.colANIO.Caption = "Año"
        Me.colANIO.FieldName = "ANIO"
        Me.colANIO.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colANIO.Name = "colANIO"
        Me.colANIO.OptionsColumn.ReadOnly = True
        Me.colANIO.Visible = True
        Me.colANIO.VisibleIndex = 5
        Me.colANIO.Width = 55
        '
        'colMES
        '
        Me.colMES.Caption = "Mes"
        Me.colMES.FieldName = "MES"
        Me.colMES.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colMES.Name = "colMES"
        Me.colMES.OptionsColumn.ReadOnly = True
        Me.colMES.Visible = True
        Me.colMES.VisibleIndex = 6
        Me.colMES.Width = 61
        '
        'colUSUARIO
        '
        Me.colUSUARIO.Caption = "Usuario"
        Me.colUSUARIO.FieldName = "USUARIO"
        Me.colUSUARIO.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colUSUARIO.Name = "colUSUARIO"
        Me.colUSUARIO.OptionsColumn.ReadOnly = True
        Me.colUSUARIO.Visible = True
        Me.colUSUARIO.VisibleIndex = 7
        Me.colUSUARIO.Width = 97
        '
        'colTIPOVISITA
        '
        Me.colTIPOVISITA.Caption = "Tipo Visita"
        Me.colTIPOVISITA.ColumnEdit = Me.RepositoryItemComboBox1
        Me.colTIPOVISITA.FieldName = "TIPOVISITA"
        Me.colTIPOVISITA.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colTIPOVISITA.Name = "colTIPOVISITA"
        Me.colTIPOVISITA.Visible = True
        Me.colTIPOVISITA.VisibleIndex = 4
        Me.colTIPOVISITA.Width = 109
        '
        'RepositoryItemGridLookUpEdit1
        '
        Me.RepositoryItemGridLookUpEdit1.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit1.DataSource = Me.VINTERFASECOLABORADORBindingSource1
        Me.RepositoryItemGridLookUpEdit1.DisplayMember = "NOMBRE"
        Me.RepositoryItemGridLookUpEdit1.Name = "RepositoryItemGridLookUpEdit1"
        Me.RepositoryItemGridLookUpEdit1.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.StartsWith
        Me.RepositoryItemGridLookUpEdit1.PopupView = Me.RepositoryItemGridLookUpEdit1View
        Me.RepositoryItemGridLookUpEdit1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemGridLookUpEdit1.ValidateOnEnterKey = True
        Me.RepositoryItemGridLookUpEdit1.ValueMember = "CODIGO"
        '
        'RepositoryItemGridLookUpEdit1View
        '
        Me.RepositoryItemGridLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCODIGO, Me.colNOMBRE})
        Me.RepositoryItemGridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemGridLookUpEdit1View.Name = "RepositoryItemGridLookUpEdit1View"
        Me.RepositoryItemGridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemGridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colCODIGO
        '
        Me.colCODIGO.Caption = "Código"
        Me.colCODIGO.FieldName = "CODIGO"
        Me.colCODIGO.Name = "colCODIGO"
        Me.colCODIGO.Visible = True
        Me.colCODIGO.VisibleIndex = 0
        Me.colCODIGO.Width = 200
        '
        'colNOMBRE
        '
        Me.colNOMBRE.Caption = "Colaborador"
        Me.colNOMBRE.FieldName = "NOMBRE"
        Me.colNOMBRE.Name = "colNOMBRE"
        Me.colNOMBRE.Visible = True
        Me.colNOMBRE.VisibleIndex = 1
        Me.colNOMBRE.Width = 1210
        '
        'RepositoryItemComboBox2
        '
        Me.RepositoryItemComboBox2.AutoHeight = False
        Me.RepositoryItemComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox2.Name = "RepositoryItemComboBox2"
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("brick", "Brick", 32, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.VAPPBRICKBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "brick"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "cod_brick"
        '
        'RepositoryItemGridLookUpEdit_Brick
        '
        Me.RepositoryItemGridLookUpEdit_Brick.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit_Brick.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit_Brick.DataSource = Me.VAPPBRICKBindingSource
        Me.RepositoryItemGridLookUpEdit_Brick.DisplayMember = "brick"
        Me.RepositoryItemGridLookUpEdit_Brick.Name = "RepositoryItemGridLookUpEdit_Brick"
        Me.RepositoryItemGridLookUpEdit_Brick.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.StartsWith
        Me.RepositoryItemGridLookUpEdit_Brick.PopupView = Me.RepositoryItemGridLookUpEdit2View
        Me.RepositoryItemGridLookUpEdit_Brick.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemGridLookUpEdit_Brick.ValidateOnEnterKey = True
        Me.RepositoryItemGridLookUpEdit_Brick.ValueMember = "cod_brick"
        '
        'RepositoryItemGridLookUpEdit2View
        '
        Me.RepositoryItemGridLookUpEdit2View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colbrick})
        Me.RepositoryItemGridLookUpEdit2View.DetailHeight = 400
        Me.RepositoryItemGridLookUpEdit2View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemGridLookUpEdit2View.Name = "RepositoryItemGridLookUpEdit2View"
        Me.RepositoryItemGridLookUpEdit2View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemGridLookUpEdit2View.OptionsView.ShowGroupPanel = False
        '
        'colbrick
        '
        Me.colbrick.Caption = "Brick"
        Me.colbrick.FieldName = "brick"
        Me.colbrick.Name = "colbrick"
        Me.colbrick.OptionsColumn.ReadOnly = True
        Me.colbrick.Visible = True
        Me.colbrick.VisibleIndex = 0
        Me.colbrick.Width = 250
        '
        'RepositoryItemCheckedComboBoxEdit_V_SEGMENTO
        '
        Me.RepositoryItemCheckedComboBoxEdit_V_SEGMENTO.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_V_SEGMENTO.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit_V_SEGMENTO.DataSource = Me.VSEGMENTOSXLINEABindingSource
        Me.RepositoryItemCheckedComboBoxEdit_V_SEGMENTO.DisplayMember = "DES_COMPLETA_SEGMENTO"
        Me.RepositoryItemCheckedComboBoxEdit_V_SEGMENTO.Name = "RepositoryItemCheckedComboBoxEdit_V_SEGMENTO"
        Me.RepositoryItemCheckedComboBoxEdit_V_SEGMENTO.ValueMember = "COD_SEG"
        '
        'BindingbRICKSXREPXSEGMENTO
        '
        Me.BindingbRICKSXREPXSEGMENTO.AddNewItem = Me.ToolStripButton98
        Me.BindingbRICKSXREPXSEGMENTO.BindingSource = Me.TBRICKREPSEGMENTOBindingSource
        Me.BindingbRICKSXREPXSEGMENTO.CountItem = Me.ToolStripLabel15
        Me.BindingbRICKSXREPXSEGMENTO.DeleteItem = Me.ToolStripButton99
        Me.BindingbRICKSXREPXSEGMENTO.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingbRICKSXREPXSEGMENTO.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingbRICKSXREPXSEGMENTO.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton100, Me.ToolStripButton101, Me.ToolStripSeparator43, Me.ToolStripTextBox15, Me.ToolStripLabel15, Me.ToolStripSeparator44, Me.ToolStripButton102, Me.ToolStripButton103, Me.ToolStripSeparator45, Me.ToolStripButton98, Me.ToolStripButton99, Me.ToolStripButton104, Me.ToolStripButtonDeleteAllSelectedRows, Me.btnGrabarBrickxSegmentoxColaborador})
        Me.BindingbRICKSXREPXSEGMENTO.Location = New System.Drawing.Point(9, 318)
        Me.BindingbRICKSXREPXSEGMENTO.MoveFirstItem = Me.ToolStripButton100
        Me.BindingbRICKSXREPXSEGMENTO.MoveLastItem = Me.ToolStripButton103
        Me.BindingbRICKSXREPXSEGMENTO.MoveNextItem = Me.ToolStripButton102
        Me.BindingbRICKSXREPXSEGMENTO.MovePreviousItem = Me.ToolStripButton101
        Me.BindingbRICKSXREPXSEGMENTO.Name = "BindingbRICKSXREPXSEGMENTO"
        Me.BindingbRICKSXREPXSEGMENTO.PositionItem = Me.ToolStripTextBox15
        Me.BindingbRICKSXREPXSEGMENTO.Size = New System.Drawing.Size(334, 27)
        Me.BindingbRICKSXREPXSEGMENTO.TabIndex = 73
        Me.BindingbRICKSXREPXSEGMENTO.Text = "BindingNavigator1"
        '
        'ToolStripButton98
        '
        Me.ToolStripButton98.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton98.Image = CType(resources.GetObject("ToolStripButton98.Image"), System.Drawing.Image)
        Me.ToolStripButton98.Name = "ToolStripButton98"
        Me.ToolStripButton98.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton98.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton98.Text = "Add new"
        '
        'ToolStripLabel15
        '
        Me.ToolStripLabel15.Name = "ToolStripLabel15"
        Me.ToolStripLabel15.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel15.Text = "de {0}"
        Me.ToolStripLabel15.ToolTipText = "Total number of items"
        '
        'ToolStripButton99
        '
        Me.ToolStripButton99.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton99.Image = CType(resources.GetObject("ToolStripButton99.Image"), System.Drawing.Image)
        Me.ToolStripButton99.Name = "ToolStripButton99"
        Me.ToolStripButton99.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton99.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton99.Text = "Delete"
        '
        'ToolStripButton100
        '
        Me.ToolStripButton100.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton100.Image = CType(resources.GetObject("ToolStripButton100.Image"), System.Drawing.Image)
        Me.ToolStripButton100.Name = "ToolStripButton100"
        Me.ToolStripButton100.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton100.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton100.Text = "Move first"
        '
        'ToolStripButton101
        '
        Me.ToolStripButton101.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton101.Image = CType(resources.GetObject("ToolStripButton101.Image"), System.Drawing.Image)
        Me.ToolStripButton101.Name = "ToolStripButton101"
        Me.ToolStripButton101.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton101.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton101.Text = "Move previous"
        '
        'ToolStripSeparator43
        '
        Me.ToolStripSeparator43.Name = "ToolStripSeparator43"
        Me.ToolStripSeparator43.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox15
        '
        Me.ToolStripTextBox15.AccessibleName = "Position"
        Me.ToolStripTextBox15.AutoSize = False
        Me.ToolStripTextBox15.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox15.Name = "ToolStripTextBox15"
        Me.ToolStripTextBox15.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox15.Text = "0"
        Me.ToolStripTextBox15.ToolTipText = "Current position"
        '
        'ToolStripSeparator44
        '
        Me.ToolStripSeparator44.Name = "ToolStripSeparator44"
        Me.ToolStripSeparator44.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton102
        '
        Me.ToolStripButton102.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton102.Image = CType(resources.GetObject("ToolStripButton102.Image"), System.Drawing.Image)
        Me.ToolStripButton102.Name = "ToolStripButton102"
        Me.ToolStripButton102.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton102.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton102.Text = "Move next"
        '
        'ToolStripButton103
        '
        Me.ToolStripButton103.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton103.Image = CType(resources.GetObject("ToolStripButton103.Image"), System.Drawing.Image)
        Me.ToolStripButton103.Name = "ToolStripButton103"
        Me.ToolStripButton103.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton103.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton103.Text = "Move last"
        '
        'ToolStripSeparator45
        '
        Me.ToolStripSeparator45.Name = "ToolStripSeparator45"
        Me.ToolStripSeparator45.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton104
        '
        Me.ToolStripButton104.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton104.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton104.Name = "ToolStripButton104"
        Me.ToolStripButton104.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton104.Text = "ToolStripButton1"
        '
        'ToolStripButtonDeleteAllSelectedRows
        '
        Me.ToolStripButtonDeleteAllSelectedRows.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonDeleteAllSelectedRows.Image = My.Resources.Resources.iconDeleteSelectedRecords
        Me.ToolStripButtonDeleteAllSelectedRows.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonDeleteAllSelectedRows.Name = "ToolStripButtonDeleteAllSelectedRows"
        Me.ToolStripButtonDeleteAllSelectedRows.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButtonDeleteAllSelectedRows.Text = "ToolStripButton1"
        Me.ToolStripButtonDeleteAllSelectedRows.ToolTipText = "Permite borrar todos los ítems seleccionados de forma masiva"
        '
        'btnGrabarBrickxSegmentoxColaborador
        '
        Me.btnGrabarBrickxSegmentoxColaborador.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabarBrickxSegmentoxColaborador.Image = My.Resources.Resources._4848_save
        Me.btnGrabarBrickxSegmentoxColaborador.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabarBrickxSegmentoxColaborador.Name = "btnGrabarBrickxSegmentoxColaborador"
        Me.btnGrabarBrickxSegmentoxColaborador.Size = New System.Drawing.Size(24, 24)
        Me.btnGrabarBrickxSegmentoxColaborador.Text = "Grabar Información"
        '
        'T_SECTOR_BRICKTableAdapter
        '
        Me.T_SECTOR_BRICKTableAdapter.ClearBeforeFill = True
        '
        'V_APP_SECTOR_BRICKTableAdapter
        '
        Me.V_APP_SECTOR_BRICKTableAdapter.ClearBeforeFill = True
        '
        'V_SEGMENTOSXLINEATableAdapter
        '
        Me.V_SEGMENTOSXLINEATableAdapter.ClearBeforeFill = True
        '
        'SplitContainerControlBricksxColaborador
        '
        Me.SplitContainerControlBricksxColaborador.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlBricksxColaborador.Horizontal = False
        Me.SplitContainerControlBricksxColaborador.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlBricksxColaborador.Name = "SplitContainerControlBricksxColaborador"
        '
        'SplitContainerControlBricksxColaborador.Panel1
        '
        Me.SplitContainerControlBricksxColaborador.Panel1.Controls.Add(Me.BindingbRICKSXREPXSEGMENTO)
        Me.SplitContainerControlBricksxColaborador.Panel1.Controls.Add(Me.grpFiltros)
        Me.SplitContainerControlBricksxColaborador.Panel1.Controls.Add(Me.grpTerritoriosNoAsociadosaReps)
        Me.SplitContainerControlBricksxColaborador.Panel1.Controls.Add(Me.grpCopiar)
        Me.SplitContainerControlBricksxColaborador.Panel1.Controls.Add(Me.grpCopiarSectoresLogicos)
        Me.SplitContainerControlBricksxColaborador.Panel1.Controls.Add(Me.GroupBox3)
        Me.SplitContainerControlBricksxColaborador.Panel1.MinSize = 310
        Me.SplitContainerControlBricksxColaborador.Panel1.Text = "Panel1"
        '
        'SplitContainerControlBricksxColaborador.Panel2
        '
        Me.SplitContainerControlBricksxColaborador.Panel2.Controls.Add(Me.GridControlAsignacionBloquesTerritorialesFuerzaVentas)
        Me.SplitContainerControlBricksxColaborador.Panel2.Text = "Panel2"
        Me.SplitContainerControlBricksxColaborador.Size = New System.Drawing.Size(1358, 813)
        Me.SplitContainerControlBricksxColaborador.SplitterPosition = 357
        Me.SplitContainerControlBricksxColaborador.TabIndex = 74
        Me.SplitContainerControlBricksxColaborador.Text = "SplitContainerControl1"
        '
        'prn_ImpresionInformes
        '
        Me.prn_ImpresionInformes.Links.AddRange(New Object() {Me.PrintableComponentLinkGridControlBricksxColaborador})
        '
        'PrintableComponentLinkGridControlBricksxColaborador
        '
        Me.PrintableComponentLinkGridControlBricksxColaborador.Component = Me.GridControlAsignacionBloquesTerritorialesFuerzaVentas
        Me.PrintableComponentLinkGridControlBricksxColaborador.Landscape = True
        Me.PrintableComponentLinkGridControlBricksxColaborador.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
        Me.PrintableComponentLinkGridControlBricksxColaborador.PrintingSystemBase = Me.prn_ImpresionInformes
        '
        'frmColaboradoresxBrickxSegmento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1358, 813)
        Me.Controls.Add(Me.SplitContainerControlBricksxColaborador)
        Me.IconOptions.Icon = CType(resources.GetObject("frmColaboradoresxBrickxSegmento.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmColaboradoresxBrickxSegmento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Alineación territorios Fuerza de Ventas (Bloques territorial)"
        CType(Me.RepositoryItemSearchLookUpEditColaboradores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VINTERFASECOLABORADORBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_INTERFASE_COLABORADOR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit2View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxBrick, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VAPPBRICKBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_APP_BRICK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VINTERFASECOLABORADORBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.supervisoresBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBRICKREPSEGMENTOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_T_BRICK_REP_SEG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.grpFiltros.ResumeLayout(False)
        Me.grpFiltros.PerformLayout()
        CType(Me.cbmBindingSourceV_APP_BRICK, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCopiar.ResumeLayout(False)
        Me.grpCopiar.PerformLayout()
        CType(Me.rgDuplicacionyCopiadoBricks.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpTerritoriosNoAsociadosaReps.ResumeLayout(False)
        Me.grpTerritoriosNoAsociadosaReps.PerformLayout()
        CType(Me.VINTERFASEPOBLACIONDDDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_distinctProvinciasDDD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCopiarSectoresLogicos.ResumeLayout(False)
        Me.grpCopiarSectoresLogicos.PerformLayout()
        CType(Me.ListBox_SectoresBricks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VAPPSECTORBRICKBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_APP_SECTOR_BRICK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VSEGMENTOSXLINEABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_SEGMENTOSXLINEA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TSECTORBRICKBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_T_SECTOR_BRICK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlAsignacionBloquesTerritorialesFuerzaVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewAsignacionBloquesTerritorialesFuerzaVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditSegmentosCompetitivos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditBricks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit3View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit_Brick, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit2View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit_V_SEGMENTO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingbRICKSXREPXSEGMENTO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingbRICKSXREPXSEGMENTO.ResumeLayout(False)
        Me.BindingbRICKSXREPXSEGMENTO.PerformLayout()
        CType(Me.SplitContainerControlBricksxColaborador.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlBricksxColaborador.Panel1.ResumeLayout(False)
        Me.SplitContainerControlBricksxColaborador.Panel1.PerformLayout()
        CType(Me.SplitContainerControlBricksxColaborador.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlBricksxColaborador.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControlBricksxColaborador, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlBricksxColaborador.ResumeLayout(False)
        CType(Me.prn_ImpresionInformes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
