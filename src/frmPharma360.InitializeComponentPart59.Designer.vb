Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart59()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.Preview.Options.UseBackColor = True
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.Preview.Options.UseForeColor = True
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.Row.Options.UseBackColor = True
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.Row.Options.UseForeColor = True
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_OpcionesxGrupo.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView_Seguridad_OpcionesxGrupo.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAssignID1, Me.colSecurityGroupID2, Me.colSecurityRightID})
        Me.GridView_Seguridad_OpcionesxGrupo.GridControl = Me.GridControl_Seguridad_OpcionesxGrupo
        Me.GridView_Seguridad_OpcionesxGrupo.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pesosegmento", Nothing, " ")})
        Me.GridView_Seguridad_OpcionesxGrupo.Name = "GridView_Seguridad_OpcionesxGrupo"
        Me.GridView_Seguridad_OpcionesxGrupo.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView_Seguridad_OpcionesxGrupo.OptionsView.EnableAppearanceOddRow = True
        Me.GridView_Seguridad_OpcionesxGrupo.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSecurityGroupID2, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSecurityRightID, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colAssignID1
        '
        Me.colAssignID1.Caption = "Id"
        Me.colAssignID1.FieldName = "AssignID"
        Me.colAssignID1.Name = "colAssignID1"
        Me.colAssignID1.OptionsColumn.ReadOnly = True
        Me.colAssignID1.Width = 34
        '
        'colSecurityGroupID2
        '
        Me.colSecurityGroupID2.Caption = "Grupo"
        Me.colSecurityGroupID2.ColumnEdit = Me.RepositoryItemCheckedComboBox_GrupoSeguridad
        Me.colSecurityGroupID2.FieldName = "SecurityGroupID"
        Me.colSecurityGroupID2.Name = "colSecurityGroupID2"
        Me.colSecurityGroupID2.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colSecurityGroupID2.Visible = True
        Me.colSecurityGroupID2.VisibleIndex = 0
        Me.colSecurityGroupID2.Width = 113
        '
        'RepositoryItemCheckedComboBox_GrupoSeguridad
        '
        Me.RepositoryItemCheckedComboBox_GrupoSeguridad.AutoHeight = False
        Me.RepositoryItemCheckedComboBox_GrupoSeguridad.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBox_GrupoSeguridad.DataSource = Me.SecurityGroupsBindingSource
        Me.RepositoryItemCheckedComboBox_GrupoSeguridad.DisplayMember = "Name"
        Me.RepositoryItemCheckedComboBox_GrupoSeguridad.Name = "RepositoryItemCheckedComboBox_GrupoSeguridad"
        Me.RepositoryItemCheckedComboBox_GrupoSeguridad.ValueMember = "SecurityGroupID"
        '
        'colSecurityRightID
        '
        Me.colSecurityRightID.Caption = "Opción Sistema"
        Me.colSecurityRightID.ColumnEdit = Me.RepositoryItemSearchLookUpEdit_MoludoSeguridadP360
        Me.colSecurityRightID.FieldName = "SecurityRightID"
        Me.colSecurityRightID.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colSecurityRightID.Name = "colSecurityRightID"
        Me.colSecurityRightID.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colSecurityRightID.Visible = True
        Me.colSecurityRightID.VisibleIndex = 1
        Me.colSecurityRightID.Width = 454
        '
        'RepositoryItemSearchLookUpEdit_MoludoSeguridadP360
        '
        Me.RepositoryItemSearchLookUpEdit_MoludoSeguridadP360.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit_MoludoSeguridadP360.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit_MoludoSeguridadP360.DataSource = Me.VappSecurityRightBindingSource
        Me.RepositoryItemSearchLookUpEdit_MoludoSeguridadP360.DisplayMember = "modulo"
        Me.RepositoryItemSearchLookUpEdit_MoludoSeguridadP360.Name = "RepositoryItemSearchLookUpEdit_MoludoSeguridadP360"
        Me.RepositoryItemSearchLookUpEdit_MoludoSeguridadP360.PopupView = Me.GridView9
        Me.RepositoryItemSearchLookUpEdit_MoludoSeguridadP360.ValueMember = "SecurityRightID"
        '
        'VappSecurityRightBindingSource
        '
        Me.VappSecurityRightBindingSource.DataMember = "v_app_SecurityRight"
        Me.VappSecurityRightBindingSource.DataSource = Me.DS_v_app_SecurityRight
        '
        'DS_v_app_SecurityRight
        '
        Me.DS_v_app_SecurityRight.DataSetName = "DS_v_app_SecurityRight"
        Me.DS_v_app_SecurityRight.EnforceConstraints = False
        Me.DS_v_app_SecurityRight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView9
        '
        Me.GridView9.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colmodulo})
        Me.GridView9.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView9.Name = "GridView9"
        Me.GridView9.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView9.OptionsView.ShowGroupPanel = False
        '
        'colmodulo
        '
        Me.colmodulo.Caption = "Módulo asignado P360°"
        Me.colmodulo.FieldName = "modulo"
        Me.colmodulo.Name = "colmodulo"
        Me.colmodulo.Visible = True
        Me.colmodulo.VisibleIndex = 0
        '
        'RepositoryItemComboBox53
        '
        Me.RepositoryItemComboBox53.AutoHeight = False
        Me.RepositoryItemComboBox53.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox53.Name = "RepositoryItemComboBox53"
        '
        'RepositoryItemPopupContainerEdit19
        '
        Me.RepositoryItemPopupContainerEdit19.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit19.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit19.Name = "RepositoryItemPopupContainerEdit19"
        '
        'RepositoryItemCheckedComboBoxEdit94
        '
        Me.RepositoryItemCheckedComboBoxEdit94.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit94.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit94.DataSource = Me.VITEMSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit94.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit94.Name = "RepositoryItemCheckedComboBoxEdit94"
        Me.RepositoryItemCheckedComboBoxEdit94.ValueMember = "ITEM_COD"
        '
        'RepositoryItemCheckedComboBoxEdit95
        '
        Me.RepositoryItemCheckedComboBoxEdit95.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit95.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit95.DataSource = Me.TdistribuidoresBindingSource
        Me.RepositoryItemCheckedComboBoxEdit95.DisplayMember = "fantasiacomercial"
        Me.RepositoryItemCheckedComboBoxEdit95.Name = "RepositoryItemCheckedComboBoxEdit95"
        Me.RepositoryItemCheckedComboBoxEdit95.ValueMember = "distribuidor"
        '
        'RepositoryItemCheckedComboBoxEdit96
        '
        Me.RepositoryItemCheckedComboBoxEdit96.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit96.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit96.DataSource = Me.VINTERFASEPOBLACIONBindingSource1
        Me.RepositoryItemCheckedComboBoxEdit96.DisplayMember = "POBLACION"
        Me.RepositoryItemCheckedComboBoxEdit96.Name = "RepositoryItemCheckedComboBoxEdit96"
        Me.RepositoryItemCheckedComboBoxEdit96.ValueMember = "POBL_COD"
        '
        'RepositoryItemComboBox54
        '
        Me.RepositoryItemComboBox54.AutoHeight = False
        Me.RepositoryItemComboBox54.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox54.Name = "RepositoryItemComboBox54"
        '
        'RepositoryItemComboBox55
        '
        Me.RepositoryItemComboBox55.AutoHeight = False
        Me.RepositoryItemComboBox55.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox55.Name = "RepositoryItemComboBox55"
        '
        'RepositoryItemGridLookUpEdit15
        '
        Me.RepositoryItemGridLookUpEdit15.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit15.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit15.DataSource = Me.VVERSIONPAGOSBindingSource
        Me.RepositoryItemGridLookUpEdit15.DisplayMember = "descripcion"
        Me.RepositoryItemGridLookUpEdit15.Name = "RepositoryItemGridLookUpEdit15"
        Me.RepositoryItemGridLookUpEdit15.PopupView = Me.GridView37
        Me.RepositoryItemGridLookUpEdit15.ValueMember = "cod_versionpagos"
        '
        'GridView37
        '
        Me.GridView37.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView37.Name = "GridView37"
        Me.GridView37.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView37.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemGridLookUpEdit16
        '
        Me.RepositoryItemGridLookUpEdit16.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit16.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit16.DataSource = Me.TSEGMENTOSBindingSource
        Me.RepositoryItemGridLookUpEdit16.DisplayMember = "DES_SEGMENTO"
        Me.RepositoryItemGridLookUpEdit16.Name = "RepositoryItemGridLookUpEdit16"
        Me.RepositoryItemGridLookUpEdit16.PopupView = Me.GridView38
        Me.RepositoryItemGridLookUpEdit16.ValueMember = "COD_SEG"
        '
        'GridView38
        '
        Me.GridView38.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView38.Name = "GridView38"
        Me.GridView38.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView38.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemComboBox56
        '
        Me.RepositoryItemComboBox56.AutoHeight = False
        Me.RepositoryItemComboBox56.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox56.Name = "RepositoryItemComboBox56"
        '
        'RepositoryItemCheckedComboBoxEdit97
        '
        Me.RepositoryItemCheckedComboBoxEdit97.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit97.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit97.DataSource = Me.VTABLAPAGOSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit97.DisplayMember = "descripcion"
        Me.RepositoryItemCheckedComboBoxEdit97.Name = "RepositoryItemCheckedComboBoxEdit97"
        Me.RepositoryItemCheckedComboBoxEdit97.ValueMember = "cod_tablapagos"
        '
        'RepositoryItemCheckedComboBoxEdit98
        '
        Me.RepositoryItemCheckedComboBoxEdit98.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit98.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit98.DataSource = Me.VVERSIONPAGOSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit98.DisplayMember = "descripcion"
        Me.RepositoryItemCheckedComboBoxEdit98.Name = "RepositoryItemCheckedComboBoxEdit98"
        Me.RepositoryItemCheckedComboBoxEdit98.ValueMember = "cod_versionpagos"
        '
        'RepositoryItemCheckedComboBoxEdit99
        '
        Me.RepositoryItemCheckedComboBoxEdit99.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit99.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit99.DataSource = Me.TSEGMENTOSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit99.DisplayMember = "DES_SEGMENTO"
        Me.RepositoryItemCheckedComboBoxEdit99.Name = "RepositoryItemCheckedComboBoxEdit99"
        Me.RepositoryItemCheckedComboBoxEdit99.ValueMember = "COD_SEG"
        '
        'RepositoryItemCheckedComboBoxEdit100
        '
        Me.RepositoryItemCheckedComboBoxEdit100.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit100.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit100.DataSource = Me.VTABLAPAGOSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit100.DisplayMember = "descripcion"
        Me.RepositoryItemCheckedComboBoxEdit100.Name = "RepositoryItemCheckedComboBoxEdit100"
        Me.RepositoryItemCheckedComboBoxEdit100.ValueMember = "cod_tablapagos"
        '
        'RepositoryItemCheckedComboBoxEdit103
        '
        Me.RepositoryItemCheckedComboBoxEdit103.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit103.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit103.DataSource = Me.VappSecurityRightBindingSource
        Me.RepositoryItemCheckedComboBoxEdit103.DisplayMember = "modulo"
        Me.RepositoryItemCheckedComboBoxEdit103.Name = "RepositoryItemCheckedComboBoxEdit103"
        Me.RepositoryItemCheckedComboBoxEdit103.ValueMember = "SecurityRightID"
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.RepositoryItemLookUpEdit2.DataSource = Me.VappSecurityRightBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "modulo"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.RepositoryItemLookUpEdit2.ValueMember = "SecurityRightID"
        '
        'BindingNavigator14
        '
        Me.BindingNavigator14.AddNewItem = Me.ToolStripButton141
        Me.BindingNavigator14.BindingSource = Me.SecurityGroupsBindingSource
        Me.BindingNavigator14.CountItem = Me.ToolStripLabel21
        Me.BindingNavigator14.DeleteItem = Me.ToolStripButton142
        Me.BindingNavigator14.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator14.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator14.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton143, Me.ToolStripButton144, Me.ToolStripSeparator61, Me.ToolStripTextBox21, Me.ToolStripLabel21, Me.ToolStripSeparator62, Me.ToolStripButton145, Me.ToolStripButton146, Me.ToolStripSeparator63, Me.ToolStripButton141, Me.ToolStripButton142, Me.btnGrabarSeguridad_Grupos})
        Me.BindingNavigator14.Location = New System.Drawing.Point(3, 260)
        Me.BindingNavigator14.MoveFirstItem = Me.ToolStripButton143
        Me.BindingNavigator14.MoveLastItem = Me.ToolStripButton146
        Me.BindingNavigator14.MoveNextItem = Me.ToolStripButton145
        Me.BindingNavigator14.MovePreviousItem = Me.ToolStripButton144
        Me.BindingNavigator14.Name = "BindingNavigator14"
        Me.BindingNavigator14.PositionItem = Me.ToolStripTextBox21
        Me.BindingNavigator14.Size = New System.Drawing.Size(267, 27)
        Me.BindingNavigator14.TabIndex = 91
        Me.BindingNavigator14.Text = "BindingNavigator1"
        '
        'ToolStripButton141
        '
        Me.ToolStripButton141.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton141.Image = CType(resources.GetObject("ToolStripButton141.Image"), System.Drawing.Image)
        Me.ToolStripButton141.Name = "ToolStripButton141"
        Me.ToolStripButton141.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton141.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton141.Text = "Add new"
        '
        'ToolStripLabel21
        '
        Me.ToolStripLabel21.Name = "ToolStripLabel21"
        Me.ToolStripLabel21.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel21.Text = "de {0}"
        Me.ToolStripLabel21.ToolTipText = "Total number of items"
        '
        'ToolStripButton142
        '
        Me.ToolStripButton142.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton142.Image = CType(resources.GetObject("ToolStripButton142.Image"), System.Drawing.Image)
        Me.ToolStripButton142.Name = "ToolStripButton142"
        Me.ToolStripButton142.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton142.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton142.Text = "Delete"
        '
        'ToolStripButton143
        '
        Me.ToolStripButton143.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton143.Image = CType(resources.GetObject("ToolStripButton143.Image"), System.Drawing.Image)
        Me.ToolStripButton143.Name = "ToolStripButton143"
        Me.ToolStripButton143.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton143.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton143.Text = "Move first"
        '
        'ToolStripButton144
        '
        Me.ToolStripButton144.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton144.Image = CType(resources.GetObject("ToolStripButton144.Image"), System.Drawing.Image)
        Me.ToolStripButton144.Name = "ToolStripButton144"
        Me.ToolStripButton144.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton144.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton144.Text = "Move previous"
        '
        'ToolStripSeparator61
        '
        Me.ToolStripSeparator61.Name = "ToolStripSeparator61"
        Me.ToolStripSeparator61.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox21
        '
        Me.ToolStripTextBox21.AccessibleName = "Position"
        Me.ToolStripTextBox21.AutoSize = False
        Me.ToolStripTextBox21.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox21.Name = "ToolStripTextBox21"
        Me.ToolStripTextBox21.Size = New System.Drawing.Size(30, 23)
        Me.ToolStripTextBox21.Text = "0"
        Me.ToolStripTextBox21.ToolTipText = "Current position"
        '
        'ToolStripSeparator62
        '
        Me.ToolStripSeparator62.Name = "ToolStripSeparator62"
        Me.ToolStripSeparator62.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton145
        '
        Me.ToolStripButton145.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton145.Image = CType(resources.GetObject("ToolStripButton145.Image"), System.Drawing.Image)
        Me.ToolStripButton145.Name = "ToolStripButton145"
        Me.ToolStripButton145.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton145.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton145.Text = "Move next"
        '
        'ToolStripButton146
        '
        Me.ToolStripButton146.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton146.Image = CType(resources.GetObject("ToolStripButton146.Image"), System.Drawing.Image)
        Me.ToolStripButton146.Name = "ToolStripButton146"
        Me.ToolStripButton146.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton146.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton146.Text = "Move last"
        '
        'ToolStripSeparator63
        '
        Me.ToolStripSeparator63.Name = "ToolStripSeparator63"
        Me.ToolStripSeparator63.Size = New System.Drawing.Size(6, 27)
        '
        'btnGrabarSeguridad_Grupos
        '
        Me.btnGrabarSeguridad_Grupos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabarSeguridad_Grupos.Image = CType(resources.GetObject("btnGrabarSeguridad_Grupos.Image"), System.Drawing.Image)
        Me.btnGrabarSeguridad_Grupos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabarSeguridad_Grupos.Name = "btnGrabarSeguridad_Grupos"
        Me.btnGrabarSeguridad_Grupos.Size = New System.Drawing.Size(24, 24)
        Me.btnGrabarSeguridad_Grupos.Text = "Grabar Información"
        '
        'GridControl_Seguridad_Grupos
        '
        Me.GridControl_Seguridad_Grupos.DataSource = Me.SecurityGroupsBindingSource
        Me.GridControl_Seguridad_Grupos.Location = New System.Drawing.Point(0, 288)
        Me.GridControl_Seguridad_Grupos.MainView = Me.GridView_Seguridad_Grupos
        Me.GridControl_Seguridad_Grupos.Name = "GridControl_Seguridad_Grupos"
        Me.GridControl_Seguridad_Grupos.Size = New System.Drawing.Size(386, 372)
        Me.GridControl_Seguridad_Grupos.TabIndex = 89
        Me.GridControl_Seguridad_Grupos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView_Seguridad_Grupos})
        '
        'GridView_Seguridad_Grupos
        '
        Me.GridView_Seguridad_Grupos.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView_Seguridad_Grupos.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView_Seguridad_Grupos.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView_Seguridad_Grupos.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView_Seguridad_Grupos.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView_Seguridad_Grupos.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView_Seguridad_Grupos.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView_Seguridad_Grupos.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView_Seguridad_Grupos.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.Empty.Options.UseBackColor = True
        Me.GridView_Seguridad_Grupos.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView_Seguridad_Grupos.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_Seguridad_Grupos.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_Seguridad_Grupos.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView_Seguridad_Grupos.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView_Seguridad_Grupos.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_Seguridad_Grupos.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_Seguridad_Grupos.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView_Seguridad_Grupos.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView_Seguridad_Grupos.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView_Seguridad_Grupos.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_Seguridad_Grupos.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_Seguridad_Grupos.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView_Seguridad_Grupos.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView_Seguridad_Grupos.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView_Seguridad_Grupos.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_Seguridad_Grupos.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView_Seguridad_Grupos.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView_Seguridad_Grupos.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_Seguridad_Grupos.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView_Seguridad_Grupos.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView_Seguridad_Grupos.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView_Seguridad_Grupos.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_Seguridad_Grupos.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView_Seguridad_Grupos.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView_Seguridad_Grupos.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView_Seguridad_Grupos.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView_Seguridad_Grupos.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView_Seguridad_Grupos.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView_Seguridad_Grupos.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView_Seguridad_Grupos.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView_Seguridad_Grupos.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_Seguridad_Grupos.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_Seguridad_Grupos.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView_Seguridad_Grupos.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView_Seguridad_Grupos.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView_Seguridad_Grupos.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView_Seguridad_Grupos.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView_Seguridad_Grupos.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView_Seguridad_Grupos.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_Seguridad_Grupos.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_Seguridad_Grupos.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView_Seguridad_Grupos.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView_Seguridad_Grupos.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView_Seguridad_Grupos.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView_Seguridad_Grupos.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView_Seguridad_Grupos.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView_Seguridad_Grupos.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView_Seguridad_Grupos.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView_Seguridad_Grupos.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView_Seguridad_Grupos.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_Seguridad_Grupos.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView_Seguridad_Grupos.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView_Seguridad_Grupos.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView_Seguridad_Grupos.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView_Seguridad_Grupos.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.Preview.Options.UseBackColor = True
        Me.GridView_Seguridad_Grupos.Appearance.Preview.Options.UseForeColor = True
        Me.GridView_Seguridad_Grupos.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView_Seguridad_Grupos.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView_Seguridad_Grupos.Appearance.Row.Options.UseBackColor = True
        Me.GridView_Seguridad_Grupos.Appearance.Row.Options.UseForeColor = True
        Me.GridView_Seguridad_Grupos.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView_Seguridad_Grupos.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView_Seguridad_Grupos.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_Seguridad_Grupos.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView_Seguridad_Grupos.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView_Seguridad_Grupos.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_Grupos.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView_Seguridad_Grupos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSecurityGroupID, Me.colName, Me.colDisplayName})
        Me.GridView_Seguridad_Grupos.GridControl = Me.GridControl_Seguridad_Grupos
        Me.GridView_Seguridad_Grupos.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pesosegmento", Nothing, "d")})
        Me.GridView_Seguridad_Grupos.Name = "GridView_Seguridad_Grupos"
        Me.GridView_Seguridad_Grupos.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView_Seguridad_Grupos.OptionsView.EnableAppearanceOddRow = True
        Me.GridView_Seguridad_Grupos.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colName, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDisplayName, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colSecurityGroupID
        '
        Me.colSecurityGroupID.Caption = "Id"
        Me.colSecurityGroupID.FieldName = "SecurityGroupID"
        Me.colSecurityGroupID.Name = "colSecurityGroupID"
        Me.colSecurityGroupID.OptionsColumn.ReadOnly = True
        Me.colSecurityGroupID.Width = 34
        '
        'colName
        '
        Me.colName.Caption = "Grupo"
        Me.colName.FieldName = "Name"
        Me.colName.Name = "colName"
        Me.colName.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 0
        Me.colName.Width = 87
        '
        'colDisplayName
        '
        Me.colDisplayName.Caption = "Descripción Grupo"
        Me.colDisplayName.FieldName = "DisplayName"
        Me.colDisplayName.Name = "colDisplayName"
        Me.colDisplayName.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colDisplayName.Visible = True
        Me.colDisplayName.VisibleIndex = 1
        Me.colDisplayName.Width = 180
        '
        'GridControl_Seguridad_UsuariosxGrupo
        '
        Me.GridControl_Seguridad_UsuariosxGrupo.DataSource = Me.SecurityGroupAssignsBindingSource
        Me.GridControl_Seguridad_UsuariosxGrupo.Location = New System.Drawing.Point(387, 288)
        Me.GridControl_Seguridad_UsuariosxGrupo.MainView = Me.GridView_Seguridad_UsuariosxGrupo
        Me.GridControl_Seguridad_UsuariosxGrupo.Name = "GridControl_Seguridad_UsuariosxGrupo"
        Me.GridControl_Seguridad_UsuariosxGrupo.Size = New System.Drawing.Size(358, 372)
        Me.GridControl_Seguridad_UsuariosxGrupo.TabIndex = 92
        Me.GridControl_Seguridad_UsuariosxGrupo.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView_Seguridad_UsuariosxGrupo})
        '
        'GridView_Seguridad_UsuariosxGrupo
        '
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.Empty.Options.UseBackColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridView_Seguridad_UsuariosxGrupo.Appearance.OddRow.BackColor2 = System.Drawing.Color.White

    End Sub

End Class
