Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart53()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim GridFormatRule32 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression31 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridLevelNode31 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridFormatRule33 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression32 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule34 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression33 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule35 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression34 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule36 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression35 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule37 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression36 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule38 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression37 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        GridFormatRule32.Column = Me.colITEM_COD
        GridFormatRule32.ColumnApplyTo = Me.colITEM_COD
        GridFormatRule32.Name = "Format0"
        FormatConditionRuleExpression31.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression31.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression31.Expression = "IsNullOrEmpty([ITEM_COD]) Or [ITEM_COD] = '9999'"
        GridFormatRule32.Rule = FormatConditionRuleExpression31
        Me.GridView_lItemsxDistribuidor.FormatRules.Add(GridFormatRule32)
        Me.GridView_lItemsxDistribuidor.GridControl = Me.GridControlItemsxDistribuidor
        Me.GridView_lItemsxDistribuidor.Name = "GridView_lItemsxDistribuidor"
        Me.GridView_lItemsxDistribuidor.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView_lItemsxDistribuidor.OptionsView.EnableAppearanceOddRow = True
        Me.GridView_lItemsxDistribuidor.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colITEM_DISTRIBUIDOR, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colITEM_COD_DISTRIBUIDOR
        '
        Me.colITEM_COD_DISTRIBUIDOR.Caption = "Cod Item Distribuidor"
        Me.colITEM_COD_DISTRIBUIDOR.FieldName = "ITEM_COD_DISTRIBUIDOR"
        Me.colITEM_COD_DISTRIBUIDOR.Name = "colITEM_COD_DISTRIBUIDOR"
        Me.colITEM_COD_DISTRIBUIDOR.Visible = True
        Me.colITEM_COD_DISTRIBUIDOR.VisibleIndex = 1
        Me.colITEM_COD_DISTRIBUIDOR.Width = 152
        '
        'colITEM_DISTRIBUIDOR
        '
        Me.colITEM_DISTRIBUIDOR.Caption = "Item Distribuidor"
        Me.colITEM_DISTRIBUIDOR.FieldName = "ITEM_DISTRIBUIDOR"
        Me.colITEM_DISTRIBUIDOR.Name = "colITEM_DISTRIBUIDOR"
        Me.colITEM_DISTRIBUIDOR.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colITEM_DISTRIBUIDOR.Visible = True
        Me.colITEM_DISTRIBUIDOR.VisibleIndex = 2
        Me.colITEM_DISTRIBUIDOR.Width = 270
        '
        'colDISTRIBUIDOR
        '
        Me.colDISTRIBUIDOR.Caption = "Distribuidor"
        Me.colDISTRIBUIDOR.ColumnEdit = Me.Repository_ComboDistribuidor
        Me.colDISTRIBUIDOR.FieldName = "DISTRIBUIDOR"
        Me.colDISTRIBUIDOR.Name = "colDISTRIBUIDOR"
        Me.colDISTRIBUIDOR.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colDISTRIBUIDOR.Visible = True
        Me.colDISTRIBUIDOR.VisibleIndex = 0
        Me.colDISTRIBUIDOR.Width = 166
        '
        'xtp_conf_st_Clientes
        '
        Me.xtp_conf_st_Clientes.Controls.Add(Me.SplitContainerControl_Clientes)
        Me.xtp_conf_st_Clientes.ImageOptions.Image = CType(resources.GetObject("xtp_conf_st_Clientes.ImageOptions.Image"), System.Drawing.Image)
        Me.xtp_conf_st_Clientes.Name = "xtp_conf_st_Clientes"
        Me.xtp_conf_st_Clientes.Size = New System.Drawing.Size(1628, 735)
        Me.xtp_conf_st_Clientes.Text = "Clientes/Farmacias"
        '
        'SplitContainerControl_Clientes
        '
        Me.SplitContainerControl_Clientes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl_Clientes.Horizontal = False
        Me.SplitContainerControl_Clientes.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl_Clientes.Name = "SplitContainerControl_Clientes"
        '
        'SplitContainerControl_Clientes.Panel1
        '
        Me.SplitContainerControl_Clientes.Panel1.Controls.Add(Me.btnImprimeInformacionClientesDistribuidores)
        Me.SplitContainerControl_Clientes.Panel1.Controls.Add(Me.ButtonRefresh_ClientesDistribuidores)
        Me.SplitContainerControl_Clientes.Panel1.Controls.Add(Me.BindingNavigator1)
        Me.SplitContainerControl_Clientes.Panel1.MinSize = 33
        Me.SplitContainerControl_Clientes.Panel1.Text = "Panel1"
        '
        'SplitContainerControl_Clientes.Panel2
        '
        Me.SplitContainerControl_Clientes.Panel2.Controls.Add(Me.GridControl_ClientesDistribuidores)
        Me.SplitContainerControl_Clientes.Panel2.Text = "Panel2"
        Me.SplitContainerControl_Clientes.Size = New System.Drawing.Size(1628, 735)
        Me.SplitContainerControl_Clientes.SplitterPosition = 47
        Me.SplitContainerControl_Clientes.TabIndex = 74
        Me.SplitContainerControl_Clientes.Text = "SplitContainerControl_Clientes"
        '
        'btnImprimeInformacionClientesDistribuidores
        '
        Me.btnImprimeInformacionClientesDistribuidores.ImageOptions.Image = CType(resources.GetObject("btnImprimeInformacionClientesDistribuidores.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImprimeInformacionClientesDistribuidores.Location = New System.Drawing.Point(1122, 3)
        Me.btnImprimeInformacionClientesDistribuidores.Name = "btnImprimeInformacionClientesDistribuidores"
        Me.btnImprimeInformacionClientesDistribuidores.Size = New System.Drawing.Size(56, 44)
        Me.btnImprimeInformacionClientesDistribuidores.TabIndex = 97
        '
        'ButtonRefresh_ClientesDistribuidores
        '
        Me.ButtonRefresh_ClientesDistribuidores.Image = CType(resources.GetObject("ButtonRefresh_ClientesDistribuidores.Image"), System.Drawing.Image)
        Me.ButtonRefresh_ClientesDistribuidores.Location = New System.Drawing.Point(370, 15)
        Me.ButtonRefresh_ClientesDistribuidores.Name = "ButtonRefresh_ClientesDistribuidores"
        Me.ButtonRefresh_ClientesDistribuidores.Size = New System.Drawing.Size(37, 32)
        Me.ButtonRefresh_ClientesDistribuidores.TabIndex = 72
        Me.ButtonRefresh_ClientesDistribuidores.UseVisualStyleBackColor = True
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Me.ToolStripButton91
        Me.BindingNavigator1.BindingSource = Me.TCLIDISTRIBBindingSource
        Me.BindingNavigator1.CountItem = Me.ToolStripLabel14
        Me.BindingNavigator1.DeleteItem = Me.ToolStripButton92
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton93, Me.ToolStripButton94, Me.ToolStripSeparator40, Me.ToolStripTextBox14, Me.ToolStripLabel14, Me.ToolStripSeparator41, Me.ToolStripButton95, Me.ToolStripButton96, Me.ToolStripSeparator42, Me.ToolStripButton91, Me.ToolStripButton92, Me.ToolStripButton97, Me.btnGrabarClientesDistribuidores})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 20)
        Me.BindingNavigator1.MoveFirstItem = Me.ToolStripButton93
        Me.BindingNavigator1.MoveLastItem = Me.ToolStripButton96
        Me.BindingNavigator1.MoveNextItem = Me.ToolStripButton95
        Me.BindingNavigator1.MovePreviousItem = Me.ToolStripButton94
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.ToolStripTextBox14
        Me.BindingNavigator1.Size = New System.Drawing.Size(1628, 27)
        Me.BindingNavigator1.TabIndex = 71
        Me.BindingNavigator1.Text = "BindingNavigator_ClientesDistribuidores"
        '
        'ToolStripButton91
        '
        Me.ToolStripButton91.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton91.Image = CType(resources.GetObject("ToolStripButton91.Image"), System.Drawing.Image)
        Me.ToolStripButton91.Name = "ToolStripButton91"
        Me.ToolStripButton91.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton91.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton91.Text = "Add new"
        '
        'ToolStripLabel14
        '
        Me.ToolStripLabel14.Name = "ToolStripLabel14"
        Me.ToolStripLabel14.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel14.Text = "de {0}"
        Me.ToolStripLabel14.ToolTipText = "Total number of items"
        '
        'ToolStripButton92
        '
        Me.ToolStripButton92.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton92.Image = CType(resources.GetObject("ToolStripButton92.Image"), System.Drawing.Image)
        Me.ToolStripButton92.Name = "ToolStripButton92"
        Me.ToolStripButton92.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton92.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton92.Text = "Delete"
        '
        'ToolStripButton93
        '
        Me.ToolStripButton93.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton93.Image = CType(resources.GetObject("ToolStripButton93.Image"), System.Drawing.Image)
        Me.ToolStripButton93.Name = "ToolStripButton93"
        Me.ToolStripButton93.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton93.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton93.Text = "Move first"
        '
        'ToolStripButton94
        '
        Me.ToolStripButton94.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton94.Image = CType(resources.GetObject("ToolStripButton94.Image"), System.Drawing.Image)
        Me.ToolStripButton94.Name = "ToolStripButton94"
        Me.ToolStripButton94.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton94.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton94.Text = "Move previous"
        '
        'ToolStripSeparator40
        '
        Me.ToolStripSeparator40.Name = "ToolStripSeparator40"
        Me.ToolStripSeparator40.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox14
        '
        Me.ToolStripTextBox14.AccessibleName = "Position"
        Me.ToolStripTextBox14.AutoSize = False
        Me.ToolStripTextBox14.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox14.Name = "ToolStripTextBox14"
        Me.ToolStripTextBox14.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox14.Text = "0"
        Me.ToolStripTextBox14.ToolTipText = "Current position"
        '
        'ToolStripSeparator41
        '
        Me.ToolStripSeparator41.Name = "ToolStripSeparator41"
        Me.ToolStripSeparator41.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton95
        '
        Me.ToolStripButton95.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton95.Image = CType(resources.GetObject("ToolStripButton95.Image"), System.Drawing.Image)
        Me.ToolStripButton95.Name = "ToolStripButton95"
        Me.ToolStripButton95.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton95.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton95.Text = "Move next"
        '
        'ToolStripButton96
        '
        Me.ToolStripButton96.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton96.Image = CType(resources.GetObject("ToolStripButton96.Image"), System.Drawing.Image)
        Me.ToolStripButton96.Name = "ToolStripButton96"
        Me.ToolStripButton96.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton96.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton96.Text = "Move last"
        '
        'ToolStripSeparator42
        '
        Me.ToolStripSeparator42.Name = "ToolStripSeparator42"
        Me.ToolStripSeparator42.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton97
        '
        Me.ToolStripButton97.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton97.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton97.Name = "ToolStripButton97"
        Me.ToolStripButton97.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton97.Text = "ToolStripButton1"
        '
        'btnGrabarClientesDistribuidores
        '
        Me.btnGrabarClientesDistribuidores.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabarClientesDistribuidores.Image = CType(resources.GetObject("btnGrabarClientesDistribuidores.Image"), System.Drawing.Image)
        Me.btnGrabarClientesDistribuidores.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabarClientesDistribuidores.Name = "btnGrabarClientesDistribuidores"
        Me.btnGrabarClientesDistribuidores.Size = New System.Drawing.Size(24, 24)
        Me.btnGrabarClientesDistribuidores.Text = "Grabar Información"
        '
        'GridControl_ClientesDistribuidores
        '
        Me.GridControl_ClientesDistribuidores.DataSource = Me.TCLIDISTRIBBindingSource
        Me.GridControl_ClientesDistribuidores.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode31.RelationName = "Level1"
        Me.GridControl_ClientesDistribuidores.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode31})
        Me.GridControl_ClientesDistribuidores.Location = New System.Drawing.Point(0, 0)
        Me.GridControl_ClientesDistribuidores.MainView = Me.GridViewGestionClientesListado
        Me.GridControl_ClientesDistribuidores.Name = "GridControl_ClientesDistribuidores"
        Me.GridControl_ClientesDistribuidores.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox34, Me.RepositoryItemPopupContainerEdit13, Me.RepositoryItemCheckedComboBoxEdit47, Me.RepositoryItemCheckedComboBoxEdit48, Me.RepositoryItemComboBox35, Me.RepositoryItemRadioGroup_ClienteDistribuidor, Me.RepositoryItemCheckedComboBoxEdit_GrupoClientesDistrib, Me.RepositoryItemCheckedComboBoxEdit_CampoCatalogoCombo, Me.RepositoryItemCheckedComboBoxEdit49, Me.RepositoryItemCheckedComboBoxEdit84, Me.RepositoryItemCheckedComboBoxEdit83, Me.RepositoryItemCheckedComboBoxEdit_CampoGrupoCadena, Me.RepositoryItemCheckEdit3, Me.RepositoryItemTextEdit5, Me.RepositoryItemTextEdit6, Me.RepositoryItemTextEdit7, Me.RepositoryItemTextEdit8, Me.RepositoryItemSearchLookUpEdit_brickClientes, Me.RepositoryItemSearchLookUpEdit_poblacionClientes, Me.RepositoryItemSearchLookUpEdit_distribuidorClientes, Me.RepositoryItemSearchLookUpEdit_grupoClientes, Me.RepositoryItemSearchLookUpEdit1_categoriaClientes, Me.RepositoryItemSearchLookUpEdit1_grupocadenaClientes, Me.RepositoryItemCheckedComboBoxEditClientesAtributo1, Me.RepositoryItemCheckedComboBoxEditClientesAtributo2, Me.RepositoryItemCheckedComboBoxEditClientesAtributo3, Me.RepositoryItemCheckedComboBoxEditClientesAtributo4, Me.RepositoryItemCheckedComboBoxEdit_grupoClientes, Me.RepositoryItemCheckedComboBoxEdit_categoriaClientes, Me.RepositoryItemCheckedComboBoxEdit_grupocadenaClientes, Me.RepositoryItemSearchLookUpEdit_colaboradorClientes})
        Me.GridControl_ClientesDistribuidores.Size = New System.Drawing.Size(1628, 682)
        Me.GridControl_ClientesDistribuidores.TabIndex = 70
        Me.GridControl_ClientesDistribuidores.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewGestionClientesListado, Me.LayoutView2})
        '
        'GridViewGestionClientesListado
        '
        Me.GridViewGestionClientesListado.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewGestionClientesListado.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewGestionClientesListado.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewGestionClientesListado.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewGestionClientesListado.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewGestionClientesListado.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewGestionClientesListado.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewGestionClientesListado.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewGestionClientesListado.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewGestionClientesListado.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewGestionClientesListado.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewGestionClientesListado.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewGestionClientesListado.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewGestionClientesListado.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewGestionClientesListado.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewGestionClientesListado.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewGestionClientesListado.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewGestionClientesListado.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewGestionClientesListado.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewGestionClientesListado.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewGestionClientesListado.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewGestionClientesListado.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewGestionClientesListado.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewGestionClientesListado.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewGestionClientesListado.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewGestionClientesListado.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewGestionClientesListado.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewGestionClientesListado.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewGestionClientesListado.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewGestionClientesListado.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewGestionClientesListado.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewGestionClientesListado.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewGestionClientesListado.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewGestionClientesListado.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewGestionClientesListado.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewGestionClientesListado.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewGestionClientesListado.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewGestionClientesListado.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridViewGestionClientesListado.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridViewGestionClientesListado.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridViewGestionClientesListado.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewGestionClientesListado.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewGestionClientesListado.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridViewGestionClientesListado.Appearance.GroupPanel.Options.UseFont = True
        Me.GridViewGestionClientesListado.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridViewGestionClientesListado.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridViewGestionClientesListado.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridViewGestionClientesListado.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridViewGestionClientesListado.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewGestionClientesListado.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewGestionClientesListado.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewGestionClientesListado.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewGestionClientesListado.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewGestionClientesListado.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewGestionClientesListado.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewGestionClientesListado.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewGestionClientesListado.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewGestionClientesListado.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridViewGestionClientesListado.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridViewGestionClientesListado.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewGestionClientesListado.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridViewGestionClientesListado.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewGestionClientesListado.Appearance.OddRow.Options.UseForeColor = True
        Me.GridViewGestionClientesListado.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridViewGestionClientesListado.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.Preview.Options.UseBackColor = True
        Me.GridViewGestionClientesListado.Appearance.Preview.Options.UseForeColor = True
        Me.GridViewGestionClientesListado.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridViewGestionClientesListado.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewGestionClientesListado.Appearance.Row.Options.UseBackColor = True
        Me.GridViewGestionClientesListado.Appearance.Row.Options.UseForeColor = True
        Me.GridViewGestionClientesListado.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewGestionClientesListado.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewGestionClientesListado.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewGestionClientesListado.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewGestionClientesListado.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewGestionClientesListado.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewGestionClientesListado.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewGestionClientesListado.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColClienteCodigoCliDistrib, Me.ColClienteCodigo, Me.ColClienteEmpresa, Me.ColClienteCodNegocio, Me.ColClienteTipo, Me.ColClienteNombre, Me.ColClienteNombreAlterno, Me.ColClienteDireccion, Me.ColClientetelefono, Me.ColClienteNumeroFiscal, Me.ColClienteEmail, Me.ColClienteGrupo, Me.ColClienteCategoria, Me.ColClienteDistribuidor, Me.ColClienteDireccionAlterna, Me.ColClienteGrupoCadena, Me.ColClienteBrick, Me.ColClientePoblacion, Me.ColClienteColaborador, Me.ColClienteAtributo1, Me.ColClienteAtributo2, Me.ColClienteAtributo3, Me.ColClienteAtributo4, Me.ColClienteLatitud, Me.ColClienteLongitud, Me.ColClienteCuentaClave, Me.ColClienteAplicaMobile})
        Me.GridViewGestionClientesListado.CustomizationFormBounds = New System.Drawing.Rectangle(1473, 656, 264, 272)
        '
        'FormatNoNulaPoblacion
        '
        GridFormatRule33.Column = Me.ColClientePoblacion
        GridFormatRule33.ColumnApplyTo = Me.ColClientePoblacion
        GridFormatRule33.Name = "FormatNoNulaPoblacion"
        FormatConditionRuleExpression32.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression32.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression32.Expression = "IsNullOrEmpty([POBL_COD]) Or [POBL_COD] = '9999'"
        GridFormatRule33.Rule = FormatConditionRuleExpression32
        '
        'FormatNoNulaNombre
        '
        GridFormatRule34.Column = Me.ColClienteNombre
        GridFormatRule34.ColumnApplyTo = Me.ColClienteNombre
        GridFormatRule34.Name = "FormatNoNulaNombre"
        FormatConditionRuleExpression33.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression33.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression33.Expression = "IsNullOrEmpty([NOMBRE])"
        GridFormatRule34.Rule = FormatConditionRuleExpression33
        '
        'FormatNoNulaGrupo
        '
        GridFormatRule35.Column = Me.ColClienteGrupo
        GridFormatRule35.ColumnApplyTo = Me.ColClienteGrupo
        GridFormatRule35.Name = "FormatNoNulaGrupo"
        FormatConditionRuleExpression34.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression34.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression34.Expression = "IsNullOrEmpty([GRUPO])"
        GridFormatRule35.Rule = FormatConditionRuleExpression34
        '
        'FormatNoNulaCategoria
        '
        GridFormatRule36.Column = Me.ColClienteCategoria
        GridFormatRule36.ColumnApplyTo = Me.ColClienteCategoria
        GridFormatRule36.Name = "FormatNoNulaCategoria"
        FormatConditionRuleExpression35.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression35.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression35.Expression = "IsNullOrEmpty([CATEGORIA_CLIENTE])"
        GridFormatRule36.Rule = FormatConditionRuleExpression35
        '
        'FormatNoNulaGrupoCadena
        '
        GridFormatRule37.Column = Me.ColClienteGrupoCadena
        GridFormatRule37.ColumnApplyTo = Me.ColClienteGrupoCadena
        GridFormatRule37.Name = "FormatNoNulaGrupoCadena"
        FormatConditionRuleExpression36.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression36.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression36.Expression = "IsNullOrEmpty([GRUPO])"
        GridFormatRule37.Rule = FormatConditionRuleExpression36
        '
        'GridViewGestionClientesListado
        '
        Me.GridViewGestionClientesListado.FormatRules.Add(GridFormatRule33)
        Me.GridViewGestionClientesListado.FormatRules.Add(GridFormatRule34)
        Me.GridViewGestionClientesListado.FormatRules.Add(GridFormatRule35)
        Me.GridViewGestionClientesListado.FormatRules.Add(GridFormatRule36)
        Me.GridViewGestionClientesListado.FormatRules.Add(GridFormatRule37)
        Me.GridViewGestionClientesListado.GridControl = Me.GridControl_ClientesDistribuidores
        Me.GridViewGestionClientesListado.Name = "GridViewGestionClientesListado"
        Me.GridViewGestionClientesListado.OptionsBehavior.EditingMode = DevExpress.XtraGrid.Views.Grid.GridEditingMode.EditForm
        Me.GridViewGestionClientesListado.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewGestionClientesListado.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewGestionClientesListado.OptionsView.ShowGroupPanel = False
        Me.GridViewGestionClientesListado.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.ColClienteNombre, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'ColClienteCodigoCliDistrib
        '
        Me.ColClienteCodigoCliDistrib.Caption = "Código(Cli|Distrib)"
        Me.ColClienteCodigoCliDistrib.FieldName = "COD_CLIDISTRIB"
        Me.ColClienteCodigoCliDistrib.Name = "ColClienteCodigoCliDistrib"
        Me.ColClienteCodigoCliDistrib.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ColClienteCodigoCliDistrib.OptionsEditForm.VisibleIndex = 1
        Me.ColClienteCodigoCliDistrib.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.ColClienteCodigoCliDistrib.Visible = True
        Me.ColClienteCodigoCliDistrib.VisibleIndex = 0
        Me.ColClienteCodigoCliDistrib.Width = 120
        '
        'ColClienteCodigo
        '
        Me.ColClienteCodigo.Caption = "Código Alterno"
        Me.ColClienteCodigo.FieldName = "CODIGO"
        Me.ColClienteCodigo.Name = "ColClienteCodigo"
        Me.ColClienteCodigo.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ColClienteCodigo.OptionsEditForm.VisibleIndex = 1
        Me.ColClienteCodigo.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.ColClienteCodigo.Visible = True
        Me.ColClienteCodigo.VisibleIndex = 1
        Me.ColClienteCodigo.Width = 98
        '
        'ColClienteEmpresa
        '
        Me.ColClienteEmpresa.Caption = "Empresa"
        Me.ColClienteEmpresa.FieldName = "CODIGO_EMPRESA"
        Me.ColClienteEmpresa.Name = "ColClienteEmpresa"
        Me.ColClienteEmpresa.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.ColClienteEmpresa.OptionsEditForm.VisibleIndex = 100
        Me.ColClienteEmpresa.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.ColClienteEmpresa.Width = 188
        '
        'ColClienteCodNegocio
        '
        Me.ColClienteCodNegocio.Caption = "Negocio"
        Me.ColClienteCodNegocio.FieldName = "COD_NEGOCIO"
        Me.ColClienteCodNegocio.Name = "ColClienteCodNegocio"
        Me.ColClienteCodNegocio.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.ColClienteCodNegocio.OptionsEditForm.VisibleIndex = 100
        Me.ColClienteCodNegocio.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.ColClienteCodNegocio.Width = 43
        '
        'ColClienteTipo
        '
        Me.ColClienteTipo.Caption = "Cliente/Distribuidor?"
        Me.ColClienteTipo.ColumnEdit = Me.RepositoryItemRadioGroup_ClienteDistribuidor
        Me.ColClienteTipo.FieldName = "TIPO"
        Me.ColClienteTipo.Name = "ColClienteTipo"
        Me.ColClienteTipo.OptionsEditForm.UseEditorColRowSpan = False
        Me.ColClienteTipo.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ColClienteTipo.OptionsEditForm.VisibleIndex = 5
        Me.ColClienteTipo.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.ColClienteTipo.Visible = True
        Me.ColClienteTipo.VisibleIndex = 4
        Me.ColClienteTipo.Width = 141
        '
        'RepositoryItemRadioGroup_ClienteDistribuidor
        '
        Me.RepositoryItemRadioGroup_ClienteDistribuidor.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("C", "Cliente"), New DevExpress.XtraEditors.Controls.RadioGroupItem("D", "Distribuidor")})
        Me.RepositoryItemRadioGroup_ClienteDistribuidor.Name = "RepositoryItemRadioGroup_ClienteDistribuidor"
        '
        'ColClienteNombreAlterno
        '
        Me.ColClienteNombreAlterno.Caption = "Empresa/Nombre alterno"
        Me.ColClienteNombreAlterno.FieldName = "NOMBRE_ALTERNO"
        Me.ColClienteNombreAlterno.Name = "ColClienteNombreAlterno"
        Me.ColClienteNombreAlterno.OptionsEditForm.ColumnSpan = 2
        Me.ColClienteNombreAlterno.OptionsEditForm.StartNewRow = True
        Me.ColClienteNombreAlterno.OptionsEditForm.UseEditorColRowSpan = False
        Me.ColClienteNombreAlterno.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ColClienteNombreAlterno.OptionsEditForm.VisibleIndex = 8
        Me.ColClienteNombreAlterno.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.ColClienteNombreAlterno.Visible = True
        Me.ColClienteNombreAlterno.VisibleIndex = 3
        Me.ColClienteNombreAlterno.Width = 201
        '
        'ColClienteDireccion
        '
        Me.ColClienteDireccion.Caption = "Dirección"
        Me.ColClienteDireccion.FieldName = "DIRECCION"
        Me.ColClienteDireccion.Name = "ColClienteDireccion"
        Me.ColClienteDireccion.OptionsEditForm.ColumnSpan = 3
        Me.ColClienteDireccion.OptionsEditForm.UseEditorColRowSpan = False
        Me.ColClienteDireccion.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ColClienteDireccion.OptionsEditForm.VisibleIndex = 11
        Me.ColClienteDireccion.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.ColClienteDireccion.Visible = True
        Me.ColClienteDireccion.VisibleIndex = 10
        Me.ColClienteDireccion.Width = 102
        '
        'ColClientetelefono
        '
        Me.ColClientetelefono.Caption = "Teléfono"
        Me.ColClientetelefono.ColumnEdit = Me.RepositoryItemTextEdit5
        Me.ColClientetelefono.FieldName = "TELEFONO"
        Me.ColClientetelefono.Name = "ColClientetelefono"
        Me.ColClientetelefono.OptionsEditForm.StartNewRow = True
        Me.ColClientetelefono.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ColClientetelefono.OptionsEditForm.VisibleIndex = 105
        Me.ColClientetelefono.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        '
        'RepositoryItemTextEdit5
        '
        Me.RepositoryItemTextEdit5.AutoHeight = False
        Me.RepositoryItemTextEdit5.Mask.BeepOnError = True
        Me.RepositoryItemTextEdit5.Mask.EditMask = "\(\d{3}\)[0-9A-Z]{3}[0-9A-Z]{4}"
        Me.RepositoryItemTextEdit5.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit5.MaxLength = 75
        Me.RepositoryItemTextEdit5.Name = "RepositoryItemTextEdit5"
        '
        'ColClienteNumeroFiscal
        '
        Me.ColClienteNumeroFiscal.Caption = "Ruc"
        Me.ColClienteNumeroFiscal.ColumnEdit = Me.RepositoryItemTextEdit6
        Me.ColClienteNumeroFiscal.FieldName = "NUMERO_FISCAL"
        Me.ColClienteNumeroFiscal.Name = "ColClienteNumeroFiscal"
        Me.ColClienteNumeroFiscal.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ColClienteNumeroFiscal.OptionsEditForm.VisibleIndex = 3
        Me.ColClienteNumeroFiscal.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        '
        'RepositoryItemTextEdit6
        '
        Me.RepositoryItemTextEdit6.AutoHeight = False
        Me.RepositoryItemTextEdit6.Mask.BeepOnError = True
        Me.RepositoryItemTextEdit6.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.RepositoryItemTextEdit6.MaxLength = 25
        Me.RepositoryItemTextEdit6.Name = "RepositoryItemTextEdit6"
        '
        'ColClienteEmail
        '
        Me.ColClienteEmail.Caption = "Email"
        Me.ColClienteEmail.ColumnEdit = Me.RepositoryItemTextEdit8
        Me.ColClienteEmail.FieldName = "EMAIL"
        Me.ColClienteEmail.Name = "ColClienteEmail"
        Me.ColClienteEmail.OptionsEditForm.ColumnSpan = 2
        Me.ColClienteEmail.OptionsEditForm.UseEditorColRowSpan = False
        Me.ColClienteEmail.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ColClienteEmail.OptionsEditForm.VisibleIndex = 106
        Me.ColClienteEmail.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.ColClienteEmail.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.ColClienteEmail.Visible = True
        Me.ColClienteEmail.VisibleIndex = 11
        Me.ColClienteEmail.Width = 80
        '
        'RepositoryItemTextEdit8
        '
        Me.RepositoryItemTextEdit8.AutoHeight = False
        Me.RepositoryItemTextEdit8.Mask.BeepOnError = True
        Me.RepositoryItemTextEdit8.Mask.EditMask = "[A-Za-z0-9._%-]+@[A-Za-z0-9.-]+\.[A-Za-z]{2,4}"
        Me.RepositoryItemTextEdit8.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit8.MaxLength = 80
        Me.RepositoryItemTextEdit8.Name = "RepositoryItemTextEdit8"
        '
        'ColClienteDistribuidor
        '
        Me.ColClienteDistribuidor.Caption = "Cliente de Distribuidor?"
        Me.ColClienteDistribuidor.ColumnEdit = Me.RepositoryItemSearchLookUpEdit_distribuidorClientes
        Me.ColClienteDistribuidor.FieldName = "DISTRIBUIDOR"
        Me.ColClienteDistribuidor.Name = "ColClienteDistribuidor"
        Me.ColClienteDistribuidor.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ColClienteDistribuidor.OptionsEditForm.VisibleIndex = 6
        Me.ColClienteDistribuidor.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.ColClienteDistribuidor.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.ColClienteDistribuidor.Visible = True
        Me.ColClienteDistribuidor.VisibleIndex = 5
        Me.ColClienteDistribuidor.Width = 148
        '
        'RepositoryItemSearchLookUpEdit_distribuidorClientes
        '
        Me.RepositoryItemSearchLookUpEdit_distribuidorClientes.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit_distribuidorClientes.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit_distribuidorClientes.DataSource = Me.TdistribuidoresBindingSource
        Me.RepositoryItemSearchLookUpEdit_distribuidorClientes.DisplayMember = "fantasiacomercial"
        Me.RepositoryItemSearchLookUpEdit_distribuidorClientes.Name = "RepositoryItemSearchLookUpEdit_distribuidorClientes"
        Me.RepositoryItemSearchLookUpEdit_distribuidorClientes.PopupView = Me.GridView47
        Me.RepositoryItemSearchLookUpEdit_distribuidorClientes.ValueMember = "distribuidor"
        '
        'GridView47
        '
        Me.GridView47.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView47.Name = "GridView47"
        Me.GridView47.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView47.OptionsView.ShowGroupPanel = False
        '
        'ColClienteDireccionAlterna
        '
        Me.ColClienteDireccionAlterna.Caption = "Dirección alterna"
        Me.ColClienteDireccionAlterna.FieldName = "DIRECCION2"
        Me.ColClienteDireccionAlterna.Name = "ColClienteDireccionAlterna"
        Me.ColClienteDireccionAlterna.OptionsEditForm.ColumnSpan = 3
        Me.ColClienteDireccionAlterna.OptionsEditForm.UseEditorColRowSpan = False
        Me.ColClienteDireccionAlterna.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ColClienteDireccionAlterna.OptionsEditForm.VisibleIndex = 12
        Me.ColClienteDireccionAlterna.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        '
        'ColClienteBrick
        '
        Me.ColClienteBrick.Caption = "Bloque territorial"
        Me.ColClienteBrick.ColumnEdit = Me.RepositoryItemSearchLookUpEdit_brickClientes
        Me.ColClienteBrick.FieldName = "COD_BRICK"
        Me.ColClienteBrick.Name = "ColClienteBrick"
        Me.ColClienteBrick.OptionsEditForm.UseEditorColRowSpan = False
        Me.ColClienteBrick.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ColClienteBrick.OptionsEditForm.VisibleIndex = 10
        Me.ColClienteBrick.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.ColClienteBrick.Width = 74
        '
        'RepositoryItemSearchLookUpEdit_brickClientes
        '
        Me.RepositoryItemSearchLookUpEdit_brickClientes.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit_brickClientes.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit_brickClientes.DataSource = Me.VAPPBRICKBindingSource
        Me.RepositoryItemSearchLookUpEdit_brickClientes.DisplayMember = "brick"
        Me.RepositoryItemSearchLookUpEdit_brickClientes.Name = "RepositoryItemSearchLookUpEdit_brickClientes"
        Me.RepositoryItemSearchLookUpEdit_brickClientes.PopupView = Me.GridView45
        Me.RepositoryItemSearchLookUpEdit_brickClientes.ValueMember = "cod_brick"
        '
        'GridView45
        '
        Me.GridView45.Appearance.SelectedRow.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.GridView45.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView45.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView45.Appearance.SelectedRow.Options.UseFont = True
        Me.GridView45.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colbrick1})
        Me.GridView45.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView45.Name = "GridView45"
        Me.GridView45.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView45.OptionsView.ShowGroupPanel = False
        '
        'colbrick1
        '
        Me.colbrick1.Caption = "Bloque territorial"
        Me.colbrick1.CustomizationCaption = "Bloque territorial"
        Me.colbrick1.FieldName = "brick"
        Me.colbrick1.Name = "colbrick1"
        Me.colbrick1.Visible = True
        Me.colbrick1.VisibleIndex = 0
        '
        'ColClienteColaborador
        '
        Me.ColClienteColaborador.Caption = "Colaborador asociado"
        Me.ColClienteColaborador.ColumnEdit = Me.RepositoryItemSearchLookUpEdit_colaboradorClientes
        Me.ColClienteColaborador.FieldName = "COD_COLAB"
        Me.ColClienteColaborador.Name = "ColClienteColaborador"
        Me.ColClienteColaborador.OptionsEditForm.ColumnSpan = 2
        Me.ColClienteColaborador.OptionsEditForm.StartNewRow = True
        Me.ColClienteColaborador.OptionsEditForm.UseEditorColRowSpan = False
        Me.ColClienteColaborador.OptionsEditForm.VisibleIndex = 104
        '
        'RepositoryItemSearchLookUpEdit_colaboradorClientes
        '
        Me.RepositoryItemSearchLookUpEdit_colaboradorClientes.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit_colaboradorClientes.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit_colaboradorClientes.DataSource = Me.VINTERFASECOLABORADORESBindingSource
        Me.RepositoryItemSearchLookUpEdit_colaboradorClientes.DisplayMember = "NOMBRE"
        Me.RepositoryItemSearchLookUpEdit_colaboradorClientes.Name = "RepositoryItemSearchLookUpEdit_colaboradorClientes"
        Me.RepositoryItemSearchLookUpEdit_colaboradorClientes.PopupView = Me.GridView16
        Me.RepositoryItemSearchLookUpEdit_colaboradorClientes.ValueMember = "CODIGO"
        '
        'GridView16
        '
        Me.GridView16.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNOMBRE4})
        Me.GridView16.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView16.Name = "GridView16"
        Me.GridView16.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView16.OptionsView.ShowGroupPanel = False
        '
        'colNOMBRE4
        '
        Me.colNOMBRE4.Caption = "Colaborador"
        Me.colNOMBRE4.FieldName = "NOMBRE"
        Me.colNOMBRE4.Name = "colNOMBRE4"
        Me.colNOMBRE4.Visible = True
        Me.colNOMBRE4.VisibleIndex = 0
        '
        'ColClienteAtributo1
        '
        Me.ColClienteAtributo1.Caption = "Atributo 1"
        Me.ColClienteAtributo1.ColumnEdit = Me.RepositoryItemCheckedComboBoxEditClientesAtributo1
        Me.ColClienteAtributo1.FieldName = "ATRIBUTO1"
        Me.ColClienteAtributo1.MinWidth = 25
        Me.ColClienteAtributo1.Name = "ColClienteAtributo1"
        Me.ColClienteAtributo1.OptionsEditForm.ColumnSpan = 2
        Me.ColClienteAtributo1.OptionsEditForm.StartNewRow = True
        Me.ColClienteAtributo1.OptionsEditForm.UseEditorColRowSpan = False
        Me.ColClienteAtributo1.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ColClienteAtributo1.OptionsEditForm.VisibleIndex = 200
        Me.ColClienteAtributo1.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.ColClienteAtributo1.Width = 94
        '
        'RepositoryItemCheckedComboBoxEditClientesAtributo1
        '
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo1.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo1.DataSource = Me.TcatalogosBindingSource_CLI_ATRIBUTO1
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo1.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo1.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo1.Name = "RepositoryItemCheckedComboBoxEditClientesAtributo1"
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo1.ValueMember = "itemcombo"
        '
        'TcatalogosBindingSource_CLI_ATRIBUTO1
        '
        Me.TcatalogosBindingSource_CLI_ATRIBUTO1.DataMember = "t_catalogos"
        Me.TcatalogosBindingSource_CLI_ATRIBUTO1.DataSource = Me.DS_catalogos
        '
        'ColClienteAtributo2
        '
        Me.ColClienteAtributo2.Caption = "Atributo 2"
        Me.ColClienteAtributo2.ColumnEdit = Me.RepositoryItemCheckedComboBoxEditClientesAtributo2
        Me.ColClienteAtributo2.FieldName = "ATRIBUTO2"
        Me.ColClienteAtributo2.MinWidth = 25
        Me.ColClienteAtributo2.Name = "ColClienteAtributo2"
        Me.ColClienteAtributo2.OptionsEditForm.ColumnSpan = 2
        Me.ColClienteAtributo2.OptionsEditForm.UseEditorColRowSpan = False
        Me.ColClienteAtributo2.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ColClienteAtributo2.OptionsEditForm.VisibleIndex = 201
        Me.ColClienteAtributo2.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.ColClienteAtributo2.Width = 94
    End Sub
End Class
