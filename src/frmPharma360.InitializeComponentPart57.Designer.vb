Imports DevExpress.XtraGrid

Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart57()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim GridFormatRule22 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression22 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Me.GridView3.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView3.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView3.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView3.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView3.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView3.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridView3.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView3.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView3.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridView3.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView3.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView3.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView3.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView3.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView3.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView3.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView3.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView3.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView3.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView3.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView3.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView3.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView3.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView3.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView3.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView3.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView3.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView3.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridView3.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView3.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView3.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView3.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView3.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView3.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView3.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView3.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView3.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView3.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView3.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView3.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView3.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView3.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView3.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView3.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView3.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView3.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView3.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView3.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView3.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView3.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView3.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView3.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridView3.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView3.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView3.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView3.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView3.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView3.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView3.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView3.Appearance.Preview.Options.UseBackColor = True
        Me.GridView3.Appearance.Preview.Options.UseForeColor = True
        Me.GridView3.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView3.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.Row.Options.UseBackColor = True
        Me.GridView3.Appearance.Row.Options.UseForeColor = True
        Me.GridView3.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView3.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView3.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView3.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridView3.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView3.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView3.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView3.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView3.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcod_brick1, Me.colbrick3, Me.colciudad2, Me.colprovincia1, Me.colpobl_cod4})
        GridFormatRule22.Column = Me.colpobl_cod4
        GridFormatRule22.ColumnApplyTo = Me.colpobl_cod4
        GridFormatRule22.Name = "Format0"
        FormatConditionRuleExpression22.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression22.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression22.Expression = "IsNullOrEmpty([pobl_cod]) Or [pobl_cod] = '9999'"
        GridFormatRule22.Rule = FormatConditionRuleExpression22
        Me.GridView3.FormatRules.Add(GridFormatRule22)
        Me.GridView3.GridControl = Me.GridControl1
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView3.OptionsView.EnableAppearanceOddRow = True
        Me.GridView3.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colbrick3, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colcod_brick1
        '
        Me.colcod_brick1.Caption = "Código Bloque territorial"
        Me.colcod_brick1.FieldName = "cod_brick"
        Me.colcod_brick1.Name = "colcod_brick1"
        Me.colcod_brick1.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colcod_brick1.Visible = True
        Me.colcod_brick1.VisibleIndex = 0
        Me.colcod_brick1.Width = 155
        '
        'colbrick3
        '
        Me.colbrick3.Caption = "Bloque territorial"
        Me.colbrick3.FieldName = "brick"
        Me.colbrick3.Name = "colbrick3"
        Me.colbrick3.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colbrick3.Visible = True
        Me.colbrick3.VisibleIndex = 1
        Me.colbrick3.Width = 265
        '
        'colciudad2
        '
        Me.colciudad2.Caption = "Ciudad/Zona (referencia)"
        Me.colciudad2.FieldName = "ciudad"
        Me.colciudad2.Name = "colciudad2"
        Me.colciudad2.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colciudad2.Visible = True
        Me.colciudad2.VisibleIndex = 2
        Me.colciudad2.Width = 200
        '
        'colprovincia1
        '
        Me.colprovincia1.Caption = "Provincia/Región (referencia)"
        Me.colprovincia1.FieldName = "provincia"
        Me.colprovincia1.Name = "colprovincia1"
        Me.colprovincia1.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colprovincia1.Visible = True
        Me.colprovincia1.VisibleIndex = 3
        Me.colprovincia1.Width = 184
        '
        'RepositoryItemComboBox4
        '
        Me.RepositoryItemComboBox4.AutoHeight = False
        Me.RepositoryItemComboBox4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox4.Name = "RepositoryItemComboBox4"
        '
        'RepositoryItemPopupContainerEdit5
        '
        Me.RepositoryItemPopupContainerEdit5.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit5.Name = "RepositoryItemPopupContainerEdit5"
        '
        'RepositoryItemCheckedComboBoxEdit128
        '
        Me.RepositoryItemCheckedComboBoxEdit128.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit128.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit128.DataSource = Me.VITEMSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit128.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit128.Name = "RepositoryItemCheckedComboBoxEdit128"
        Me.RepositoryItemCheckedComboBoxEdit128.ValueMember = "ITEM_COD"
        '
        'RepositoryItemCheckedComboBoxEdit126
        '
        Me.RepositoryItemCheckedComboBoxEdit126.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit126.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit126.DataSource = Me.TdistribuidoresBindingSource
        Me.RepositoryItemCheckedComboBoxEdit126.DisplayMember = "fantasiacomercial"
        Me.RepositoryItemCheckedComboBoxEdit126.Name = "RepositoryItemCheckedComboBoxEdit126"
        Me.RepositoryItemCheckedComboBoxEdit126.ValueMember = "distribuidor"
        '
        'RepositoryItemCheckedComboBoxEdit127
        '
        Me.RepositoryItemCheckedComboBoxEdit127.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit127.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit127.DataSource = Me.VINTERFASEPOBLACIONBindingSource1
        Me.RepositoryItemCheckedComboBoxEdit127.DisplayMember = "POBLACION"
        Me.RepositoryItemCheckedComboBoxEdit127.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit127.Name = "RepositoryItemCheckedComboBoxEdit127"
        Me.RepositoryItemCheckedComboBoxEdit127.ValueMember = "POBL_COD"
        '
        'RepositoryItemGridLookUpEdit12
        '
        Me.RepositoryItemGridLookUpEdit12.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit12.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit12.DataSource = Me.VINTERFASEPOBLACIONBindingSource1
        Me.RepositoryItemGridLookUpEdit12.DisplayMember = "POBLACION"
        Me.RepositoryItemGridLookUpEdit12.Name = "RepositoryItemGridLookUpEdit12"
        Me.RepositoryItemGridLookUpEdit12.PopupView = Me.RepositoryItemGridLookUpEdit12View
        Me.RepositoryItemGridLookUpEdit12.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemGridLookUpEdit12.ValueMember = "POBL_COD"
        '
        'RepositoryItemGridLookUpEdit12View
        '
        Me.RepositoryItemGridLookUpEdit12View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemGridLookUpEdit12View.Name = "RepositoryItemGridLookUpEdit12View"
        Me.RepositoryItemGridLookUpEdit12View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemGridLookUpEdit12View.OptionsView.ShowGroupPanel = False
        '
        'xtp_conf_ConfParametros
        '
        Me.xtp_conf_ConfParametros.Controls.Add(Me.SplitContainerControl_ConfiguracionParametros)
        Me.xtp_conf_ConfParametros.ImageOptions.SvgImage = CType(resources.GetObject("xtp_conf_ConfParametros.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.xtp_conf_ConfParametros.Name = "xtp_conf_ConfParametros"
        Me.xtp_conf_ConfParametros.Size = New System.Drawing.Size(1628, 735)
        Me.xtp_conf_ConfParametros.Text = "Configuración Parametros"
        '
        'SplitContainerControl_ConfiguracionParametros
        '
        Me.SplitContainerControl_ConfiguracionParametros.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl_ConfiguracionParametros.Horizontal = False
        Me.SplitContainerControl_ConfiguracionParametros.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl_ConfiguracionParametros.Name = "SplitContainerControl_ConfiguracionParametros"
        '
        'SplitContainerControl_ConfiguracionParametros.Panel1
        '
        Me.SplitContainerControl_ConfiguracionParametros.Panel1.Controls.Add(Me.SplitContainerControl_ConfiguracionParametros_A)
        Me.SplitContainerControl_ConfiguracionParametros.Panel1.MinSize = 33
        Me.SplitContainerControl_ConfiguracionParametros.Panel1.Text = "Panel1"
        '
        'SplitContainerControl_ConfiguracionParametros.Panel2
        '
        Me.SplitContainerControl_ConfiguracionParametros.Panel2.Controls.Add(Me.SplitContainerControl_ConfiguracionParametros_B)
        Me.SplitContainerControl_ConfiguracionParametros.Panel2.Text = "Panel2"
        Me.SplitContainerControl_ConfiguracionParametros.Size = New System.Drawing.Size(1628, 735)
        Me.SplitContainerControl_ConfiguracionParametros.SplitterPosition = 261
        Me.SplitContainerControl_ConfiguracionParametros.TabIndex = 81
        Me.SplitContainerControl_ConfiguracionParametros.Text = "SplitContainerControl_ConfiguracionParametros"
        '
        'SplitContainerControl_ConfiguracionParametros_A
        '
        Me.SplitContainerControl_ConfiguracionParametros_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl_ConfiguracionParametros_A.Horizontal = False
        Me.SplitContainerControl_ConfiguracionParametros_A.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl_ConfiguracionParametros_A.Name = "SplitContainerControl_ConfiguracionParametros_A"
        '
        'SplitContainerControl_ConfiguracionParametros_A.Panel1
        '
        Me.SplitContainerControl_ConfiguracionParametros_A.Panel1.Appearance.BackColor = System.Drawing.Color.Snow
        Me.SplitContainerControl_ConfiguracionParametros_A.Panel1.Appearance.Options.UseBackColor = True
        Me.SplitContainerControl_ConfiguracionParametros_A.Panel1.Controls.Add(Me.TextEdit3)
        Me.SplitContainerControl_ConfiguracionParametros_A.Panel1.Text = "Panel1"
        '
        'SplitContainerControl_ConfiguracionParametros_A.Panel2
        '
        Me.SplitContainerControl_ConfiguracionParametros_A.Panel2.Controls.Add(Me.BindingNavigator11)
        Me.SplitContainerControl_ConfiguracionParametros_A.Panel2.Controls.Add(Me.btnrefrescarParametrosyBases)
        Me.SplitContainerControl_ConfiguracionParametros_A.Panel2.Controls.Add(Me.GridControl_ConfiguracionParametros)
        Me.SplitContainerControl_ConfiguracionParametros_A.Panel2.Text = "Panel2"
        Me.SplitContainerControl_ConfiguracionParametros_A.Size = New System.Drawing.Size(1628, 261)
        Me.SplitContainerControl_ConfiguracionParametros_A.SplitterPosition = 35
        Me.SplitContainerControl_ConfiguracionParametros_A.TabIndex = 81
        '
        'TextEdit3
        '
        Me.TextEdit3.EditValue = "CONFIGURACION DE PARAMETROS GENERALES"
        Me.TextEdit3.Location = New System.Drawing.Point(403, 8)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit3.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit3.Size = New System.Drawing.Size(576, 22)
        Me.TextEdit3.TabIndex = 1
        '
        'BindingNavigator11
        '
        Me.BindingNavigator11.AddNewItem = Me.ToolStripButton71
        Me.BindingNavigator11.BindingSource = Me.TPARAMETROSBindingSource
        Me.BindingNavigator11.CountItem = Me.ToolStripLabel11
        Me.BindingNavigator11.DeleteItem = Me.ToolStripButton72
        Me.BindingNavigator11.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator11.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator11.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton73, Me.ToolStripButton74, Me.ToolStripSeparator31, Me.ToolStripTextBox11, Me.ToolStripLabel11, Me.ToolStripSeparator32, Me.ToolStripButton75, Me.ToolStripButton76, Me.ToolStripSeparator33, Me.ToolStripButton71, Me.ToolStripButton72, Me.ToolStripButton77, Me.btnGrabarParametrosGeneralesSistema})
        Me.BindingNavigator11.Location = New System.Drawing.Point(16, 5)
        Me.BindingNavigator11.MoveFirstItem = Me.ToolStripButton73
        Me.BindingNavigator11.MoveLastItem = Me.ToolStripButton76
        Me.BindingNavigator11.MoveNextItem = Me.ToolStripButton75
        Me.BindingNavigator11.MovePreviousItem = Me.ToolStripButton74
        Me.BindingNavigator11.Name = "BindingNavigator11"
        Me.BindingNavigator11.PositionItem = Me.ToolStripTextBox11
        Me.BindingNavigator11.Size = New System.Drawing.Size(262, 27)
        Me.BindingNavigator11.TabIndex = 79
        Me.BindingNavigator11.Text = "BindingNavigator1"
        '
        'ToolStripButton71
        '
        Me.ToolStripButton71.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton71.Image = CType(resources.GetObject("ToolStripButton71.Image"), System.Drawing.Image)
        Me.ToolStripButton71.Name = "ToolStripButton71"
        Me.ToolStripButton71.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton71.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton71.Text = "Add new"
        Me.ToolStripButton71.Visible = False
        '
        'TPARAMETROSBindingSource
        '
        Me.TPARAMETROSBindingSource.DataMember = "T_PARAMETROS"
        Me.TPARAMETROSBindingSource.DataSource = Me.DS_t_parametros_ADMIN
        '
        'DS_t_parametros_ADMIN
        '
        Me.DS_t_parametros_ADMIN.DataSetName = "DS_t_parametros_ADMIN"
        Me.DS_t_parametros_ADMIN.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel11
        '
        Me.ToolStripLabel11.Name = "ToolStripLabel11"
        Me.ToolStripLabel11.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel11.Text = "de {0}"
        Me.ToolStripLabel11.ToolTipText = "Total number of items"
        '
        'ToolStripButton72
        '
        Me.ToolStripButton72.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton72.Image = CType(resources.GetObject("ToolStripButton72.Image"), System.Drawing.Image)
        Me.ToolStripButton72.Name = "ToolStripButton72"
        Me.ToolStripButton72.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton72.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton72.Text = "Delete"
        Me.ToolStripButton72.Visible = False
        '
        'ToolStripButton73
        '
        Me.ToolStripButton73.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton73.Image = CType(resources.GetObject("ToolStripButton73.Image"), System.Drawing.Image)
        Me.ToolStripButton73.Name = "ToolStripButton73"
        Me.ToolStripButton73.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton73.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton73.Text = "Move first"
        '
        'ToolStripButton74
        '
        Me.ToolStripButton74.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton74.Image = CType(resources.GetObject("ToolStripButton74.Image"), System.Drawing.Image)
        Me.ToolStripButton74.Name = "ToolStripButton74"
        Me.ToolStripButton74.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton74.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton74.Text = "Move previous"
        '
        'ToolStripSeparator31
        '
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        Me.ToolStripSeparator31.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox11
        '
        Me.ToolStripTextBox11.AccessibleName = "Position"
        Me.ToolStripTextBox11.AutoSize = False
        Me.ToolStripTextBox11.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox11.Name = "ToolStripTextBox11"
        Me.ToolStripTextBox11.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox11.Text = "0"
        Me.ToolStripTextBox11.ToolTipText = "Current position"
        '
        'ToolStripSeparator32
        '
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        Me.ToolStripSeparator32.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton75
        '
        Me.ToolStripButton75.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton75.Image = CType(resources.GetObject("ToolStripButton75.Image"), System.Drawing.Image)
        Me.ToolStripButton75.Name = "ToolStripButton75"
        Me.ToolStripButton75.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton75.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton75.Text = "Move next"
        '
        'ToolStripButton76
        '
        Me.ToolStripButton76.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton76.Image = CType(resources.GetObject("ToolStripButton76.Image"), System.Drawing.Image)
        Me.ToolStripButton76.Name = "ToolStripButton76"
        Me.ToolStripButton76.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton76.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton76.Text = "Move last"
        '
        'ToolStripSeparator33
        '
        Me.ToolStripSeparator33.Name = "ToolStripSeparator33"
        Me.ToolStripSeparator33.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton77
        '
        Me.ToolStripButton77.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton77.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton77.Name = "ToolStripButton77"
        Me.ToolStripButton77.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton77.Text = "ToolStripButton1"
        '
        'btnGrabarParametrosGeneralesSistema
        '
        Me.btnGrabarParametrosGeneralesSistema.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabarParametrosGeneralesSistema.Image = CType(resources.GetObject("btnGrabarParametrosGeneralesSistema.Image"), System.Drawing.Image)
        Me.btnGrabarParametrosGeneralesSistema.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabarParametrosGeneralesSistema.Name = "btnGrabarParametrosGeneralesSistema"
        Me.btnGrabarParametrosGeneralesSistema.Size = New System.Drawing.Size(24, 24)
        Me.btnGrabarParametrosGeneralesSistema.Text = "Grabar Información"
        '
        'btnrefrescarParametrosyBases
        '
        Me.btnrefrescarParametrosyBases.Image = CType(resources.GetObject("btnrefrescarParametrosyBases.Image"), System.Drawing.Image)
        Me.btnrefrescarParametrosyBases.Location = New System.Drawing.Point(383, 2)
        Me.btnrefrescarParametrosyBases.Name = "btnrefrescarParametrosyBases"
        Me.btnrefrescarParametrosyBases.Size = New System.Drawing.Size(37, 32)
        Me.btnrefrescarParametrosyBases.TabIndex = 80
        Me.btnrefrescarParametrosyBases.UseVisualStyleBackColor = True
        '
        'GridControl_ConfiguracionParametros
        '
        Me.GridControl_ConfiguracionParametros.DataSource = Me.TPARAMETROSBindingSource
        Me.GridControl_ConfiguracionParametros.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl_ConfiguracionParametros.Location = New System.Drawing.Point(0, 0)
        Me.GridControl_ConfiguracionParametros.MainView = Me.GridView_ConfiguracionParametros
        Me.GridControl_ConfiguracionParametros.Name = "GridControl_ConfiguracionParametros"
        Me.GridControl_ConfiguracionParametros.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox28, Me.RepositoryItemPopupContainerEdit10, Me.RepositoryItemCheckedComboBoxEdit35, Me.RepositoryItemCheckedComboBoxEdit36, Me.RepositoryItemCheckedComboBoxEdit37, Me.RepositoryItemComboBox29, Me.RepositoryItemComboBox30, Me.RepositoryItemGridLookUpEdit6, Me.RepositoryItemGridLookUpEdit7, Me.RepositoryItemComboBox31, Me.RepositoryItemCheckedComboBoxEdit38, Me.RepositoryItemCheckedComboBoxEdit39, Me.RepositoryItemCheckedComboBoxEdit40, Me.RepositoryItemCheckedComboBoxEdit41})
        Me.GridControl_ConfiguracionParametros.Size = New System.Drawing.Size(1628, 220)
        Me.GridControl_ConfiguracionParametros.TabIndex = 77
        Me.GridControl_ConfiguracionParametros.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView_ConfiguracionParametros})
        '
        'GridView_ConfiguracionParametros
        '
        Me.GridView_ConfiguracionParametros.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView_ConfiguracionParametros.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView_ConfiguracionParametros.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView_ConfiguracionParametros.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView_ConfiguracionParametros.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView_ConfiguracionParametros.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView_ConfiguracionParametros.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView_ConfiguracionParametros.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView_ConfiguracionParametros.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.Empty.Options.UseBackColor = True
        Me.GridView_ConfiguracionParametros.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView_ConfiguracionParametros.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_ConfiguracionParametros.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_ConfiguracionParametros.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView_ConfiguracionParametros.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView_ConfiguracionParametros.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_ConfiguracionParametros.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_ConfiguracionParametros.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView_ConfiguracionParametros.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView_ConfiguracionParametros.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView_ConfiguracionParametros.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_ConfiguracionParametros.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_ConfiguracionParametros.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView_ConfiguracionParametros.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView_ConfiguracionParametros.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView_ConfiguracionParametros.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_ConfiguracionParametros.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView_ConfiguracionParametros.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView_ConfiguracionParametros.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_ConfiguracionParametros.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView_ConfiguracionParametros.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView_ConfiguracionParametros.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView_ConfiguracionParametros.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_ConfiguracionParametros.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView_ConfiguracionParametros.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView_ConfiguracionParametros.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView_ConfiguracionParametros.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView_ConfiguracionParametros.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView_ConfiguracionParametros.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView_ConfiguracionParametros.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView_ConfiguracionParametros.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView_ConfiguracionParametros.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_ConfiguracionParametros.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_ConfiguracionParametros.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView_ConfiguracionParametros.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView_ConfiguracionParametros.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView_ConfiguracionParametros.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView_ConfiguracionParametros.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView_ConfiguracionParametros.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView_ConfiguracionParametros.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_ConfiguracionParametros.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_ConfiguracionParametros.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView_ConfiguracionParametros.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView_ConfiguracionParametros.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView_ConfiguracionParametros.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView_ConfiguracionParametros.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView_ConfiguracionParametros.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView_ConfiguracionParametros.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView_ConfiguracionParametros.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView_ConfiguracionParametros.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView_ConfiguracionParametros.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_ConfiguracionParametros.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView_ConfiguracionParametros.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView_ConfiguracionParametros.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView_ConfiguracionParametros.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView_ConfiguracionParametros.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.Preview.Options.UseBackColor = True
        Me.GridView_ConfiguracionParametros.Appearance.Preview.Options.UseForeColor = True
        Me.GridView_ConfiguracionParametros.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView_ConfiguracionParametros.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView_ConfiguracionParametros.Appearance.Row.Options.UseBackColor = True
        Me.GridView_ConfiguracionParametros.Appearance.Row.Options.UseForeColor = True
        Me.GridView_ConfiguracionParametros.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView_ConfiguracionParametros.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView_ConfiguracionParametros.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_ConfiguracionParametros.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView_ConfiguracionParametros.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView_ConfiguracionParametros.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ConfiguracionParametros.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView_ConfiguracionParametros.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colparametro, Me.colvalor, Me.coldescripcion1})
        Me.GridView_ConfiguracionParametros.GridControl = Me.GridControl_ConfiguracionParametros
        Me.GridView_ConfiguracionParametros.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pesosegmento", Nothing, " ")})
        Me.GridView_ConfiguracionParametros.Name = "GridView_ConfiguracionParametros"
        Me.GridView_ConfiguracionParametros.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView_ConfiguracionParametros.OptionsView.EnableAppearanceOddRow = True
        Me.GridView_ConfiguracionParametros.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colparametro, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colparametro
        '
        Me.colparametro.Caption = "Parámetro"
        Me.colparametro.FieldName = "parametro"
        Me.colparametro.Name = "colparametro"
        Me.colparametro.OptionsColumn.AllowEdit = False
        Me.colparametro.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colparametro.Visible = True
        Me.colparametro.VisibleIndex = 0
        Me.colparametro.Width = 266
        '
        'colvalor
        '
        Me.colvalor.Caption = "Valor"
        Me.colvalor.FieldName = "valor"
        Me.colvalor.Name = "colvalor"
        Me.colvalor.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colvalor.Visible = True
        Me.colvalor.VisibleIndex = 1
        Me.colvalor.Width = 479
        '
        'coldescripcion1
        '
        Me.coldescripcion1.Caption = "Descripción"
        Me.coldescripcion1.FieldName = "descripcion"
        Me.coldescripcion1.Name = "coldescripcion1"
        Me.coldescripcion1.OptionsColumn.AllowEdit = False
        Me.coldescripcion1.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.coldescripcion1.Visible = True
        Me.coldescripcion1.VisibleIndex = 2
        Me.coldescripcion1.Width = 470
        '
        'RepositoryItemComboBox28
        '
        Me.RepositoryItemComboBox28.AutoHeight = False
        Me.RepositoryItemComboBox28.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox28.Name = "RepositoryItemComboBox28"
        '
        'RepositoryItemPopupContainerEdit10
        '
        Me.RepositoryItemPopupContainerEdit10.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit10.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit10.Name = "RepositoryItemPopupContainerEdit10"
        '
        'RepositoryItemCheckedComboBoxEdit35
        '
        Me.RepositoryItemCheckedComboBoxEdit35.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit35.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit35.DataSource = Me.VITEMSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit35.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit35.Name = "RepositoryItemCheckedComboBoxEdit35"
        Me.RepositoryItemCheckedComboBoxEdit35.ValueMember = "ITEM_COD"
        '
        'RepositoryItemCheckedComboBoxEdit36
        '
        Me.RepositoryItemCheckedComboBoxEdit36.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit36.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit36.DataSource = Me.TdistribuidoresBindingSource
        Me.RepositoryItemCheckedComboBoxEdit36.DisplayMember = "fantasiacomercial"
        Me.RepositoryItemCheckedComboBoxEdit36.Name = "RepositoryItemCheckedComboBoxEdit36"
        Me.RepositoryItemCheckedComboBoxEdit36.ValueMember = "distribuidor"
        '
        'RepositoryItemCheckedComboBoxEdit37
        '
        Me.RepositoryItemCheckedComboBoxEdit37.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit37.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit37.DataSource = Me.VINTERFASEPOBLACIONBindingSource1
        Me.RepositoryItemCheckedComboBoxEdit37.DisplayMember = "POBLACION"
        Me.RepositoryItemCheckedComboBoxEdit37.Name = "RepositoryItemCheckedComboBoxEdit37"
        Me.RepositoryItemCheckedComboBoxEdit37.ValueMember = "POBL_COD"
        '
        'RepositoryItemComboBox29
        '
        Me.RepositoryItemComboBox29.AutoHeight = False
        Me.RepositoryItemComboBox29.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox29.Name = "RepositoryItemComboBox29"
        '
        'RepositoryItemComboBox30
        '
        Me.RepositoryItemComboBox30.AutoHeight = False
        Me.RepositoryItemComboBox30.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox30.Name = "RepositoryItemComboBox30"
        '
        'RepositoryItemGridLookUpEdit6
        '
        Me.RepositoryItemGridLookUpEdit6.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit6.DataSource = Me.VVERSIONPAGOSBindingSource
        Me.RepositoryItemGridLookUpEdit6.DisplayMember = "descripcion"
        Me.RepositoryItemGridLookUpEdit6.Name = "RepositoryItemGridLookUpEdit6"
        Me.RepositoryItemGridLookUpEdit6.PopupView = Me.GridView17
        Me.RepositoryItemGridLookUpEdit6.ValueMember = "cod_versionpagos"
        '
        'GridView17
        '
        Me.GridView17.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView17.Name = "GridView17"
        Me.GridView17.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView17.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemGridLookUpEdit7
        '
        Me.RepositoryItemGridLookUpEdit7.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit7.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit7.DataSource = Me.TSEGMENTOSBindingSource
        Me.RepositoryItemGridLookUpEdit7.DisplayMember = "DES_SEGMENTO"
        Me.RepositoryItemGridLookUpEdit7.Name = "RepositoryItemGridLookUpEdit7"
        Me.RepositoryItemGridLookUpEdit7.PopupView = Me.GridView18
        Me.RepositoryItemGridLookUpEdit7.ValueMember = "COD_SEG"
        '
        'GridView18
        '
        Me.GridView18.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView18.Name = "GridView18"
        Me.GridView18.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView18.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemComboBox31
        '
        Me.RepositoryItemComboBox31.AutoHeight = False
        Me.RepositoryItemComboBox31.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox31.Name = "RepositoryItemComboBox31"
        '
        'RepositoryItemCheckedComboBoxEdit38
        '
        Me.RepositoryItemCheckedComboBoxEdit38.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit38.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit38.DataSource = Me.VTABLAPAGOSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit38.DisplayMember = "descripcion"
        Me.RepositoryItemCheckedComboBoxEdit38.Name = "RepositoryItemCheckedComboBoxEdit38"
        Me.RepositoryItemCheckedComboBoxEdit38.ValueMember = "cod_tablapagos"
        '
        'RepositoryItemCheckedComboBoxEdit39
        '
        Me.RepositoryItemCheckedComboBoxEdit39.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit39.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit39.DataSource = Me.VVERSIONPAGOSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit39.DisplayMember = "descripcion"
        Me.RepositoryItemCheckedComboBoxEdit39.Name = "RepositoryItemCheckedComboBoxEdit39"
        Me.RepositoryItemCheckedComboBoxEdit39.ValueMember = "cod_versionpagos"
        '
        'RepositoryItemCheckedComboBoxEdit40
        '
        Me.RepositoryItemCheckedComboBoxEdit40.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit40.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit40.DataSource = Me.TSEGMENTOSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit40.DisplayMember = "DES_SEGMENTO"
        Me.RepositoryItemCheckedComboBoxEdit40.Name = "RepositoryItemCheckedComboBoxEdit40"
        Me.RepositoryItemCheckedComboBoxEdit40.ValueMember = "COD_SEG"
        '
        'RepositoryItemCheckedComboBoxEdit41
        '
        Me.RepositoryItemCheckedComboBoxEdit41.AutoHeight = False
    End Sub

End Class
