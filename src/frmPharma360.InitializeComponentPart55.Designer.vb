Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart55()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim GridFormatRule17 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression17 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule18 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression18 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Me.ToolStripButton190.Image = CType(resources.GetObject("ToolStripButton190.Image"), System.Drawing.Image)
        Me.ToolStripButton190.Name = "ToolStripButton190"
        Me.ToolStripButton190.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton190.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton190.Text = "Move last"
        '
        'ToolStripSeparator86
        '
        Me.ToolStripSeparator86.Name = "ToolStripSeparator86"
        Me.ToolStripSeparator86.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton191
        '
        Me.ToolStripButton191.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton191.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton191.Name = "ToolStripButton191"
        Me.ToolStripButton191.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton191.Text = "ToolStripButton1"
        '
        'btnGrabarClientesxDistribuidor
        '
        Me.btnGrabarClientesxDistribuidor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabarClientesxDistribuidor.Image = CType(resources.GetObject("btnGrabarClientesxDistribuidor.Image"), System.Drawing.Image)
        Me.btnGrabarClientesxDistribuidor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabarClientesxDistribuidor.Name = "btnGrabarClientesxDistribuidor"
        Me.btnGrabarClientesxDistribuidor.Size = New System.Drawing.Size(24, 24)
        Me.btnGrabarClientesxDistribuidor.Text = "Grabar Información"
        '
        'GridControl_ClientesxDistribuidor
        '
        Me.GridControl_ClientesxDistribuidor.DataSource = Me.TCORRESPONDENCIACLIENTEXDISTRIBUIDORBindingSource
        Me.GridControl_ClientesxDistribuidor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl_ClientesxDistribuidor.Location = New System.Drawing.Point(0, 0)
        Me.GridControl_ClientesxDistribuidor.MainView = Me.GridView10
        Me.GridControl_ClientesxDistribuidor.Name = "GridControl_ClientesxDistribuidor"
        Me.GridControl_ClientesxDistribuidor.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox18, Me.RepositoryItemPopupContainerEdit18, Me.RepositoryItemCheckedComboBoxEdit88, Me.RepositoryItemCheckedComboBoxEdit46, Me.RepositoryItemCheckedComboBoxEdit89, Me.RepositoryItemSearchLookUpEdit1})
        Me.GridControl_ClientesxDistribuidor.Size = New System.Drawing.Size(1628, 689)
        Me.GridControl_ClientesxDistribuidor.TabIndex = 1
        Me.GridControl_ClientesxDistribuidor.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView10})
        '
        'GridView10
        '
        Me.GridView10.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView10.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView10.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView10.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView10.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView10.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView10.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView10.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView10.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView10.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView10.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView10.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView10.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView10.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView10.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView10.Appearance.Empty.Options.UseBackColor = True
        Me.GridView10.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView10.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView10.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView10.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView10.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView10.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView10.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView10.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridView10.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView10.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView10.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView10.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView10.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView10.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView10.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridView10.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView10.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView10.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView10.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView10.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView10.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridView10.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView10.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView10.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridView10.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView10.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView10.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView10.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView10.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView10.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView10.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView10.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView10.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView10.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView10.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView10.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView10.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView10.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView10.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView10.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView10.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView10.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView10.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView10.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView10.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView10.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridView10.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView10.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView10.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView10.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView10.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView10.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView10.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView10.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView10.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView10.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView10.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView10.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView10.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView10.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView10.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView10.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView10.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView10.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView10.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView10.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView10.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView10.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView10.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView10.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView10.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridView10.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView10.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView10.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView10.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView10.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView10.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView10.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView10.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView10.Appearance.Preview.Options.UseBackColor = True
        Me.GridView10.Appearance.Preview.Options.UseForeColor = True
        Me.GridView10.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView10.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView10.Appearance.Row.Options.UseBackColor = True
        Me.GridView10.Appearance.Row.Options.UseForeColor = True
        Me.GridView10.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView10.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView10.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView10.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridView10.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView10.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView10.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView10.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView10.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView10.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumnClientesxDistribuidoresCodClienteCanalDistribuidor, Me.GridColumnClientesxDistribuidoresClienteCanaldeDistribuidor, Me.GridColumnClientesxDistribuidoresDistribuidor, Me.GridColumnClientesxDistribuidoresCodClidistrib})
        GridFormatRule17.Column = Me.GridColumnClientesxDistribuidoresCodClidistrib
        GridFormatRule17.ColumnApplyTo = Me.GridColumnClientesxDistribuidoresCodClidistrib
        GridFormatRule17.Name = "Format0"
        FormatConditionRuleExpression17.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression17.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression17.Expression = "IsNullOrEmpty([COD_CLIDISTRIB]) Or [COD_CLIDISTRIB] = '9999'"
        GridFormatRule17.Rule = FormatConditionRuleExpression17
        Me.GridView10.FormatRules.Add(GridFormatRule17)
        Me.GridView10.GridControl = Me.GridControl_ClientesxDistribuidor
        Me.GridView10.Name = "GridView10"
        Me.GridView10.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView10.OptionsView.EnableAppearanceOddRow = True
        Me.GridView10.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumnClientesxDistribuidoresClienteCanaldeDistribuidor, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumnClientesxDistribuidoresCodClienteCanalDistribuidor
        '
        Me.GridColumnClientesxDistribuidoresCodClienteCanalDistribuidor.Caption = "Cod Cliente-Canal Distribuidor"
        Me.GridColumnClientesxDistribuidoresCodClienteCanalDistribuidor.FieldName = "COD_CANAL_DISTRIBUIDOR"
        Me.GridColumnClientesxDistribuidoresCodClienteCanalDistribuidor.Name = "GridColumnClientesxDistribuidoresCodClienteCanalDistribuidor"
        Me.GridColumnClientesxDistribuidoresCodClienteCanalDistribuidor.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.GridColumnClientesxDistribuidoresCodClienteCanalDistribuidor.Visible = True
        Me.GridColumnClientesxDistribuidoresCodClienteCanalDistribuidor.VisibleIndex = 1
        Me.GridColumnClientesxDistribuidoresCodClienteCanalDistribuidor.Width = 172
        '
        'GridColumnClientesxDistribuidoresClienteCanaldeDistribuidor
        '
        Me.GridColumnClientesxDistribuidoresClienteCanaldeDistribuidor.Caption = "Cliente-Canal de Distribuidor"
        Me.GridColumnClientesxDistribuidoresClienteCanaldeDistribuidor.FieldName = "CANAL_DISTRIBUIDOR"
        Me.GridColumnClientesxDistribuidoresClienteCanaldeDistribuidor.Name = "GridColumnClientesxDistribuidoresClienteCanaldeDistribuidor"
        Me.GridColumnClientesxDistribuidoresClienteCanaldeDistribuidor.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.GridColumnClientesxDistribuidoresClienteCanaldeDistribuidor.Visible = True
        Me.GridColumnClientesxDistribuidoresClienteCanaldeDistribuidor.VisibleIndex = 2
        Me.GridColumnClientesxDistribuidoresClienteCanaldeDistribuidor.Width = 231
        '
        'GridColumnClientesxDistribuidoresDistribuidor
        '
        Me.GridColumnClientesxDistribuidoresDistribuidor.Caption = "Distribuidor"
        Me.GridColumnClientesxDistribuidoresDistribuidor.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit46
        Me.GridColumnClientesxDistribuidoresDistribuidor.FieldName = "DISTRIBUIDOR"
        Me.GridColumnClientesxDistribuidoresDistribuidor.Name = "GridColumnClientesxDistribuidoresDistribuidor"
        Me.GridColumnClientesxDistribuidoresDistribuidor.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.GridColumnClientesxDistribuidoresDistribuidor.Visible = True
        Me.GridColumnClientesxDistribuidoresDistribuidor.VisibleIndex = 0
        Me.GridColumnClientesxDistribuidoresDistribuidor.Width = 155
        '
        'RepositoryItemCheckedComboBoxEdit46
        '
        Me.RepositoryItemCheckedComboBoxEdit46.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit46.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit46.DataSource = Me.TdistribuidoresBindingSource
        Me.RepositoryItemCheckedComboBoxEdit46.DisplayMember = "fantasiacomercial"
        Me.RepositoryItemCheckedComboBoxEdit46.Name = "RepositoryItemCheckedComboBoxEdit46"
        Me.RepositoryItemCheckedComboBoxEdit46.ValueMember = "distribuidor"
        '
        'RepositoryItemComboBox18
        '
        Me.RepositoryItemComboBox18.AutoHeight = False
        Me.RepositoryItemComboBox18.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox18.Name = "RepositoryItemComboBox18"
        '
        'RepositoryItemPopupContainerEdit18
        '
        Me.RepositoryItemPopupContainerEdit18.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit18.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit18.Name = "RepositoryItemPopupContainerEdit18"
        '
        'RepositoryItemCheckedComboBoxEdit88
        '
        Me.RepositoryItemCheckedComboBoxEdit88.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit88.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit88.DataSource = Me.VITEMSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit88.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit88.Name = "RepositoryItemCheckedComboBoxEdit88"
        Me.RepositoryItemCheckedComboBoxEdit88.ValueMember = "ITEM_COD"
        '
        'RepositoryItemCheckedComboBoxEdit89
        '
        Me.RepositoryItemCheckedComboBoxEdit89.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit89.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit89.DataSource = Me.VINTERFASEPOBLACIONBindingSource1
        Me.RepositoryItemCheckedComboBoxEdit89.DisplayMember = "POBLACION"
        Me.RepositoryItemCheckedComboBoxEdit89.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit89.Name = "RepositoryItemCheckedComboBoxEdit89"
        Me.RepositoryItemCheckedComboBoxEdit89.ValueMember = "POBL_COD"
        '
        'xtp_conf_st_Poblaciones
        '
        Me.xtp_conf_st_Poblaciones.Controls.Add(Me.SplitContainerControl_Poblaciones)
        Me.xtp_conf_st_Poblaciones.ImageOptions.Image = CType(resources.GetObject("xtp_conf_st_Poblaciones.ImageOptions.Image"), System.Drawing.Image)
        Me.xtp_conf_st_Poblaciones.Name = "xtp_conf_st_Poblaciones"
        Me.xtp_conf_st_Poblaciones.Size = New System.Drawing.Size(1628, 735)
        Me.xtp_conf_st_Poblaciones.Text = "Estructura geográfica"
        '
        'SplitContainerControl_Poblaciones
        '
        Me.SplitContainerControl_Poblaciones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl_Poblaciones.Horizontal = False
        Me.SplitContainerControl_Poblaciones.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl_Poblaciones.Name = "SplitContainerControl_Poblaciones"
        Me.SplitContainerControl_Poblaciones.Panel1.Controls.Add(Me.btnRefreshPoblaciones)
        Me.SplitContainerControl_Poblaciones.Panel1.Controls.Add(Me.BindingNavigator_Poblaciones)
        Me.SplitContainerControl_Poblaciones.Panel1.MinSize = 33
        Me.SplitContainerControl_Poblaciones.Panel1.Text = "Panel1"
        Me.SplitContainerControl_Poblaciones.Panel2.Controls.Add(Me.GridControl_Poblaciones)
        Me.SplitContainerControl_Poblaciones.Panel2.Text = "Panel2"
        Me.SplitContainerControl_Poblaciones.Size = New System.Drawing.Size(1628, 735)
        Me.SplitContainerControl_Poblaciones.SplitterPosition = 40
        Me.SplitContainerControl_Poblaciones.TabIndex = 73
        Me.SplitContainerControl_Poblaciones.Text = "SplitContainerControl_Poblaciones"
        '
        'btnRefreshPoblaciones
        '
        Me.btnRefreshPoblaciones.Image = CType(resources.GetObject("btnRefreshPoblaciones.Image"), System.Drawing.Image)
        Me.btnRefreshPoblaciones.Location = New System.Drawing.Point(370, 8)
        Me.btnRefreshPoblaciones.Name = "btnRefreshPoblaciones"
        Me.btnRefreshPoblaciones.Size = New System.Drawing.Size(37, 32)
        Me.btnRefreshPoblaciones.TabIndex = 70
        Me.btnRefreshPoblaciones.UseVisualStyleBackColor = True
        '
        'BindingNavigator_Poblaciones
        '
        Me.BindingNavigator_Poblaciones.AddNewItem = Me.ToolStripButton8
        Me.BindingNavigator_Poblaciones.BindingSource = Me.TPOBLACIONBindingSource1
        Me.BindingNavigator_Poblaciones.CountItem = Me.ToolStripLabel4
        Me.BindingNavigator_Poblaciones.DeleteItem = Me.ToolStripButton16
        Me.BindingNavigator_Poblaciones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator_Poblaciones.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator_Poblaciones.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton24, Me.ToolStripButton25, Me.ToolStripSeparator10, Me.ToolStripTextBox4, Me.ToolStripLabel4, Me.ToolStripSeparator11, Me.ToolStripButton26, Me.ToolStripButton27, Me.ToolStripSeparator12, Me.ToolStripButton8, Me.ToolStripButton16, Me.ToolStripButton28, Me.btnGrabarPoblaciones})
        Me.BindingNavigator_Poblaciones.Location = New System.Drawing.Point(0, 13)
        Me.BindingNavigator_Poblaciones.MoveFirstItem = Me.ToolStripButton24
        Me.BindingNavigator_Poblaciones.MoveLastItem = Me.ToolStripButton27
        Me.BindingNavigator_Poblaciones.MoveNextItem = Me.ToolStripButton26
        Me.BindingNavigator_Poblaciones.MovePreviousItem = Me.ToolStripButton25
        Me.BindingNavigator_Poblaciones.Name = "BindingNavigator_Poblaciones"
        Me.BindingNavigator_Poblaciones.PositionItem = Me.ToolStripTextBox4
        Me.BindingNavigator_Poblaciones.Size = New System.Drawing.Size(1628, 27)
        Me.BindingNavigator_Poblaciones.TabIndex = 69
        Me.BindingNavigator_Poblaciones.Text = "BindingNavigator1"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton8.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton8.Text = "Add new"
        '
        'TPOBLACIONBindingSource1
        '
        Me.TPOBLACIONBindingSource1.DataMember = "T_POBLACION"
        Me.TPOBLACIONBindingSource1.DataSource = Me.DS_poblacion_ADM
        '
        'DS_poblacion_ADM
        '
        Me.DS_poblacion_ADM.DataSetName = "DS_poblacion_ADM"
        Me.DS_poblacion_ADM.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel4.Text = "de {0}"
        Me.ToolStripLabel4.ToolTipText = "Total number of items"
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton16.Image = CType(resources.GetObject("ToolStripButton16.Image"), System.Drawing.Image)
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton16.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton16.Text = "Delete"
        '
        'ToolStripButton24
        '
        Me.ToolStripButton24.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton24.Image = CType(resources.GetObject("ToolStripButton24.Image"), System.Drawing.Image)
        Me.ToolStripButton24.Name = "ToolStripButton24"
        Me.ToolStripButton24.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton24.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton24.Text = "Move first"
        '
        'ToolStripButton25
        '
        Me.ToolStripButton25.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton25.Image = CType(resources.GetObject("ToolStripButton25.Image"), System.Drawing.Image)
        Me.ToolStripButton25.Name = "ToolStripButton25"
        Me.ToolStripButton25.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton25.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton25.Text = "Move previous"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox4
        '
        Me.ToolStripTextBox4.AccessibleName = "Position"
        Me.ToolStripTextBox4.AutoSize = False
        Me.ToolStripTextBox4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox4.Name = "ToolStripTextBox4"
        Me.ToolStripTextBox4.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox4.Text = "0"
        Me.ToolStripTextBox4.ToolTipText = "Current position"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton26
        '
        Me.ToolStripButton26.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton26.Image = CType(resources.GetObject("ToolStripButton26.Image"), System.Drawing.Image)
        Me.ToolStripButton26.Name = "ToolStripButton26"
        Me.ToolStripButton26.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton26.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton26.Text = "Move next"
        '
        'ToolStripButton27
        '
        Me.ToolStripButton27.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton27.Image = CType(resources.GetObject("ToolStripButton27.Image"), System.Drawing.Image)
        Me.ToolStripButton27.Name = "ToolStripButton27"
        Me.ToolStripButton27.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton27.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton27.Text = "Move last"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton28
        '
        Me.ToolStripButton28.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton28.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton28.Name = "ToolStripButton28"
        Me.ToolStripButton28.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton28.Text = "ToolStripButton1"
        '
        'btnGrabarPoblaciones
        '
        Me.btnGrabarPoblaciones.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabarPoblaciones.Image = CType(resources.GetObject("btnGrabarPoblaciones.Image"), System.Drawing.Image)
        Me.btnGrabarPoblaciones.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabarPoblaciones.Name = "btnGrabarPoblaciones"
        Me.btnGrabarPoblaciones.Size = New System.Drawing.Size(24, 24)
        Me.btnGrabarPoblaciones.Text = "Grabar Información"
        '
        'GridControl_Poblaciones
        '
        Me.GridControl_Poblaciones.DataSource = Me.TPOBLACIONBindingSource1
        Me.GridControl_Poblaciones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl_Poblaciones.Location = New System.Drawing.Point(0, 0)
        Me.GridControl_Poblaciones.MainView = Me.GridView_Poblaciones
        Me.GridControl_Poblaciones.Name = "GridControl_Poblaciones"
        Me.GridControl_Poblaciones.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox12, Me.RepositoryItemPopupContainerEdit4, Me.RepositoryItemCheckedComboBoxEdit7, Me.RepositoryItemCheckedComboBoxEdit8, Me.RepositoryItemComboBox13, Me.RepositoryItemCheckedComboBoxEdit6, Me.RepositoryItemComboBox10, Me.RepositoryItemCheckedComboBoxEdit9, Me.RepositoryItemComboBox11, Me.RepositoryItemCheckedComboBoxEdit_Ciudad, Me.RepositoryItemCheckedComboBoxEdit86, Me.RepositoryItemCheckedComboBoxEdit87, Me.RepositoryItemCheckedComboBoxEdit_Distrito, Me.RepositoryItemCheckedComboBoxEdit_Region, Me.RepositoryItemCheckedComboBoxEdit_Provincia, Me.RepositoryItemCheckedComboBoxEdit_CodDistrito})
        Me.GridControl_Poblaciones.Size = New System.Drawing.Size(1628, 689)
        Me.GridControl_Poblaciones.TabIndex = 2
        Me.GridControl_Poblaciones.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView_Poblaciones})
        '
        'GridView_Poblaciones
        '
        Me.GridView_Poblaciones.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView_Poblaciones.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView_Poblaciones.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView_Poblaciones.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView_Poblaciones.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView_Poblaciones.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView_Poblaciones.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView_Poblaciones.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView_Poblaciones.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.Empty.Options.UseBackColor = True
        Me.GridView_Poblaciones.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView_Poblaciones.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_Poblaciones.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_Poblaciones.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView_Poblaciones.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView_Poblaciones.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_Poblaciones.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_Poblaciones.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView_Poblaciones.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView_Poblaciones.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView_Poblaciones.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_Poblaciones.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_Poblaciones.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView_Poblaciones.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView_Poblaciones.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView_Poblaciones.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_Poblaciones.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView_Poblaciones.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView_Poblaciones.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_Poblaciones.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView_Poblaciones.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView_Poblaciones.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView_Poblaciones.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_Poblaciones.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView_Poblaciones.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView_Poblaciones.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView_Poblaciones.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView_Poblaciones.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView_Poblaciones.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView_Poblaciones.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView_Poblaciones.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView_Poblaciones.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_Poblaciones.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_Poblaciones.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView_Poblaciones.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView_Poblaciones.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView_Poblaciones.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView_Poblaciones.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView_Poblaciones.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView_Poblaciones.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_Poblaciones.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_Poblaciones.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView_Poblaciones.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView_Poblaciones.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView_Poblaciones.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView_Poblaciones.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView_Poblaciones.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView_Poblaciones.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView_Poblaciones.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView_Poblaciones.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView_Poblaciones.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_Poblaciones.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView_Poblaciones.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView_Poblaciones.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView_Poblaciones.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView_Poblaciones.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.Preview.Options.UseBackColor = True
        Me.GridView_Poblaciones.Appearance.Preview.Options.UseForeColor = True
        Me.GridView_Poblaciones.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView_Poblaciones.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView_Poblaciones.Appearance.Row.Options.UseBackColor = True
        Me.GridView_Poblaciones.Appearance.Row.Options.UseForeColor = True
        Me.GridView_Poblaciones.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView_Poblaciones.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView_Poblaciones.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_Poblaciones.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView_Poblaciones.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView_Poblaciones.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_Poblaciones.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView_Poblaciones.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPOBL_COD1, Me.colPOBL_COD_Geografico, Me.colPOBLACION, Me.colPAIS_COD, Me.colPAIS, Me.colREG_COD, Me.colREGION1, Me.colPROV_COD, Me.colPROVINCIA, Me.colCIU_COD, Me.colCIUDAD1, Me.colDIS_COD, Me.colDISTRITO, Me.colESTADO})
        Me.GridView_Poblaciones.CustomizationFormBounds = New System.Drawing.Rectangle(1064, 513, 216, 178)
        GridFormatRule18.ApplyToRow = True
        GridFormatRule18.Name = "Format0"
        FormatConditionRuleExpression18.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression18.Appearance.Options.UseBackColor = True
        GridFormatRule18.Rule = FormatConditionRuleExpression18
        Me.GridView_Poblaciones.FormatRules.Add(GridFormatRule18)
        Me.GridView_Poblaciones.GridControl = Me.GridControl_Poblaciones
        Me.GridView_Poblaciones.Name = "GridView_Poblaciones"
        Me.GridView_Poblaciones.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView_Poblaciones.OptionsView.EnableAppearanceOddRow = True
        Me.GridView_Poblaciones.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPOBLACION, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colPOBL_COD1
        '
        Me.colPOBL_COD1.Caption = "Código"
        Me.colPOBL_COD1.FieldName = "POBL_COD"
        Me.colPOBL_COD1.Name = "colPOBL_COD1"
        Me.colPOBL_COD1.Visible = True
        Me.colPOBL_COD1.VisibleIndex = 0
        Me.colPOBL_COD1.Width = 67
        '
        'colPOBL_COD_Geografico
        '
        Me.colPOBL_COD_Geografico.Caption = "Geográfico (población)"
        Me.colPOBL_COD_Geografico.FieldName = "POBL_COD_GEOGRAFICO"
        Me.colPOBL_COD_Geografico.Name = "colPOBL_COD_Geografico"
        Me.colPOBL_COD_Geografico.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colPOBL_COD_Geografico.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colPOBL_COD_Geografico.Visible = True
        Me.colPOBL_COD_Geografico.VisibleIndex = 2
        Me.colPOBL_COD_Geografico.Width = 138
        '
        'colPOBLACION
        '
        Me.colPOBLACION.Caption = "Población"
        Me.colPOBLACION.FieldName = "POBLACION"
        Me.colPOBLACION.Name = "colPOBLACION"
        Me.colPOBLACION.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colPOBLACION.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colPOBLACION.Visible = True
        Me.colPOBLACION.VisibleIndex = 1
        Me.colPOBLACION.Width = 156
        '
        'colPAIS_COD
        '
        Me.colPAIS_COD.Caption = "Cod País"
        Me.colPAIS_COD.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit86
        Me.colPAIS_COD.FieldName = "PAIS_COD"
        Me.colPAIS_COD.Name = "colPAIS_COD"
        Me.colPAIS_COD.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colPAIS_COD.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colPAIS_COD.Visible = True
        Me.colPAIS_COD.VisibleIndex = 3
        Me.colPAIS_COD.Width = 59
        '
        'RepositoryItemCheckedComboBoxEdit86
        '
        Me.RepositoryItemCheckedComboBoxEdit86.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit86.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit86.DataSource = Me.TcatalogosBindingSource_POBL_CODPAIS
        Me.RepositoryItemCheckedComboBoxEdit86.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxEdit86.Name = "RepositoryItemCheckedComboBoxEdit86"
        Me.RepositoryItemCheckedComboBoxEdit86.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxEdit86.ValueMember = "itemcombo"
        '
        'TcatalogosBindingSource_POBL_CODPAIS
        '
        Me.TcatalogosBindingSource_POBL_CODPAIS.DataMember = "t_catalogos"
        Me.TcatalogosBindingSource_POBL_CODPAIS.DataSource = Me.DS_catalogos
        '
        'colPAIS
        '
        Me.colPAIS.Caption = "País"
        Me.colPAIS.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit87
        Me.colPAIS.FieldName = "PAIS"
        Me.colPAIS.Name = "colPAIS"
        Me.colPAIS.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colPAIS.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colPAIS.Visible = True
        Me.colPAIS.VisibleIndex = 4
        Me.colPAIS.Width = 85
        '
        'RepositoryItemCheckedComboBoxEdit87
        '
        Me.RepositoryItemCheckedComboBoxEdit87.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit87.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit87.DataSource = Me.TcatalogosBindingSource_POBL_PAIS
        Me.RepositoryItemCheckedComboBoxEdit87.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxEdit87.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit87.Name = "RepositoryItemCheckedComboBoxEdit87"
        Me.RepositoryItemCheckedComboBoxEdit87.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxEdit87.ValueMember = "itemcombo"
        '
        'TcatalogosBindingSource_POBL_PAIS
        '
        Me.TcatalogosBindingSource_POBL_PAIS.DataMember = "t_catalogos"
        Me.TcatalogosBindingSource_POBL_PAIS.DataSource = Me.DS_catalogos
        '
        'colREG_COD
        '
        Me.colREG_COD.Caption = "Cod Región"
        Me.colREG_COD.FieldName = "REG_COD"
        Me.colREG_COD.Name = "colREG_COD"
        Me.colREG_COD.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colREG_COD.Width = 83
        '
        'colREGION1
        '
        Me.colREGION1.Caption = "Región"
        Me.colREGION1.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit_Region
        Me.colREGION1.FieldName = "REGION"
        Me.colREGION1.Name = "colREGION1"
        Me.colREGION1.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colREGION1.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colREGION1.Visible = True
        Me.colREGION1.VisibleIndex = 7
        Me.colREGION1.Width = 95
        '
        'RepositoryItemCheckedComboBoxEdit_Region
        '
        Me.RepositoryItemCheckedComboBoxEdit_Region.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_Region.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit_Region.DataSource = Me.TcatalogosBindingSource_POBL_REGION
        Me.RepositoryItemCheckedComboBoxEdit_Region.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxEdit_Region.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit_Region.Name = "RepositoryItemCheckedComboBoxEdit_Region"
        Me.RepositoryItemCheckedComboBoxEdit_Region.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxEdit_Region.ValueMember = "itemcombo"
        '
        'TcatalogosBindingSource_POBL_REGION
        '
        Me.TcatalogosBindingSource_POBL_REGION.DataMember = "t_catalogos"
        Me.TcatalogosBindingSource_POBL_REGION.DataSource = Me.DS_catalogos
        '
        'colPROV_COD
        '
        Me.colPROV_COD.Caption = "Cod Prov"
        Me.colPROV_COD.FieldName = "PROV_COD"
        Me.colPROV_COD.Name = "colPROV_COD"
        Me.colPROV_COD.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colPROV_COD.Width = 71
        '
        'colPROVINCIA
        '
        Me.colPROVINCIA.Caption = "Provincia"
        Me.colPROVINCIA.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit_Provincia
        Me.colPROVINCIA.FieldName = "PROVINCIA"
        Me.colPROVINCIA.Name = "colPROVINCIA"
        Me.colPROVINCIA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colPROVINCIA.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colPROVINCIA.Visible = True
        Me.colPROVINCIA.VisibleIndex = 8
        Me.colPROVINCIA.Width = 130
        '
        'RepositoryItemCheckedComboBoxEdit_Provincia
        '
        Me.RepositoryItemCheckedComboBoxEdit_Provincia.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_Provincia.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit_Provincia.DataSource = Me.TcatalogosBindingSource_POBL_PROVINCIA
        Me.RepositoryItemCheckedComboBoxEdit_Provincia.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxEdit_Provincia.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit_Provincia.Name = "RepositoryItemCheckedComboBoxEdit_Provincia"
        Me.RepositoryItemCheckedComboBoxEdit_Provincia.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxEdit_Provincia.ValueMember = "itemcombo"
        '
        'TcatalogosBindingSource_POBL_PROVINCIA
        '
        Me.TcatalogosBindingSource_POBL_PROVINCIA.DataMember = "t_catalogos"
        Me.TcatalogosBindingSource_POBL_PROVINCIA.DataSource = Me.DS_catalogos
        '
        'colCIU_COD
        '
        Me.colCIU_COD.Caption = "Geográfico (Ciudad)"
        Me.colCIU_COD.FieldName = "CIU_COD"
        Me.colCIU_COD.Name = "colCIU_COD"
        Me.colCIU_COD.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colCIU_COD.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colCIU_COD.Visible = True
        Me.colCIU_COD.VisibleIndex = 10
        Me.colCIU_COD.Width = 137
        '
        'colCIUDAD1
        '
        Me.colCIUDAD1.Caption = "Ciudad(Zona Visita)"
        Me.colCIUDAD1.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit_Ciudad
        Me.colCIUDAD1.FieldName = "CIUDAD"
        Me.colCIUDAD1.Name = "colCIUDAD1"
        Me.colCIUDAD1.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colCIUDAD1.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colCIUDAD1.Visible = True
        Me.colCIUDAD1.VisibleIndex = 9
        Me.colCIUDAD1.Width = 149
        '
        'RepositoryItemCheckedComboBoxEdit_Ciudad
        '
        Me.RepositoryItemCheckedComboBoxEdit_Ciudad.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_Ciudad.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    End Sub

End Class
