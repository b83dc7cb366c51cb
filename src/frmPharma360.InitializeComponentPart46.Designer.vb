Partial Public Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart46()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Me.GridView_VersionPagos.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_VersionPagos.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView_VersionPagos.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView_VersionPagos.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView_VersionPagos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colversion, Me.coldescripcion, Me.colvigente})
        Me.GridView_VersionPagos.GridControl = Me.GridControl_VersionPagos
        Me.GridView_VersionPagos.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.None, "pesosegmento", Nothing, " ")})
        Me.GridView_VersionPagos.Name = "GridView_VersionPagos"
        Me.GridView_VersionPagos.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView_VersionPagos.OptionsView.EnableAppearanceOddRow = True
        '
        'colversion
        '
        Me.colversion.Caption = "Versión"
        Me.colversion.FieldName = "version"
        Me.colversion.Name = "colversion"
        Me.colversion.Visible = True
        Me.colversion.VisibleIndex = 0
        Me.colversion.Width = 133
        '
        'coldescripcion
        '
        Me.coldescripcion.Caption = "Descripción"
        Me.coldescripcion.FieldName = "descripcion"
        Me.coldescripcion.Name = "coldescripcion"
        Me.coldescripcion.Visible = True
        Me.coldescripcion.VisibleIndex = 1
        Me.coldescripcion.Width = 322
        '
        'colvigente
        '
        Me.colvigente.Caption = "Vigente"
        Me.colvigente.FieldName = "vigente"
        Me.colvigente.Name = "colvigente"
        Me.colvigente.Visible = True
        Me.colvigente.VisibleIndex = 2
        Me.colvigente.Width = 67
        '
        'RepositoryItemComboBox20
        '
        Me.RepositoryItemComboBox20.AutoHeight = False
        Me.RepositoryItemComboBox20.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox20.Name = "RepositoryItemComboBox20"
        '
        'RepositoryItemPopupContainerEdit8
        '
        Me.RepositoryItemPopupContainerEdit8.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit8.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit8.Name = "RepositoryItemPopupContainerEdit8"
        '
        'RepositoryItemCheckedComboBoxEdit24
        '
        Me.RepositoryItemCheckedComboBoxEdit24.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit24.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit24.DataSource = Me.VITEMSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit24.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit24.Name = "RepositoryItemCheckedComboBoxEdit24"
        Me.RepositoryItemCheckedComboBoxEdit24.ValueMember = "ITEM_COD"
        '
        'RepositoryItemCheckedComboBoxEdit25
        '
        Me.RepositoryItemCheckedComboBoxEdit25.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit25.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit25.DataSource = Me.TdistribuidoresBindingSource
        Me.RepositoryItemCheckedComboBoxEdit25.DisplayMember = "fantasiacomercial"
        Me.RepositoryItemCheckedComboBoxEdit25.Name = "RepositoryItemCheckedComboBoxEdit25"
        Me.RepositoryItemCheckedComboBoxEdit25.ValueMember = "distribuidor"
        '
        'RepositoryItemCheckedComboBoxEdit26
        '
        Me.RepositoryItemCheckedComboBoxEdit26.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit26.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit26.DataSource = Me.VINTERFASEPOBLACIONBindingSource1
        Me.RepositoryItemCheckedComboBoxEdit26.DisplayMember = "POBLACION"
        Me.RepositoryItemCheckedComboBoxEdit26.Name = "RepositoryItemCheckedComboBoxEdit26"
        Me.RepositoryItemCheckedComboBoxEdit26.ValueMember = "POBL_COD"
        '
        'RepositoryItemComboBox21
        '
        Me.RepositoryItemComboBox21.AutoHeight = False
        Me.RepositoryItemComboBox21.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox21.Name = "RepositoryItemComboBox21"
        '
        'RepositoryItemComboBox22
        '
        Me.RepositoryItemComboBox22.AutoHeight = False
        Me.RepositoryItemComboBox22.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox22.Name = "RepositoryItemComboBox22"
        '
        'RepositoryItemGridLookUpEdit2
        '
        Me.RepositoryItemGridLookUpEdit2.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit2.DataSource = Me.VVERSIONPAGOSBindingSource
        Me.RepositoryItemGridLookUpEdit2.DisplayMember = "descripcion"
        Me.RepositoryItemGridLookUpEdit2.Name = "RepositoryItemGridLookUpEdit2"
        Me.RepositoryItemGridLookUpEdit2.PopupView = Me.GridView11
        Me.RepositoryItemGridLookUpEdit2.ValueMember = "cod_versionpagos"
        '
        'GridView11
        '
        Me.GridView11.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView11.Name = "GridView11"
        Me.GridView11.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView11.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemGridLookUpEdit3
        '
        Me.RepositoryItemGridLookUpEdit3.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit3.DataSource = Me.TSEGMENTOSBindingSource
        Me.RepositoryItemGridLookUpEdit3.DisplayMember = "DES_SEGMENTO"
        Me.RepositoryItemGridLookUpEdit3.Name = "RepositoryItemGridLookUpEdit3"
        Me.RepositoryItemGridLookUpEdit3.PopupView = Me.GridView12
        Me.RepositoryItemGridLookUpEdit3.ValueMember = "COD_SEG"
        '
        'GridView12
        '
        Me.GridView12.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView12.Name = "GridView12"
        Me.GridView12.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView12.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemComboBox23
        '
        Me.RepositoryItemComboBox23.AutoHeight = False
        Me.RepositoryItemComboBox23.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox23.Name = "RepositoryItemComboBox23"
        '
        'RepositoryItemCheckedComboBoxEdit27
        '
        Me.RepositoryItemCheckedComboBoxEdit27.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit27.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit27.DataSource = Me.VTABLAPAGOSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit27.DisplayMember = "descripcion"
        Me.RepositoryItemCheckedComboBoxEdit27.Name = "RepositoryItemCheckedComboBoxEdit27"
        Me.RepositoryItemCheckedComboBoxEdit27.ValueMember = "cod_tablapagos"
        '
        'RepositoryItemCheckedComboBoxEdit21
        '
        Me.RepositoryItemCheckedComboBoxEdit21.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit21.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit21.DataSource = Me.VVERSIONPAGOSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit21.DisplayMember = "descripcion"
        Me.RepositoryItemCheckedComboBoxEdit21.Name = "RepositoryItemCheckedComboBoxEdit21"
        Me.RepositoryItemCheckedComboBoxEdit21.ValueMember = "cod_versionpagos"
        '
        'RepositoryItemCheckedComboBoxEdit22
        '
        Me.RepositoryItemCheckedComboBoxEdit22.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit22.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit22.DataSource = Me.TSEGMENTOSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit22.DisplayMember = "DES_SEGMENTO"
        Me.RepositoryItemCheckedComboBoxEdit22.Name = "RepositoryItemCheckedComboBoxEdit22"
        Me.RepositoryItemCheckedComboBoxEdit22.ValueMember = "COD_SEG"
        '
        'RepositoryItemCheckedComboBoxEdit23
        '
        Me.RepositoryItemCheckedComboBoxEdit23.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit23.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit23.DataSource = Me.VTABLAPAGOSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit23.DisplayMember = "descripcion"
        Me.RepositoryItemCheckedComboBoxEdit23.Name = "RepositoryItemCheckedComboBoxEdit23"
        Me.RepositoryItemCheckedComboBoxEdit23.ValueMember = "cod_tablapagos"
        '
        'SplitContainerControlConfigurarComisionesA_2
        '
        Me.SplitContainerControlConfigurarComisionesA_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlConfigurarComisionesA_2.Horizontal = False
        Me.SplitContainerControlConfigurarComisionesA_2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlConfigurarComisionesA_2.Name = "SplitContainerControlConfigurarComisionesA_2"
        '
        'SplitContainerControlConfigurarComisionesA_2.Panel1
        '
        Me.SplitContainerControlConfigurarComisionesA_2.Panel1.Controls.Add(Me.BindingNavigator9)
        Me.SplitContainerControlConfigurarComisionesA_2.Panel1.Controls.Add(Me.PictureBox22)
        Me.SplitContainerControlConfigurarComisionesA_2.Panel1.Controls.Add(Me.LabelControl14)
        Me.SplitContainerControlConfigurarComisionesA_2.Panel1.Text = "Panel1"
        '
        'SplitContainerControlConfigurarComisionesA_2.Panel2
        '
        Me.SplitContainerControlConfigurarComisionesA_2.Panel2.Controls.Add(Me.GridControl_tablasPagos)
        Me.SplitContainerControlConfigurarComisionesA_2.Panel2.Text = "Panel2"
        Me.SplitContainerControlConfigurarComisionesA_2.Size = New System.Drawing.Size(932, 222)
        Me.SplitContainerControlConfigurarComisionesA_2.SplitterPosition = 42
        Me.SplitContainerControlConfigurarComisionesA_2.TabIndex = 84
        '
        'BindingNavigator9
        '
        Me.BindingNavigator9.AddNewItem = Me.ToolStripButton58
        Me.BindingNavigator9.BindingSource = Me.TTABLAPAGOSBindingSource1
        Me.BindingNavigator9.CountItem = Me.ToolStripLabel9
        Me.BindingNavigator9.DeleteItem = Me.ToolStripButton59
        Me.BindingNavigator9.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator9.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator9.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton60, Me.ToolStripButton61, Me.ToolStripSeparator25, Me.ToolStripTextBox9, Me.ToolStripLabel9, Me.ToolStripSeparator26, Me.ToolStripButton62, Me.ToolStripButton63, Me.ToolStripSeparator27, Me.ToolStripButton58, Me.ToolStripButton59, Me.ToolStripButton64, Me.btnGrabarTablasPagosIncentivos})
        Me.BindingNavigator9.Location = New System.Drawing.Point(5, 9)
        Me.BindingNavigator9.MoveFirstItem = Me.ToolStripButton60
        Me.BindingNavigator9.MoveLastItem = Me.ToolStripButton63
        Me.BindingNavigator9.MoveNextItem = Me.ToolStripButton62
        Me.BindingNavigator9.MovePreviousItem = Me.ToolStripButton61
        Me.BindingNavigator9.Name = "BindingNavigator9"
        Me.BindingNavigator9.PositionItem = Me.ToolStripTextBox9
        Me.BindingNavigator9.Size = New System.Drawing.Size(310, 27)
        Me.BindingNavigator9.TabIndex = 78
        Me.BindingNavigator9.Text = "BindingNavigator1"
        '
        'ToolStripButton58
        '
        Me.ToolStripButton58.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton58.Image = CType(resources.GetObject("ToolStripButton58.Image"), System.Drawing.Image)
        Me.ToolStripButton58.Name = "ToolStripButton58"
        Me.ToolStripButton58.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton58.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton58.Text = "Add new"
        '
        'TTABLAPAGOSBindingSource1
        '
        Me.TTABLAPAGOSBindingSource1.DataMember = "T_TABLA_PAGOS"
        Me.TTABLAPAGOSBindingSource1.DataSource = Me.DS_t_tabla_pagos_ADMIN
        '
        'DS_t_tabla_pagos_ADMIN
        '
        Me.DS_t_tabla_pagos_ADMIN.DataSetName = "DS_t_tabla_pagos_ADMIN"
        Me.DS_t_tabla_pagos_ADMIN.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel9
        '
        Me.ToolStripLabel9.Name = "ToolStripLabel9"
        Me.ToolStripLabel9.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel9.Text = "de {0}"
        Me.ToolStripLabel9.ToolTipText = "Total number of items"
        '
        'ToolStripButton59
        '
        Me.ToolStripButton59.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton59.Image = CType(resources.GetObject("ToolStripButton59.Image"), System.Drawing.Image)
        Me.ToolStripButton59.Name = "ToolStripButton59"
        Me.ToolStripButton59.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton59.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton59.Text = "Delete"
        '
        'ToolStripButton60
        '
        Me.ToolStripButton60.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton60.Image = CType(resources.GetObject("ToolStripButton60.Image"), System.Drawing.Image)
        Me.ToolStripButton60.Name = "ToolStripButton60"
        Me.ToolStripButton60.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton60.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton60.Text = "Move first"
        '
        'ToolStripButton61
        '
        Me.ToolStripButton61.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton61.Image = CType(resources.GetObject("ToolStripButton61.Image"), System.Drawing.Image)
        Me.ToolStripButton61.Name = "ToolStripButton61"
        Me.ToolStripButton61.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton61.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton61.Text = "Move previous"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox9
        '
        Me.ToolStripTextBox9.AccessibleName = "Position"
        Me.ToolStripTextBox9.AutoSize = False
        Me.ToolStripTextBox9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox9.Name = "ToolStripTextBox9"
        Me.ToolStripTextBox9.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox9.Text = "0"
        Me.ToolStripTextBox9.ToolTipText = "Current position"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton62
        '
        Me.ToolStripButton62.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton62.Image = CType(resources.GetObject("ToolStripButton62.Image"), System.Drawing.Image)
        Me.ToolStripButton62.Name = "ToolStripButton62"
        Me.ToolStripButton62.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton62.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton62.Text = "Move next"
        '
        'ToolStripButton63
        '
        Me.ToolStripButton63.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton63.Image = CType(resources.GetObject("ToolStripButton63.Image"), System.Drawing.Image)
        Me.ToolStripButton63.Name = "ToolStripButton63"
        Me.ToolStripButton63.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton63.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton63.Text = "Move last"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton64
        '
        Me.ToolStripButton64.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton64.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton64.Name = "ToolStripButton64"
        Me.ToolStripButton64.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton64.Text = "ToolStripButton1"
        '
        'btnGrabarTablasPagosIncentivos
        '
        Me.btnGrabarTablasPagosIncentivos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabarTablasPagosIncentivos.Image = CType(resources.GetObject("btnGrabarTablasPagosIncentivos.Image"), System.Drawing.Image)
        Me.btnGrabarTablasPagosIncentivos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabarTablasPagosIncentivos.Name = "btnGrabarTablasPagosIncentivos"
        Me.btnGrabarTablasPagosIncentivos.Size = New System.Drawing.Size(24, 24)
        Me.btnGrabarTablasPagosIncentivos.Text = "Grabar Información"
        '
        'PictureBox22
        '
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.Location = New System.Drawing.Point(329, 7)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(30, 31)
        Me.PictureBox22.TabIndex = 80
        Me.PictureBox22.TabStop = False
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.BackColor = System.Drawing.Color.GhostWhite
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl14.Appearance.Options.UseBackColor = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.Location = New System.Drawing.Point(362, 16)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(141, 13)
        Me.LabelControl14.TabIndex = 83
        Me.LabelControl14.Text = "TABLAS PAGOS COMISIONES"
        '
        'GridControl_tablasPagos
        '
        Me.GridControl_tablasPagos.DataSource = Me.TTABLAPAGOSBindingSource1
        Me.GridControl_tablasPagos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl_tablasPagos.Location = New System.Drawing.Point(0, 0)
        Me.GridControl_tablasPagos.MainView = Me.GridView_tablasPagos
        Me.GridControl_tablasPagos.Name = "GridControl_tablasPagos"
        Me.GridControl_tablasPagos.Size = New System.Drawing.Size(932, 174)
        Me.GridControl_tablasPagos.TabIndex = 76
        Me.GridControl_tablasPagos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView_tablasPagos})
        '
        'GridView_tablasPagos
        '
        Me.GridView_tablasPagos.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView_tablasPagos.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView_tablasPagos.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView_tablasPagos.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView_tablasPagos.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView_tablasPagos.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView_tablasPagos.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView_tablasPagos.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView_tablasPagos.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.Empty.Options.UseBackColor = True
        Me.GridView_tablasPagos.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView_tablasPagos.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_tablasPagos.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_tablasPagos.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView_tablasPagos.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView_tablasPagos.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_tablasPagos.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_tablasPagos.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView_tablasPagos.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView_tablasPagos.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView_tablasPagos.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_tablasPagos.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_tablasPagos.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView_tablasPagos.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView_tablasPagos.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView_tablasPagos.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_tablasPagos.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView_tablasPagos.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView_tablasPagos.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_tablasPagos.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView_tablasPagos.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView_tablasPagos.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView_tablasPagos.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_tablasPagos.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView_tablasPagos.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView_tablasPagos.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView_tablasPagos.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView_tablasPagos.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView_tablasPagos.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView_tablasPagos.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView_tablasPagos.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView_tablasPagos.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_tablasPagos.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_tablasPagos.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView_tablasPagos.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView_tablasPagos.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView_tablasPagos.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView_tablasPagos.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView_tablasPagos.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView_tablasPagos.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_tablasPagos.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_tablasPagos.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView_tablasPagos.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView_tablasPagos.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView_tablasPagos.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView_tablasPagos.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView_tablasPagos.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView_tablasPagos.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView_tablasPagos.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView_tablasPagos.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView_tablasPagos.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_tablasPagos.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView_tablasPagos.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView_tablasPagos.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView_tablasPagos.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView_tablasPagos.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.Preview.Options.UseBackColor = True
        Me.GridView_tablasPagos.Appearance.Preview.Options.UseForeColor = True
        Me.GridView_tablasPagos.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView_tablasPagos.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView_tablasPagos.Appearance.Row.Options.UseBackColor = True
        Me.GridView_tablasPagos.Appearance.Row.Options.UseForeColor = True
        Me.GridView_tablasPagos.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView_tablasPagos.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView_tablasPagos.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_tablasPagos.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView_tablasPagos.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView_tablasPagos.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_tablasPagos.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView_tablasPagos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcod_tablapagos1, Me.coldescripcionCorta, Me.coldescripcionLarga, Me.GridColumn18})
        Me.GridView_tablasPagos.GridControl = Me.GridControl_tablasPagos
        Me.GridView_tablasPagos.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.None, "pesosegmento", Nothing, " ")})
        Me.GridView_tablasPagos.Name = "GridView_tablasPagos"
        Me.GridView_tablasPagos.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView_tablasPagos.OptionsView.EnableAppearanceOddRow = True
        '
        'colcod_tablapagos1
        '
        Me.colcod_tablapagos1.Caption = "ID"
        Me.colcod_tablapagos1.FieldName = "cod_tablapagos"
        Me.colcod_tablapagos1.Name = "colcod_tablapagos1"
        Me.colcod_tablapagos1.Visible = True
        Me.colcod_tablapagos1.VisibleIndex = 0
        Me.colcod_tablapagos1.Width = 33
        '
        'coldescripcionCorta
        '
        Me.coldescripcionCorta.Caption = "Definición tabla pago comisiones"
        Me.coldescripcionCorta.FieldName = "descripcionCorta"
        Me.coldescripcionCorta.Name = "coldescripcionCorta"
        Me.coldescripcionCorta.Visible = True
        Me.coldescripcionCorta.VisibleIndex = 1
        Me.coldescripcionCorta.Width = 195
        '
        'coldescripcionLarga
        '
        Me.coldescripcionLarga.Caption = "Descripción detallada tabla de pagos comisiones"
        Me.coldescripcionLarga.FieldName = "descripcionLarga"
        Me.coldescripcionLarga.Name = "coldescripcionLarga"
        Me.coldescripcionLarga.Visible = True
        Me.coldescripcionLarga.VisibleIndex = 2
        Me.coldescripcionLarga.Width = 302
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Excluir devoluciones?"
        Me.GridColumn18.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.GridColumn18.FieldName = "excluirDevoluciones"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 3
        Me.GridColumn18.Width = 131
        '
        'XtraTabControlMetodosCalculoIncentivos
        '
        Me.XtraTabControlMetodosCalculoIncentivos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControlMetodosCalculoIncentivos.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControlMetodosCalculoIncentivos.Name = "XtraTabControlMetodosCalculoIncentivos"
        Me.XtraTabControlMetodosCalculoIncentivos.RightToLeftLayout = DevExpress.Utils.DefaultBoolean.[False]
        Me.XtraTabControlMetodosCalculoIncentivos.SelectedTabPage = Me.xtp_ConfiguracionTablasCalculoModelo3_Incentivos
        Me.XtraTabControlMetodosCalculoIncentivos.Size = New System.Drawing.Size(1628, 526)
        Me.XtraTabControlMetodosCalculoIncentivos.TabIndex = 85
        Me.XtraTabControlMetodosCalculoIncentivos.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtp_ConfiguracionTablasCalculoModelo3_Incentivos, Me.xtp_ConfiguracionTablasCalculoModelo2_Incentivos})
        '
        'xtp_ConfiguracionTablasCalculoModelo3_Incentivos
        '
        Me.xtp_ConfiguracionTablasCalculoModelo3_Incentivos.Controls.Add(Me.LabelControl25)
        Me.xtp_ConfiguracionTablasCalculoModelo3_Incentivos.Controls.Add(Me.PictureBox28)
        Me.xtp_ConfiguracionTablasCalculoModelo3_Incentivos.Controls.Add(Me.BindingNavigator20)
        Me.xtp_ConfiguracionTablasCalculoModelo3_Incentivos.Controls.Add(Me.GridControlTablaPesoPagosModACR)
        Me.xtp_ConfiguracionTablasCalculoModelo3_Incentivos.Name = "xtp_ConfiguracionTablasCalculoModelo3_Incentivos"
        Me.xtp_ConfiguracionTablasCalculoModelo3_Incentivos.Size = New System.Drawing.Size(1620, 498)
        Me.xtp_ConfiguracionTablasCalculoModelo3_Incentivos.Text = "Método de cálculo de comisiones basado en pesos Ventas y RX"
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.BackColor = System.Drawing.Color.GhostWhite
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl25.Appearance.Options.UseBackColor = True
        Me.LabelControl25.Appearance.Options.UseForeColor = True
        Me.LabelControl25.Location = New System.Drawing.Point(418, 4)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(129, 13)
        Me.LabelControl25.TabIndex = 86
        Me.LabelControl25.Text = "TABLA DE PESO DE PAGOS"
        '
        'PictureBox28
        '
        Me.PictureBox28.Image = CType(resources.GetObject("PictureBox28.Image"), System.Drawing.Image)
        Me.PictureBox28.Location = New System.Drawing.Point(772, 0)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(38, 41)
        Me.PictureBox28.TabIndex = 85
        Me.PictureBox28.TabStop = False
        '
        'BindingNavigator20
        '
        Me.BindingNavigator20.AddNewItem = Me.ToolStripButton178
        Me.BindingNavigator20.BindingSource = Me.TPESOPRODUCTOSMODACRBindingSource
        Me.BindingNavigator20.CountItem = Me.ToolStripLabel27
        Me.BindingNavigator20.DeleteItem = Me.ToolStripButton179
        Me.BindingNavigator20.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator20.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator20.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton180, Me.ToolStripButton181, Me.ToolStripSeparator79, Me.ToolStripTextBox27, Me.ToolStripLabel27, Me.ToolStripSeparator80, Me.ToolStripButton182, Me.ToolStripButton183, Me.ToolStripSeparator81, Me.ToolStripButton178, Me.ToolStripButton179, Me.ToolStripButton184, Me.btnGrabarConfiguracionTablasCalculoModelo3_Incentivos})
        Me.BindingNavigator20.Location = New System.Drawing.Point(6, 6)
        Me.BindingNavigator20.MoveFirstItem = Me.ToolStripButton180
        Me.BindingNavigator20.MoveLastItem = Me.ToolStripButton183
        Me.BindingNavigator20.MoveNextItem = Me.ToolStripButton182
        Me.BindingNavigator20.MovePreviousItem = Me.ToolStripButton181
        Me.BindingNavigator20.Name = "BindingNavigator20"
        Me.BindingNavigator20.PositionItem = Me.ToolStripTextBox27
        Me.BindingNavigator20.Size = New System.Drawing.Size(310, 27)
        Me.BindingNavigator20.TabIndex = 72
        Me.BindingNavigator20.Text = "BindingNavigator1"
        '
        'ToolStripButton178
        '
        Me.ToolStripButton178.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton178.Image = CType(resources.GetObject("ToolStripButton178.Image"), System.Drawing.Image)
        Me.ToolStripButton178.Name = "ToolStripButton178"
        Me.ToolStripButton178.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton178.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton178.Text = "Add new"
        '
        'TPESOPRODUCTOSMODACRBindingSource
        '
        Me.TPESOPRODUCTOSMODACRBindingSource.DataMember = "T_PESO_PRODUCTOS_MODACR"
        Me.TPESOPRODUCTOSMODACRBindingSource.DataSource = Me.DS_t_pesoproductos_modacr
        '
        'DS_t_pesoproductos_modacr
        '
        Me.DS_t_pesoproductos_modacr.DataSetName = "DS_t_pesoproductos_modacr"
        Me.DS_t_pesoproductos_modacr.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel27
        '
        Me.ToolStripLabel27.Name = "ToolStripLabel27"
        Me.ToolStripLabel27.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel27.Text = "de {0}"
        Me.ToolStripLabel27.ToolTipText = "Total number of items"
        '
        'ToolStripButton179
        '
        Me.ToolStripButton179.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton179.Image = CType(resources.GetObject("ToolStripButton179.Image"), System.Drawing.Image)
        Me.ToolStripButton179.Name = "ToolStripButton179"
        Me.ToolStripButton179.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton179.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton179.Text = "Delete"
        '
        'ToolStripButton180
        '
        Me.ToolStripButton180.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton180.Image = CType(resources.GetObject("ToolStripButton180.Image"), System.Drawing.Image)
        Me.ToolStripButton180.Name = "ToolStripButton180"
        Me.ToolStripButton180.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton180.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton180.Text = "Move first"
        '
        'ToolStripButton181
        '
        Me.ToolStripButton181.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton181.Image = CType(resources.GetObject("ToolStripButton181.Image"), System.Drawing.Image)
        Me.ToolStripButton181.Name = "ToolStripButton181"
        Me.ToolStripButton181.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton181.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton181.Text = "Move previous"
        '
        'ToolStripSeparator79
        '
        Me.ToolStripSeparator79.Name = "ToolStripSeparator79"
        Me.ToolStripSeparator79.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox27
        '
        Me.ToolStripTextBox27.AccessibleName = "Position"
        Me.ToolStripTextBox27.AutoSize = False
        Me.ToolStripTextBox27.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox27.Name = "ToolStripTextBox27"
        Me.ToolStripTextBox27.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox27.Text = "0"
        Me.ToolStripTextBox27.ToolTipText = "Current position"
        '
        'ToolStripSeparator80
        '
        Me.ToolStripSeparator80.Name = "ToolStripSeparator80"
        Me.ToolStripSeparator80.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton182
        '
        Me.ToolStripButton182.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton182.Image = CType(resources.GetObject("ToolStripButton182.Image"), System.Drawing.Image)
        Me.ToolStripButton182.Name = "ToolStripButton182"
        Me.ToolStripButton182.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton182.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton182.Text = "Move next"
        '
        'ToolStripButton183
        '
        Me.ToolStripButton183.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton183.Image = CType(resources.GetObject("ToolStripButton183.Image"), System.Drawing.Image)
        Me.ToolStripButton183.Name = "ToolStripButton183"
        Me.ToolStripButton183.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton183.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton183.Text = "Move last"
        '
        'ToolStripSeparator81
        '
        Me.ToolStripSeparator81.Name = "ToolStripSeparator81"
        Me.ToolStripSeparator81.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton184
        '
        Me.ToolStripButton184.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton184.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton184.Name = "ToolStripButton184"
        Me.ToolStripButton184.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton184.Text = "ToolStripButton1"
        '
        'btnGrabarConfiguracionTablasCalculoModelo3_Incentivos
        '
        Me.btnGrabarConfiguracionTablasCalculoModelo3_Incentivos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabarConfiguracionTablasCalculoModelo3_Incentivos.Image = CType(resources.GetObject("btnGrabarConfiguracionTablasCalculoModelo3_Incentivos.Image"), System.Drawing.Image)
        Me.btnGrabarConfiguracionTablasCalculoModelo3_Incentivos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabarConfiguracionTablasCalculoModelo3_Incentivos.Name = "btnGrabarConfiguracionTablasCalculoModelo3_Incentivos"
        Me.btnGrabarConfiguracionTablasCalculoModelo3_Incentivos.Size = New System.Drawing.Size(24, 24)
        Me.btnGrabarConfiguracionTablasCalculoModelo3_Incentivos.Text = "Grabar Información"
        '
        'GridControlTablaPesoPagosModACR
        '
        Me.GridControlTablaPesoPagosModACR.DataSource = Me.TPESOPRODUCTOSMODACRBindingSource
        Me.GridControlTablaPesoPagosModACR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlTablaPesoPagosModACR.Location = New System.Drawing.Point(0, 0)
        Me.GridControlTablaPesoPagosModACR.MainView = Me.LayoutViewTablaPesoPagosModACR
        Me.GridControlTablaPesoPagosModACR.Name = "GridControlTablaPesoPagosModACR"
        Me.GridControlTablaPesoPagosModACR.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit3, Me.FormatoEdicionPorcentaje, Me.FormatoEdicionValores, Me.RepositoryItemCheckedComboBoxEdit85, Me.RepositoryItemCheckedComboBoxEdit18})
        Me.GridControlTablaPesoPagosModACR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GridControlTablaPesoPagosModACR.Size = New System.Drawing.Size(1620, 498)
        Me.GridControlTablaPesoPagosModACR.TabIndex = 3
        Me.GridControlTablaPesoPagosModACR.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.LayoutViewTablaPesoPagosModACR})
        '
        'LayoutViewTablaPesoPagosModACR
        '
        Me.LayoutViewTablaPesoPagosModACR.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.LayoutViewTablaPesoPagosModACR.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.LayoutViewTablaPesoPagosModACR.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.LayoutViewTablaPesoPagosModACR.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.LayoutViewTablaPesoPagosModACR.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.LayoutViewTablaPesoPagosModACR.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.LayoutViewTablaPesoPagosModACR.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LayoutViewTablaPesoPagosModACR.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.LayoutViewTablaPesoPagosModACR.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.LayoutViewTablaPesoPagosModACR.Appearance.FilterPanel.Options.UseBackColor = True
        Me.LayoutViewTablaPesoPagosModACR.Appearance.FilterPanel.Options.UseForeColor = True
        Me.LayoutViewTablaPesoPagosModACR.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LayoutViewTablaPesoPagosModACR.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.LayoutViewTablaPesoPagosModACR.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.LayoutViewTablaPesoPagosModACR.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.LayoutViewTablaPesoPagosModACR.Appearance.HeaderPanel.Options.UseFont = True
        Me.LayoutViewTablaPesoPagosModACR.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.LayoutViewTablaPesoPagosModACR.CardMinSize = New System.Drawing.Size(576, 453)
        Me.LayoutViewTablaPesoPagosModACR.Columns.AddRange(New DevExpress.XtraGrid.Columns.LayoutViewColumn() {Me.colcod_versionpagos1, Me.colcod_tablapagos2, Me.colbaseFijaIncentivos, Me.colpesoPorcentual_Ventas, Me.colpesoPorcentual_RX, Me.colpesoPorcentual_MDO, Me.colSubPesoPorcentualSede_Ventas, Me.colSubPesoPorcentualGira_Ventas, Me.colSubPesoPorcentualConsueloSede_Ventas, Me.colSubPesoPorcentualConsueloGira_Ventas, Me.colSubPesoPorcentualConsueloRX, Me.colSubPesoPorcentualConsueloMDO, Me.ValorComisionVentas, Me.ValorComisionRX, Me.ValorComisionDDD, Me.SubValorSede_Ventas, Me.SubValorGira_Ventas, Me.SubValorConsueloSede_Ventas, Me.SubValorConsueloGira_Ventas, Me.SubValorConsueloRX, Me.SubValorConsueloMDO})
        Me.LayoutViewTablaPesoPagosModACR.GridControl = Me.GridControlTablaPesoPagosModACR
        Me.LayoutViewTablaPesoPagosModACR.Name = "LayoutViewTablaPesoPagosModACR"
        Me.LayoutViewTablaPesoPagosModACR.OptionsItemText.AlignMode = DevExpress.XtraGrid.Views.Layout.FieldTextAlignMode.CustomSize
        Me.LayoutViewTablaPesoPagosModACR.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSubPesoPorcentualGira_Ventas, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.LayoutViewTablaPesoPagosModACR.TemplateCard = Me.LayoutViewCard1
        '
        'colcod_versionpagos1
        '
        Me.colcod_versionpagos1.Caption = "Versión pago comisiones"
        Me.colcod_versionpagos1.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit85
        Me.colcod_versionpagos1.CustomizationCaption = "Versión Pagos"
        Me.colcod_versionpagos1.FieldName = "cod_versionpagos"
        Me.colcod_versionpagos1.LayoutViewField = Me.layoutViewField_colcod_versionpagos1
        Me.colcod_versionpagos1.Name = "colcod_versionpagos1"
        '
        'RepositoryItemCheckedComboBoxEdit85
        '
        Me.RepositoryItemCheckedComboBoxEdit85.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit85.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit85.DataSource = Me.VVERSIONPAGOSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit85.DisplayMember = "descripcion"
        Me.RepositoryItemCheckedComboBoxEdit85.Name = "RepositoryItemCheckedComboBoxEdit85"
        Me.RepositoryItemCheckedComboBoxEdit85.ValueMember = "cod_versionpagos"
        '
        'layoutViewField_colcod_versionpagos1
        '
        Me.layoutViewField_colcod_versionpagos1.EditorPreferredWidth = 501
        Me.layoutViewField_colcod_versionpagos1.Location = New System.Drawing.Point(25, 13)
        Me.layoutViewField_colcod_versionpagos1.Name = "layoutViewField_colcod_versionpagos1"
        Me.layoutViewField_colcod_versionpagos1.Size = New System.Drawing.Size(666, 32)
        Me.layoutViewField_colcod_versionpagos1.Spacing = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.layoutViewField_colcod_versionpagos1.TextSize = New System.Drawing.Size(150, 13)
        '
        'colcod_tablapagos2
        '
        Me.colcod_tablapagos2.Caption = "Tabla Pagos comisiones"
        Me.colcod_tablapagos2.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit18

    End Sub

End Class
