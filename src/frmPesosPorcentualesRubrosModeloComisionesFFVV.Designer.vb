Partial Class frmPesosPorcentualesRubrosModeloComisionesFFVV
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPesosPorcentualesRubrosModeloComisionesFFVV))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression3 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule4 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression4 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule5 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression5 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule6 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression6 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule7 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression7 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule8 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression8 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule9 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression9 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule10 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression10 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule11 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression11 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule12 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression12 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule13 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression13 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Me.colPesoscomisiones_pesoVentaBaseNormal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPesoscomisiones_pesoVentaGiraNormal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPesoscomisiones_pesoMDOoRXNormal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPesoscomisiones_pesoVentaBaseAjustado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colPesoscomisiones_pesoVentaGiraAjustado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPesoscomisiones_pesoMDOAjustado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPesoscomisiones_pesoRXAjustado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SplitContainerControlPesosRubrosComisiones = New DevExpress.XtraEditors.SplitContainerControl()
        Me.btnImprimeInformacionPesosComisiones = New DevExpress.XtraEditors.CheckButton()
        Me.GroupBoxVersionPesos = New System.Windows.Forms.GroupBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.btnValidacionDistribucionPorcentual = New System.Windows.Forms.Button()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnActualizarParametro = New DevExpress.XtraEditors.SimpleButton()
        Me.lblAnioMesVigente = New System.Windows.Forms.Label()
        Me.CheckBoxVigente = New System.Windows.Forms.CheckBox()
        Me.lblAnioMesSeleccionados = New System.Windows.Forms.Label()
        Me.cmbVersionPesosRubrosComisionesFFVV = New System.Windows.Forms.ComboBox()
        Me.grpCopiar = New System.Windows.Forms.GroupBox()
        Me.btnCopiar = New System.Windows.Forms.Button()
        Me.cmbMesDes = New System.Windows.Forms.ComboBox()
        Me.cmbAnioDes = New System.Windows.Forms.ComboBox()
        Me.chk_RegistrosProblemasValidacion = New System.Windows.Forms.CheckBox()
        Me.BindingNavigato_lineas = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton29 = New System.Windows.Forms.ToolStripButton()
        Me.TPESOSRELATIVOSINCENTIVOSCOLABORADORXSEGMENTOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_pesos_relativos_incentivos_colaboradorxsegmento = New Pharma360.DS_pesos_relativos_incentivos_colaboradorxsegmento()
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
        Me.btnRefreshPesosPorcentuales = New System.Windows.Forms.Button()
        Me.GridControlPesosRubrosModeloComisiones = New DevExpress.XtraGrid.GridControl()
        Me.GridViewPesosRubrosModeloComisiones = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPesoscomisiones_COD_COLAB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckedComboBoxEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.VCOLABORADORBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_v_colaborador = New Pharma360.DS_v_colaborador()
        Me.colPesoscomisiones_COD_SEG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckedComboBoxEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.VSEGMENTOSXLINEABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_SEGMENTOSXLINEA = New Pharma360.DS_V_SEGMENTOSXLINEA()
        Me.colPesoscomisiones_ANIO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPesoscomisiones_Mes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPesoscomisiones_Usuario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox14 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemPopupContainerEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.RepositoryItemCheckedComboBoxEdit11 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit10 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemPopupContainerEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.DefaultToolTipController1 = New DevExpress.Utils.DefaultToolTipController(Me.components)
        Me.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTOTableAdapter = New Pharma360.DS_pesos_relativos_incentivos_colaboradorxsegmentoTableAdapters.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTOTableAdapter()
        Me.V_COLABORADORTableAdapter = New Pharma360.DS_v_colaboradorTableAdapters.V_COLABORADORTableAdapter()
        Me.V_SEGMENTOSXLINEATableAdapter = New Pharma360.DS_V_SEGMENTOSXLINEATableAdapters.V_SEGMENTOSXLINEATableAdapter()
        Me.prn_ImpresionInformes = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLinkPivotGridControlPesosRubrosModeloComisiones = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlPesosRubrosComisiones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlPesosRubrosComisiones.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPesosRubrosComisiones.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlPesosRubrosComisiones.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPesosRubrosComisiones.Panel2.SuspendLayout()
        Me.SplitContainerControlPesosRubrosComisiones.SuspendLayout()
        Me.GroupBoxVersionPesos.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCopiar.SuspendLayout()
        CType(Me.BindingNavigato_lineas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigato_lineas.SuspendLayout()
        CType(Me.TPESOSRELATIVOSINCENTIVOSCOLABORADORXSEGMENTOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_pesos_relativos_incentivos_colaboradorxsegmento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlPesosRubrosModeloComisiones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewPesosRubrosModeloComisiones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VCOLABORADORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_v_colaborador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VSEGMENTOSXLINEABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_SEGMENTOSXLINEA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupContainerEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prn_ImpresionInformes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colPesoscomisiones_pesoVentaBaseNormal
        '
        Me.colPesoscomisiones_pesoVentaBaseNormal.Caption = "% Venta Base-Normal"
        Me.colPesoscomisiones_pesoVentaBaseNormal.DisplayFormat.FormatString = "p2"
        Me.colPesoscomisiones_pesoVentaBaseNormal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPesoscomisiones_pesoVentaBaseNormal.FieldName = "PESO_RELATIVO_VENTA_BASE_NORMAL"
        Me.colPesoscomisiones_pesoVentaBaseNormal.GroupFormat.FormatString = "p"
        Me.colPesoscomisiones_pesoVentaBaseNormal.GroupFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPesoscomisiones_pesoVentaBaseNormal.Name = "colPesoscomisiones_pesoVentaBaseNormal"
        Me.colPesoscomisiones_pesoVentaBaseNormal.OptionsColumn.AllowEdit = False
        Me.colPesoscomisiones_pesoVentaBaseNormal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PESO_RELATIVO_VENTA_BASE_NORMAL", "p2")})
        Me.colPesoscomisiones_pesoVentaBaseNormal.Visible = True
        Me.colPesoscomisiones_pesoVentaBaseNormal.VisibleIndex = 1
        Me.colPesoscomisiones_pesoVentaBaseNormal.Width = 136
        '
        'colPesoscomisiones_pesoVentaGiraNormal
        '
        Me.colPesoscomisiones_pesoVentaGiraNormal.Caption = "% Venta Gira-Normal"
        Me.colPesoscomisiones_pesoVentaGiraNormal.DisplayFormat.FormatString = "p2"
        Me.colPesoscomisiones_pesoVentaGiraNormal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPesoscomisiones_pesoVentaGiraNormal.FieldName = "PESO_RELATIVO_VENTA_GIRA_NORMAL"
        Me.colPesoscomisiones_pesoVentaGiraNormal.GroupFormat.FormatString = "p"
        Me.colPesoscomisiones_pesoVentaGiraNormal.GroupFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPesoscomisiones_pesoVentaGiraNormal.Name = "colPesoscomisiones_pesoVentaGiraNormal"
        Me.colPesoscomisiones_pesoVentaGiraNormal.OptionsColumn.AllowEdit = False
        Me.colPesoscomisiones_pesoVentaGiraNormal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PESO_RELATIVO_VENTA_GIRA_NORMAL", "p2")})
        Me.colPesoscomisiones_pesoVentaGiraNormal.Visible = True
        Me.colPesoscomisiones_pesoVentaGiraNormal.VisibleIndex = 3
        Me.colPesoscomisiones_pesoVentaGiraNormal.Width = 132
        '
        'colPesoscomisiones_pesoMDOoRXNormal
        '
        Me.colPesoscomisiones_pesoMDOoRXNormal.Caption = "% MDO/RX-Normal"
        Me.colPesoscomisiones_pesoMDOoRXNormal.DisplayFormat.FormatString = "p2"
        Me.colPesoscomisiones_pesoMDOoRXNormal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPesoscomisiones_pesoMDOoRXNormal.FieldName = "PESO_RELATIVO_RXoMDO_NORMAL"
        Me.colPesoscomisiones_pesoMDOoRXNormal.GroupFormat.FormatString = "p"
        Me.colPesoscomisiones_pesoMDOoRXNormal.GroupFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPesoscomisiones_pesoMDOoRXNormal.Name = "colPesoscomisiones_pesoMDOoRXNormal"
        Me.colPesoscomisiones_pesoMDOoRXNormal.OptionsColumn.AllowEdit = False
        Me.colPesoscomisiones_pesoMDOoRXNormal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PESO_RELATIVO_RXoMDO_NORMAL", "p2")})
        Me.colPesoscomisiones_pesoMDOoRXNormal.Visible = True
        Me.colPesoscomisiones_pesoMDOoRXNormal.VisibleIndex = 5
        Me.colPesoscomisiones_pesoMDOoRXNormal.Width = 118
        '
        'colPesoscomisiones_pesoVentaBaseAjustado
        '
        Me.colPesoscomisiones_pesoVentaBaseAjustado.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.colPesoscomisiones_pesoVentaBaseAjustado.AppearanceHeader.Options.UseForeColor = True
        Me.colPesoscomisiones_pesoVentaBaseAjustado.Caption = "% Venta Base-Ajustado"
        Me.colPesoscomisiones_pesoVentaBaseAjustado.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colPesoscomisiones_pesoVentaBaseAjustado.DisplayFormat.FormatString = "p2"
        Me.colPesoscomisiones_pesoVentaBaseAjustado.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPesoscomisiones_pesoVentaBaseAjustado.FieldName = "PESO_RELATIVO_VENTA_BASE"
        Me.colPesoscomisiones_pesoVentaBaseAjustado.GroupFormat.FormatString = "p"
        Me.colPesoscomisiones_pesoVentaBaseAjustado.GroupFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPesoscomisiones_pesoVentaBaseAjustado.Name = "colPesoscomisiones_pesoVentaBaseAjustado"
        Me.colPesoscomisiones_pesoVentaBaseAjustado.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PESO_RELATIVO_VENTA_BASE", "p2")})
        Me.colPesoscomisiones_pesoVentaBaseAjustado.Visible = True
        Me.colPesoscomisiones_pesoVentaBaseAjustado.VisibleIndex = 2
        Me.colPesoscomisiones_pesoVentaBaseAjustado.Width = 146
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatString = "p2"
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemTextEdit1.EditFormat.FormatString = "p2"
        Me.RepositoryItemTextEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemTextEdit1.Mask.EditMask = "p2"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'colPesoscomisiones_pesoVentaGiraAjustado
        '
        Me.colPesoscomisiones_pesoVentaGiraAjustado.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.colPesoscomisiones_pesoVentaGiraAjustado.AppearanceHeader.Options.UseForeColor = True
        Me.colPesoscomisiones_pesoVentaGiraAjustado.Caption = "% Venta Gira-Ajustado"
        Me.colPesoscomisiones_pesoVentaGiraAjustado.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colPesoscomisiones_pesoVentaGiraAjustado.DisplayFormat.FormatString = "p2"
        Me.colPesoscomisiones_pesoVentaGiraAjustado.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPesoscomisiones_pesoVentaGiraAjustado.FieldName = "PESO_RELATIVO_VENTA_GIRA"
        Me.colPesoscomisiones_pesoVentaGiraAjustado.GroupFormat.FormatString = "p"
        Me.colPesoscomisiones_pesoVentaGiraAjustado.GroupFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPesoscomisiones_pesoVentaGiraAjustado.Name = "colPesoscomisiones_pesoVentaGiraAjustado"
        Me.colPesoscomisiones_pesoVentaGiraAjustado.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PESO_RELATIVO_VENTA_GIRA", "p2")})
        Me.colPesoscomisiones_pesoVentaGiraAjustado.Visible = True
        Me.colPesoscomisiones_pesoVentaGiraAjustado.VisibleIndex = 4
        Me.colPesoscomisiones_pesoVentaGiraAjustado.Width = 142
        '
        'colPesoscomisiones_pesoMDOAjustado
        '
        Me.colPesoscomisiones_pesoMDOAjustado.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.colPesoscomisiones_pesoMDOAjustado.AppearanceHeader.Options.UseForeColor = True
        Me.colPesoscomisiones_pesoMDOAjustado.Caption = "% MDO-Ajustado"
        Me.colPesoscomisiones_pesoMDOAjustado.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colPesoscomisiones_pesoMDOAjustado.DisplayFormat.FormatString = "p2"
        Me.colPesoscomisiones_pesoMDOAjustado.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPesoscomisiones_pesoMDOAjustado.FieldName = "PESO_RELATIVO_AUDITORIA_MDO"
        Me.colPesoscomisiones_pesoMDOAjustado.GroupFormat.FormatString = "p"
        Me.colPesoscomisiones_pesoMDOAjustado.GroupFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPesoscomisiones_pesoMDOAjustado.Name = "colPesoscomisiones_pesoMDOAjustado"
        Me.colPesoscomisiones_pesoMDOAjustado.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PESO_RELATIVO_AUDITORIA_MDO", "p2")})
        Me.colPesoscomisiones_pesoMDOAjustado.Visible = True
        Me.colPesoscomisiones_pesoMDOAjustado.VisibleIndex = 6
        Me.colPesoscomisiones_pesoMDOAjustado.Width = 110
        '
        'colPesoscomisiones_pesoRXAjustado
        '
        Me.colPesoscomisiones_pesoRXAjustado.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.colPesoscomisiones_pesoRXAjustado.AppearanceHeader.Options.UseForeColor = True
        Me.colPesoscomisiones_pesoRXAjustado.Caption = "% RX-Ajustado"
        Me.colPesoscomisiones_pesoRXAjustado.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colPesoscomisiones_pesoRXAjustado.DisplayFormat.FormatString = "p2"
        Me.colPesoscomisiones_pesoRXAjustado.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPesoscomisiones_pesoRXAjustado.FieldName = "PESO_RELATIVO_AUDITORIA_RX"
        Me.colPesoscomisiones_pesoRXAjustado.GroupFormat.FormatString = "p"
        Me.colPesoscomisiones_pesoRXAjustado.GroupFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPesoscomisiones_pesoRXAjustado.Name = "colPesoscomisiones_pesoRXAjustado"
        Me.colPesoscomisiones_pesoRXAjustado.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PESO_RELATIVO_AUDITORIA_RX", "p2")})
        Me.colPesoscomisiones_pesoRXAjustado.Visible = True
        Me.colPesoscomisiones_pesoRXAjustado.VisibleIndex = 7
        Me.colPesoscomisiones_pesoRXAjustado.Width = 98
        '
        'SplitContainerControlPesosRubrosComisiones
        '
        Me.SplitContainerControlPesosRubrosComisiones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlPesosRubrosComisiones.Horizontal = False
        Me.SplitContainerControlPesosRubrosComisiones.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlPesosRubrosComisiones.Name = "SplitContainerControlPesosRubrosComisiones"
        '
        'SplitContainerControlPesosRubrosComisiones.Panel1
        '
        Me.SplitContainerControlPesosRubrosComisiones.Panel1.AppearanceCaption.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainerControlPesosRubrosComisiones.Panel1.AppearanceCaption.Options.UseBackColor = True
        Me.SplitContainerControlPesosRubrosComisiones.Panel1.Controls.Add(Me.btnImprimeInformacionPesosComisiones)
        Me.SplitContainerControlPesosRubrosComisiones.Panel1.Controls.Add(Me.GroupBoxVersionPesos)
        Me.SplitContainerControlPesosRubrosComisiones.Panel1.Controls.Add(Me.grpCopiar)
        Me.SplitContainerControlPesosRubrosComisiones.Panel1.MinSize = 120
        Me.SplitContainerControlPesosRubrosComisiones.Panel1.Text = "Panel1"
        '
        'SplitContainerControlPesosRubrosComisiones.Panel2
        '
        Me.SplitContainerControlPesosRubrosComisiones.Panel2.Controls.Add(Me.chk_RegistrosProblemasValidacion)
        Me.SplitContainerControlPesosRubrosComisiones.Panel2.Controls.Add(Me.BindingNavigato_lineas)
        Me.SplitContainerControlPesosRubrosComisiones.Panel2.Controls.Add(Me.btnRefreshPesosPorcentuales)
        Me.SplitContainerControlPesosRubrosComisiones.Panel2.Controls.Add(Me.GridControlPesosRubrosModeloComisiones)
        Me.SplitContainerControlPesosRubrosComisiones.Panel2.Text = "Panel2"
        Me.SplitContainerControlPesosRubrosComisiones.Size = New System.Drawing.Size(1352, 696)
        Me.SplitContainerControlPesosRubrosComisiones.SplitterPosition = 110
        Me.SplitContainerControlPesosRubrosComisiones.TabIndex = 0
        Me.SplitContainerControlPesosRubrosComisiones.Text = "SplitContainerControl1"
        Me.SplitContainerControlPesosRubrosComisiones.ToolTipController = Me.DefaultToolTipController1.DefaultController
        '
        'btnImprimeInformacionPesosComisiones
        '
        Me.btnImprimeInformacionPesosComisiones.ImageOptions.Image = My.Resources.Resources.printer_7272
        Me.btnImprimeInformacionPesosComisiones.Location = New System.Drawing.Point(1260, 30)
        Me.btnImprimeInformacionPesosComisiones.Name = "btnImprimeInformacionPesosComisiones"
        Me.btnImprimeInformacionPesosComisiones.Size = New System.Drawing.Size(78, 56)
        Me.btnImprimeInformacionPesosComisiones.TabIndex = 97
        '
        'GroupBoxVersionPesos
        '
        Me.DefaultToolTipController1.SetAllowHtmlText(Me.GroupBoxVersionPesos, DevExpress.Utils.DefaultBoolean.[Default])
        Me.GroupBoxVersionPesos.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxVersionPesos.Controls.Add(Me.PictureBox4)
        Me.GroupBoxVersionPesos.Controls.Add(Me.btnValidacionDistribucionPorcentual)
        Me.GroupBoxVersionPesos.Controls.Add(Me.LabelControl1)
        Me.GroupBoxVersionPesos.Controls.Add(Me.btnActualizarParametro)
        Me.GroupBoxVersionPesos.Controls.Add(Me.lblAnioMesVigente)
        Me.GroupBoxVersionPesos.Controls.Add(Me.CheckBoxVigente)
        Me.GroupBoxVersionPesos.Controls.Add(Me.lblAnioMesSeleccionados)
        Me.GroupBoxVersionPesos.Controls.Add(Me.cmbVersionPesosRubrosComisionesFFVV)
        Me.GroupBoxVersionPesos.Location = New System.Drawing.Point(12, 11)
        Me.GroupBoxVersionPesos.Name = "GroupBoxVersionPesos"
        Me.GroupBoxVersionPesos.Size = New System.Drawing.Size(705, 94)
        Me.GroupBoxVersionPesos.TabIndex = 79
        Me.GroupBoxVersionPesos.TabStop = False
        Me.GroupBoxVersionPesos.Text = "Versión pesos porcentuales comisiones:"
        '
        'PictureBox4
        '
        Me.DefaultToolTipController1.SetAllowHtmlText(Me.PictureBox4, DevExpress.Utils.DefaultBoolean.[Default])
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(526, 7)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox4.TabIndex = 96
        Me.PictureBox4.TabStop = False
        '
        'btnValidacionDistribucionPorcentual
        '
        Me.DefaultToolTipController1.SetAllowHtmlText(Me.btnValidacionDistribucionPorcentual, DevExpress.Utils.DefaultBoolean.[Default])
        Me.btnValidacionDistribucionPorcentual.BackColor = System.Drawing.Color.PaleTurquoise
        Me.btnValidacionDistribucionPorcentual.Image = My.Resources.Resources.FFVVapoyo
        Me.btnValidacionDistribucionPorcentual.Location = New System.Drawing.Point(589, 20)
        Me.btnValidacionDistribucionPorcentual.Name = "btnValidacionDistribucionPorcentual"
        Me.btnValidacionDistribucionPorcentual.Size = New System.Drawing.Size(73, 70)
        ToolTipTitleItem3.ImageOptions.Image = My.Resources.Resources.Ayuda_32
        ToolTipTitleItem3.Text = "Sincronización pesos Comisiones Segmentos de Representantes:"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = resources.GetString("ToolTipItem1.Text")
        ToolTipTitleItem2.LeftIndent = 6
        ToolTipTitleItem2.Text = "Sincronización pesos Comisiones Segmentos de Representantes"
        SuperToolTip1.Items.Add(ToolTipTitleItem3)
        SuperToolTip1.Items.Add(ToolTipItem4)
        SuperToolTip1.Items.Add(ToolTipTitleItem2)
        Me.DefaultToolTipController1.SetSuperTip(Me.btnValidacionDistribucionPorcentual, SuperToolTip1)
        Me.btnValidacionDistribucionPorcentual.TabIndex = 94
        Me.btnValidacionDistribucionPorcentual.UseVisualStyleBackColor = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(566, 7)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(120, 13)
        Me.LabelControl1.TabIndex = 95
        Me.LabelControl1.Text = "Sincronización pesos:"
        '
        'btnActualizarParametro
        '
        Me.btnActualizarParametro.ImageOptions.Image = CType(resources.GetObject("btnActualizarParametro.ImageOptions.Image"), System.Drawing.Image)
        Me.btnActualizarParametro.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnActualizarParametro.Location = New System.Drawing.Point(2, 26)
        Me.btnActualizarParametro.Name = "btnActualizarParametro"
        Me.btnActualizarParametro.Size = New System.Drawing.Size(32, 32)
        Me.btnActualizarParametro.TabIndex = 79
        '
        'lblAnioMesVigente
        '
        Me.DefaultToolTipController1.SetAllowHtmlText(Me.lblAnioMesVigente, DevExpress.Utils.DefaultBoolean.[Default])
        Me.lblAnioMesVigente.AutoSize = True
        Me.lblAnioMesVigente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnioMesVigente.ForeColor = System.Drawing.Color.Navy
        Me.lblAnioMesVigente.Location = New System.Drawing.Point(183, 53)
        Me.lblAnioMesVigente.Name = "lblAnioMesVigente"
        Me.lblAnioMesVigente.Size = New System.Drawing.Size(19, 13)
        Me.lblAnioMesVigente.TabIndex = 78
        Me.lblAnioMesVigente.Text = "<>"
        '
        'CheckBoxVigente
        '
        Me.DefaultToolTipController1.SetAllowHtmlText(Me.CheckBoxVigente, DevExpress.Utils.DefaultBoolean.[Default])
        Me.CheckBoxVigente.AutoSize = True
        Me.CheckBoxVigente.Enabled = False
        Me.CheckBoxVigente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxVigente.Location = New System.Drawing.Point(183, 33)
        Me.CheckBoxVigente.Name = "CheckBoxVigente"
        Me.CheckBoxVigente.Size = New System.Drawing.Size(121, 17)
        Me.CheckBoxVigente.TabIndex = 12
        Me.CheckBoxVigente.Text = "Versión vigente?"
        Me.CheckBoxVigente.UseVisualStyleBackColor = True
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
        Me.lblAnioMesSeleccionados.TabIndex = 77
        Me.lblAnioMesSeleccionados.Text = "<>"
        '
        'cmbVersionPesosRubrosComisionesFFVV
        '
        Me.DefaultToolTipController1.SetAllowHtmlText(Me.cmbVersionPesosRubrosComisionesFFVV, DevExpress.Utils.DefaultBoolean.[Default])
        Me.cmbVersionPesosRubrosComisionesFFVV.FormattingEnabled = True
        Me.cmbVersionPesosRubrosComisionesFFVV.Items.AddRange(New Object() {"2010", "2011", "2012", "2013", "2014"})
        Me.cmbVersionPesosRubrosComisionesFFVV.Location = New System.Drawing.Point(40, 30)
        Me.cmbVersionPesosRubrosComisionesFFVV.Name = "cmbVersionPesosRubrosComisionesFFVV"
        Me.cmbVersionPesosRubrosComisionesFFVV.Size = New System.Drawing.Size(138, 21)
        Me.cmbVersionPesosRubrosComisionesFFVV.TabIndex = 6
        '
        'grpCopiar
        '
        Me.DefaultToolTipController1.SetAllowHtmlText(Me.grpCopiar, DevExpress.Utils.DefaultBoolean.[Default])
        Me.grpCopiar.BackColor = System.Drawing.Color.Transparent
        Me.grpCopiar.Controls.Add(Me.btnCopiar)
        Me.grpCopiar.Controls.Add(Me.cmbMesDes)
        Me.grpCopiar.Controls.Add(Me.cmbAnioDes)
        Me.grpCopiar.Location = New System.Drawing.Point(787, 11)
        Me.grpCopiar.Name = "grpCopiar"
        Me.grpCopiar.Size = New System.Drawing.Size(350, 94)
        Me.grpCopiar.TabIndex = 80
        Me.grpCopiar.TabStop = False
        Me.grpCopiar.Text = "Duplicar Estructura 'Segmentos x Colaborador', para:"
        Me.grpCopiar.Visible = False
        '
        'btnCopiar
        '
        Me.DefaultToolTipController1.SetAllowHtmlText(Me.btnCopiar, DevExpress.Utils.DefaultBoolean.[Default])
        Me.btnCopiar.Image = My.Resources.Resources.duplicarplan
        Me.btnCopiar.Location = New System.Drawing.Point(277, 21)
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
        Me.cmbMesDes.Location = New System.Drawing.Point(14, 40)
        Me.cmbMesDes.Name = "cmbMesDes"
        Me.cmbMesDes.Size = New System.Drawing.Size(111, 21)
        Me.cmbMesDes.TabIndex = 9
        '
        'cmbAnioDes
        '
        Me.DefaultToolTipController1.SetAllowHtmlText(Me.cmbAnioDes, DevExpress.Utils.DefaultBoolean.[Default])
        Me.cmbAnioDes.FormattingEnabled = True
        Me.cmbAnioDes.Items.AddRange(New Object() {"2013", "2014", "2015", "2016", "2017", "2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030"})
        Me.cmbAnioDes.Location = New System.Drawing.Point(133, 40)
        Me.cmbAnioDes.Name = "cmbAnioDes"
        Me.cmbAnioDes.Size = New System.Drawing.Size(64, 21)
        Me.cmbAnioDes.TabIndex = 8
        '
        'chk_RegistrosProblemasValidacion
        '
        Me.chk_RegistrosProblemasValidacion.AccessibleName = "Mostrar solo los registros con inconsistencias"
        Me.DefaultToolTipController1.SetAllowHtmlText(Me.chk_RegistrosProblemasValidacion, DevExpress.Utils.DefaultBoolean.[Default])
        Me.chk_RegistrosProblemasValidacion.AutoSize = True
        Me.chk_RegistrosProblemasValidacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_RegistrosProblemasValidacion.ForeColor = System.Drawing.Color.MediumBlue
        Me.chk_RegistrosProblemasValidacion.Location = New System.Drawing.Point(996, 11)
        Me.chk_RegistrosProblemasValidacion.Name = "chk_RegistrosProblemasValidacion"
        Me.chk_RegistrosProblemasValidacion.Size = New System.Drawing.Size(273, 19)
        Me.chk_RegistrosProblemasValidacion.TabIndex = 89
        Me.chk_RegistrosProblemasValidacion.Text = "Mostrar solo los registros con inconsistencias"
        Me.chk_RegistrosProblemasValidacion.UseVisualStyleBackColor = True
        '
        'BindingNavigato_lineas
        '
        Me.BindingNavigato_lineas.AddNewItem = Me.ToolStripButton29
        Me.DefaultToolTipController1.SetAllowHtmlText(Me.BindingNavigato_lineas, DevExpress.Utils.DefaultBoolean.[Default])
        Me.BindingNavigato_lineas.BindingSource = Me.TPESOSRELATIVOSINCENTIVOSCOLABORADORXSEGMENTOBindingSource
        Me.BindingNavigato_lineas.CountItem = Me.ToolStripLabel5
        Me.BindingNavigato_lineas.DeleteItem = Me.ToolStripButton30
        Me.BindingNavigato_lineas.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigato_lineas.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigato_lineas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton31, Me.ToolStripButton32, Me.ToolStripSeparator13, Me.ToolStripTextBox5, Me.ToolStripLabel5, Me.ToolStripSeparator14, Me.ToolStripButton33, Me.ToolStripButton34, Me.ToolStripSeparator15, Me.ToolStripButton29, Me.ToolStripButton30, Me.ToolStripButton35, Me.ToolStripBtnGrabarSegmentosxColaborador})
        Me.BindingNavigato_lineas.Location = New System.Drawing.Point(426, 7)
        Me.BindingNavigato_lineas.MoveFirstItem = Me.ToolStripButton31
        Me.BindingNavigato_lineas.MoveLastItem = Me.ToolStripButton34
        Me.BindingNavigato_lineas.MoveNextItem = Me.ToolStripButton33
        Me.BindingNavigato_lineas.MovePreviousItem = Me.ToolStripButton32
        Me.BindingNavigato_lineas.Name = "BindingNavigato_lineas"
        Me.BindingNavigato_lineas.PositionItem = Me.ToolStripTextBox5
        Me.BindingNavigato_lineas.Size = New System.Drawing.Size(310, 27)
        Me.BindingNavigato_lineas.TabIndex = 81
        Me.BindingNavigato_lineas.Text = "BindingNavigatorPesosRubrosModeloComisiones"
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
        'TPESOSRELATIVOSINCENTIVOSCOLABORADORXSEGMENTOBindingSource
        '
        Me.TPESOSRELATIVOSINCENTIVOSCOLABORADORXSEGMENTOBindingSource.DataMember = "T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO"
        Me.TPESOSRELATIVOSINCENTIVOSCOLABORADORXSEGMENTOBindingSource.DataSource = Me.DS_pesos_relativos_incentivos_colaboradorxsegmento
        '
        'DS_pesos_relativos_incentivos_colaboradorxsegmento
        '
        Me.DS_pesos_relativos_incentivos_colaboradorxsegmento.DataSetName = "DS_pesos_relativos_incentivos_colaboradorxsegmento"
        Me.DS_pesos_relativos_incentivos_colaboradorxsegmento.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.ToolStripBtnGrabarSegmentosxColaborador.Image = My.Resources.Resources._4848_save
        Me.ToolStripBtnGrabarSegmentosxColaborador.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnGrabarSegmentosxColaborador.Name = "ToolStripBtnGrabarSegmentosxColaborador"
        Me.ToolStripBtnGrabarSegmentosxColaborador.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripBtnGrabarSegmentosxColaborador.Text = "Grabar Información"
        '
        'btnRefreshPesosPorcentuales
        '
        Me.DefaultToolTipController1.SetAllowHtmlText(Me.btnRefreshPesosPorcentuales, DevExpress.Utils.DefaultBoolean.[Default])
        Me.btnRefreshPesosPorcentuales.Image = CType(resources.GetObject("btnRefreshPesosPorcentuales.Image"), System.Drawing.Image)
        Me.btnRefreshPesosPorcentuales.Location = New System.Drawing.Point(956, 5)
        Me.btnRefreshPesosPorcentuales.Name = "btnRefreshPesosPorcentuales"
        Me.btnRefreshPesosPorcentuales.Size = New System.Drawing.Size(37, 30)
        Me.btnRefreshPesosPorcentuales.TabIndex = 88
        Me.btnRefreshPesosPorcentuales.UseVisualStyleBackColor = True
        '
        'GridControlPesosRubrosModeloComisiones
        '
        Me.GridControlPesosRubrosModeloComisiones.DataSource = Me.TPESOSRELATIVOSINCENTIVOSCOLABORADORXSEGMENTOBindingSource
        Me.GridControlPesosRubrosModeloComisiones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlPesosRubrosModeloComisiones.Location = New System.Drawing.Point(0, 0)
        Me.GridControlPesosRubrosModeloComisiones.MainView = Me.GridViewPesosRubrosModeloComisiones
        Me.GridControlPesosRubrosModeloComisiones.Name = "GridControlPesosRubrosModeloComisiones"
        Me.GridControlPesosRubrosModeloComisiones.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox14, Me.RepositoryItemPopupContainerEdit5, Me.RepositoryItemCheckedComboBoxEdit11, Me.RepositoryItemCheckedComboBoxEdit10, Me.RepositoryItemPopupContainerEdit1, Me.RepositoryItemCheckedComboBoxEdit1, Me.RepositoryItemCheckedComboBoxEdit2, Me.RepositoryItemTextEdit1})
        Me.GridControlPesosRubrosModeloComisiones.Size = New System.Drawing.Size(1352, 568)
        Me.GridControlPesosRubrosModeloComisiones.TabIndex = 69
        Me.GridControlPesosRubrosModeloComisiones.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewPesosRubrosModeloComisiones})
        '
        'GridViewPesosRubrosModeloComisiones
        '
        Me.GridViewPesosRubrosModeloComisiones.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewPesosRubrosModeloComisiones.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewPesosRubrosModeloComisiones.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewPesosRubrosModeloComisiones.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewPesosRubrosModeloComisiones.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewPesosRubrosModeloComisiones.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewPesosRubrosModeloComisiones.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewPesosRubrosModeloComisiones.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridViewPesosRubrosModeloComisiones.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewPesosRubrosModeloComisiones.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewPesosRubrosModeloComisiones.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.GroupPanel.Options.UseFont = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridViewPesosRubrosModeloComisiones.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewPesosRubrosModeloComisiones.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewPesosRubrosModeloComisiones.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewPesosRubrosModeloComisiones.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridViewPesosRubrosModeloComisiones.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewPesosRubrosModeloComisiones.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridViewPesosRubrosModeloComisiones.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.OddRow.Options.UseForeColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridViewPesosRubrosModeloComisiones.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.Preview.Options.UseBackColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.Preview.Options.UseForeColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridViewPesosRubrosModeloComisiones.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewPesosRubrosModeloComisiones.Appearance.Row.Options.UseBackColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.Row.Options.UseForeColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewPesosRubrosModeloComisiones.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewPesosRubrosModeloComisiones.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewPesosRubrosModeloComisiones.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPesosRubrosModeloComisiones.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewPesosRubrosModeloComisiones.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPesoscomisiones_COD_COLAB, Me.colPesoscomisiones_COD_SEG, Me.colPesoscomisiones_pesoVentaBaseNormal, Me.colPesoscomisiones_pesoVentaGiraNormal, Me.colPesoscomisiones_pesoMDOoRXNormal, Me.colPesoscomisiones_pesoVentaBaseAjustado, Me.colPesoscomisiones_pesoVentaGiraAjustado, Me.colPesoscomisiones_pesoMDOAjustado, Me.colPesoscomisiones_pesoRXAjustado, Me.colPesoscomisiones_ANIO, Me.colPesoscomisiones_Mes, Me.colPesoscomisiones_Usuario})
        GridFormatRule1.Column = Me.colPesoscomisiones_pesoVentaBaseNormal
        GridFormatRule1.Name = "pesoVentaBaseNormal"
        FormatConditionRuleExpression1.Appearance.ForeColor = System.Drawing.Color.Red
        FormatConditionRuleExpression1.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression1.Expression = "[PESO_RELATIVO_VENTA_BASE_NORMAL] > 1 Or [PESO_RELATIVO_VENTA_BASE_NORMAL] < 0"
        GridFormatRule1.Rule = FormatConditionRuleExpression1
        GridFormatRule2.Column = Me.colPesoscomisiones_pesoVentaGiraNormal
        GridFormatRule2.Name = "pesoVentaGiraNormal"
        FormatConditionRuleExpression2.Appearance.ForeColor = System.Drawing.Color.Red
        FormatConditionRuleExpression2.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression2.Expression = "[PESO_RELATIVO_VENTA_GIRA_NORMAL] > 1 Or [PESO_RELATIVO_VENTA_GIRA_NORMAL] < 0"
        GridFormatRule2.Rule = FormatConditionRuleExpression2
        GridFormatRule3.Column = Me.colPesoscomisiones_pesoMDOoRXNormal
        GridFormatRule3.Name = "pesoMDOoRXNormal"
        FormatConditionRuleExpression3.Appearance.ForeColor = System.Drawing.Color.Red
        FormatConditionRuleExpression3.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression3.Expression = "[PESO_RELATIVO_RXoMDO_NORMAL] > 1 Or [PESO_RELATIVO_RXoMDO_NORMAL] < 0"
        GridFormatRule3.Rule = FormatConditionRuleExpression3
        GridFormatRule4.Column = Me.colPesoscomisiones_pesoVentaBaseAjustado
        GridFormatRule4.Name = "pesoVentaBaseAjustado"
        FormatConditionRuleExpression4.Appearance.ForeColor = System.Drawing.Color.Red
        FormatConditionRuleExpression4.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression4.Expression = "[PESO_RELATIVO_VENTA_BASE] > 1 Or [PESO_RELATIVO_VENTA_BASE] < 0"
        GridFormatRule4.Rule = FormatConditionRuleExpression4
        GridFormatRule5.Column = Me.colPesoscomisiones_pesoVentaGiraAjustado
        GridFormatRule5.Name = "pesoVentaGiraAjustado"
        FormatConditionRuleExpression5.Appearance.ForeColor = System.Drawing.Color.Red
        FormatConditionRuleExpression5.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression5.Expression = "[PESO_RELATIVO_VENTA_GIRA] > 1 Or [PESO_RELATIVO_VENTA_GIRA] < 0"
        GridFormatRule5.Rule = FormatConditionRuleExpression5
        GridFormatRule6.Column = Me.colPesoscomisiones_pesoMDOAjustado
        GridFormatRule6.Name = "pesoMDOAjustado"
        FormatConditionRuleExpression6.Appearance.ForeColor = System.Drawing.Color.Red
        FormatConditionRuleExpression6.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression6.Expression = "[PESO_RELATIVO_AUDITORIA_MDO] > 1 Or [PESO_RELATIVO_AUDITORIA_MDO] < 0"
        GridFormatRule6.Rule = FormatConditionRuleExpression6
        GridFormatRule7.Column = Me.colPesoscomisiones_pesoRXAjustado
        GridFormatRule7.Name = "pesoRXAjustado"
        FormatConditionRuleExpression7.Appearance.ForeColor = System.Drawing.Color.Red
        FormatConditionRuleExpression7.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression7.Expression = "[PESO_RELATIVO_AUDITORIA_RX] > 1 Or [PESO_RELATIVO_AUDITORIA_RX] < 0"
        GridFormatRule7.Rule = FormatConditionRuleExpression7
        GridFormatRule8.ApplyToRow = True
        GridFormatRule8.Name = "CambiosAjustadosVSNormales"
        FormatConditionRuleExpression8.Appearance.BackColor = System.Drawing.Color.Aqua
        FormatConditionRuleExpression8.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression8.Expression = resources.GetString("FormatConditionRuleExpression8.Expression")
        GridFormatRule8.Rule = FormatConditionRuleExpression8
        GridFormatRule9.Column = Me.colPesoscomisiones_pesoVentaBaseAjustado
        GridFormatRule9.ColumnApplyTo = Me.colPesoscomisiones_pesoVentaBaseAjustado
        GridFormatRule9.Name = "cambiopesoVentaBaseAjustadoValorCero"
        FormatConditionRuleExpression9.Appearance.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Warning
        FormatConditionRuleExpression9.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression9.Expression = "[PESO_RELATIVO_VENTA_BASE] = 0"
        GridFormatRule9.Rule = FormatConditionRuleExpression9
        GridFormatRule10.Column = Me.colPesoscomisiones_pesoVentaGiraAjustado
        GridFormatRule10.ColumnApplyTo = Me.colPesoscomisiones_pesoVentaGiraAjustado
        GridFormatRule10.Name = "cambiopesoVentaGiraAjustadoValorCero"
        FormatConditionRuleExpression10.Appearance.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Warning
        FormatConditionRuleExpression10.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression10.Expression = "[PESO_RELATIVO_VENTA_GIRA] = 0"
        GridFormatRule10.Rule = FormatConditionRuleExpression10
        GridFormatRule11.Column = Me.colPesoscomisiones_pesoMDOAjustado
        GridFormatRule11.ColumnApplyTo = Me.colPesoscomisiones_pesoMDOAjustado
        GridFormatRule11.Name = "cambiopesoMDOAjustadoCero"
        FormatConditionRuleExpression11.Appearance.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Warning
        FormatConditionRuleExpression11.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression11.Expression = "[PESO_RELATIVO_AUDITORIA_MDO] = 0"
        GridFormatRule11.Rule = FormatConditionRuleExpression11
        GridFormatRule12.Column = Me.colPesoscomisiones_pesoRXAjustado
        GridFormatRule12.ColumnApplyTo = Me.colPesoscomisiones_pesoRXAjustado
        GridFormatRule12.Name = "cambiopesoRXAjustadoValorCero"
        FormatConditionRuleExpression12.Appearance.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Warning
        FormatConditionRuleExpression12.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression12.Expression = "[PESO_RELATIVO_AUDITORIA_RX] = 0"
        GridFormatRule12.Rule = FormatConditionRuleExpression12
        GridFormatRule13.ApplyToRow = True
        GridFormatRule13.Column = Me.colPesoscomisiones_COD_COLAB
        GridFormatRule13.ColumnApplyTo = Me.colPesoscomisiones_COD_COLAB
        GridFormatRule13.Name = "FormatColaboradorInactivo"
        FormatConditionRuleExpression13.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression13.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression13.Expression = "Contains([COD_COLAB], 'Inactivo')"
        GridFormatRule13.Rule = FormatConditionRuleExpression13
        Me.GridViewPesosRubrosModeloComisiones.FormatRules.Add(GridFormatRule1)
        Me.GridViewPesosRubrosModeloComisiones.FormatRules.Add(GridFormatRule2)
        Me.GridViewPesosRubrosModeloComisiones.FormatRules.Add(GridFormatRule3)
        Me.GridViewPesosRubrosModeloComisiones.FormatRules.Add(GridFormatRule4)
        Me.GridViewPesosRubrosModeloComisiones.FormatRules.Add(GridFormatRule5)
        Me.GridViewPesosRubrosModeloComisiones.FormatRules.Add(GridFormatRule6)
        Me.GridViewPesosRubrosModeloComisiones.FormatRules.Add(GridFormatRule7)
        Me.GridViewPesosRubrosModeloComisiones.FormatRules.Add(GridFormatRule8)
        Me.GridViewPesosRubrosModeloComisiones.FormatRules.Add(GridFormatRule9)
        Me.GridViewPesosRubrosModeloComisiones.FormatRules.Add(GridFormatRule10)
        Me.GridViewPesosRubrosModeloComisiones.FormatRules.Add(GridFormatRule11)
        Me.GridViewPesosRubrosModeloComisiones.FormatRules.Add(GridFormatRule12)
        Me.GridViewPesosRubrosModeloComisiones.FormatRules.Add(GridFormatRule13)
        Me.GridViewPesosRubrosModeloComisiones.GridControl = Me.GridControlPesosRubrosModeloComisiones
        Me.GridViewPesosRubrosModeloComisiones.GroupCount = 1
        Me.GridViewPesosRubrosModeloComisiones.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PESO_RELATIVO_VENTA_BASE_NORMAL", Me.colPesoscomisiones_pesoVentaBaseNormal, "Suma={0:p}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PESO_RELATIVO_VENTA_GIRA_NORMAL", Me.colPesoscomisiones_pesoVentaGiraNormal, "Suma={0:p}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PESO_RELATIVO_RXoMDO_NORMAL", Me.colPesoscomisiones_pesoMDOoRXNormal, "Suma={0:p}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PESO_RELATIVO_VENTA_BASE", Me.colPesoscomisiones_pesoVentaBaseAjustado, "Suma={0:p}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PESO_RELATIVO_VENTA_GIRA", Me.colPesoscomisiones_pesoVentaGiraAjustado, "Suma={0:p}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PESO_RELATIVO_AUDITORIA_MDO", Me.colPesoscomisiones_pesoMDOAjustado, "Suma={0:p}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PESO_RELATIVO_AUDITORIA_RX", Me.colPesoscomisiones_pesoRXAjustado, "Suma={0:p}")})
        Me.GridViewPesosRubrosModeloComisiones.Name = "GridViewPesosRubrosModeloComisiones"
        Me.GridViewPesosRubrosModeloComisiones.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewPesosRubrosModeloComisiones.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewPesosRubrosModeloComisiones.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPesoscomisiones_COD_COLAB, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPesoscomisiones_COD_SEG, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colPesoscomisiones_COD_COLAB
        '
        Me.colPesoscomisiones_COD_COLAB.Caption = "Colaborador(APM)"
        Me.colPesoscomisiones_COD_COLAB.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit1
        Me.colPesoscomisiones_COD_COLAB.FieldName = "COD_COLAB"
        Me.colPesoscomisiones_COD_COLAB.Name = "colPesoscomisiones_COD_COLAB"
        Me.colPesoscomisiones_COD_COLAB.OptionsColumn.AllowEdit = False
        Me.colPesoscomisiones_COD_COLAB.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colPesoscomisiones_COD_COLAB.Visible = True
        Me.colPesoscomisiones_COD_COLAB.VisibleIndex = 0
        Me.colPesoscomisiones_COD_COLAB.Width = 113
        '
        'RepositoryItemCheckedComboBoxEdit1
        '
        Me.RepositoryItemCheckedComboBoxEdit1.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit1.DataSource = Me.VCOLABORADORBindingSource
        Me.RepositoryItemCheckedComboBoxEdit1.DisplayMember = "empleado"
        Me.RepositoryItemCheckedComboBoxEdit1.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit1.Items.AddRange(New DevExpress.XtraEditors.Controls.CheckedListBoxItem() {New DevExpress.XtraEditors.Controls.CheckedListBoxItem(Nothing)})
        Me.RepositoryItemCheckedComboBoxEdit1.Name = "RepositoryItemCheckedComboBoxEdit1"
        Me.RepositoryItemCheckedComboBoxEdit1.ValueMember = "codigo"
        '
        'VCOLABORADORBindingSource
        '
        Me.VCOLABORADORBindingSource.DataMember = "V_COLABORADOR"
        Me.VCOLABORADORBindingSource.DataSource = Me.DS_v_colaborador
        '
        'DS_v_colaborador
        '
        Me.DS_v_colaborador.DataSetName = "DS_v_colaborador"
        Me.DS_v_colaborador.EnforceConstraints = False
        Me.DS_v_colaborador.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colPesoscomisiones_COD_SEG
        '
        Me.colPesoscomisiones_COD_SEG.Caption = "Segmento (APM)"
        Me.colPesoscomisiones_COD_SEG.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit2
        Me.colPesoscomisiones_COD_SEG.FieldName = "COD_PRODUCTO"
        Me.colPesoscomisiones_COD_SEG.Name = "colPesoscomisiones_COD_SEG"
        Me.colPesoscomisiones_COD_SEG.OptionsColumn.AllowEdit = False
        Me.colPesoscomisiones_COD_SEG.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colPesoscomisiones_COD_SEG.Visible = True
        Me.colPesoscomisiones_COD_SEG.VisibleIndex = 0
        Me.colPesoscomisiones_COD_SEG.Width = 125
        '
        'RepositoryItemCheckedComboBoxEdit2
        '
        Me.RepositoryItemCheckedComboBoxEdit2.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit2.DataSource = Me.VSEGMENTOSXLINEABindingSource
        Me.RepositoryItemCheckedComboBoxEdit2.DisplayMember = "DES_COMPLETA_SEGMENTO"
        Me.RepositoryItemCheckedComboBoxEdit2.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit2.Name = "RepositoryItemCheckedComboBoxEdit2"
        Me.RepositoryItemCheckedComboBoxEdit2.ValueMember = "COD_SEG"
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
        'colPesoscomisiones_ANIO
        '
        Me.colPesoscomisiones_ANIO.Caption = "Año"
        Me.colPesoscomisiones_ANIO.FieldName = "ANIO"
        Me.colPesoscomisiones_ANIO.Name = "colPesoscomisiones_ANIO"
        Me.colPesoscomisiones_ANIO.OptionsColumn.AllowEdit = False
        Me.colPesoscomisiones_ANIO.Visible = True
        Me.colPesoscomisiones_ANIO.VisibleIndex = 8
        Me.colPesoscomisiones_ANIO.Width = 37
        '
        'colPesoscomisiones_Mes
        '
        Me.colPesoscomisiones_Mes.Caption = "Mes"
        Me.colPesoscomisiones_Mes.FieldName = "MES"
        Me.colPesoscomisiones_Mes.Name = "colPesoscomisiones_Mes"
        Me.colPesoscomisiones_Mes.OptionsColumn.AllowEdit = False
        Me.colPesoscomisiones_Mes.Visible = True
        Me.colPesoscomisiones_Mes.VisibleIndex = 9
        Me.colPesoscomisiones_Mes.Width = 50
        '
        'colPesoscomisiones_Usuario
        '
        Me.colPesoscomisiones_Usuario.Caption = "Usuario"
        Me.colPesoscomisiones_Usuario.FieldName = "USUARIO"
        Me.colPesoscomisiones_Usuario.Name = "colPesoscomisiones_Usuario"
        Me.colPesoscomisiones_Usuario.OptionsColumn.AllowEdit = False
        Me.colPesoscomisiones_Usuario.Visible = True
        Me.colPesoscomisiones_Usuario.VisibleIndex = 10
        Me.colPesoscomisiones_Usuario.Width = 51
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
        'T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTOTableAdapter
        '
        Me.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTOTableAdapter.ClearBeforeFill = True
        '
        'V_COLABORADORTableAdapter
        '
        Me.V_COLABORADORTableAdapter.ClearBeforeFill = True
        '
        'V_SEGMENTOSXLINEATableAdapter
        '
        Me.V_SEGMENTOSXLINEATableAdapter.ClearBeforeFill = True
        '
        'prn_ImpresionInformes
        '
        Me.prn_ImpresionInformes.Links.AddRange(New Object() {Me.PrintableComponentLinkPivotGridControlPesosRubrosModeloComisiones})
        '
        'PrintableComponentLinkPivotGridControlPesosRubrosModeloComisiones
        '
        Me.PrintableComponentLinkPivotGridControlPesosRubrosModeloComisiones.Component = Me.GridControlPesosRubrosModeloComisiones
        Me.PrintableComponentLinkPivotGridControlPesosRubrosModeloComisiones.Landscape = True
        Me.PrintableComponentLinkPivotGridControlPesosRubrosModeloComisiones.Margins = New System.Drawing.Printing.Margins(40, 40, 100, 100)
        Me.PrintableComponentLinkPivotGridControlPesosRubrosModeloComisiones.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
        Me.PrintableComponentLinkPivotGridControlPesosRubrosModeloComisiones.PrintingSystemBase = Me.prn_ImpresionInformes
        '
        'frmPesosPorcentualesRubrosModeloComisionesFFVV
        '
        Me.DefaultToolTipController1.SetAllowHtmlText(Me, DevExpress.Utils.DefaultBoolean.[Default])
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1352, 696)
        Me.Controls.Add(Me.SplitContainerControlPesosRubrosComisiones)
        Me.MaximizeBox = False
        Me.Name = "frmPesosPorcentualesRubrosModeloComisionesFFVV"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configuración pesos porcentuales Comisiones, rubros SellIN, mercado y prescripcio" & _
    "nes para la fuerza de venta"
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControlPesosRubrosComisiones.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPesosRubrosComisiones.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControlPesosRubrosComisiones.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPesosRubrosComisiones.Panel2.ResumeLayout(False)
        Me.SplitContainerControlPesosRubrosComisiones.Panel2.PerformLayout()
        CType(Me.SplitContainerControlPesosRubrosComisiones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPesosRubrosComisiones.ResumeLayout(False)
        Me.GroupBoxVersionPesos.ResumeLayout(False)
        Me.GroupBoxVersionPesos.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCopiar.ResumeLayout(False)
        CType(Me.BindingNavigato_lineas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigato_lineas.ResumeLayout(False)
        Me.BindingNavigato_lineas.PerformLayout()
        CType(Me.TPESOSRELATIVOSINCENTIVOSCOLABORADORXSEGMENTOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_pesos_relativos_incentivos_colaboradorxsegmento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlPesosRubrosModeloComisiones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewPesosRubrosModeloComisiones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VCOLABORADORBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_v_colaborador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VSEGMENTOSXLINEABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_SEGMENTOSXLINEA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupContainerEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.prn_ImpresionInformes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
