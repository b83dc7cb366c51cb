Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart33()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim GridFormatRule9 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression9 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Me.BindingNavigator18.Size = New System.Drawing.Size(1624, 27)
        Me.BindingNavigator18.TabIndex = 81
        Me.BindingNavigator18.Text = "BindingNavigator1"
        '
        'ToolStripButton164
        '
        Me.ToolStripButton164.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton164.Image = CType(resources.GetObject("ToolStripButton164.Image"), System.Drawing.Image)
        Me.ToolStripButton164.Name = "ToolStripButton164"
        Me.ToolStripButton164.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton164.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton164.Text = "Add new"
        '
        'TPRESENTACIONBindingSource
        '
        Me.TPRESENTACIONBindingSource.DataMember = "T_PRESENTACION"
        Me.TPRESENTACIONBindingSource.DataSource = Me.DS_T_PRESENTACION
        '
        'DS_T_PRESENTACION
        '
        Me.DS_T_PRESENTACION.DataSetName = "DS_T_PRESENTACION"
        Me.DS_T_PRESENTACION.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel25
        '
        Me.ToolStripLabel25.Name = "ToolStripLabel25"
        Me.ToolStripLabel25.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel25.Text = "de {0}"
        Me.ToolStripLabel25.ToolTipText = "Total number of items"
        '
        'ToolStripButton165
        '
        Me.ToolStripButton165.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton165.Image = CType(resources.GetObject("ToolStripButton165.Image"), System.Drawing.Image)
        Me.ToolStripButton165.Name = "ToolStripButton165"
        Me.ToolStripButton165.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton165.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton165.Text = "Delete"
        '
        'ToolStripButton166
        '
        Me.ToolStripButton166.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton166.Image = CType(resources.GetObject("ToolStripButton166.Image"), System.Drawing.Image)
        Me.ToolStripButton166.Name = "ToolStripButton166"
        Me.ToolStripButton166.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton166.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton166.Text = "Move first"
        '
        'ToolStripButton167
        '
        Me.ToolStripButton167.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton167.Image = CType(resources.GetObject("ToolStripButton167.Image"), System.Drawing.Image)
        Me.ToolStripButton167.Name = "ToolStripButton167"
        Me.ToolStripButton167.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton167.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton167.Text = "Move previous"
        '
        'ToolStripSeparator73
        '
        Me.ToolStripSeparator73.Name = "ToolStripSeparator73"
        Me.ToolStripSeparator73.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox25
        '
        Me.ToolStripTextBox25.AccessibleName = "Position"
        Me.ToolStripTextBox25.AutoSize = False
        Me.ToolStripTextBox25.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox25.Name = "ToolStripTextBox25"
        Me.ToolStripTextBox25.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox25.Text = "0"
        Me.ToolStripTextBox25.ToolTipText = "Current position"
        '
        'ToolStripSeparator74
        '
        Me.ToolStripSeparator74.Name = "ToolStripSeparator74"
        Me.ToolStripSeparator74.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton168
        '
        Me.ToolStripButton168.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton168.Image = CType(resources.GetObject("ToolStripButton168.Image"), System.Drawing.Image)
        Me.ToolStripButton168.Name = "ToolStripButton168"
        Me.ToolStripButton168.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton168.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton168.Text = "Move next"
        '
        'ToolStripButton169
        '
        Me.ToolStripButton169.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton169.Image = CType(resources.GetObject("ToolStripButton169.Image"), System.Drawing.Image)
        Me.ToolStripButton169.Name = "ToolStripButton169"
        Me.ToolStripButton169.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton169.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton169.Text = "Move last"
        '
        'ToolStripSeparator75
        '
        Me.ToolStripSeparator75.Name = "ToolStripSeparator75"
        Me.ToolStripSeparator75.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton170
        '
        Me.ToolStripButton170.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton170.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton170.Name = "ToolStripButton170"
        Me.ToolStripButton170.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton170.Text = "ToolStripButton1"
        '
        'btnGrabarPresentacionesDDD
        '
        Me.btnGrabarPresentacionesDDD.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabarPresentacionesDDD.Image = CType(resources.GetObject("btnGrabarPresentacionesDDD.Image"), System.Drawing.Image)
        Me.btnGrabarPresentacionesDDD.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabarPresentacionesDDD.Name = "btnGrabarPresentacionesDDD"
        Me.btnGrabarPresentacionesDDD.Size = New System.Drawing.Size(24, 24)
        Me.btnGrabarPresentacionesDDD.Text = "Grabar Información"
        '
        'GridControl_PresentacionesDDD
        '
        Me.GridControl_PresentacionesDDD.DataSource = Me.TPRESENTACIONBindingSource
        Me.GridControl_PresentacionesDDD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl_PresentacionesDDD.Location = New System.Drawing.Point(0, 0)
        Me.GridControl_PresentacionesDDD.MainView = Me.GridView14
        Me.GridControl_PresentacionesDDD.Name = "GridControl_PresentacionesDDD"
        Me.GridControl_PresentacionesDDD.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox26, Me.RepositoryItemPopupContainerEdit20, Me.RepositoryItemCheckedComboBoxEdit106, Me.RepositoryItemCheckedComboBoxEdit107, Me.RepositoryItemCheckedComboBoxEdit108, Me.RepositoryItemCheckedComboBoxEdit109, Me.RepositoryItemCheckedComboBoxEdit110, Me.RepositoryItemComboBox27, Me.RepositoryItemCheckedComboBoxEdit111, Me.RepositoryItemCheckedComboBoxEdit112, Me.RepositoryItemCheckedComboBoxEdit113, Me.RepositoryItemCheckedComboBoxEdit105, Me.RepositoryItemCheckedComboBoxEdit114, Me.RepositoryItemSearchLookUpEditATC})
        Me.GridControl_PresentacionesDDD.Size = New System.Drawing.Size(1624, 711)
        Me.GridControl_PresentacionesDDD.TabIndex = 80
        Me.GridControl_PresentacionesDDD.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView14})
        '
        'GridView14
        '
        Me.GridView14.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView14.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView14.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView14.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView14.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView14.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView14.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView14.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView14.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView14.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView14.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView14.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView14.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView14.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView14.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView14.Appearance.Empty.Options.UseBackColor = True
        Me.GridView14.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView14.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView14.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView14.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView14.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView14.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView14.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView14.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridView14.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView14.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView14.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView14.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView14.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView14.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView14.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridView14.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView14.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView14.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView14.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView14.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView14.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridView14.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView14.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView14.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridView14.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView14.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView14.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView14.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView14.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView14.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView14.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView14.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView14.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView14.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView14.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView14.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView14.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView14.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView14.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView14.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView14.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView14.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView14.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView14.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView14.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView14.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridView14.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView14.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView14.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView14.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView14.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView14.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView14.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView14.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView14.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView14.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView14.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView14.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView14.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView14.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView14.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView14.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView14.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView14.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView14.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView14.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView14.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView14.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView14.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView14.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView14.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridView14.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView14.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView14.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView14.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView14.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView14.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView14.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView14.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView14.Appearance.Preview.Options.UseBackColor = True
        Me.GridView14.Appearance.Preview.Options.UseForeColor = True
        Me.GridView14.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView14.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView14.Appearance.Row.Options.UseBackColor = True
        Me.GridView14.Appearance.Row.Options.UseForeColor = True
        Me.GridView14.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView14.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView14.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView14.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridView14.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView14.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView14.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView14.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView14.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView14.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcodpresDDD, Me.colcodprodDDD, Me.colprodDDD, Me.colPRESENTACIONDDD, Me.colCOD_LABDDD, Me.colCOD_ATC_DDD})
        GridFormatRule9.Column = Me.colCOD_ATC_DDD
        GridFormatRule9.ColumnApplyTo = Me.colCOD_ATC_DDD
        GridFormatRule9.Name = "FormatATCNulo"
        FormatConditionRuleExpression9.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression9.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression9.Expression = "IsNullOrEmpty([id_atc])"
        GridFormatRule9.Rule = FormatConditionRuleExpression9
        Me.GridView14.FormatRules.Add(GridFormatRule9)
        Me.GridView14.GridControl = Me.GridControl_PresentacionesDDD
        Me.GridView14.Name = "GridView14"
        Me.GridView14.OptionsBehavior.AllowIncrementalSearch = True
        Me.GridView14.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView14.OptionsView.EnableAppearanceOddRow = True
        Me.GridView14.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPRESENTACIONDDD, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCOD_LABDDD, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colcodpresDDD
        '
        Me.colcodpresDDD.Caption = "Código Presentación"
        Me.colcodpresDDD.FieldName = "cod_presentacion"
        Me.colcodpresDDD.Name = "colcodpresDDD"
        Me.colcodpresDDD.OptionsColumn.AllowEdit = False
        Me.colcodpresDDD.Visible = True
        Me.colcodpresDDD.VisibleIndex = 0
        Me.colcodpresDDD.Width = 179
        '
        'colcodprodDDD
        '
        Me.colcodprodDDD.Caption = "Código Producto"
        Me.colcodprodDDD.FieldName = "cod_producto"
        Me.colcodprodDDD.Name = "colcodprodDDD"
        Me.colcodprodDDD.Width = 247
        '
        'colprodDDD
        '
        Me.colprodDDD.Caption = "Producto"
        Me.colprodDDD.FieldName = "producto"
        Me.colprodDDD.Name = "colprodDDD"
        Me.colprodDDD.Visible = True
        Me.colprodDDD.VisibleIndex = 2
        Me.colprodDDD.Width = 197
        '
        'colPRESENTACIONDDD
        '
        Me.colPRESENTACIONDDD.Caption = "Presentación"
        Me.colPRESENTACIONDDD.FieldName = "presentacion"
        Me.colPRESENTACIONDDD.Name = "colPRESENTACIONDDD"
        Me.colPRESENTACIONDDD.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colPRESENTACIONDDD.Visible = True
        Me.colPRESENTACIONDDD.VisibleIndex = 1
        Me.colPRESENTACIONDDD.Width = 306
        '
        'colCOD_LABDDD
        '
        Me.colCOD_LABDDD.Caption = "Laboratorio"
        Me.colCOD_LABDDD.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit114
        Me.colCOD_LABDDD.FieldName = "cod_lab"
        Me.colCOD_LABDDD.Name = "colCOD_LABDDD"
        Me.colCOD_LABDDD.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colCOD_LABDDD.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colCOD_LABDDD.Visible = True
        Me.colCOD_LABDDD.VisibleIndex = 4
        Me.colCOD_LABDDD.Width = 171
        '
        'RepositoryItemCheckedComboBoxEdit114
        '
        Me.RepositoryItemCheckedComboBoxEdit114.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit114.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit114.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.RepositoryItemCheckedComboBoxEdit114.DataSource = Me.VAPPLABORATORIOSDDDBindingSource
        Me.RepositoryItemCheckedComboBoxEdit114.DisplayMember = "LABORATORIO"
        Me.RepositoryItemCheckedComboBoxEdit114.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit114.Name = "RepositoryItemCheckedComboBoxEdit114"
        Me.RepositoryItemCheckedComboBoxEdit114.ValueMember = "COD_LAB"
        '
        'VAPPLABORATORIOSDDDBindingSource
        '
        Me.VAPPLABORATORIOSDDDBindingSource.DataMember = "V_APP_LABORATORIOS_DDD"
        Me.VAPPLABORATORIOSDDDBindingSource.DataSource = Me.DS_V_APP_LABORATORIOS_DDD
        '
        'DS_V_APP_LABORATORIOS_DDD
        '
        Me.DS_V_APP_LABORATORIOS_DDD.DataSetName = "DS_V_APP_LABORATORIOS_DDD"
        Me.DS_V_APP_LABORATORIOS_DDD.EnforceConstraints = False
        Me.DS_V_APP_LABORATORIOS_DDD.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepositoryItemComboBox26
        '
        Me.RepositoryItemComboBox26.AutoHeight = False
        Me.RepositoryItemComboBox26.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox26.Name = "RepositoryItemComboBox26"
        '
        'RepositoryItemPopupContainerEdit20
        '
        Me.RepositoryItemPopupContainerEdit20.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit20.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit20.Name = "RepositoryItemPopupContainerEdit20"
        '
        'RepositoryItemCheckedComboBoxEdit106
        '
        Me.RepositoryItemCheckedComboBoxEdit106.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit106.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit106.DataSource = Me.VITEMSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit106.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit106.Name = "RepositoryItemCheckedComboBoxEdit106"
        Me.RepositoryItemCheckedComboBoxEdit106.ValueMember = "ITEM_COD"
        '
        'RepositoryItemCheckedComboBoxEdit107
        '
        Me.RepositoryItemCheckedComboBoxEdit107.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit107.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit107.DataSource = Me.TdistribuidoresBindingSource
        Me.RepositoryItemCheckedComboBoxEdit107.DisplayMember = "fantasiacomercial"
        Me.RepositoryItemCheckedComboBoxEdit107.Name = "RepositoryItemCheckedComboBoxEdit107"
        Me.RepositoryItemCheckedComboBoxEdit107.ValueMember = "distribuidor"
        '
        'RepositoryItemCheckedComboBoxEdit108
        '
        Me.RepositoryItemCheckedComboBoxEdit108.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit108.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit108.DataSource = Me.VINTERFASEPOBLACIONBindingSource1
        Me.RepositoryItemCheckedComboBoxEdit108.DisplayMember = "POBLACION"
        Me.RepositoryItemCheckedComboBoxEdit108.Name = "RepositoryItemCheckedComboBoxEdit108"
        Me.RepositoryItemCheckedComboBoxEdit108.ValueMember = "POBL_COD"
        '
        'RepositoryItemCheckedComboBoxEdit109
        '
        Me.RepositoryItemCheckedComboBoxEdit109.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit109.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit109.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit109.Name = "RepositoryItemCheckedComboBoxEdit109"
        Me.RepositoryItemCheckedComboBoxEdit109.ValueMember = "COD_LINEA"
        '
        'RepositoryItemCheckedComboBoxEdit110
        '
        Me.RepositoryItemCheckedComboBoxEdit110.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit110.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit110.DataSource = Me.VINTERFASECOLABORADORESBindingSource
        Me.RepositoryItemCheckedComboBoxEdit110.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit110.Name = "RepositoryItemCheckedComboBoxEdit110"
        Me.RepositoryItemCheckedComboBoxEdit110.ValueMember = "CODIGO"
        '
        'RepositoryItemComboBox27
        '
        Me.RepositoryItemComboBox27.AutoHeight = False
        Me.RepositoryItemComboBox27.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox27.Items.AddRange(New Object() {"2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030"})
        Me.RepositoryItemComboBox27.Name = "RepositoryItemComboBox27"
        '
        'RepositoryItemCheckedComboBoxEdit111
        '
        Me.RepositoryItemCheckedComboBoxEdit111.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit111.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit111.DataSource = Me.VAPPPRESENTACIONESRXBindingSource
        Me.RepositoryItemCheckedComboBoxEdit111.DisplayMember = "presentacion"
        Me.RepositoryItemCheckedComboBoxEdit111.Name = "RepositoryItemCheckedComboBoxEdit111"
        Me.RepositoryItemCheckedComboBoxEdit111.ValueMember = "cod_presentacion"
        '
        'VAPPPRESENTACIONESRXBindingSource
        '
        Me.VAPPPRESENTACIONESRXBindingSource.DataMember = "V_APP_PRESENTACIONES_RX"
        Me.VAPPPRESENTACIONESRXBindingSource.DataSource = Me.DS_V_APP_PRESENTACIONES_RX
        '
        'DS_V_APP_PRESENTACIONES_RX
        '
        Me.DS_V_APP_PRESENTACIONES_RX.DataSetName = "DS_V_APP_PRESENTACIONES_RX"
        Me.DS_V_APP_PRESENTACIONES_RX.EnforceConstraints = False
        Me.DS_V_APP_PRESENTACIONES_RX.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepositoryItemCheckedComboBoxEdit112
        '
        Me.RepositoryItemCheckedComboBoxEdit112.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit112.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit112.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit112.Name = "RepositoryItemCheckedComboBoxEdit112"
        Me.RepositoryItemCheckedComboBoxEdit112.ValueMember = "COD_LINEA"
        '
        'RepositoryItemCheckedComboBoxEdit113
        '
        Me.RepositoryItemCheckedComboBoxEdit113.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit113.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit113.DataSource = Me.TSEGMENTOSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit113.DisplayMember = "COD_SEG_AUDITORIA_MDO"
        Me.RepositoryItemCheckedComboBoxEdit113.Name = "RepositoryItemCheckedComboBoxEdit113"
        Me.RepositoryItemCheckedComboBoxEdit113.ValueMember = "COD_SEG"
        '
        'RepositoryItemCheckedComboBoxEdit105
        '
        Me.RepositoryItemCheckedComboBoxEdit105.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit105.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit105.DataSource = Me.VAPPLABORATORIOSRXBindingSource
        Me.RepositoryItemCheckedComboBoxEdit105.DisplayMember = "LABORATORIO"
        Me.RepositoryItemCheckedComboBoxEdit105.Name = "RepositoryItemCheckedComboBoxEdit105"
        Me.RepositoryItemCheckedComboBoxEdit105.ValueMember = "COD_LAB"
        '
        'VAPPLABORATORIOSRXBindingSource
        '
        Me.VAPPLABORATORIOSRXBindingSource.DataMember = "V_APP_LABORATORIOS_RX"
        Me.VAPPLABORATORIOSRXBindingSource.DataSource = Me.DS_V_APP_LABORATORIOS_RX
        '
        'DS_V_APP_LABORATORIOS_RX
        '
        Me.DS_V_APP_LABORATORIOS_RX.DataSetName = "DS_V_APP_LABORATORIOS_RX"
        Me.DS_V_APP_LABORATORIOS_RX.EnforceConstraints = False
        Me.DS_V_APP_LABORATORIOS_RX.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'xtp_PresentacionesxSegmentoDDD
        '
        Me.xtp_PresentacionesxSegmentoDDD.Controls.Add(Me.SplitContainerControl_PresentacionesxSegmentoRX)
        Me.xtp_PresentacionesxSegmentoDDD.Name = "xtp_PresentacionesxSegmentoDDD"
        Me.xtp_PresentacionesxSegmentoDDD.Size = New System.Drawing.Size(1624, 750)
        Me.xtp_PresentacionesxSegmentoDDD.Text = "Composición de competencias Mercados Relevantes (Auditoría Mercado)"
        '
        'SplitContainerControl_PresentacionesxSegmentoRX
        '
        Me.SplitContainerControl_PresentacionesxSegmentoRX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl_PresentacionesxSegmentoRX.Horizontal = False
        Me.SplitContainerControl_PresentacionesxSegmentoRX.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl_PresentacionesxSegmentoRX.Name = "SplitContainerControl_PresentacionesxSegmentoRX"
        '
        'SplitContainerControl_PresentacionesxSegmentoRX.Panel1
        '
        Me.SplitContainerControl_PresentacionesxSegmentoRX.Panel1.Controls.Add(Me.LabelControl22)
        Me.SplitContainerControl_PresentacionesxSegmentoRX.Panel1.Controls.Add(Me.btnRefrescarPresentacionesxSegmentoDDD)
        Me.SplitContainerControl_PresentacionesxSegmentoRX.Panel1.Controls.Add(Me.BindingNavigator6)
        Me.SplitContainerControl_PresentacionesxSegmentoRX.Panel1.MinSize = 33
        Me.SplitContainerControl_PresentacionesxSegmentoRX.Panel1.Text = "Panel1"
        '
        'SplitContainerControl_PresentacionesxSegmentoRX.Panel2
        '
        Me.SplitContainerControl_PresentacionesxSegmentoRX.Panel2.Controls.Add(Me.GridControl_PresentacionesxSegmentoMercadoVentas)
        Me.SplitContainerControl_PresentacionesxSegmentoRX.Panel2.Text = "Panel2"
        Me.SplitContainerControl_PresentacionesxSegmentoRX.Size = New System.Drawing.Size(1624, 750)
        Me.SplitContainerControl_PresentacionesxSegmentoRX.SplitterPosition = 43
        Me.SplitContainerControl_PresentacionesxSegmentoRX.TabIndex = 87
        Me.SplitContainerControl_PresentacionesxSegmentoRX.Text = "SplitContainerControl2"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.BackColor = System.Drawing.Color.GhostWhite
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl22.Appearance.Options.UseBackColor = True
        Me.LabelControl22.Appearance.Options.UseForeColor = True
        Me.LabelControl22.Location = New System.Drawing.Point(437, 14)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(652, 26)
        Me.LabelControl22.TabIndex = 86
        Me.LabelControl22.Text = resources.GetString("LabelControl22.Text")
        '
        'btnRefrescarPresentacionesxSegmentoDDD
        '
        Me.btnRefrescarPresentacionesxSegmentoDDD.Image = CType(resources.GetObject("btnRefrescarPresentacionesxSegmentoDDD.Image"), System.Drawing.Image)
        Me.btnRefrescarPresentacionesxSegmentoDDD.Location = New System.Drawing.Point(370, 12)
        Me.btnRefrescarPresentacionesxSegmentoDDD.Name = "btnRefrescarPresentacionesxSegmentoDDD"
        Me.btnRefrescarPresentacionesxSegmentoDDD.Size = New System.Drawing.Size(37, 32)
        Me.btnRefrescarPresentacionesxSegmentoDDD.TabIndex = 79
        Me.btnRefrescarPresentacionesxSegmentoDDD.UseVisualStyleBackColor = True
        '
        'BindingNavigator6
        '
        Me.BindingNavigator6.AddNewItem = Me.ToolStripButton126
        Me.BindingNavigator6.BindingSource = Me.TPRESENTACIONESXSEGMENTOBindingSource
        Me.BindingNavigator6.CountItem = Me.ToolStripLabel19
        Me.BindingNavigator6.DeleteItem = Me.ToolStripButton127
        Me.BindingNavigator6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator6.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton128, Me.ToolStripButton129, Me.ToolStripSeparator55, Me.ToolStripTextBox19, Me.ToolStripLabel19, Me.ToolStripSeparator56, Me.ToolStripButton130, Me.ToolStripButton131, Me.ToolStripSeparator57, Me.ToolStripButton126, Me.ToolStripButton127, Me.ToolStripButton132, Me.btnGrabarPresentacionesxSegmentoDDD})
        Me.BindingNavigator6.Location = New System.Drawing.Point(0, 16)
        Me.BindingNavigator6.MoveFirstItem = Me.ToolStripButton128
        Me.BindingNavigator6.MoveLastItem = Me.ToolStripButton131
        Me.BindingNavigator6.MoveNextItem = Me.ToolStripButton130
        Me.BindingNavigator6.MovePreviousItem = Me.ToolStripButton129
        Me.BindingNavigator6.Name = "BindingNavigator6"
        Me.BindingNavigator6.PositionItem = Me.ToolStripTextBox19
        Me.BindingNavigator6.Size = New System.Drawing.Size(1624, 27)
        Me.BindingNavigator6.TabIndex = 78
        Me.BindingNavigator6.Text = "BindingNavigator1"
        '
        'ToolStripButton126
        '
        Me.ToolStripButton126.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton126.Image = CType(resources.GetObject("ToolStripButton126.Image"), System.Drawing.Image)
        Me.ToolStripButton126.Name = "ToolStripButton126"
        Me.ToolStripButton126.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton126.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton126.Text = "Add new"
        '
        'TPRESENTACIONESXSEGMENTOBindingSource
        '
        Me.TPRESENTACIONESXSEGMENTOBindingSource.DataMember = "T_PRESENTACIONESXSEGMENTO"
        Me.TPRESENTACIONESXSEGMENTOBindingSource.DataSource = Me.DS_T_PRESENTACIONESXSEGMENTO
        '
        'DS_T_PRESENTACIONESXSEGMENTO
        '
        Me.DS_T_PRESENTACIONESXSEGMENTO.DataSetName = "DS_T_PRESENTACIONESXSEGMENTO"
        Me.DS_T_PRESENTACIONESXSEGMENTO.EnforceConstraints = False
        Me.DS_T_PRESENTACIONESXSEGMENTO.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel19
        '
        Me.ToolStripLabel19.Name = "ToolStripLabel19"
        Me.ToolStripLabel19.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel19.Text = "de {0}"
        Me.ToolStripLabel19.ToolTipText = "Total number of items"
        '
        'ToolStripButton127
        '
        Me.ToolStripButton127.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton127.Image = CType(resources.GetObject("ToolStripButton127.Image"), System.Drawing.Image)
        Me.ToolStripButton127.Name = "ToolStripButton127"
        Me.ToolStripButton127.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton127.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton127.Text = "Delete"
        '
        'ToolStripButton128
        '
        Me.ToolStripButton128.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton128.Image = CType(resources.GetObject("ToolStripButton128.Image"), System.Drawing.Image)
        Me.ToolStripButton128.Name = "ToolStripButton128"
        Me.ToolStripButton128.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton128.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton128.Text = "Move first"
        '
        'ToolStripButton129
        '
        Me.ToolStripButton129.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton129.Image = CType(resources.GetObject("ToolStripButton129.Image"), System.Drawing.Image)
        Me.ToolStripButton129.Name = "ToolStripButton129"
        Me.ToolStripButton129.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton129.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton129.Text = "Move previous"
        '
        'ToolStripSeparator55
        '
        Me.ToolStripSeparator55.Name = "ToolStripSeparator55"
        Me.ToolStripSeparator55.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox19
        '
        Me.ToolStripTextBox19.AccessibleName = "Position"
        Me.ToolStripTextBox19.AutoSize = False
        Me.ToolStripTextBox19.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox19.Name = "ToolStripTextBox19"
        Me.ToolStripTextBox19.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox19.Text = "0"
        Me.ToolStripTextBox19.ToolTipText = "Current position"
        '
        'ToolStripSeparator56
        '
        Me.ToolStripSeparator56.Name = "ToolStripSeparator56"
        Me.ToolStripSeparator56.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton130
        '
        Me.ToolStripButton130.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton130.Image = CType(resources.GetObject("ToolStripButton130.Image"), System.Drawing.Image)
        Me.ToolStripButton130.Name = "ToolStripButton130"
        Me.ToolStripButton130.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton130.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton130.Text = "Move next"
        '
        'ToolStripButton131
        '
        Me.ToolStripButton131.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton131.Image = CType(resources.GetObject("ToolStripButton131.Image"), System.Drawing.Image)
        Me.ToolStripButton131.Name = "ToolStripButton131"
        Me.ToolStripButton131.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton131.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton131.Text = "Move last"
        '
        'ToolStripSeparator57
        '
        Me.ToolStripSeparator57.Name = "ToolStripSeparator57"
        Me.ToolStripSeparator57.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton132
        '
        Me.ToolStripButton132.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton132.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton132.Name = "ToolStripButton132"
        Me.ToolStripButton132.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton132.Text = "ToolStripButton1"
        '
        'btnGrabarPresentacionesxSegmentoDDD
        '
        Me.btnGrabarPresentacionesxSegmentoDDD.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabarPresentacionesxSegmentoDDD.Image = CType(resources.GetObject("btnGrabarPresentacionesxSegmentoDDD.Image"), System.Drawing.Image)
        Me.btnGrabarPresentacionesxSegmentoDDD.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabarPresentacionesxSegmentoDDD.Name = "btnGrabarPresentacionesxSegmentoDDD"
        Me.btnGrabarPresentacionesxSegmentoDDD.Size = New System.Drawing.Size(24, 24)
        Me.btnGrabarPresentacionesxSegmentoDDD.Text = "Grabar Información"
        '
        'GridControl_PresentacionesxSegmentoMercadoVentas
        '
        Me.GridControl_PresentacionesxSegmentoMercadoVentas.DataSource = Me.TPRESENTACIONESXSEGMENTOBindingSource
        Me.GridControl_PresentacionesxSegmentoMercadoVentas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl_PresentacionesxSegmentoMercadoVentas.Location = New System.Drawing.Point(0, 0)
        Me.GridControl_PresentacionesxSegmentoMercadoVentas.MainView = Me.GridView28
        Me.GridControl_PresentacionesxSegmentoMercadoVentas.Name = "GridControl_PresentacionesxSegmentoMercadoVentas"
        Me.GridControl_PresentacionesxSegmentoMercadoVentas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox43, Me.RepositoryItemPopupContainerEdit17, Me.RepositoryItemCheckedComboBoxEdit77, Me.RepositoryItemCheckedComboBoxEdit78, Me.RepositoryItemCheckedComboBoxEdit79, Me.RepositoryItemCheckedComboBoxEdit80, Me.RepositoryItemCheckedComboBoxEdit81, Me.RepositoryItemComboBox44, Me.RepositoryItemCheckedComboBoxEdit75, Me.RepositoryItemCheckedComboBoxEdit76, Me.RepositoryItemCheckedComboBoxEdit74, Me.RepositoryItemCheckedComboBoxEdit82, Me.RepositoryItemCheckedComboBoxEditLinea, Me.RepositoryItemCheckedComboBoxEdit_PresentacionesDDD, Me.RepositoryItemGridLookUpEdit4})
        Me.GridControl_PresentacionesxSegmentoMercadoVentas.Size = New System.Drawing.Size(1624, 701)
        Me.GridControl_PresentacionesxSegmentoMercadoVentas.TabIndex = 77
        Me.GridControl_PresentacionesxSegmentoMercadoVentas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView28})
        '
        'GridView28
        '
        Me.GridView28.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView28.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView28.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView28.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView28.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView28.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView28.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView28.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView28.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView28.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView28.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView28.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView28.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView28.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView28.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView28.Appearance.Empty.Options.UseBackColor = True
        Me.GridView28.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView28.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView28.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView28.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView28.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView28.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView28.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView28.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridView28.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView28.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView28.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView28.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView28.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView28.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView28.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridView28.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView28.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView28.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView28.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView28.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView28.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridView28.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView28.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView28.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridView28.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView28.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView28.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView28.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView28.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView28.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView28.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView28.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView28.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView28.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView28.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView28.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView28.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView28.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView28.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView28.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView28.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView28.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView28.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView28.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView28.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView28.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridView28.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView28.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView28.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView28.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView28.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView28.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView28.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView28.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView28.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView28.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView28.Appearance.HeaderPanel.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GridView28.Appearance.HeaderPanel.BackColor2 = System.Drawing.Color.LightBlue
        Me.GridView28.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView28.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView28.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView28.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView28.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView28.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView28.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView28.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView28.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView28.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView28.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView28.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridView28.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView28.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView28.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView28.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView28.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView28.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView28.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView28.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView28.Appearance.Preview.Options.UseBackColor = True
        Me.GridView28.Appearance.Preview.Options.UseForeColor = True
        Me.GridView28.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView28.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView28.Appearance.Row.Options.UseBackColor = True
        Me.GridView28.Appearance.Row.Options.UseForeColor = True
        Me.GridView28.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView28.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView28.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView28.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridView28.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView28.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView28.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView28.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView28.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView28.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCOD_PRESENTACION1, Me.colCOD_SEG3, Me.colANIO5, Me.colMES3})
        Me.GridView28.GridControl = Me.GridControl_PresentacionesxSegmentoMercadoVentas
        Me.GridView28.GroupCount = 3
        Me.GridView28.Name = "GridView28"
        Me.GridView28.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView28.OptionsView.EnableAppearanceOddRow = True
    End Sub

End Class
