Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart37()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim GridLevelNode8 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim StyleFormatCondition8 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim ExpressionFormatCondition16 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim StyleFormatCondition9 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim ExpressionFormatCondition17 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim StyleFormatCondition10 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue8 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        CType(Me.BindingNavigator19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPANELMEDICOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_panel_medico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl_PanelMedico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView_PanelMedico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupContainerEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VESPECIALIDADESMEDICASBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_ESPECIALIDADES_MEDICAS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewEspecialidadesMedicas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl_MaestroPresentaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPRESENTACIONRXBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_T_PRESENTACION_RX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl_PresentacionesRX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView13, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'BindingNavigator19
        '
        Me.BindingNavigator19.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator19.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator19.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton173, Me.ToolStripButton174, Me.ToolStripSeparator76, Me.ToolStripTextBox26, Me.ToolStripLabel26, Me.ToolStripSeparator77, Me.ToolStripButton175, Me.ToolStripButton176, Me.ToolStripSeparator78, Me.ToolStripButton171, Me.ToolStripButton172, Me.ToolStripButton177, Me.btnGrabarPanelMedico})
        Me.BindingNavigator19.Location = New System.Drawing.Point(0, 25)
        Me.BindingNavigator19.MoveFirstItem = Me.ToolStripButton173
        Me.BindingNavigator19.MoveLastItem = Me.ToolStripButton176
        Me.BindingNavigator19.MoveNextItem = Me.ToolStripButton175
        Me.BindingNavigator19.MovePreviousItem = Me.ToolStripButton174
        Me.BindingNavigator19.Name = "BindingNavigator19"
        Me.BindingNavigator19.PositionItem = Me.ToolStripTextBox26
        Me.BindingNavigator19.Size = New System.Drawing.Size(1628, 27)
        Me.BindingNavigator19.TabIndex = 78
        Me.BindingNavigator19.Text = "BindingNavigator1"
        '
        'ToolStripButton171
        '
        Me.ToolStripButton171.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton171.Image = CType(resources.GetObject("ToolStripButton171.Image"), System.Drawing.Image)
        Me.ToolStripButton171.Name = "ToolStripButton171"
        Me.ToolStripButton171.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton171.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton171.Text = "Add new"
        '
        'TPANELMEDICOBindingSource
        '
        Me.TPANELMEDICOBindingSource.DataMember = "T_PANEL_MEDICO"
        Me.TPANELMEDICOBindingSource.DataSource = Me.DS_panel_medico
        '
        'DS_panel_medico
        '
        Me.DS_panel_medico.DataSetName = "DS_panel_medico"
        Me.DS_panel_medico.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel26
        '
        Me.ToolStripLabel26.Name = "ToolStripLabel26"
        Me.ToolStripLabel26.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel26.Text = "de {0}"
        Me.ToolStripLabel26.ToolTipText = "Total number of items"
        '
        'ToolStripButton172
        '
        Me.ToolStripButton172.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton172.Image = CType(resources.GetObject("ToolStripButton172.Image"), System.Drawing.Image)
        Me.ToolStripButton172.Name = "ToolStripButton172"
        Me.ToolStripButton172.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton172.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton172.Text = "Delete"
        '
        'ToolStripButton173
        '
        Me.ToolStripButton173.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton173.Image = CType(resources.GetObject("ToolStripButton173.Image"), System.Drawing.Image)
        Me.ToolStripButton173.Name = "ToolStripButton173"
        Me.ToolStripButton173.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton173.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton173.Text = "Move first"
        '
        'ToolStripButton174
        '
        Me.ToolStripButton174.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton174.Image = CType(resources.GetObject("ToolStripButton174.Image"), System.Drawing.Image)
        Me.ToolStripButton174.Name = "ToolStripButton174"
        Me.ToolStripButton174.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton174.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton174.Text = "Move previous"
        '
        'ToolStripSeparator76
        '
        Me.ToolStripSeparator76.Name = "ToolStripSeparator76"
        Me.ToolStripSeparator76.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox26
        '
        Me.ToolStripTextBox26.AccessibleName = "Position"
        Me.ToolStripTextBox26.AutoSize = False
        Me.ToolStripTextBox26.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox26.Name = "ToolStripTextBox26"
        Me.ToolStripTextBox26.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox26.Text = "0"
        Me.ToolStripTextBox26.ToolTipText = "Current position"
        '
        'ToolStripSeparator77
        '
        Me.ToolStripSeparator77.Name = "ToolStripSeparator77"
        Me.ToolStripSeparator77.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton175
        '
        Me.ToolStripButton175.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton175.Image = CType(resources.GetObject("ToolStripButton175.Image"), System.Drawing.Image)
        Me.ToolStripButton175.Name = "ToolStripButton175"
        Me.ToolStripButton175.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton175.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton175.Text = "Move next"
        '
        'ToolStripButton176
        '
        Me.ToolStripButton176.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton176.Image = CType(resources.GetObject("ToolStripButton176.Image"), System.Drawing.Image)
        Me.ToolStripButton176.Name = "ToolStripButton176"
        Me.ToolStripButton176.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton176.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton176.Text = "Move last"
        '
        'ToolStripSeparator78
        '
        Me.ToolStripSeparator78.Name = "ToolStripSeparator78"
        Me.ToolStripSeparator78.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton177
        '
        Me.ToolStripButton177.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton177.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton177.Name = "ToolStripButton177"
        Me.ToolStripButton177.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton177.Text = "ToolStripButton1"
        '
        'btnGrabarPanelMedico
        '
        Me.btnGrabarPanelMedico.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabarPanelMedico.Image = CType(resources.GetObject("btnGrabarPanelMedico.Image"), System.Drawing.Image)
        Me.btnGrabarPanelMedico.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabarPanelMedico.Name = "btnGrabarPanelMedico"
        Me.btnGrabarPanelMedico.Size = New System.Drawing.Size(24, 24)
        Me.btnGrabarPanelMedico.Text = "Grabar Información"
        '
        'GridControl_PanelMedico
        '
        Me.GridControl_PanelMedico.DataSource = Me.TPANELMEDICOBindingSource
        Me.GridControl_PanelMedico.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode8.RelationName = "Level1"
        Me.GridControl_PanelMedico.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode8})
        Me.GridControl_PanelMedico.Location = New System.Drawing.Point(0, 0)
        Me.GridControl_PanelMedico.MainView = Me.GridView_PanelMedico
        Me.GridControl_PanelMedico.Name = "GridControl_PanelMedico"
        Me.GridControl_PanelMedico.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox16, Me.RepositoryItemPopupContainerEdit7, Me.RepositoryItemCheckedComboBoxEdit17, Me.RepositoryItemCheckedComboBoxEdit115, Me.RepositoryItemCheckedComboBoxEdit116, Me.RepositoryItemCheckedComboBoxEdit117, Me.RepositoryItemCheckedComboBoxEdit118, Me.RepositoryItemComboBox17, Me.RepositoryItemCheckedComboBoxEdit119, Me.RepositoryItemCheckedComboBoxEdit16, Me.RepositoryItemCheckedComboBoxEdit15, Me.RepositoryItemGridLookUpEdit5, Me.RepositoryItemCheckedComboBoxEdit120, Me.RepositoryItemCheckedComboBoxEditBrick, Me.RepositoryItemToggleSwitch3, Me.RepositoryItemSearchLookUpEdit4, Me.RepositoryItemSearchLookUpEdit5, Me.RepositoryItemSearchLookUpEdit6})
        Me.GridControl_PanelMedico.Size = New System.Drawing.Size(1628, 696)
        Me.GridControl_PanelMedico.TabIndex = 77
        Me.GridControl_PanelMedico.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView_PanelMedico})
        '
        'GridView_PanelMedico
        '
        Me.GridView_PanelMedico.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView_PanelMedico.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView_PanelMedico.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView_PanelMedico.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView_PanelMedico.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView_PanelMedico.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView_PanelMedico.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView_PanelMedico.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView_PanelMedico.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.Empty.Options.UseBackColor = True
        Me.GridView_PanelMedico.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView_PanelMedico.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_PanelMedico.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_PanelMedico.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView_PanelMedico.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView_PanelMedico.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_PanelMedico.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_PanelMedico.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView_PanelMedico.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView_PanelMedico.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView_PanelMedico.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_PanelMedico.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_PanelMedico.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView_PanelMedico.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView_PanelMedico.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView_PanelMedico.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_PanelMedico.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView_PanelMedico.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView_PanelMedico.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_PanelMedico.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView_PanelMedico.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView_PanelMedico.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView_PanelMedico.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_PanelMedico.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView_PanelMedico.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView_PanelMedico.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView_PanelMedico.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView_PanelMedico.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView_PanelMedico.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView_PanelMedico.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView_PanelMedico.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView_PanelMedico.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_PanelMedico.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_PanelMedico.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView_PanelMedico.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView_PanelMedico.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView_PanelMedico.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView_PanelMedico.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView_PanelMedico.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView_PanelMedico.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_PanelMedico.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_PanelMedico.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView_PanelMedico.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView_PanelMedico.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView_PanelMedico.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView_PanelMedico.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView_PanelMedico.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView_PanelMedico.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView_PanelMedico.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView_PanelMedico.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView_PanelMedico.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_PanelMedico.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView_PanelMedico.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView_PanelMedico.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView_PanelMedico.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView_PanelMedico.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.Preview.Options.UseBackColor = True
        Me.GridView_PanelMedico.Appearance.Preview.Options.UseForeColor = True
        Me.GridView_PanelMedico.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView_PanelMedico.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView_PanelMedico.Appearance.Row.Options.UseBackColor = True
        Me.GridView_PanelMedico.Appearance.Row.Options.UseForeColor = True
        Me.GridView_PanelMedico.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView_PanelMedico.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView_PanelMedico.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_PanelMedico.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView_PanelMedico.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView_PanelMedico.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_PanelMedico.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView_PanelMedico.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcod_medico_auditoria, Me.colcod_medico_fichero, Me.colnombre_medico, Me.colcedula, Me.coldireccion, Me.coldireccion2, Me.coltelefono, Me.colcorreo, Me.colespecialidad, Me.colBrick, Me.colpobl_cod2, Me.collatitud, Me.collongitud})
        Me.GridView_PanelMedico.CustomizationFormBounds = New System.Drawing.Rectangle(1473, 652, 264, 272)
        StyleFormatCondition8.Column = Me.colpobl_cod2
        StyleFormatCondition8.ColumnApplyTo = Me.colpobl_cod2
        StyleFormatCondition8.Name = "Format_PoblacionNoDefinida"
        ExpressionFormatCondition16.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        ExpressionFormatCondition16.Appearance.Options.UseBackColor = True
        ExpressionFormatCondition16.Expression = "IsNullOrEmpty([pobl_cod]) Or [pobl_cod] = '9999'"
        StyleFormatCondition8.Rule = ExpressionFormatCondition16
        StyleFormatCondition9.Column = Me.colBrick
        StyleFormatCondition9.ColumnApplyTo = Me.colBrick
        StyleFormatCondition9.Name = "Format_BrickNoDefinido"
        ExpressionFormatCondition17.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        ExpressionFormatCondition17.Appearance.Options.UseBackColor = True
        ExpressionFormatCondition17.Expression = "IsNullOrEmpty([cod_brick]) Or [cod_brick] = '9999'"
        StyleFormatCondition9.Rule = ExpressionFormatCondition17
        StyleFormatCondition10.Name = "Format_MedicoInactivo"
        FormatConditionRuleValue8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue8.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue8.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue8.Expression = "[status] = 'I'"
        StyleFormatCondition10.Rule = FormatConditionRuleValue8
        Me.GridView_PanelMedico.FormatRules.Add(StyleFormatCondition8)
        Me.GridView_PanelMedico.FormatRules.Add(StyleFormatCondition9)
        Me.GridView_PanelMedico.FormatRules.Add(StyleFormatCondition10)
        Me.GridView_PanelMedico.GridControl = Me.GridControl_PanelMedico
        Me.GridView_PanelMedico.Name = "GridView_PanelMedico"
        Me.GridView_PanelMedico.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView_PanelMedico.OptionsView.EnableAppearanceOddRow = True
        '
        'colcod_medico_auditoria
        '
        Me.colcod_medico_auditoria.Caption = "Cod auditoría"
        Me.colcod_medico_auditoria.FieldName = "cod_medico_auditoria"
        Me.colcod_medico_auditoria.Name = "colcod_medico_auditoria"
        Me.colcod_medico_auditoria.Visible = True
        Me.colcod_medico_auditoria.VisibleIndex = 0
        Me.colcod_medico_auditoria.Width = 91
        '
        'colcod_medico_fichero
        '
        Me.colcod_medico_fichero.Caption = "Cod fichero"
        Me.colcod_medico_fichero.FieldName = "cod_medico_fichero"
        Me.colcod_medico_fichero.Name = "colcod_medico_fichero"
        Me.colcod_medico_fichero.Visible = True
        Me.colcod_medico_fichero.VisibleIndex = 1
        Me.colcod_medico_fichero.Width = 80
        '
        'colnombre_medico
        '
        Me.colnombre_medico.Caption = "Nombre"
        Me.colnombre_medico.FieldName = "nombre_medico"
        Me.colnombre_medico.Name = "colnombre_medico"
        Me.colnombre_medico.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colnombre_medico.Visible = True
        Me.colnombre_medico.VisibleIndex = 3
        Me.colnombre_medico.Width = 132
        '
        'colcedula
        '
        Me.colcedula.Caption = "Cédula"
        Me.colcedula.FieldName = "cedula"
        Me.colcedula.Name = "colcedula"
        Me.colcedula.Visible = True
        Me.colcedula.VisibleIndex = 2
        Me.colcedula.Width = 60
        '
        'coldireccion
        '
        Me.coldireccion.Caption = "Dirección"
        Me.coldireccion.FieldName = "direccion"
        Me.coldireccion.Name = "coldireccion"
        Me.coldireccion.Visible = True
        Me.coldireccion.VisibleIndex = 9
        Me.coldireccion.Width = 210
        '
        'coldireccion2
        '
        Me.coldireccion2.Caption = "Dirección alternativa"
        Me.coldireccion2.FieldName = "direccion2"
        Me.coldireccion2.Name = "coldireccion2"
        Me.coldireccion2.Width = 97
        '
        'coltelefono
        '
        Me.coltelefono.Caption = "Teléfono"
        Me.coltelefono.FieldName = "telefono"
        Me.coltelefono.Name = "coltelefono"
        Me.coltelefono.Visible = True
        Me.coltelefono.VisibleIndex = 6
        Me.coltelefono.Width = 70
        '
        'colcorreo
        '
        Me.colcorreo.Caption = "Email"
        Me.colcorreo.FieldName = "correo"
        Me.colcorreo.Name = "colcorreo"
        Me.colcorreo.Visible = True
        Me.colcorreo.VisibleIndex = 5
        Me.colcorreo.Width = 62
        '
        'colespecialidad
        '
        Me.colespecialidad.Caption = "Especialidad"
        Me.colespecialidad.ColumnEdit = Me.RepositoryItemSearchLookUpEdit4
        Me.colespecialidad.FieldName = "especialidad_id"
        Me.colespecialidad.Name = "colespecialidad"
        Me.colespecialidad.Visible = True
        Me.colespecialidad.VisibleIndex = 4
        Me.colespecialidad.Width = 109
        '
        'RepositoryItemSearchLookUpEdit4
        '
        Me.RepositoryItemSearchLookUpEdit4.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit4.DataSource = Me.VESPECIALIDADESMEDICASBindingSource
        Me.RepositoryItemSearchLookUpEdit4.DisplayMember = "especialidad_nombre"
        Me.RepositoryItemSearchLookUpEdit4.Name = "RepositoryItemSearchLookUpEdit4"
        Me.RepositoryItemSearchLookUpEdit4.PopupView = Me.GridViewEspecialidadesMedicas
        Me.RepositoryItemSearchLookUpEdit4.ValueMember = "especialidad_id"
        '
        'VESPECIALIDADESMEDICASBindingSource
        '
        Me.VESPECIALIDADESMEDICASBindingSource.DataMember = "V_ESPECIALIDADES_MEDICAS"
        Me.VESPECIALIDADESMEDICASBindingSource.DataSource = Me.DS_V_ESPECIALIDADES_MEDICAS
        '
        'DS_V_ESPECIALIDADES_MEDICAS
        '
        Me.DS_V_ESPECIALIDADES_MEDICAS.DataSetName = "DS_V_ESPECIALIDADES_MEDICAS"
        Me.DS_V_ESPECIALIDADES_MEDICAS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewEspecialidadesMedicas
        '
        Me.GridViewEspecialidadesMedicas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colespecialidad_nombre, Me.colespecialidad_icono})
        Me.GridViewEspecialidadesMedicas.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GridViewEspecialidadesMedicas.Name = "GridViewEspecialidadesMedicas"
        Me.GridViewEspecialidadesMedicas.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewEspecialidadesMedicas.OptionsView.ShowGroupPanel = False
        '
        'colespecialidad_nombre
        '
        Me.colespecialidad_nombre.FieldName = "especialidad_nombre"
        Me.colespecialidad_nombre.Name = "colespecialidad_nombre"
        Me.colespecialidad_nombre.Visible = True
        Me.colespecialidad_nombre.VisibleIndex = 0
        '
        'colespecialidad_icono
        '
        Me.colespecialidad_icono.FieldName = "especialidad_icono"
        Me.colespecialidad_icono.Name = "colespecialidad_icono"
        Me.colespecialidad_icono.Visible = True
        Me.colespecialidad_icono.VisibleIndex = 1
        '
        'collatitud
        '
        Me.collatitud.Caption = "Lat"
        Me.collatitud.FieldName = "latitud"
        Me.collatitud.Name = "collatitud"
        Me.collatitud.Visible = True
        Me.collatitud.VisibleIndex = 10
        Me.collatitud.Width = 47
        '
        'collongitud
        '
        Me.collongitud.Caption = "Lon"
        Me.collongitud.FieldName = "longitud"
        Me.collongitud.Name = "collongitud"
        Me.collongitud.Visible = True
        Me.collongitud.VisibleIndex = 11
        Me.collongitud.Width = 45
        '
        'RepositoryItemComboBox16
        '
        Me.RepositoryItemComboBox16.AutoHeight = False
        Me.RepositoryItemComboBox16.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox16.Name = "RepositoryItemComboBox16"
        '
        'RepositoryItemPopupContainerEdit7
        '
        Me.RepositoryItemPopupContainerEdit7.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit7.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit7.Name = "RepositoryItemPopupContainerEdit7"
        '
        'RepositoryItemCheckedComboBoxEdit17
        '
        Me.RepositoryItemCheckedComboBoxEdit17.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit17.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit17.DataSource = Me.VITEMSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit17.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit17.Name = "RepositoryItemCheckedComboBoxEdit17"
        Me.RepositoryItemCheckedComboBoxEdit17.ValueMember = "ITEM_COD"
        '
        'RepositoryItemCheckedComboBoxEdit115
        '
        Me.RepositoryItemCheckedComboBoxEdit115.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit115.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit115.DataSource = Me.TdistribuidoresBindingSource
        Me.RepositoryItemCheckedComboBoxEdit115.DisplayMember = "fantasiacomercial"
        Me.RepositoryItemCheckedComboBoxEdit115.Name = "RepositoryItemCheckedComboBoxEdit115"
        Me.RepositoryItemCheckedComboBoxEdit115.ValueMember = "distribuidor"
        '
        'RepositoryItemCheckedComboBoxEdit116
        '
        Me.RepositoryItemCheckedComboBoxEdit116.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit116.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit116.DataSource = Me.VINTERFASEPOBLACIONBindingSource1
        Me.RepositoryItemCheckedComboBoxEdit116.DisplayMember = "POBLACION"
        Me.RepositoryItemCheckedComboBoxEdit116.Name = "RepositoryItemCheckedComboBoxEdit116"
        Me.RepositoryItemCheckedComboBoxEdit116.ValueMember = "POBL_COD"
        '
        'RepositoryItemCheckedComboBoxEdit117
        '
        Me.RepositoryItemCheckedComboBoxEdit117.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit117.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit117.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit117.Name = "RepositoryItemCheckedComboBoxEdit117"
        Me.RepositoryItemCheckedComboBoxEdit117.ValueMember = "COD_LINEA"
        '
        'RepositoryItemCheckedComboBoxEdit118
        '
        Me.RepositoryItemCheckedComboBoxEdit118.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit118.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit118.DataSource = Me.VINTERFASECOLABORADORESBindingSource
        Me.RepositoryItemCheckedComboBoxEdit118.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit118.Name = "RepositoryItemCheckedComboBoxEdit118"
        Me.RepositoryItemCheckedComboBoxEdit118.ValueMember = "CODIGO"
        '
        'RepositoryItemComboBox17
        '
        Me.RepositoryItemComboBox17.AutoHeight = False
        Me.RepositoryItemComboBox17.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox17.Items.AddRange(New Object() {"2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030"})
        Me.RepositoryItemComboBox17.Name = "RepositoryItemComboBox17"
        '
        'RepositoryItemCheckedComboBoxEdit119
        '
        Me.RepositoryItemCheckedComboBoxEdit119.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit119.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit119.DataSource = Me.VAPPPRESENTACIONESRXBindingSource
        Me.RepositoryItemCheckedComboBoxEdit119.DisplayMember = "presentacion"
        Me.RepositoryItemCheckedComboBoxEdit119.Name = "RepositoryItemCheckedComboBoxEdit119"
        Me.RepositoryItemCheckedComboBoxEdit119.ValueMember = "cod_presentacion"
        '
        'RepositoryItemCheckedComboBoxEdit16
        '
        Me.RepositoryItemCheckedComboBoxEdit16.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit16.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit16.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit16.Name = "RepositoryItemCheckedComboBoxEdit16"
        Me.RepositoryItemCheckedComboBoxEdit16.ValueMember = "COD_LINEA"
        '
        'RepositoryItemCheckedComboBoxEdit15
        '
        Me.RepositoryItemCheckedComboBoxEdit15.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit15.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit15.DataSource = Me.TSEGMENTOSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit15.DisplayMember = "COD_SEG_AUDITORIA_MDO"
        Me.RepositoryItemCheckedComboBoxEdit15.Name = "RepositoryItemCheckedComboBoxEdit15"
        Me.RepositoryItemCheckedComboBoxEdit15.ValueMember = "COD_SEG"
        '
        'RepositoryItemGridLookUpEdit5
        '
        Me.RepositoryItemGridLookUpEdit5.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit5.DataSource = Me.VAPPPRESENTACIONESRXBindingSource
        Me.RepositoryItemGridLookUpEdit5.DisplayMember = "presentacion"
        Me.RepositoryItemGridLookUpEdit5.Name = "RepositoryItemGridLookUpEdit5"
        Me.RepositoryItemGridLookUpEdit5.PopupView = Me.GridView42
        Me.RepositoryItemGridLookUpEdit5.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemGridLookUpEdit5.ValidateOnEnterKey = True
        Me.RepositoryItemGridLookUpEdit5.ValueMember = "cod_presentacion"
        '
        'GridView42
        '
        Me.GridView42.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn21})
        Me.GridView42.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GridView42.Name = "GridView42"
        Me.GridView42.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView42.OptionsView.ShowGroupPanel = False
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Presentación"
        Me.GridColumn21.FieldName = "presentacion"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.ReadOnly = True
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 0
        '
        'xtp_PresentacionesRX
        '
        Me.xtp_PresentacionesRX.Controls.Add(Me.SplitContainerControl_MaestroPresentaciones)
        Me.xtp_PresentacionesRX.Name = "xtp_PresentacionesRX"
        Me.xtp_PresentacionesRX.Size = New System.Drawing.Size(1628, 754)
        Me.xtp_PresentacionesRX.Text = "Maestro Marcas (presentaciones) - Auditoría Prescripciones"
        '
        'SplitContainerControl_MaestroPresentaciones
        '
        Me.SplitContainerControl_MaestroPresentaciones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl_MaestroPresentaciones.Horizontal = False
        Me.SplitContainerControl_MaestroPresentaciones.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl_MaestroPresentaciones.Name = "SplitContainerControl_MaestroPresentaciones"
        '
        'SplitContainerControl_MaestroPresentaciones.Panel1
        '
        Me.SplitContainerControl_MaestroPresentaciones.Panel1.Controls.Add(Me.btnRefrescarPresentacionesRX)
        Me.SplitContainerControl_MaestroPresentaciones.Panel1.Controls.Add(Me.BindingNavigator17)
        Me.SplitContainerControl_MaestroPresentaciones.Panel1.MinSize = 33
        Me.SplitContainerControl_MaestroPresentaciones.Panel1.Text = "Panel1"
        '
        'SplitContainerControl_MaestroPresentaciones.Panel2
        '
        Me.SplitContainerControl_MaestroPresentaciones.Panel2.Controls.Add(Me.GridControl_PresentacionesRX)
        Me.SplitContainerControl_MaestroPresentaciones.Panel2.Text = "Panel2"
        Me.SplitContainerControl_MaestroPresentaciones.Size = New System.Drawing.Size(1628, 754)
        Me.SplitContainerControl_MaestroPresentaciones.SplitterPosition = 33
        Me.SplitContainerControl_MaestroPresentaciones.TabIndex = 80
        Me.SplitContainerControl_MaestroPresentaciones.Text = "SplitContainerControl2"
        '
        'btnRefrescarPresentacionesRX
        '
        Me.btnRefrescarPresentacionesRX.Image = CType(resources.GetObject("btnRefrescarPresentacionesRX.Image"), System.Drawing.Image)
        Me.btnRefrescarPresentacionesRX.Location = New System.Drawing.Point(370, 0)
        Me.btnRefrescarPresentacionesRX.Name = "btnRefrescarPresentacionesRX"
        Me.btnRefrescarPresentacionesRX.Size = New System.Drawing.Size(37, 32)
        Me.btnRefrescarPresentacionesRX.TabIndex = 79
        Me.btnRefrescarPresentacionesRX.UseVisualStyleBackColor = True
        '
        'BindingNavigator17
        '
        Me.BindingNavigator17.AddNewItem = Me.ToolStripButton139
        Me.BindingNavigator17.BindingSource = Me.TPRESENTACIONRXBindingSource
        Me.BindingNavigator17.CountItem = Me.ToolStripLabel24
        Me.BindingNavigator17.DeleteItem = Me.ToolStripButton140
        Me.BindingNavigator17.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator17.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator17.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton148, Me.ToolStripButton156, Me.ToolStripSeparator70, Me.ToolStripTextBox24, Me.ToolStripLabel24, Me.ToolStripSeparator71, Me.ToolStripButton161, Me.ToolStripButton162, Me.ToolStripSeparator72, Me.ToolStripButton139, Me.ToolStripButton140, Me.ToolStripButton163, Me.btnGrabarPresentacionesRX})
        Me.BindingNavigator17.Location = New System.Drawing.Point(0, 6)
        Me.BindingNavigator17.MoveFirstItem = Me.ToolStripButton148
        Me.BindingNavigator17.MoveLastItem = Me.ToolStripButton162
        Me.BindingNavigator17.MoveNextItem = Me.ToolStripButton161
        Me.BindingNavigator17.MovePreviousItem = Me.ToolStripButton156
        Me.BindingNavigator17.Name = "BindingNavigator17"
        Me.BindingNavigator17.PositionItem = Me.ToolStripTextBox24
        Me.BindingNavigator17.Size = New System.Drawing.Size(1628, 27)
        Me.BindingNavigator17.TabIndex = 78
        Me.BindingNavigator17.Text = "BindingNavigator1"
        '
        'ToolStripButton139
        '
        Me.ToolStripButton139.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton139.Image = CType(resources.GetObject("ToolStripButton139.Image"), System.Drawing.Image)
        Me.ToolStripButton139.Name = "ToolStripButton139"
        Me.ToolStripButton139.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton139.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton139.Text = "Add new"
        '
        'TPRESENTACIONRXBindingSource
        '
        Me.TPRESENTACIONRXBindingSource.DataMember = "T_PRESENTACION_RX"
        Me.TPRESENTACIONRXBindingSource.DataSource = Me.DS_T_PRESENTACION_RX
        '
        'DS_T_PRESENTACION_RX
        '
        Me.DS_T_PRESENTACION_RX.DataSetName = "DS_T_PRESENTACION_RX"
        Me.DS_T_PRESENTACION_RX.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel24
        '
        Me.ToolStripLabel24.Name = "ToolStripLabel24"
        Me.ToolStripLabel24.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel24.Text = "de {0}"
        Me.ToolStripLabel24.ToolTipText = "Total number of items"
        '
        'ToolStripButton140
        '
        Me.ToolStripButton140.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton140.Image = CType(resources.GetObject("ToolStripButton140.Image"), System.Drawing.Image)
        Me.ToolStripButton140.Name = "ToolStripButton140"
        Me.ToolStripButton140.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton140.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton140.Text = "Delete"
        '
        'ToolStripButton148
        '
        Me.ToolStripButton148.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton148.Image = CType(resources.GetObject("ToolStripButton148.Image"), System.Drawing.Image)
        Me.ToolStripButton148.Name = "ToolStripButton148"
        Me.ToolStripButton148.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton148.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton148.Text = "Move first"
        '
        'ToolStripButton156
        '
        Me.ToolStripButton156.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton156.Image = CType(resources.GetObject("ToolStripButton156.Image"), System.Drawing.Image)
        Me.ToolStripButton156.Name = "ToolStripButton156"
        Me.ToolStripButton156.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton156.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton156.Text = "Move previous"
        '
        'ToolStripSeparator70
        '
        Me.ToolStripSeparator70.Name = "ToolStripSeparator70"
        Me.ToolStripSeparator70.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox24
        '
        Me.ToolStripTextBox24.AccessibleName = "Position"
        Me.ToolStripTextBox24.AutoSize = False
        Me.ToolStripTextBox24.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox24.Name = "ToolStripTextBox24"
        Me.ToolStripTextBox24.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox24.Text = "0"
        Me.ToolStripTextBox24.ToolTipText = "Current position"
        '
        'ToolStripSeparator71
        '
        Me.ToolStripSeparator71.Name = "ToolStripSeparator71"
        Me.ToolStripSeparator71.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton161
        '
        Me.ToolStripButton161.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton161.Image = CType(resources.GetObject("ToolStripButton161.Image"), System.Drawing.Image)
        Me.ToolStripButton161.Name = "ToolStripButton161"
        Me.ToolStripButton161.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton161.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton161.Text = "Move next"
        '
        'ToolStripButton162
        '
        Me.ToolStripButton162.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton162.Image = CType(resources.GetObject("ToolStripButton162.Image"), System.Drawing.Image)
        Me.ToolStripButton162.Name = "ToolStripButton162"
        Me.ToolStripButton162.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton162.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton162.Text = "Move last"
        '
        'ToolStripSeparator72
        '
        Me.ToolStripSeparator72.Name = "ToolStripSeparator72"
        Me.ToolStripSeparator72.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton163
        '
        Me.ToolStripButton163.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton163.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton163.Name = "ToolStripButton163"
        Me.ToolStripButton163.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton163.Text = "ToolStripButton1"
        '
        'btnGrabarPresentacionesRX
        '
        Me.btnGrabarPresentacionesRX.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabarPresentacionesRX.Image = CType(resources.GetObject("btnGrabarPresentacionesRX.Image"), System.Drawing.Image)
        Me.btnGrabarPresentacionesRX.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabarPresentacionesRX.Name = "btnGrabarPresentacionesRX"
        Me.btnGrabarPresentacionesRX.Size = New System.Drawing.Size(24, 24)
        Me.btnGrabarPresentacionesRX.Text = "Grabar Información"
        '
        'GridControl_PresentacionesRX
        '
        Me.GridControl_PresentacionesRX.DataSource = Me.TPRESENTACIONRXBindingSource
        Me.GridControl_PresentacionesRX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl_PresentacionesRX.Location = New System.Drawing.Point(0, 0)
        Me.GridControl_PresentacionesRX.MainView = Me.GridView13
        Me.GridControl_PresentacionesRX.Name = "GridControl_PresentacionesRX"
        Me.GridControl_PresentacionesRX.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox24, Me.RepositoryItemPopupContainerEdit9, Me.RepositoryItemCheckedComboBoxEdit31, Me.RepositoryItemCheckedComboBoxEdit32, Me.RepositoryItemCheckedComboBoxEdit33, Me.RepositoryItemCheckedComboBoxEdit34, Me.RepositoryItemCheckedComboBoxEdit60, Me.RepositoryItemComboBox25, Me.RepositoryItemCheckedComboBoxEdit29, Me.RepositoryItemCheckedComboBoxEdit30, Me.RepositoryItemCheckedComboBoxEdit28, Me.RepositoryItemCheckedComboBoxEdit104, Me.RepositoryItemGridLookUpEditATC, Me.RepositoryItemSearchLookUpEdit3})
        Me.GridControl_PresentacionesRX.Size = New System.Drawing.Size(1628, 715)
        Me.GridControl_PresentacionesRX.TabIndex = 77
        Me.GridControl_PresentacionesRX.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView13})
        '
        'GridView13
        '
        Me.GridView13.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView13.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView13.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView13.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView13.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView13.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView13.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView13.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView13.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView13.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView13.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView13.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView13.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView13.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView13.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView13.Appearance.Empty.Options.UseBackColor = True
        Me.GridView13.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView13.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView13.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView13.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView13.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView13.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView13.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView13.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridView13.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView13.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView13.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView13.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView13.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView13.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView13.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridView13.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView13.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView13.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView13.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView13.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView13.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridView13.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView13.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView13.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridView13.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView13.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView13.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView13.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView13.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView13.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView13.Appearance.FooterPanel.Options.UseBackColor = True
    End Sub

End Class
