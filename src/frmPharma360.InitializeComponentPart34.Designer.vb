Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart34()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim SuperToolTip35 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem35 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem35 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem35 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem36 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim PivotGridFormatRule21 As DevExpress.XtraPivotGrid.PivotGridFormatRule = New DevExpress.XtraPivotGrid.PivotGridFormatRule()
        Dim FormatConditionRuleIconSet21 As DevExpress.XtraEditors.FormatConditionRuleIconSet = New DevExpress.XtraEditors.FormatConditionRuleIconSet()
        Dim FormatConditionIconSet21 As DevExpress.XtraEditors.FormatConditionIconSet = New DevExpress.XtraEditors.FormatConditionIconSet()
        Dim FormatConditionIconSetIcon93 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon94 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon95 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon96 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon97 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatRuleTotalTypeSettings21 As DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings = New DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings()
        Dim PivotGridFormatRule22 As DevExpress.XtraPivotGrid.PivotGridFormatRule = New DevExpress.XtraPivotGrid.PivotGridFormatRule()
        Dim FormatConditionRuleExpression21 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim FormatRuleTotalTypeSettings22 As DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings = New DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings()
        Dim PivotGridFormatRule23 As DevExpress.XtraPivotGrid.PivotGridFormatRule = New DevExpress.XtraPivotGrid.PivotGridFormatRule()
        Dim FormatConditionRuleTopBottom11 As DevExpress.XtraEditors.FormatConditionRuleTopBottom = New DevExpress.XtraEditors.FormatConditionRuleTopBottom()
        Dim FormatRuleTotalTypeSettings23 As DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings = New DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings()
        Dim DataSourceColumnBinding11 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding12 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding13 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding14 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding15 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding16 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding17 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Me.GridView28.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colANIO5, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colMES3, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCOD_SEG3, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCOD_PRESENTACION1, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colCOD_PRESENTACION1
        '
        Me.colCOD_PRESENTACION1.Caption = "Presentación"
        Me.colCOD_PRESENTACION1.ColumnEdit = Me.RepositoryItemGridLookUpEdit4
        Me.colCOD_PRESENTACION1.FieldName = "COD_PRESENTACION"
        Me.colCOD_PRESENTACION1.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colCOD_PRESENTACION1.Name = "colCOD_PRESENTACION1"
        Me.colCOD_PRESENTACION1.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colCOD_PRESENTACION1.Visible = True
        Me.colCOD_PRESENTACION1.VisibleIndex = 0
        Me.colCOD_PRESENTACION1.Width = 537
        '
        'RepositoryItemGridLookUpEdit4
        '
        Me.RepositoryItemGridLookUpEdit4.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit4.DataSource = Me.VAPPPRESENTACIONESDDDBindingSource
        Me.RepositoryItemGridLookUpEdit4.DisplayMember = "presentacion"
        Me.RepositoryItemGridLookUpEdit4.Name = "RepositoryItemGridLookUpEdit4"
        Me.RepositoryItemGridLookUpEdit4.PopupView = Me.GridView40
        Me.RepositoryItemGridLookUpEdit4.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemGridLookUpEdit4.ValidateOnEnterKey = True
        Me.RepositoryItemGridLookUpEdit4.ValueMember = "cod_presentacion"
        '
        'VAPPPRESENTACIONESDDDBindingSource
        '
        Me.VAPPPRESENTACIONESDDDBindingSource.DataMember = "V_APP_PRESENTACIONES_DDD"
        Me.VAPPPRESENTACIONESDDDBindingSource.DataSource = Me.DS_V_APP_PRESENTACIONES_DDD
        '
        'DS_V_APP_PRESENTACIONES_DDD
        '
        Me.DS_V_APP_PRESENTACIONES_DDD.DataSetName = "DS_V_APP_PRESENTACIONES_DDD"
        Me.DS_V_APP_PRESENTACIONES_DDD.EnforceConstraints = False
        Me.DS_V_APP_PRESENTACIONES_DDD.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView40
        '
        Me.GridView40.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colpresentacion1})
        Me.GridView40.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.GridView40.Name = "GridView40"
        Me.GridView40.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView40.OptionsView.ShowGroupPanel = False
        '
        'colpresentacion1
        '
        Me.colpresentacion1.Caption = "Presentación"
        Me.colpresentacion1.FieldName = "presentacion"
        Me.colpresentacion1.Name = "colpresentacion1"
        Me.colpresentacion1.OptionsColumn.ReadOnly = True
        Me.colpresentacion1.Visible = True
        Me.colpresentacion1.VisibleIndex = 0
        '
        'colCOD_SEG3
        '
        Me.colCOD_SEG3.Caption = "Segmento Competitivo"
        Me.colCOD_SEG3.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit82
        Me.colCOD_SEG3.FieldName = "COD_SEG"
        Me.colCOD_SEG3.Name = "colCOD_SEG3"
        Me.colCOD_SEG3.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colCOD_SEG3.Visible = True
        Me.colCOD_SEG3.VisibleIndex = 1
        Me.colCOD_SEG3.Width = 269
        '
        'RepositoryItemCheckedComboBoxEdit82
        '
        Me.RepositoryItemCheckedComboBoxEdit82.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit82.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit82.DataSource = Me.TSEGMENTOSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit82.DisplayMember = "DES_SEGMENTO"
        Me.RepositoryItemCheckedComboBoxEdit82.Name = "RepositoryItemCheckedComboBoxEdit82"
        Me.RepositoryItemCheckedComboBoxEdit82.ValueMember = "COD_SEG"
        '
        'colANIO5
        '
        Me.colANIO5.Caption = "Año"
        Me.colANIO5.FieldName = "ANIO"
        Me.colANIO5.Name = "colANIO5"
        Me.colANIO5.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colANIO5.Visible = True
        Me.colANIO5.VisibleIndex = 0
        Me.colANIO5.Width = 58
        '
        'colMES3
        '
        Me.colMES3.Caption = "Mes"
        Me.colMES3.FieldName = "MES"
        Me.colMES3.Name = "colMES3"
        Me.colMES3.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colMES3.Visible = True
        Me.colMES3.VisibleIndex = 0
        Me.colMES3.Width = 102
        '
        'RepositoryItemComboBox43
        '
        Me.RepositoryItemComboBox43.AutoHeight = False
        Me.RepositoryItemComboBox43.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox43.Name = "RepositoryItemComboBox43"
        '
        'RepositoryItemPopupContainerEdit17
        '
        Me.RepositoryItemPopupContainerEdit17.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit17.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit17.Name = "RepositoryItemPopupContainerEdit17"
        '
        'RepositoryItemCheckedComboBoxEdit77
        '
        Me.RepositoryItemCheckedComboBoxEdit77.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit77.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit77.DataSource = Me.VITEMSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit77.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit77.Name = "RepositoryItemCheckedComboBoxEdit77"
        Me.RepositoryItemCheckedComboBoxEdit77.ValueMember = "ITEM_COD"
        '
        'RepositoryItemCheckedComboBoxEdit78
        '
        Me.RepositoryItemCheckedComboBoxEdit78.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit78.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit78.DataSource = Me.TdistribuidoresBindingSource
        Me.RepositoryItemCheckedComboBoxEdit78.DisplayMember = "fantasiacomercial"
        Me.RepositoryItemCheckedComboBoxEdit78.Name = "RepositoryItemCheckedComboBoxEdit78"
        Me.RepositoryItemCheckedComboBoxEdit78.ValueMember = "distribuidor"
        '
        'RepositoryItemCheckedComboBoxEdit79
        '
        Me.RepositoryItemCheckedComboBoxEdit79.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit79.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit79.DataSource = Me.VINTERFASEPOBLACIONBindingSource1
        Me.RepositoryItemCheckedComboBoxEdit79.DisplayMember = "POBLACION"
        Me.RepositoryItemCheckedComboBoxEdit79.Name = "RepositoryItemCheckedComboBoxEdit79"
        Me.RepositoryItemCheckedComboBoxEdit79.ValueMember = "POBL_COD"
        '
        'RepositoryItemCheckedComboBoxEdit80
        '
        Me.RepositoryItemCheckedComboBoxEdit80.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit80.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit80.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit80.Name = "RepositoryItemCheckedComboBoxEdit80"
        Me.RepositoryItemCheckedComboBoxEdit80.ValueMember = "COD_LINEA"
        '
        'RepositoryItemCheckedComboBoxEdit81
        '
        Me.RepositoryItemCheckedComboBoxEdit81.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit81.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit81.DataSource = Me.VINTERFASECOLABORADORESBindingSource
        Me.RepositoryItemCheckedComboBoxEdit81.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit81.Name = "RepositoryItemCheckedComboBoxEdit81"
        Me.RepositoryItemCheckedComboBoxEdit81.ValueMember = "CODIGO"
        '
        'RepositoryItemComboBox44
        '
        Me.RepositoryItemComboBox44.AutoHeight = False
        Me.RepositoryItemComboBox44.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox44.Items.AddRange(New Object() {"2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030"})
        Me.RepositoryItemComboBox44.Name = "RepositoryItemComboBox44"
        '
        'RepositoryItemCheckedComboBoxEdit75
        '
        Me.RepositoryItemCheckedComboBoxEdit75.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit75.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit75.DataSource = Me.VAPPPRESENTACIONESRXBindingSource
        Me.RepositoryItemCheckedComboBoxEdit75.DisplayMember = "presentacion"
        Me.RepositoryItemCheckedComboBoxEdit75.Name = "RepositoryItemCheckedComboBoxEdit75"
        Me.RepositoryItemCheckedComboBoxEdit75.ValueMember = "cod_presentacion"
        '
        'RepositoryItemCheckedComboBoxEdit76
        '
        Me.RepositoryItemCheckedComboBoxEdit76.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit76.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit76.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit76.Name = "RepositoryItemCheckedComboBoxEdit76"
        Me.RepositoryItemCheckedComboBoxEdit76.ValueMember = "COD_LINEA"
        '
        'RepositoryItemCheckedComboBoxEdit74
        '
        Me.RepositoryItemCheckedComboBoxEdit74.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit74.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit74.DataSource = Me.TSEGMENTOSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit74.DisplayMember = "COD_SEG_AUDITORIA_MDO"
        Me.RepositoryItemCheckedComboBoxEdit74.Name = "RepositoryItemCheckedComboBoxEdit74"
        Me.RepositoryItemCheckedComboBoxEdit74.ValueMember = "COD_SEG"
        '
        'RepositoryItemCheckedComboBoxEditLinea
        '
        Me.RepositoryItemCheckedComboBoxEditLinea.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEditLinea.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEditLinea.DataSource = Me.TLINEASBindingSource3
        Me.RepositoryItemCheckedComboBoxEditLinea.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEditLinea.Name = "RepositoryItemCheckedComboBoxEditLinea"
        Me.RepositoryItemCheckedComboBoxEditLinea.ValueMember = "COD_LINEA"
        '
        'RepositoryItemCheckedComboBoxEdit_PresentacionesDDD
        '
        Me.RepositoryItemCheckedComboBoxEdit_PresentacionesDDD.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_PresentacionesDDD.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit_PresentacionesDDD.DataSource = Me.VAPPPRESENTACIONESDDDBindingSource
        Me.RepositoryItemCheckedComboBoxEdit_PresentacionesDDD.DisplayMember = "presentacion"
        Me.RepositoryItemCheckedComboBoxEdit_PresentacionesDDD.Name = "RepositoryItemCheckedComboBoxEdit_PresentacionesDDD"
        Me.RepositoryItemCheckedComboBoxEdit_PresentacionesDDD.ValueMember = "cod_presentacion"
        '
        'tp_RX
        '
        Me.tp_RX.Controls.Add(Me.XtraTabControl_RX)
        Me.tp_RX.ImageOptions.Image = CType(resources.GetObject("tp_RX.ImageOptions.Image"), System.Drawing.Image)
        Me.tp_RX.Name = "tp_RX"
        Me.tp_RX.Size = New System.Drawing.Size(1636, 782)
        ToolTipTitleItem35.Text = "Resultados Proceso ejecución Prescripciones"
        ToolTipItem35.LeftIndent = 6
        ToolTipItem35.Text = "Ver los resultados del Proceso ejecución Prescripciones"
        ToolTipTitleItem36.LeftIndent = 6
        ToolTipTitleItem36.Text = "Aquí se encuentran los resultados preliminares del proceso de Prescripciones de l" &
    "os Médicos por presentación, segmento y a nivel regional."
        SuperToolTip35.Items.Add(ToolTipTitleItem35)
        SuperToolTip35.Items.Add(ToolTipItem35)
        SuperToolTip35.Items.Add(ToolTipSeparatorItem35)
        SuperToolTip35.Items.Add(ToolTipTitleItem36)
        Me.tp_RX.SuperTip = SuperToolTip35
        Me.tp_RX.Text = "  R X"
        '
        'XtraTabControl_RX
        '
        Me.XtraTabControl_RX.AppearancePage.HeaderActive.BackColor = System.Drawing.Color.LavenderBlush
        Me.XtraTabControl_RX.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.Navy
        Me.XtraTabControl_RX.AppearancePage.HeaderActive.Options.UseBackColor = True
        Me.XtraTabControl_RX.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.XtraTabControl_RX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl_RX.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl_RX.Name = "XtraTabControl_RX"
        Me.XtraTabControl_RX.SelectedTabPage = Me.xtp_dataAnalisisRX
        Me.XtraTabControl_RX.Size = New System.Drawing.Size(1636, 782)
        Me.XtraTabControl_RX.TabIndex = 1
        Me.XtraTabControl_RX.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtp_dataAnalisisRX, Me.xtp_PanelMedico, Me.xtp_PresentacionesRX, Me.xtp_PresentacionesxSegmentoRX, Me.xtp_ProductividadRecetaria, Me.xtp_MetasProductividad})
        '
        'xtp_dataAnalisisRX
        '
        Me.xtp_dataAnalisisRX.AutoScroll = True
        Me.xtp_dataAnalisisRX.Controls.Add(Me.SplitContainerControl_AnalisisPrescripciones)
        Me.xtp_dataAnalisisRX.Name = "xtp_dataAnalisisRX"
        Me.xtp_dataAnalisisRX.PageEnabled = False
        Me.xtp_dataAnalisisRX.Size = New System.Drawing.Size(1628, 754)
        Me.xtp_dataAnalisisRX.Text = "Análisis Prescripciones"
        '
        'SplitContainerControl_AnalisisPrescripciones
        '
        Me.SplitContainerControl_AnalisisPrescripciones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl_AnalisisPrescripciones.Horizontal = False
        Me.SplitContainerControl_AnalisisPrescripciones.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl_AnalisisPrescripciones.Name = "SplitContainerControl_AnalisisPrescripciones"
        Me.SplitContainerControl_AnalisisPrescripciones.Panel1.Controls.Add(Me.PanelControlPivotGridControl_AuditoriaPrescripcionesFACT)
        Me.SplitContainerControl_AnalisisPrescripciones.Panel1.MinSize = 55
        Me.SplitContainerControl_AnalisisPrescripciones.Panel1.Text = "Panel1"
        Me.SplitContainerControl_AnalisisPrescripciones.Panel2.Controls.Add(Me.PivotGridControl_AuditoriaPrescripcionesFACT)
        Me.SplitContainerControl_AnalisisPrescripciones.Panel2.Text = "Panel2"
        Me.SplitContainerControl_AnalisisPrescripciones.Size = New System.Drawing.Size(1628, 754)
        Me.SplitContainerControl_AnalisisPrescripciones.SplitterPosition = 72
        Me.SplitContainerControl_AnalisisPrescripciones.TabIndex = 117
        Me.SplitContainerControl_AnalisisPrescripciones.Text = "SplitContainerControl10"
        '
        'PanelControlPivotGridControl_AuditoriaPrescripcionesFACT
        '
        Me.PanelControlPivotGridControl_AuditoriaPrescripcionesFACT.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControlPivotGridControl_AuditoriaPrescripcionesFACT.Controls.Add(Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_RX)
        Me.PanelControlPivotGridControl_AuditoriaPrescripcionesFACT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControlPivotGridControl_AuditoriaPrescripcionesFACT.Location = New System.Drawing.Point(0, 0)
        Me.PanelControlPivotGridControl_AuditoriaPrescripcionesFACT.Name = "PanelControlPivotGridControl_AuditoriaPrescripcionesFACT"
        Me.PanelControlPivotGridControl_AuditoriaPrescripcionesFACT.Padding = New System.Windows.Forms.Padding(4)
        Me.PanelControlPivotGridControl_AuditoriaPrescripcionesFACT.Size = New System.Drawing.Size(1628, 72)
        Me.PanelControlPivotGridControl_AuditoriaPrescripcionesFACT.TabIndex = 116
        '
        'UserControlRecuperaryGrabarPlantillaCubosInformacion_RX
        '
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_RX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_RX.Location = New System.Drawing.Point(632, 3)
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_RX.Margin = New System.Windows.Forms.Padding(4)
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_RX.Name = "UserControlRecuperaryGrabarPlantillaCubosInformacion_RX"
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_RX.Size = New System.Drawing.Size(752, 65)
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_RX.TabIndex = 111
        '
        'PivotGridControl_AuditoriaPrescripcionesFACT
        '
        Me.PivotGridControl_AuditoriaPrescripcionesFACT.Appearance.HeaderArea.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.PivotGridControl_AuditoriaPrescripcionesFACT.Appearance.HeaderArea.BackColor2 = System.Drawing.Color.LightBlue
        Me.PivotGridControl_AuditoriaPrescripcionesFACT.Appearance.HeaderArea.Options.UseBackColor = True
        Me.PivotGridControl_AuditoriaPrescripcionesFACT.DataSource = Me.SP_GetFactAuditRXBindingSource
        Me.PivotGridControl_AuditoriaPrescripcionesFACT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PivotGridControl_AuditoriaPrescripcionesFACT.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.rx_fieldanio, Me.rx_fieldmes, Me.rx_fieldlaboratorio, Me.rx_fieldtipolaboratorio, Me.rx_fieldsupervisor, Me.rx_fieldcolaborador, Me.rx_fieldcodmedico, Me.rx_fieldmedico, Me.rx_fieldsegmento, Me.rx_fieldCore, Me.rx_fieldLinea, Me.rx_fieldProducto, Me.rx_fieldPresentacion, Me.rx_fieldpoblacion, Me.rx_fieldCiudad, Me.rx_fieldProvincia, Me.rx_fieldRegion, Me.rx_fieldDistrito, Me.rx_fieldprescriptoresLaboratorio, Me.rx_fieldprescriptoresMercado, Me.rx_fieldprescripciones_lab_ant, Me.rx_fieldprescripciones_lab_act, Me.rx_fieldprescripciones_mdo_ant, Me.rx_fieldprescripciones_mdo_act, Me.rxCalc_crecimientoLaboratorio_1, Me.rxCalc_crecimientoMercado, Me.rxCalc_marketShare_ant, Me.rxCalc_marketShare_act, Me.rxCalc_IE, Me.rx_fieldPesoRXLab, Me.rx_fieldPesoRXMDO, Me.PivotGridField16, Me.PivotGridField18, Me.PivotGridField19, Me.PivotGridField20})
        PivotGridFormatRule21.Measure = Me.rx_fieldprescripciones_mdo_act
        PivotGridFormatRule21.Name = "EstrellasQuintil"
        FormatConditionIconSet21.CategoryName = "Ratings"
        FormatConditionIconSetIcon93.PredefinedName = "Rating5_1.png"
        FormatConditionIconSetIcon93.Value = New Decimal(New Integer() {80, 0, 0, 0})
        FormatConditionIconSetIcon93.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.GreaterOrEqual
        FormatConditionIconSetIcon94.PredefinedName = "Rating5_2.png"
        FormatConditionIconSetIcon94.Value = New Decimal(New Integer() {60, 0, 0, 0})
        FormatConditionIconSetIcon94.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.GreaterOrEqual
        FormatConditionIconSetIcon95.PredefinedName = "Rating5_3.png"
        FormatConditionIconSetIcon95.Value = New Decimal(New Integer() {40, 0, 0, 0})
        FormatConditionIconSetIcon95.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.GreaterOrEqual
        FormatConditionIconSetIcon96.PredefinedName = "Rating5_4.png"
        FormatConditionIconSetIcon96.Value = New Decimal(New Integer() {20, 0, 0, 0})
        FormatConditionIconSetIcon96.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.GreaterOrEqual
        FormatConditionIconSetIcon97.PredefinedName = "Rating5_5.png"
        FormatConditionIconSetIcon97.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.GreaterOrEqual
        FormatConditionIconSet21.Icons.Add(FormatConditionIconSetIcon93)
        FormatConditionIconSet21.Icons.Add(FormatConditionIconSetIcon94)
        FormatConditionIconSet21.Icons.Add(FormatConditionIconSetIcon95)
        FormatConditionIconSet21.Icons.Add(FormatConditionIconSetIcon96)
        FormatConditionIconSet21.Icons.Add(FormatConditionIconSetIcon97)
        FormatConditionIconSet21.Name = "Ratings5 "
        FormatConditionRuleIconSet21.IconSet = FormatConditionIconSet21
        PivotGridFormatRule21.Rule = FormatConditionRuleIconSet21
        PivotGridFormatRule21.Settings = FormatRuleTotalTypeSettings21
        PivotGridFormatRule22.Measure = Me.rxCalc_IE
        PivotGridFormatRule22.Name = "Format1"
        FormatConditionRuleExpression21.AllowAnimation = DevExpress.Utils.DefaultBoolean.[True]
        FormatConditionRuleExpression21.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleExpression21.Appearance.Options.UseFont = True
        FormatConditionRuleExpression21.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression21.Expression = "[rxCalc_IE] >= 100"
        PivotGridFormatRule22.Rule = FormatConditionRuleExpression21
        PivotGridFormatRule22.Settings = FormatRuleTotalTypeSettings22
        PivotGridFormatRule23.Measure = Me.rx_fieldprescripciones_mdo_act
        PivotGridFormatRule23.Name = "Format3"
        FormatConditionRuleTopBottom11.AllowAnimation = DevExpress.Utils.DefaultBoolean.[True]
        FormatConditionRuleTopBottom11.Appearance.BackColor = System.Drawing.Color.Cyan
        FormatConditionRuleTopBottom11.Appearance.Options.UseBackColor = True
        FormatConditionRuleTopBottom11.Rank = New Decimal(New Integer() {5, 0, 0, 0})
        PivotGridFormatRule23.Rule = FormatConditionRuleTopBottom11
        PivotGridFormatRule23.Settings = FormatRuleTotalTypeSettings23
        Me.PivotGridControl_AuditoriaPrescripcionesFACT.FormatRules.Add(PivotGridFormatRule21)
        Me.PivotGridControl_AuditoriaPrescripcionesFACT.FormatRules.Add(PivotGridFormatRule22)
        Me.PivotGridControl_AuditoriaPrescripcionesFACT.FormatRules.Add(PivotGridFormatRule23)
        Me.PivotGridControl_AuditoriaPrescripcionesFACT.Location = New System.Drawing.Point(0, 0)
        Me.PivotGridControl_AuditoriaPrescripcionesFACT.Name = "PivotGridControl_AuditoriaPrescripcionesFACT"
        Me.PivotGridControl_AuditoriaPrescripcionesFACT.OptionsBehavior.UseAsyncMode = True
        Me.PivotGridControl_AuditoriaPrescripcionesFACT.OptionsCustomization.AllowFilter = False
        Me.PivotGridControl_AuditoriaPrescripcionesFACT.OptionsData.DataProcessingEngine = DevExpress.XtraPivotGrid.PivotDataProcessingEngine.Optimized
        Me.PivotGridControl_AuditoriaPrescripcionesFACT.Size = New System.Drawing.Size(1628, 676)
        Me.PivotGridControl_AuditoriaPrescripcionesFACT.TabIndex = 1
        '
        'SP_GetFactAuditRXBindingSource
        '
        Me.SP_GetFactAuditRXBindingSource.DataMember = "SP_GetFactAuditRX"
        Me.SP_GetFactAuditRXBindingSource.DataSource = Me.DS_SP_GetFactAuditRX
        '
        'DS_SP_GetFactAuditRX
        '
        Me.DS_SP_GetFactAuditRX.DataSetName = "DS_SP_GetFactAuditRX"
        Me.DS_SP_GetFactAuditRX.EnforceConstraints = False
        Me.DS_SP_GetFactAuditRX.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rx_fieldanio
        '
        Me.rx_fieldanio.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.rx_fieldanio.Appearance.Cell.ForeColor = System.Drawing.Color.Blue
        Me.rx_fieldanio.Appearance.Cell.Options.UseForeColor = True
        Me.rx_fieldanio.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Blue
        Me.rx_fieldanio.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.rx_fieldanio.Appearance.CellTotal.ForeColor = System.Drawing.Color.Blue
        Me.rx_fieldanio.Appearance.CellTotal.Options.UseForeColor = True
        Me.rx_fieldanio.Appearance.Header.ForeColor = System.Drawing.Color.Blue
        Me.rx_fieldanio.Appearance.Header.Options.UseForeColor = True
        Me.rx_fieldanio.Appearance.Value.ForeColor = System.Drawing.Color.Blue
        Me.rx_fieldanio.Appearance.Value.Options.UseForeColor = True
        Me.rx_fieldanio.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Blue
        Me.rx_fieldanio.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.rx_fieldanio.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Blue
        Me.rx_fieldanio.Appearance.ValueTotal.Options.UseForeColor = True
        Me.rx_fieldanio.AreaIndex = 0
        Me.rx_fieldanio.Caption = "Año"
        Me.rx_fieldanio.CellFormat.FormatString = "yyyy"
        Me.rx_fieldanio.CellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        DataSourceColumnBinding11.ColumnName = "fecha_ord"
        DataSourceColumnBinding11.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateYear
        Me.rx_fieldanio.DataBinding = DataSourceColumnBinding11
        Me.rx_fieldanio.DisplayFolder = "Fecha"
        Me.rx_fieldanio.GrandTotalCellFormat.FormatString = "yyyy"
        Me.rx_fieldanio.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.rx_fieldanio.Name = "rx_fieldanio"
        Me.rx_fieldanio.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldanio.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldanio.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldanio.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.rx_fieldanio.SortBySummaryInfo.CustomTotalSummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Sum
        Me.rx_fieldanio.SortBySummaryInfo.Field = Me.rx_fieldprescripciones_mdo_act
        Me.rx_fieldanio.SortBySummaryInfo.FieldName = "prescripciones_mdo_act"
        Me.rx_fieldanio.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.rx_fieldanio.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.rx_fieldanio.ToolTips.HeaderText = "Año del periodo de análisis."
        Me.rx_fieldanio.ToolTips.ValueText = "Año del periodo de análisis."
        Me.rx_fieldanio.TotalCellFormat.FormatString = "yyyy"
        Me.rx_fieldanio.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.rx_fieldanio.TotalValueFormat.FormatString = "0"
        Me.rx_fieldanio.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rx_fieldanio.ValueFormat.FormatString = "0"
        Me.rx_fieldanio.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'rx_fieldmes
        '
        Me.rx_fieldmes.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.rx_fieldmes.Appearance.Cell.ForeColor = System.Drawing.Color.Blue
        Me.rx_fieldmes.Appearance.Cell.Options.UseForeColor = True
        Me.rx_fieldmes.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Blue
        Me.rx_fieldmes.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.rx_fieldmes.Appearance.CellTotal.ForeColor = System.Drawing.Color.Blue
        Me.rx_fieldmes.Appearance.CellTotal.Options.UseForeColor = True
        Me.rx_fieldmes.Appearance.Header.ForeColor = System.Drawing.Color.Blue
        Me.rx_fieldmes.Appearance.Header.Options.UseForeColor = True
        Me.rx_fieldmes.Appearance.Value.ForeColor = System.Drawing.Color.Blue
        Me.rx_fieldmes.Appearance.Value.Options.UseForeColor = True
        Me.rx_fieldmes.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Blue
        Me.rx_fieldmes.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.rx_fieldmes.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Blue
        Me.rx_fieldmes.Appearance.ValueTotal.Options.UseForeColor = True
        Me.rx_fieldmes.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.rx_fieldmes.AreaIndex = 0
        Me.rx_fieldmes.Caption = "Mes"
        Me.rx_fieldmes.CellFormat.FormatString = "MMMM yyyy"
        Me.rx_fieldmes.CellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        DataSourceColumnBinding12.ColumnName = "fecha_ord"
        Me.rx_fieldmes.DataBinding = DataSourceColumnBinding12
        Me.rx_fieldmes.DisplayFolder = "Fecha"
        Me.rx_fieldmes.GrandTotalCellFormat.FormatString = "MMMM yyyy"
        Me.rx_fieldmes.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.rx_fieldmes.Name = "rx_fieldmes"
        Me.rx_fieldmes.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldmes.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldmes.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[False]
        Me.rx_fieldmes.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.rx_fieldmes.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.rx_fieldmes.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.rx_fieldmes.ToolTips.HeaderText = "Mes del periodo de análisis."
        Me.rx_fieldmes.ToolTips.ValueText = "Mes del periodo de análisis."
        Me.rx_fieldmes.TotalCellFormat.FormatString = "MMMM yyyy"
        Me.rx_fieldmes.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.rx_fieldmes.TotalValueFormat.FormatString = "MMMM yyyy"
        Me.rx_fieldmes.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.rx_fieldmes.ValueFormat.FormatString = "MMMM yyyy"
        Me.rx_fieldmes.ValueFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        '
        'rx_fieldlaboratorio
        '
        Me.rx_fieldlaboratorio.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.rx_fieldlaboratorio.Appearance.Cell.ForeColor = System.Drawing.Color.DarkRed
        Me.rx_fieldlaboratorio.Appearance.Cell.Options.UseForeColor = True
        Me.rx_fieldlaboratorio.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.rx_fieldlaboratorio.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.rx_fieldlaboratorio.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.rx_fieldlaboratorio.Appearance.CellTotal.Options.UseForeColor = True
        Me.rx_fieldlaboratorio.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.rx_fieldlaboratorio.Appearance.Header.Options.UseForeColor = True
        Me.rx_fieldlaboratorio.Appearance.Value.ForeColor = System.Drawing.Color.DarkRed
        Me.rx_fieldlaboratorio.Appearance.Value.Options.UseForeColor = True
        Me.rx_fieldlaboratorio.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.rx_fieldlaboratorio.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.rx_fieldlaboratorio.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.rx_fieldlaboratorio.Appearance.ValueTotal.Options.UseForeColor = True
        Me.rx_fieldlaboratorio.AreaIndex = 5
        Me.rx_fieldlaboratorio.Caption = "Laboratorio"
        DataSourceColumnBinding13.ColumnName = "laboratorio"
        Me.rx_fieldlaboratorio.DataBinding = DataSourceColumnBinding13
        Me.rx_fieldlaboratorio.DisplayFolder = "Laboratorio"
        Me.rx_fieldlaboratorio.Name = "rx_fieldlaboratorio"
        Me.rx_fieldlaboratorio.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldlaboratorio.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldlaboratorio.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldlaboratorio.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.rx_fieldlaboratorio.SortBySummaryInfo.CustomTotalSummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Sum
        Me.rx_fieldlaboratorio.SortBySummaryInfo.Field = Me.rx_fieldprescripciones_mdo_act
        Me.rx_fieldlaboratorio.SortBySummaryInfo.FieldName = "prescripciones_mdo_act"
        Me.rx_fieldlaboratorio.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.rx_fieldlaboratorio.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.rx_fieldlaboratorio.ToolTips.HeaderText = "Laboratorio que genera la prescripción."
        Me.rx_fieldlaboratorio.ToolTips.ValueText = "Laboratorio que genera la prescripción."
        '
        'rx_fieldtipolaboratorio
        '
        Me.rx_fieldtipolaboratorio.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.rx_fieldtipolaboratorio.Appearance.Cell.ForeColor = System.Drawing.Color.DarkRed
        Me.rx_fieldtipolaboratorio.Appearance.Cell.Options.UseForeColor = True
        Me.rx_fieldtipolaboratorio.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.rx_fieldtipolaboratorio.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.rx_fieldtipolaboratorio.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.rx_fieldtipolaboratorio.Appearance.CellTotal.Options.UseForeColor = True
        Me.rx_fieldtipolaboratorio.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.rx_fieldtipolaboratorio.Appearance.Header.Options.UseForeColor = True
        Me.rx_fieldtipolaboratorio.Appearance.Value.ForeColor = System.Drawing.Color.DarkRed
        Me.rx_fieldtipolaboratorio.Appearance.Value.Options.UseForeColor = True
        Me.rx_fieldtipolaboratorio.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.rx_fieldtipolaboratorio.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.rx_fieldtipolaboratorio.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.rx_fieldtipolaboratorio.Appearance.ValueTotal.Options.UseForeColor = True
        Me.rx_fieldtipolaboratorio.AreaIndex = 4
        Me.rx_fieldtipolaboratorio.Caption = "Tipo Laboratorio"
        DataSourceColumnBinding14.ColumnName = "tipo_laboratorio"
        Me.rx_fieldtipolaboratorio.DataBinding = DataSourceColumnBinding14
        Me.rx_fieldtipolaboratorio.DisplayFolder = "Laboratorio"
        Me.rx_fieldtipolaboratorio.Name = "rx_fieldtipolaboratorio"
        Me.rx_fieldtipolaboratorio.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldtipolaboratorio.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldtipolaboratorio.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldtipolaboratorio.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.rx_fieldtipolaboratorio.SortBySummaryInfo.CustomTotalSummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Sum
        Me.rx_fieldtipolaboratorio.SortBySummaryInfo.Field = Me.rx_fieldprescripciones_mdo_act
        Me.rx_fieldtipolaboratorio.SortBySummaryInfo.FieldName = "prescripciones_mdo_act"
        Me.rx_fieldtipolaboratorio.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.rx_fieldtipolaboratorio.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.rx_fieldtipolaboratorio.ToolTips.HeaderText = "Tipo de laboratorio, propio o competencia."
        Me.rx_fieldtipolaboratorio.ToolTips.ValueText = "Tipo de laboratorio, propio o competencia."
        '
        'rx_fieldsupervisor
        '
        Me.rx_fieldsupervisor.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.rx_fieldsupervisor.Appearance.Cell.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.rx_fieldsupervisor.Appearance.Cell.Options.UseForeColor = True
        Me.rx_fieldsupervisor.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.rx_fieldsupervisor.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.rx_fieldsupervisor.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.rx_fieldsupervisor.Appearance.CellTotal.Options.UseForeColor = True
        Me.rx_fieldsupervisor.Appearance.Header.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.rx_fieldsupervisor.Appearance.Header.Options.UseForeColor = True
        Me.rx_fieldsupervisor.Appearance.Value.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.rx_fieldsupervisor.Appearance.Value.Options.UseForeColor = True
        Me.rx_fieldsupervisor.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.rx_fieldsupervisor.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.rx_fieldsupervisor.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.rx_fieldsupervisor.Appearance.ValueTotal.Options.UseForeColor = True
        Me.rx_fieldsupervisor.AreaIndex = 9
        Me.rx_fieldsupervisor.Caption = "Supervisor"
        DataSourceColumnBinding15.ColumnName = "supervisor"
        Me.rx_fieldsupervisor.DataBinding = DataSourceColumnBinding15
        Me.rx_fieldsupervisor.DisplayFolder = "Fuerza de ventas"
        Me.rx_fieldsupervisor.Name = "rx_fieldsupervisor"
        Me.rx_fieldsupervisor.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldsupervisor.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldsupervisor.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldsupervisor.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.rx_fieldsupervisor.SortBySummaryInfo.CustomTotalSummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Sum
        Me.rx_fieldsupervisor.SortBySummaryInfo.Field = Me.rx_fieldprescripciones_mdo_act
        Me.rx_fieldsupervisor.SortBySummaryInfo.FieldName = "prescripciones_mdo_act"
        Me.rx_fieldsupervisor.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.rx_fieldsupervisor.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.rx_fieldsupervisor.ToolTips.HeaderText = "Supervisor del representante de prescripción."
        Me.rx_fieldsupervisor.ToolTips.ValueText = "Supervisor del representante de prescripción."
        '
        'rx_fieldcolaborador
        '
        Me.rx_fieldcolaborador.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.rx_fieldcolaborador.Appearance.Cell.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.rx_fieldcolaborador.Appearance.Cell.Options.UseForeColor = True
        Me.rx_fieldcolaborador.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.rx_fieldcolaborador.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.rx_fieldcolaborador.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.rx_fieldcolaborador.Appearance.CellTotal.Options.UseForeColor = True
        Me.rx_fieldcolaborador.Appearance.Header.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.rx_fieldcolaborador.Appearance.Header.Options.UseForeColor = True
        Me.rx_fieldcolaborador.Appearance.Value.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.rx_fieldcolaborador.Appearance.Value.Options.UseForeColor = True
        Me.rx_fieldcolaborador.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.rx_fieldcolaborador.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.rx_fieldcolaborador.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.rx_fieldcolaborador.Appearance.ValueTotal.Options.UseForeColor = True
        Me.rx_fieldcolaborador.AreaIndex = 10
        Me.rx_fieldcolaborador.Caption = "Colaborador"
        DataSourceColumnBinding16.ColumnName = "colaborador"
        Me.rx_fieldcolaborador.DataBinding = DataSourceColumnBinding16
        Me.rx_fieldcolaborador.DisplayFolder = "Fuerza de ventas"
        Me.rx_fieldcolaborador.Name = "rx_fieldcolaborador"
        Me.rx_fieldcolaborador.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldcolaborador.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldcolaborador.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldcolaborador.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.rx_fieldcolaborador.SortBySummaryInfo.CustomTotalSummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Sum
        Me.rx_fieldcolaborador.SortBySummaryInfo.Field = Me.rx_fieldprescripciones_mdo_act
        Me.rx_fieldcolaborador.SortBySummaryInfo.FieldName = "prescripciones_mdo_act"
        Me.rx_fieldcolaborador.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.rx_fieldcolaborador.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.rx_fieldcolaborador.ToolTips.HeaderText = "Representante de fuerza de venta o colaborador asociado al medico(s) que genera la" &
    "s prescripciones."
        Me.rx_fieldcolaborador.ToolTips.ValueText = "Representante de fuerza de venta o colaborador asociado al medico(s) que genera la" &
    "s prescripciones."
        Me.rx_fieldcolaborador.Width = 140
        '
        'rx_fieldcodmedico
        '
        Me.rx_fieldcodmedico.AreaIndex = 16
        DataSourceColumnBinding17.ColumnName = "cod_medico_auditoria"
        Me.rx_fieldcodmedico.DataBinding = DataSourceColumnBinding17
        Me.rx_fieldcodmedico.DisplayFolder = "Cod Médico"
        Me.rx_fieldcodmedico.Name = "rx_fieldcodmedico"
    End Sub

End Class
