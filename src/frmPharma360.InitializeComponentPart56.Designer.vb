Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart56()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim GridFormatRule107 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression316 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        'RepositoryItemCheckedComboBoxEdit_Ciudad
        '
        Me.RepositoryItemCheckedComboBoxEdit_Ciudad.DataSource = Me.TcatalogosBindingSource_POBL_CIUDAD
        Me.RepositoryItemCheckedComboBoxEdit_Ciudad.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxEdit_Ciudad.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit_Ciudad.Name = "RepositoryItemCheckedComboBoxEdit_Ciudad"
        Me.RepositoryItemCheckedComboBoxEdit_Ciudad.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxEdit_Ciudad.ValueMember = "itemcombo"
        '
        'TcatalogosBindingSource_POBL_CIUDAD
        '
        Me.TcatalogosBindingSource_POBL_CIUDAD.DataMember = "t_catalogos"
        Me.TcatalogosBindingSource_POBL_CIUDAD.DataSource = Me.DS_catalogos
        '
        'colDIS_COD
        '
        Me.colDIS_COD.Caption = "Cod Distrito"
        Me.colDIS_COD.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit_CodDistrito
        Me.colDIS_COD.FieldName = "DIS_COD"
        Me.colDIS_COD.Name = "colDIS_COD"
        Me.colDIS_COD.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colDIS_COD.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colDIS_COD.Visible = True
        Me.colDIS_COD.VisibleIndex = 5
        Me.colDIS_COD.Width = 87
        '
        'RepositoryItemCheckedComboBoxEdit_CodDistrito
        '
        Me.RepositoryItemCheckedComboBoxEdit_CodDistrito.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_CodDistrito.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit_CodDistrito.DataSource = Me.TcatalogosBindingSource_POBL_CODDISTRITO
        Me.RepositoryItemCheckedComboBoxEdit_CodDistrito.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxEdit_CodDistrito.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit_CodDistrito.Name = "RepositoryItemCheckedComboBoxEdit_CodDistrito"
        Me.RepositoryItemCheckedComboBoxEdit_CodDistrito.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxEdit_CodDistrito.ValueMember = "itemcombo"
        '
        'TcatalogosBindingSource_POBL_CODDISTRITO
        '
        Me.TcatalogosBindingSource_POBL_CODDISTRITO.DataMember = "t_catalogos"
        Me.TcatalogosBindingSource_POBL_CODDISTRITO.DataSource = Me.DS_catalogos
        '
        'colDISTRITO
        '
        Me.colDISTRITO.Caption = "Distrito"
        Me.colDISTRITO.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit_Distrito
        Me.colDISTRITO.FieldName = "DISTRITO"
        Me.colDISTRITO.Name = "colDISTRITO"
        Me.colDISTRITO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colDISTRITO.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colDISTRITO.Visible = True
        Me.colDISTRITO.VisibleIndex = 6
        Me.colDISTRITO.Width = 94
        '
        'RepositoryItemCheckedComboBoxEdit_Distrito
        '
        Me.RepositoryItemCheckedComboBoxEdit_Distrito.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_Distrito.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit_Distrito.DataSource = Me.TcatalogosBindingSource_POBL_DISTRITO
        Me.RepositoryItemCheckedComboBoxEdit_Distrito.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxEdit_Distrito.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit_Distrito.Name = "RepositoryItemCheckedComboBoxEdit_Distrito"
        Me.RepositoryItemCheckedComboBoxEdit_Distrito.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxEdit_Distrito.ValueMember = "itemcombo"
        '
        'TcatalogosBindingSource_POBL_DISTRITO
        '
        Me.TcatalogosBindingSource_POBL_DISTRITO.DataMember = "t_catalogos"
        Me.TcatalogosBindingSource_POBL_DISTRITO.DataSource = Me.DS_catalogos
        '
        'colESTADO
        '
        Me.colESTADO.Caption = "Estado"
        Me.colESTADO.FieldName = "ESTADO"
        Me.colESTADO.Name = "colESTADO"
        Me.colESTADO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colESTADO.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colESTADO.Visible = True
        Me.colESTADO.VisibleIndex = 11
        Me.colESTADO.Width = 87
        '
        'RepositoryItemComboBox12
        '
        Me.RepositoryItemComboBox12.AutoHeight = False
        Me.RepositoryItemComboBox12.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox12.Name = "RepositoryItemComboBox12"
        '
        'RepositoryItemPopupContainerEdit4
        '
        Me.RepositoryItemPopupContainerEdit4.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit4.Name = "RepositoryItemPopupContainerEdit4"
        '
        'RepositoryItemCheckedComboBoxEdit7
        '
        Me.RepositoryItemCheckedComboBoxEdit7.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit7.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit7.DataSource = Me.VITEMSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit7.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit7.Name = "RepositoryItemCheckedComboBoxEdit7"
        Me.RepositoryItemCheckedComboBoxEdit7.ValueMember = "ITEM_COD"
        '
        'RepositoryItemCheckedComboBoxEdit8
        '
        Me.RepositoryItemCheckedComboBoxEdit8.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit8.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit8.DataSource = Me.TdistribuidoresBindingSource
        Me.RepositoryItemCheckedComboBoxEdit8.DisplayMember = "fantasiacomercial"
        Me.RepositoryItemCheckedComboBoxEdit8.Name = "RepositoryItemCheckedComboBoxEdit8"
        Me.RepositoryItemCheckedComboBoxEdit8.ValueMember = "distribuidor"
        '
        'RepositoryItemComboBox13
        '
        Me.RepositoryItemComboBox13.AutoHeight = False
        Me.RepositoryItemComboBox13.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox13.Name = "RepositoryItemComboBox13"
        '
        'RepositoryItemCheckedComboBoxEdit6
        '
        Me.RepositoryItemCheckedComboBoxEdit6.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit6.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit6.Name = "RepositoryItemCheckedComboBoxEdit6"
        Me.RepositoryItemCheckedComboBoxEdit6.ValueMember = "COD_LINEA"
        '
        'RepositoryItemComboBox10
        '
        Me.RepositoryItemComboBox10.AutoHeight = False
        Me.RepositoryItemComboBox10.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox10.Items.AddRange(New Object() {"PT", "MM"})
        Me.RepositoryItemComboBox10.Name = "RepositoryItemComboBox10"
        '
        'RepositoryItemCheckedComboBoxEdit9
        '
        Me.RepositoryItemCheckedComboBoxEdit9.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit9.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit9.Name = "RepositoryItemCheckedComboBoxEdit9"
        '
        'RepositoryItemComboBox11
        '
        Me.RepositoryItemComboBox11.AutoHeight = False
        Me.RepositoryItemComboBox11.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox11.Items.AddRange(New Object() {"A", "I"})
        Me.RepositoryItemComboBox11.Name = "RepositoryItemComboBox11"
        '
        'xtp_conf_st_PoblacDistr
        '
        Me.xtp_conf_st_PoblacDistr.AutoScroll = True
        Me.xtp_conf_st_PoblacDistr.Controls.Add(Me.SplitContainerControl_PoblacionescDistribuidor)
        Me.xtp_conf_st_PoblacDistr.Name = "xtp_conf_st_PoblacDistr"
        Me.xtp_conf_st_PoblacDistr.Size = New System.Drawing.Size(1628, 735)
        Me.xtp_conf_st_PoblacDistr.Text = "Poblaciones x Distribuidor"
        '
        'SplitContainerControl_PoblacionescDistribuidor
        '
        Me.SplitContainerControl_PoblacionescDistribuidor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl_PoblacionescDistribuidor.Horizontal = False
        Me.SplitContainerControl_PoblacionescDistribuidor.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl_PoblacionescDistribuidor.Name = "SplitContainerControl_PoblacionescDistribuidor"
        '
        'SplitContainerControl_PoblacionescDistribuidor.Panel1
        '
        Me.SplitContainerControl_PoblacionescDistribuidor.Panel1.Controls.Add(Me.ToggleSwitchPoblacionesxDistribuidor)
        Me.SplitContainerControl_PoblacionescDistribuidor.Panel1.Controls.Add(Me.BindingNavigator_PoblacionesxDistribuidor)
        Me.SplitContainerControl_PoblacionescDistribuidor.Panel1.MinSize = 33
        Me.SplitContainerControl_PoblacionescDistribuidor.Panel1.Text = "Panel1"
        '
        'SplitContainerControl_PoblacionescDistribuidor.Panel2
        '
        Me.SplitContainerControl_PoblacionescDistribuidor.Panel2.Controls.Add(Me.GridControl_PoblacionesxDistribuidor)
        Me.SplitContainerControl_PoblacionescDistribuidor.Panel2.Text = "Panel2"
        Me.SplitContainerControl_PoblacionescDistribuidor.Size = New System.Drawing.Size(1628, 735)
        Me.SplitContainerControl_PoblacionescDistribuidor.SplitterPosition = 40
        Me.SplitContainerControl_PoblacionescDistribuidor.TabIndex = 76
        Me.SplitContainerControl_PoblacionescDistribuidor.Text = "SplitContainerControl1"
        '
        'ToggleSwitchPoblacionesxDistribuidor
        '
        Me.ToggleSwitchPoblacionesxDistribuidor.Location = New System.Drawing.Point(460, 13)
        Me.ToggleSwitchPoblacionesxDistribuidor.Margin = New System.Windows.Forms.Padding(2)
        Me.ToggleSwitchPoblacionesxDistribuidor.Name = "ToggleSwitchPoblacionesxDistribuidor"
        Me.ToggleSwitchPoblacionesxDistribuidor.Properties.OffText = "Todas las Poblaciones"
        Me.ToggleSwitchPoblacionesxDistribuidor.Properties.OnText = "Solo Poblaciones No Configuradas"
        Me.ToggleSwitchPoblacionesxDistribuidor.Size = New System.Drawing.Size(225, 24)
        Me.ToggleSwitchPoblacionesxDistribuidor.TabIndex = 97
        '
        'BindingNavigator_PoblacionesxDistribuidor
        '
        Me.BindingNavigator_PoblacionesxDistribuidor.AddNewItem = Me.ToolStripButton9
        Me.BindingNavigator_PoblacionesxDistribuidor.BindingSource = Me.TCORRESPONDENCIAPOBLACIONXDISTRIBUIDORBindingSource
        Me.BindingNavigator_PoblacionesxDistribuidor.CountItem = Me.ToolStripLabel2
        Me.BindingNavigator_PoblacionesxDistribuidor.DeleteItem = Me.ToolStripButton10
        Me.BindingNavigator_PoblacionesxDistribuidor.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator_PoblacionesxDistribuidor.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator_PoblacionesxDistribuidor.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton11, Me.ToolStripButton12, Me.ToolStripSeparator4, Me.ToolStripTextBox2, Me.ToolStripLabel2, Me.ToolStripSeparator5, Me.ToolStripButton13, Me.ToolStripButton14, Me.ToolStripSeparator6, Me.ToolStripButton9, Me.ToolStripButton10, Me.ToolStripButton15, Me.btnGrabarPoblacionesxDistribuidor})
        Me.BindingNavigator_PoblacionesxDistribuidor.Location = New System.Drawing.Point(0, 13)
        Me.BindingNavigator_PoblacionesxDistribuidor.MoveFirstItem = Me.ToolStripButton11
        Me.BindingNavigator_PoblacionesxDistribuidor.MoveLastItem = Me.ToolStripButton14
        Me.BindingNavigator_PoblacionesxDistribuidor.MoveNextItem = Me.ToolStripButton13
        Me.BindingNavigator_PoblacionesxDistribuidor.MovePreviousItem = Me.ToolStripButton12
        Me.BindingNavigator_PoblacionesxDistribuidor.Name = "BindingNavigator_PoblacionesxDistribuidor"
        Me.BindingNavigator_PoblacionesxDistribuidor.PositionItem = Me.ToolStripTextBox2
        Me.BindingNavigator_PoblacionesxDistribuidor.Size = New System.Drawing.Size(1628, 27)
        Me.BindingNavigator_PoblacionesxDistribuidor.TabIndex = 5
        Me.BindingNavigator_PoblacionesxDistribuidor.Text = "BindingNavigator1"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton9.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton9.Text = "Add new"
        '
        'TCORRESPONDENCIAPOBLACIONXDISTRIBUIDORBindingSource
        '
        Me.TCORRESPONDENCIAPOBLACIONXDISTRIBUIDORBindingSource.DataMember = "T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDOR"
        Me.TCORRESPONDENCIAPOBLACIONXDISTRIBUIDORBindingSource.DataSource = Me.DS_t_correspondencia_poblacion_x_distribuidor
        '
        'DS_t_correspondencia_poblacion_x_distribuidor
        '
        Me.DS_t_correspondencia_poblacion_x_distribuidor.DataSetName = "DS_t_correspondencia_poblacion_x_distribuidor"
        Me.DS_t_correspondencia_poblacion_x_distribuidor.EnforceConstraints = False
        Me.DS_t_correspondencia_poblacion_x_distribuidor.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel2.Text = "de {0}"
        Me.ToolStripLabel2.ToolTipText = "Total number of items"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton10.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton10.Text = "Delete"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton11.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton11.Text = "Move first"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton12.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton12.Text = "Move previous"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.AccessibleName = "Position"
        Me.ToolStripTextBox2.AutoSize = False
        Me.ToolStripTextBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox2.Text = "0"
        Me.ToolStripTextBox2.ToolTipText = "Current position"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton13.Image = CType(resources.GetObject("ToolStripButton13.Image"), System.Drawing.Image)
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton13.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton13.Text = "Move next"
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton14.Image = CType(resources.GetObject("ToolStripButton14.Image"), System.Drawing.Image)
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton14.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton14.Text = "Move last"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton15.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton15.Text = "ToolStripButton1"
        '
        'btnGrabarPoblacionesxDistribuidor
        '
        Me.btnGrabarPoblacionesxDistribuidor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabarPoblacionesxDistribuidor.Image = CType(resources.GetObject("btnGrabarPoblacionesxDistribuidor.Image"), System.Drawing.Image)
        Me.btnGrabarPoblacionesxDistribuidor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabarPoblacionesxDistribuidor.Name = "btnGrabarPoblacionesxDistribuidor"
        Me.btnGrabarPoblacionesxDistribuidor.Size = New System.Drawing.Size(24, 24)
        Me.btnGrabarPoblacionesxDistribuidor.Text = "Grabar Información"
        '
        'GridControl_PoblacionesxDistribuidor
        '
        Me.GridControl_PoblacionesxDistribuidor.DataSource = Me.TCORRESPONDENCIAPOBLACIONXDISTRIBUIDORBindingSource
        Me.GridControl_PoblacionesxDistribuidor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl_PoblacionesxDistribuidor.Location = New System.Drawing.Point(0, 0)
        Me.GridControl_PoblacionesxDistribuidor.MainView = Me.GridView_poblacionesxRepresentante
        Me.GridControl_PoblacionesxDistribuidor.Name = "GridControl_PoblacionesxDistribuidor"
        Me.GridControl_PoblacionesxDistribuidor.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox5, Me.RepositoryItemPopupContainerEdit2, Me.RepositoryItemCheckedComboBoxEdit4, Me.Repository_Combodistribuidores, Me.Repository_comboPoblacion, Me.RepositoryItemSearchLookUpEdit_PoblacionesxDistribuidor})
        Me.GridControl_PoblacionesxDistribuidor.Size = New System.Drawing.Size(1628, 689)
        Me.GridControl_PoblacionesxDistribuidor.TabIndex = 1
        Me.GridControl_PoblacionesxDistribuidor.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView_poblacionesxRepresentante})
        '
        'GridView_poblacionesxRepresentante
        '
        Me.GridView_poblacionesxRepresentante.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView_poblacionesxRepresentante.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView_poblacionesxRepresentante.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.Empty.Options.UseBackColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView_poblacionesxRepresentante.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_poblacionesxRepresentante.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_poblacionesxRepresentante.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_poblacionesxRepresentante.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_poblacionesxRepresentante.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_poblacionesxRepresentante.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_poblacionesxRepresentante.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_poblacionesxRepresentante.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_poblacionesxRepresentante.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_poblacionesxRepresentante.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView_poblacionesxRepresentante.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView_poblacionesxRepresentante.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_poblacionesxRepresentante.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_poblacionesxRepresentante.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView_poblacionesxRepresentante.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView_poblacionesxRepresentante.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_poblacionesxRepresentante.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_poblacionesxRepresentante.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView_poblacionesxRepresentante.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView_poblacionesxRepresentante.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView_poblacionesxRepresentante.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_poblacionesxRepresentante.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView_poblacionesxRepresentante.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView_poblacionesxRepresentante.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.Preview.Options.UseBackColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.Preview.Options.UseForeColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView_poblacionesxRepresentante.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView_poblacionesxRepresentante.Appearance.Row.Options.UseBackColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.Row.Options.UseForeColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView_poblacionesxRepresentante.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_poblacionesxRepresentante.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView_poblacionesxRepresentante.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_poblacionesxRepresentante.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView_poblacionesxRepresentante.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPOBL_COD_DISTRIBUIDOR, Me.colPOBLACION_DISTRIBUIDOR, Me.colREGION_DISTRIBUIDOR, Me.colDISTRIBUIDOR1, Me.colPOBL_COD})
        GridFormatRule107.Column = Me.colPOBL_COD
        GridFormatRule107.ColumnApplyTo = Me.colPOBL_COD
        GridFormatRule107.Name = "Format0"
        FormatConditionRuleExpression316.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression316.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression316.Expression = "IsNullOrEmpty([POBL_COD]) Or [POBL_COD] = '9999'"
        GridFormatRule107.Rule = FormatConditionRuleExpression316
        Me.GridView_poblacionesxRepresentante.FormatRules.Add(GridFormatRule107)
        Me.GridView_poblacionesxRepresentante.GridControl = Me.GridControl_PoblacionesxDistribuidor
        Me.GridView_poblacionesxRepresentante.Name = "GridView_poblacionesxRepresentante"
        Me.GridView_poblacionesxRepresentante.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView_poblacionesxRepresentante.OptionsView.EnableAppearanceOddRow = True
        Me.GridView_poblacionesxRepresentante.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPOBLACION_DISTRIBUIDOR, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colPOBL_COD_DISTRIBUIDOR
        '
        Me.colPOBL_COD_DISTRIBUIDOR.Caption = "Cod Población Distribuidor"
        Me.colPOBL_COD_DISTRIBUIDOR.FieldName = "POBL_COD_DISTRIBUIDOR"
        Me.colPOBL_COD_DISTRIBUIDOR.Name = "colPOBL_COD_DISTRIBUIDOR"
        Me.colPOBL_COD_DISTRIBUIDOR.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colPOBL_COD_DISTRIBUIDOR.Visible = True
        Me.colPOBL_COD_DISTRIBUIDOR.VisibleIndex = 2
        Me.colPOBL_COD_DISTRIBUIDOR.Width = 172
        '
        'colPOBLACION_DISTRIBUIDOR
        '
        Me.colPOBLACION_DISTRIBUIDOR.Caption = "Población Distribuidor"
        Me.colPOBLACION_DISTRIBUIDOR.FieldName = "POBLACION_DISTRIBUIDOR"
        Me.colPOBLACION_DISTRIBUIDOR.Name = "colPOBLACION_DISTRIBUIDOR"
        Me.colPOBLACION_DISTRIBUIDOR.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colPOBLACION_DISTRIBUIDOR.Visible = True
        Me.colPOBLACION_DISTRIBUIDOR.VisibleIndex = 3
        Me.colPOBLACION_DISTRIBUIDOR.Width = 231
        '
        'colREGION_DISTRIBUIDOR
        '
        Me.colREGION_DISTRIBUIDOR.Caption = "Región Distribuidor"
        Me.colREGION_DISTRIBUIDOR.FieldName = "REGION_DISTRIBUIDOR"
        Me.colREGION_DISTRIBUIDOR.Name = "colREGION_DISTRIBUIDOR"
        Me.colREGION_DISTRIBUIDOR.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colREGION_DISTRIBUIDOR.Visible = True
        Me.colREGION_DISTRIBUIDOR.VisibleIndex = 1
        Me.colREGION_DISTRIBUIDOR.Width = 132
        '
        'colDISTRIBUIDOR1
        '
        Me.colDISTRIBUIDOR1.Caption = "Distribuidor"
        Me.colDISTRIBUIDOR1.ColumnEdit = Me.Repository_Combodistribuidores
        Me.colDISTRIBUIDOR1.FieldName = "DISTRIBUIDOR"
        Me.colDISTRIBUIDOR1.Name = "colDISTRIBUIDOR1"
        Me.colDISTRIBUIDOR1.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colDISTRIBUIDOR1.Visible = True
        Me.colDISTRIBUIDOR1.VisibleIndex = 0
        Me.colDISTRIBUIDOR1.Width = 155
        '
        'Repository_Combodistribuidores
        '
        Me.Repository_Combodistribuidores.AutoHeight = False
        Me.Repository_Combodistribuidores.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Repository_Combodistribuidores.DataSource = Me.TdistribuidoresBindingSource
        Me.Repository_Combodistribuidores.DisplayMember = "fantasiacomercial"
        Me.Repository_Combodistribuidores.Name = "Repository_Combodistribuidores"
        Me.Repository_Combodistribuidores.ValueMember = "distribuidor"
        '
        'RepositoryItemComboBox5
        '
        Me.RepositoryItemComboBox5.AutoHeight = False
        Me.RepositoryItemComboBox5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox5.Name = "RepositoryItemComboBox5"
        '
        'RepositoryItemPopupContainerEdit2
        '
        Me.RepositoryItemPopupContainerEdit2.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit2.Name = "RepositoryItemPopupContainerEdit2"
        '
        'RepositoryItemCheckedComboBoxEdit4
        '
        Me.RepositoryItemCheckedComboBoxEdit4.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit4.DataSource = Me.VITEMSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit4.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit4.Name = "RepositoryItemCheckedComboBoxEdit4"
        Me.RepositoryItemCheckedComboBoxEdit4.ValueMember = "ITEM_COD"
        '
        'xtp_conf_st_BloquesTerritoriales
        '
        Me.xtp_conf_st_BloquesTerritoriales.Controls.Add(Me.SplitContainerControl11)
        Me.xtp_conf_st_BloquesTerritoriales.ImageOptions.SvgImage = CType(resources.GetObject("xtp_conf_st_BloquesTerritoriales.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.xtp_conf_st_BloquesTerritoriales.Name = "xtp_conf_st_BloquesTerritoriales"
        Me.xtp_conf_st_BloquesTerritoriales.Size = New System.Drawing.Size(1628, 735)
        Me.xtp_conf_st_BloquesTerritoriales.Text = "Bloques territoriales"
        '
        'SplitContainerControl11
        '
        Me.SplitContainerControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl11.Horizontal = False
        Me.SplitContainerControl11.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl11.Name = "SplitContainerControl11"
        '
        'SplitContainerControl11.Panel1
        '
        Me.SplitContainerControl11.Panel1.Controls.Add(Me.btnRefreshBloquesTerritoriales)
        Me.SplitContainerControl11.Panel1.Controls.Add(Me.BindingNavigator21)
        Me.SplitContainerControl11.Panel1.MinSize = 33
        Me.SplitContainerControl11.Panel1.Text = "Panel1"
        '
        'SplitContainerControl11.Panel2
        '
        Me.SplitContainerControl11.Panel2.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl11.Panel2.Text = "Panel2"
        Me.SplitContainerControl11.Size = New System.Drawing.Size(1628, 735)
        Me.SplitContainerControl11.SplitterPosition = 40
        Me.SplitContainerControl11.TabIndex = 77
        Me.SplitContainerControl11.Text = "SplitContainerControl1"
        '
        'btnRefreshBloquesTerritoriales
        '
        Me.btnRefreshBloquesTerritoriales.Image = CType(resources.GetObject("btnRefreshBloquesTerritoriales.Image"), System.Drawing.Image)
        Me.btnRefreshBloquesTerritoriales.Location = New System.Drawing.Point(370, 8)
        Me.btnRefreshBloquesTerritoriales.Name = "btnRefreshBloquesTerritoriales"
        Me.btnRefreshBloquesTerritoriales.Size = New System.Drawing.Size(37, 32)
        Me.btnRefreshBloquesTerritoriales.TabIndex = 67
        Me.btnRefreshBloquesTerritoriales.UseVisualStyleBackColor = True
        '
        'BindingNavigator21
        '
        Me.BindingNavigator21.AddNewItem = Me.ToolStripButton192
        Me.BindingNavigator21.BindingSource = Me.TBRICKDDDBindingSource
        Me.BindingNavigator21.CountItem = Me.ToolStripLabel29
        Me.BindingNavigator21.DeleteItem = Me.ToolStripButton193
        Me.BindingNavigator21.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator21.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator21.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton194, Me.ToolStripButton195, Me.ToolStripSeparator87, Me.ToolStripTextBox29, Me.ToolStripLabel29, Me.ToolStripSeparator88, Me.ToolStripButton196, Me.ToolStripButton197, Me.ToolStripSeparator89, Me.ToolStripButton192, Me.ToolStripButton193, Me.ToolStripButton198, Me.btnBloquesTerritoriales})
        Me.BindingNavigator21.Location = New System.Drawing.Point(0, 13)
        Me.BindingNavigator21.MoveFirstItem = Me.ToolStripButton194
        Me.BindingNavigator21.MoveLastItem = Me.ToolStripButton197
        Me.BindingNavigator21.MoveNextItem = Me.ToolStripButton196
        Me.BindingNavigator21.MovePreviousItem = Me.ToolStripButton195
        Me.BindingNavigator21.Name = "BindingNavigator21"
        Me.BindingNavigator21.PositionItem = Me.ToolStripTextBox29
        Me.BindingNavigator21.Size = New System.Drawing.Size(1628, 27)
        Me.BindingNavigator21.TabIndex = 5
        Me.BindingNavigator21.Text = "BindingNavigator1"
        '
        'ToolStripButton192
        '
        Me.ToolStripButton192.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton192.Image = CType(resources.GetObject("ToolStripButton192.Image"), System.Drawing.Image)
        Me.ToolStripButton192.Name = "ToolStripButton192"
        Me.ToolStripButton192.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton192.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton192.Text = "Add new"
        '
        'TBRICKDDDBindingSource
        '
        Me.TBRICKDDDBindingSource.DataMember = "T_BRICK_DDD"
        Me.TBRICKDDDBindingSource.DataSource = Me.DS_T_BRICK_DDD
        '
        'DS_T_BRICK_DDD
        '
        Me.DS_T_BRICK_DDD.DataSetName = "DS_T_BRICK_DDD"
        Me.DS_T_BRICK_DDD.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel29
        '
        Me.ToolStripLabel29.Name = "ToolStripLabel29"
        Me.ToolStripLabel29.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel29.Text = "de {0}"
        Me.ToolStripLabel29.ToolTipText = "Total number of items"
        '
        'ToolStripButton193
        '
        Me.ToolStripButton193.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton193.Image = CType(resources.GetObject("ToolStripButton193.Image"), System.Drawing.Image)
        Me.ToolStripButton193.Name = "ToolStripButton193"
        Me.ToolStripButton193.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton193.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton193.Text = "Delete"
        '
        'ToolStripButton194
        '
        Me.ToolStripButton194.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton194.Image = CType(resources.GetObject("ToolStripButton194.Image"), System.Drawing.Image)
        Me.ToolStripButton194.Name = "ToolStripButton194"
        Me.ToolStripButton194.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton194.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton194.Text = "Move first"
        '
        'ToolStripButton195
        '
        Me.ToolStripButton195.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton195.Image = CType(resources.GetObject("ToolStripButton195.Image"), System.Drawing.Image)
        Me.ToolStripButton195.Name = "ToolStripButton195"
        Me.ToolStripButton195.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton195.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton195.Text = "Move previous"
        '
        'ToolStripSeparator87
        '
        Me.ToolStripSeparator87.Name = "ToolStripSeparator87"
        Me.ToolStripSeparator87.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox29
        '
        Me.ToolStripTextBox29.AccessibleName = "Position"
        Me.ToolStripTextBox29.AutoSize = False
        Me.ToolStripTextBox29.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox29.Name = "ToolStripTextBox29"
        Me.ToolStripTextBox29.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox29.Text = "0"
        Me.ToolStripTextBox29.ToolTipText = "Current position"
        '
        'ToolStripSeparator88
        '
        Me.ToolStripSeparator88.Name = "ToolStripSeparator88"
        Me.ToolStripSeparator88.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton196
        '
        Me.ToolStripButton196.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton196.Image = CType(resources.GetObject("ToolStripButton196.Image"), System.Drawing.Image)
        Me.ToolStripButton196.Name = "ToolStripButton196"
        Me.ToolStripButton196.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton196.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton196.Text = "Move next"
        '
        'ToolStripButton197
        '
        Me.ToolStripButton197.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton197.Image = CType(resources.GetObject("ToolStripButton197.Image"), System.Drawing.Image)
        Me.ToolStripButton197.Name = "ToolStripButton197"
        Me.ToolStripButton197.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton197.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton197.Text = "Move last"
        '
        'ToolStripSeparator89
        '
        Me.ToolStripSeparator89.Name = "ToolStripSeparator89"
        Me.ToolStripSeparator89.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton198
        '
        Me.ToolStripButton198.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton198.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton198.Name = "ToolStripButton198"
        Me.ToolStripButton198.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton198.Text = "ToolStripButton1"
        '
        'btnBloquesTerritoriales
        '
        Me.btnBloquesTerritoriales.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnBloquesTerritoriales.Image = CType(resources.GetObject("btnBloquesTerritoriales.Image"), System.Drawing.Image)
        Me.btnBloquesTerritoriales.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnBloquesTerritoriales.Name = "btnBloquesTerritoriales"
        Me.btnBloquesTerritoriales.Size = New System.Drawing.Size(24, 24)
        Me.btnBloquesTerritoriales.Text = "Grabar Información"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.TBRICKDDDBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView3
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox4, Me.RepositoryItemPopupContainerEdit5, Me.RepositoryItemCheckedComboBoxEdit128, Me.RepositoryItemCheckedComboBoxEdit126, Me.RepositoryItemCheckedComboBoxEdit127, Me.RepositoryItemSearchLookUpEdit_BricksPoblacion, Me.RepositoryItemGridLookUpEdit12})
        Me.GridControl1.Size = New System.Drawing.Size(1628, 689)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView3.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView3.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView3.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView3.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView3.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView3.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView3.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView3.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView3.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView3.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView3.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView3.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView3.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView3.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView3.Appearance.Empty.Options.UseBackColor = True
        Me.GridView3.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView3.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView3.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView3.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView3.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView3.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView3.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridView3.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView3.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView3.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView3.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView3.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView3.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
    End Sub

End Class
