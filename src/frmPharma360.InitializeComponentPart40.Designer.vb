Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart40()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Me.GridView29.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView29.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView29.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView29.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView29.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView29.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView29.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView29.Appearance.Empty.Options.UseBackColor = True
        Me.GridView29.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView29.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView29.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView29.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView29.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView29.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView29.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView29.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridView29.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView29.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView29.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView29.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView29.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView29.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView29.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridView29.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView29.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView29.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView29.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView29.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView29.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridView29.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView29.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView29.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridView29.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView29.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView29.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView29.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView29.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView29.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView29.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView29.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView29.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView29.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView29.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView29.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView29.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView29.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView29.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView29.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView29.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView29.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView29.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView29.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView29.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView29.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridView29.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView29.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView29.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView29.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView29.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView29.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView29.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView29.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView29.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView29.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView29.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView29.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView29.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView29.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView29.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView29.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView29.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView29.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView29.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView29.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView29.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView29.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView29.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView29.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView29.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridView29.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView29.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView29.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView29.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView29.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView29.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView29.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView29.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView29.Appearance.Preview.Options.UseBackColor = True
        Me.GridView29.Appearance.Preview.Options.UseForeColor = True
        Me.GridView29.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView29.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView29.Appearance.Row.Options.UseBackColor = True
        Me.GridView29.Appearance.Row.Options.UseForeColor = True
        Me.GridView29.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView29.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView29.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView29.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridView29.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView29.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView29.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView29.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView29.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView29.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCODIGO_CAMPANA3, Me.colNOMBRE_CAMPANA1, Me.colDESCRIPCION_CAMPANA1, Me.colFECHAINICIO1, Me.colFECHAFINAL1, Me.colTIPO_CAMPANA1, Me.colMEDICO2})
        Me.GridView29.GridControl = Me.GridControl7
        Me.GridView29.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {DirectCast(New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pesosegmento", Nothing, " "), DevExpress.XtraGrid.GridGroupSummaryItem)})
        Me.GridView29.Name = "GridView29"
        Me.GridView29.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView29.OptionsView.EnableAppearanceOddRow = True
        Me.GridView29.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colNOMBRE_CAMPANA1, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colMEDICO2, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colCODIGO_CAMPANA3
        '
        Me.colCODIGO_CAMPANA3.Caption = "Código Campaña"
        Me.colCODIGO_CAMPANA3.FieldName = "CODIGO_CAMPANA"
        Me.colCODIGO_CAMPANA3.Name = "colCODIGO_CAMPANA3"
        Me.colCODIGO_CAMPANA3.Visible = True
        Me.colCODIGO_CAMPANA3.VisibleIndex = 0
        Me.colCODIGO_CAMPANA3.Width = 112
        '
        'colNOMBRE_CAMPANA1
        '
        Me.colNOMBRE_CAMPANA1.Caption = "Campaña"
        Me.colNOMBRE_CAMPANA1.FieldName = "NOMBRE_CAMPANA"
        Me.colNOMBRE_CAMPANA1.Name = "colNOMBRE_CAMPANA1"
        Me.colNOMBRE_CAMPANA1.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colNOMBRE_CAMPANA1.Visible = True
        Me.colNOMBRE_CAMPANA1.VisibleIndex = 1
        Me.colNOMBRE_CAMPANA1.Width = 225
        '
        'colDESCRIPCION_CAMPANA1
        '
        Me.colDESCRIPCION_CAMPANA1.Caption = "Descripción campaña"
        Me.colDESCRIPCION_CAMPANA1.FieldName = "DESCRIPCION_CAMPANA"
        Me.colDESCRIPCION_CAMPANA1.Name = "colDESCRIPCION_CAMPANA1"
        Me.colDESCRIPCION_CAMPANA1.Visible = True
        Me.colDESCRIPCION_CAMPANA1.VisibleIndex = 2
        Me.colDESCRIPCION_CAMPANA1.Width = 335
        '
        'colFECHAINICIO1
        '
        Me.colFECHAINICIO1.Caption = "Inicio campaña"
        Me.colFECHAINICIO1.FieldName = "FECHAINICIO"
        Me.colFECHAINICIO1.Name = "colFECHAINICIO1"
        Me.colFECHAINICIO1.Visible = True
        Me.colFECHAINICIO1.VisibleIndex = 5
        Me.colFECHAINICIO1.Width = 106
        '
        'colFECHAFINAL1
        '
        Me.colFECHAFINAL1.Caption = "Fin campaña"
        Me.colFECHAFINAL1.FieldName = "FECHAFINAL"
        Me.colFECHAFINAL1.Name = "colFECHAFINAL1"
        Me.colFECHAFINAL1.Visible = True
        Me.colFECHAFINAL1.VisibleIndex = 6
        Me.colFECHAFINAL1.Width = 104
        '
        'colTIPO_CAMPANA1
        '
        Me.colTIPO_CAMPANA1.Caption = "Tipo campaña"
        Me.colTIPO_CAMPANA1.FieldName = "TIPO_CAMPANA"
        Me.colTIPO_CAMPANA1.Name = "colTIPO_CAMPANA1"
        Me.colTIPO_CAMPANA1.Visible = True
        Me.colTIPO_CAMPANA1.VisibleIndex = 4
        Me.colTIPO_CAMPANA1.Width = 113
        '
        'colMEDICO2
        '
        Me.colMEDICO2.Caption = "Médico"
        Me.colMEDICO2.FieldName = "MEDICO"
        Me.colMEDICO2.Name = "colMEDICO2"
        Me.colMEDICO2.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colMEDICO2.Visible = True
        Me.colMEDICO2.VisibleIndex = 3
        Me.colMEDICO2.Width = 367
        '
        'RepositoryItemComboBox45
        '
        Me.RepositoryItemComboBox45.AutoHeight = False
        Me.RepositoryItemComboBox45.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox45.Name = "RepositoryItemComboBox45"
        '
        'RepositoryItemPopupContainerEdit16
        '
        Me.RepositoryItemPopupContainerEdit16.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit16.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit16.Name = "RepositoryItemPopupContainerEdit16"
        '
        'RepositoryItemCheckedComboBoxEdit70
        '
        Me.RepositoryItemCheckedComboBoxEdit70.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit70.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit70.DataSource = Me.VITEMSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit70.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit70.Name = "RepositoryItemCheckedComboBoxEdit70"
        Me.RepositoryItemCheckedComboBoxEdit70.ValueMember = "ITEM_COD"
        '
        'RepositoryItemCheckedComboBoxEdit71
        '
        Me.RepositoryItemCheckedComboBoxEdit71.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit71.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit71.DataSource = Me.TdistribuidoresBindingSource
        Me.RepositoryItemCheckedComboBoxEdit71.DisplayMember = "fantasiacomercial"
        Me.RepositoryItemCheckedComboBoxEdit71.Name = "RepositoryItemCheckedComboBoxEdit71"
        Me.RepositoryItemCheckedComboBoxEdit71.ValueMember = "distribuidor"
        '
        'RepositoryItemCheckedComboBoxEdit72
        '
        Me.RepositoryItemCheckedComboBoxEdit72.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit72.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit72.DataSource = Me.VINTERFASEPOBLACIONBindingSource1
        Me.RepositoryItemCheckedComboBoxEdit72.DisplayMember = "POBLACION"
        Me.RepositoryItemCheckedComboBoxEdit72.Name = "RepositoryItemCheckedComboBoxEdit72"
        Me.RepositoryItemCheckedComboBoxEdit72.ValueMember = "POBL_COD"
        '
        'RepositoryItemComboBox46
        '
        Me.RepositoryItemComboBox46.AutoHeight = False
        Me.RepositoryItemComboBox46.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox46.Name = "RepositoryItemComboBox46"
        '
        'RepositoryItemComboBox47
        '
        Me.RepositoryItemComboBox47.AutoHeight = False
        Me.RepositoryItemComboBox47.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox47.Name = "RepositoryItemComboBox47"
        '
        'RepositoryItemGridLookUpEdit13
        '
        Me.RepositoryItemGridLookUpEdit13.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit13.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit13.DataSource = Me.VVERSIONPAGOSBindingSource
        Me.RepositoryItemGridLookUpEdit13.DisplayMember = "descripcion"
        Me.RepositoryItemGridLookUpEdit13.Name = "RepositoryItemGridLookUpEdit13"
        Me.RepositoryItemGridLookUpEdit13.PopupView = Me.GridView30
        Me.RepositoryItemGridLookUpEdit13.ValueMember = "cod_versionpagos"
        '
        'GridView30
        '
        Me.GridView30.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView30.Name = "GridView30"
        Me.GridView30.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView30.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemGridLookUpEdit14
        '
        Me.RepositoryItemGridLookUpEdit14.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit14.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit14.DataSource = Me.TSEGMENTOSBindingSource
        Me.RepositoryItemGridLookUpEdit14.DisplayMember = "DES_SEGMENTO"
        Me.RepositoryItemGridLookUpEdit14.Name = "RepositoryItemGridLookUpEdit14"
        Me.RepositoryItemGridLookUpEdit14.PopupView = Me.GridView31
        Me.RepositoryItemGridLookUpEdit14.ValueMember = "COD_SEG"
        '
        'GridView31
        '
        Me.GridView31.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView31.Name = "GridView31"
        Me.GridView31.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView31.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemComboBox48
        '
        Me.RepositoryItemComboBox48.AutoHeight = False
        Me.RepositoryItemComboBox48.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox48.Name = "RepositoryItemComboBox48"
        '
        'RepositoryItemCheckedComboBoxEdit73
        '
        Me.RepositoryItemCheckedComboBoxEdit73.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit73.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit73.DataSource = Me.VTABLAPAGOSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit73.DisplayMember = "descripcion"
        Me.RepositoryItemCheckedComboBoxEdit73.Name = "RepositoryItemCheckedComboBoxEdit73"
        Me.RepositoryItemCheckedComboBoxEdit73.ValueMember = "cod_tablapagos"
        '
        'RepositoryItemCheckedComboBoxEdit67
        '
        Me.RepositoryItemCheckedComboBoxEdit67.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit67.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit67.DataSource = Me.VVERSIONPAGOSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit67.DisplayMember = "descripcion"
        Me.RepositoryItemCheckedComboBoxEdit67.Name = "RepositoryItemCheckedComboBoxEdit67"
        Me.RepositoryItemCheckedComboBoxEdit67.ValueMember = "cod_versionpagos"
        '
        'RepositoryItemCheckedComboBoxEdit68
        '
        Me.RepositoryItemCheckedComboBoxEdit68.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit68.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit68.DataSource = Me.TSEGMENTOSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit68.DisplayMember = "DES_SEGMENTO"
        Me.RepositoryItemCheckedComboBoxEdit68.Name = "RepositoryItemCheckedComboBoxEdit68"
        Me.RepositoryItemCheckedComboBoxEdit68.ValueMember = "COD_SEG"
        '
        'RepositoryItemCheckedComboBoxEdit69
        '
        Me.RepositoryItemCheckedComboBoxEdit69.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit69.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit69.DataSource = Me.VTABLAPAGOSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit69.DisplayMember = "descripcion"
        Me.RepositoryItemCheckedComboBoxEdit69.Name = "RepositoryItemCheckedComboBoxEdit69"
        Me.RepositoryItemCheckedComboBoxEdit69.ValueMember = "cod_tablapagos"
        '
        'xtp_MetasProductividad
        '
        Me.xtp_MetasProductividad.Controls.Add(Me.SplitContainerControl_MetasProductividadRecetaria)
        Me.xtp_MetasProductividad.Name = "xtp_MetasProductividad"
        Me.xtp_MetasProductividad.Size = New System.Drawing.Size(1628, 754)
        Me.xtp_MetasProductividad.Text = "Metas productividad recetaria"
        '
        'SplitContainerControl_MetasProductividadRecetaria
        '
        Me.SplitContainerControl_MetasProductividadRecetaria.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl_MetasProductividadRecetaria.Horizontal = False
        Me.SplitContainerControl_MetasProductividadRecetaria.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl_MetasProductividadRecetaria.Name = "SplitContainerControl_MetasProductividadRecetaria"
        '
        'SplitContainerControl_MetasProductividadRecetaria.Panel1
        '
        Me.SplitContainerControl_MetasProductividadRecetaria.Panel1.Controls.Add(Me.btnRefrescarTrazadoMetas)
        Me.SplitContainerControl_MetasProductividadRecetaria.Panel1.Controls.Add(Me.BindingNavigator2)
        Me.SplitContainerControl_MetasProductividadRecetaria.Panel1.MinSize = 33
        Me.SplitContainerControl_MetasProductividadRecetaria.Panel1.Text = "Panel1"
        '
        'SplitContainerControl_MetasProductividadRecetaria.Panel2
        '
        Me.SplitContainerControl_MetasProductividadRecetaria.Panel2.Controls.Add(Me.GridControl3)
        Me.SplitContainerControl_MetasProductividadRecetaria.Panel2.Text = "Panel2"
        Me.SplitContainerControl_MetasProductividadRecetaria.Size = New System.Drawing.Size(1628, 754)
        Me.SplitContainerControl_MetasProductividadRecetaria.SplitterPosition = 33
        Me.SplitContainerControl_MetasProductividadRecetaria.TabIndex = 74
        Me.SplitContainerControl_MetasProductividadRecetaria.Text = "SplitContainerControl3"
        '
        'btnRefrescarTrazadoMetas
        '
        Me.btnRefrescarTrazadoMetas.Image = CType(resources.GetObject("btnRefrescarTrazadoMetas.Image"), System.Drawing.Image)
        Me.btnRefrescarTrazadoMetas.Location = New System.Drawing.Point(370, 0)
        Me.btnRefrescarTrazadoMetas.Name = "btnRefrescarTrazadoMetas"
        Me.btnRefrescarTrazadoMetas.Size = New System.Drawing.Size(37, 32)
        Me.btnRefrescarTrazadoMetas.TabIndex = 73
        Me.btnRefrescarTrazadoMetas.UseVisualStyleBackColor = True
        '
        'BindingNavigator2
        '
        Me.BindingNavigator2.AddNewItem = Me.ToolStripButton98
        Me.BindingNavigator2.BindingSource = Me.TTRAZANDOMETASPRESCRIPCIONESBindingSource
        Me.BindingNavigator2.CountItem = Me.ToolStripLabel15
        Me.BindingNavigator2.DeleteItem = Me.ToolStripButton99
        Me.BindingNavigator2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator2.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton100, Me.ToolStripButton101, Me.ToolStripSeparator43, Me.ToolStripTextBox15, Me.ToolStripLabel15, Me.ToolStripSeparator44, Me.ToolStripButton102, Me.ToolStripButton103, Me.ToolStripSeparator45, Me.ToolStripButton98, Me.ToolStripButton99, Me.ToolStripButton104, Me.btnGrabarTrazadoMetasProductividadRecetaria})
        Me.BindingNavigator2.Location = New System.Drawing.Point(0, 6)
        Me.BindingNavigator2.MoveFirstItem = Me.ToolStripButton100
        Me.BindingNavigator2.MoveLastItem = Me.ToolStripButton103
        Me.BindingNavigator2.MoveNextItem = Me.ToolStripButton102
        Me.BindingNavigator2.MovePreviousItem = Me.ToolStripButton101
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.PositionItem = Me.ToolStripTextBox15
        Me.BindingNavigator2.Size = New System.Drawing.Size(1628, 27)
        Me.BindingNavigator2.TabIndex = 72
        Me.BindingNavigator2.Text = "BindingNavigator1"
        '
        'ToolStripButton98
        '
        Me.ToolStripButton98.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton98.Image = CType(resources.GetObject("ToolStripButton98.Image"), System.Drawing.Image)
        Me.ToolStripButton98.Name = "ToolStripButton98"
        Me.ToolStripButton98.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton98.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton98.Text = "Add new"
        '
        'TTRAZANDOMETASPRESCRIPCIONESBindingSource
        '
        Me.TTRAZANDOMETASPRESCRIPCIONESBindingSource.DataMember = "T_TRAZANDO_METAS_PRESCRIPCIONES"
        Me.TTRAZANDOMETASPRESCRIPCIONESBindingSource.DataSource = Me.DS_T_TRAZANDO_METAS_PRESCRIPCIONES
        '
        'DS_T_TRAZANDO_METAS_PRESCRIPCIONES
        '
        Me.DS_T_TRAZANDO_METAS_PRESCRIPCIONES.DataSetName = "DS_T_TRAZANDO_METAS_PRESCRIPCIONES"
        Me.DS_T_TRAZANDO_METAS_PRESCRIPCIONES.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel15
        '
        Me.ToolStripLabel15.Name = "ToolStripLabel15"
        Me.ToolStripLabel15.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel15.Text = "de {0}"
        Me.ToolStripLabel15.ToolTipText = "Total number of items"
        '
        'ToolStripButton99
        '
        Me.ToolStripButton99.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton99.Image = CType(resources.GetObject("ToolStripButton99.Image"), System.Drawing.Image)
        Me.ToolStripButton99.Name = "ToolStripButton99"
        Me.ToolStripButton99.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton99.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton99.Text = "Delete"
        '
        'ToolStripButton100
        '
        Me.ToolStripButton100.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton100.Image = CType(resources.GetObject("ToolStripButton100.Image"), System.Drawing.Image)
        Me.ToolStripButton100.Name = "ToolStripButton100"
        Me.ToolStripButton100.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton100.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton100.Text = "Move first"
        '
        'ToolStripButton101
        '
        Me.ToolStripButton101.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton101.Image = CType(resources.GetObject("ToolStripButton101.Image"), System.Drawing.Image)
        Me.ToolStripButton101.Name = "ToolStripButton101"
        Me.ToolStripButton101.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton101.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton101.Text = "Move previous"
        '
        'ToolStripSeparator43
        '
        Me.ToolStripSeparator43.Name = "ToolStripSeparator43"
        Me.ToolStripSeparator43.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox15
        '
        Me.ToolStripTextBox15.AccessibleName = "Position"
        Me.ToolStripTextBox15.AutoSize = False
        Me.ToolStripTextBox15.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox15.Name = "ToolStripTextBox15"
        Me.ToolStripTextBox15.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox15.Text = "0"
        Me.ToolStripTextBox15.ToolTipText = "Current position"
        '
        'ToolStripSeparator44
        '
        Me.ToolStripSeparator44.Name = "ToolStripSeparator44"
        Me.ToolStripSeparator44.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton102
        '
        Me.ToolStripButton102.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton102.Image = CType(resources.GetObject("ToolStripButton102.Image"), System.Drawing.Image)
        Me.ToolStripButton102.Name = "ToolStripButton102"
        Me.ToolStripButton102.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton102.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton102.Text = "Move next"
        '
        'ToolStripButton103
        '
        Me.ToolStripButton103.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton103.Image = CType(resources.GetObject("ToolStripButton103.Image"), System.Drawing.Image)
        Me.ToolStripButton103.Name = "ToolStripButton103"
        Me.ToolStripButton103.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton103.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton103.Text = "Move last"
        '
        'ToolStripSeparator45
        '
        Me.ToolStripSeparator45.Name = "ToolStripSeparator45"
        Me.ToolStripSeparator45.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton104
        '
        Me.ToolStripButton104.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton104.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton104.Name = "ToolStripButton104"
        Me.ToolStripButton104.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton104.Text = "ToolStripButton1"
        '
        'btnGrabarTrazadoMetasProductividadRecetaria
        '
        Me.btnGrabarTrazadoMetasProductividadRecetaria.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabarTrazadoMetasProductividadRecetaria.Image = CType(resources.GetObject("btnGrabarTrazadoMetasProductividadRecetaria.Image"), System.Drawing.Image)
        Me.btnGrabarTrazadoMetasProductividadRecetaria.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabarTrazadoMetasProductividadRecetaria.Name = "btnGrabarTrazadoMetasProductividadRecetaria"
        Me.btnGrabarTrazadoMetasProductividadRecetaria.Size = New System.Drawing.Size(24, 24)
        Me.btnGrabarTrazadoMetasProductividadRecetaria.Text = "Grabar Información"
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.TTRAZANDOMETASPRESCRIPCIONESBindingSource
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Location = New System.Drawing.Point(0, 0)
        Me.GridControl3.MainView = Me.GridView19
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox32, Me.RepositoryItemPopupContainerEdit11, Me.RepositoryItemCheckedComboBoxEdit43, Me.RepositoryItemCheckedComboBoxEdit50, Me.RepositoryItemCheckedComboBoxEdit51, Me.RepositoryItemCheckedComboBoxEdit42, Me.RepositoryItemCheckedComboBoxEdit52, Me.RepositoryItemComboBox36})
        Me.GridControl3.Size = New System.Drawing.Size(1628, 715)
        Me.GridControl3.TabIndex = 71
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView19})
        '
        'GridView19
        '
        Me.GridView19.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView19.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView19.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView19.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView19.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView19.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView19.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView19.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView19.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView19.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView19.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView19.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView19.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView19.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView19.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView19.Appearance.Empty.Options.UseBackColor = True
        Me.GridView19.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView19.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView19.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView19.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView19.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView19.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView19.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView19.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridView19.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView19.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView19.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView19.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView19.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView19.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView19.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridView19.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView19.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView19.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView19.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView19.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView19.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridView19.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView19.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView19.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridView19.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView19.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView19.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView19.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView19.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView19.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView19.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView19.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView19.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView19.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView19.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView19.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView19.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView19.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView19.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView19.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView19.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView19.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView19.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView19.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView19.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView19.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridView19.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView19.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView19.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView19.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView19.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView19.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView19.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView19.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView19.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView19.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView19.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView19.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView19.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView19.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView19.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView19.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView19.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView19.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView19.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView19.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView19.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView19.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView19.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView19.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView19.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridView19.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView19.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView19.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView19.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView19.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView19.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView19.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView19.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView19.Appearance.Preview.Options.UseBackColor = True
        Me.GridView19.Appearance.Preview.Options.UseForeColor = True
        Me.GridView19.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView19.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView19.Appearance.Row.Options.UseBackColor = True
        Me.GridView19.Appearance.Row.Options.UseForeColor = True
        Me.GridView19.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView19.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView19.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView19.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridView19.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView19.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView19.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView19.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView19.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView19.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCOD_COLAB, Me.colANIO3, Me.colparticipacion_objetivo})
        Me.GridView19.GridControl = Me.GridControl3
        Me.GridView19.Name = "GridView19"
        Me.GridView19.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView19.OptionsView.EnableAppearanceOddRow = True
        '
        'colCOD_COLAB
        '
        Me.colCOD_COLAB.Caption = "Colaborador"
        Me.colCOD_COLAB.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit52
        Me.colCOD_COLAB.FieldName = "COD_COLAB"
        Me.colCOD_COLAB.Name = "colCOD_COLAB"
        Me.colCOD_COLAB.Visible = True
        Me.colCOD_COLAB.VisibleIndex = 1
        Me.colCOD_COLAB.Width = 537
        '
        'RepositoryItemCheckedComboBoxEdit52
        '
        Me.RepositoryItemCheckedComboBoxEdit52.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit52.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit52.DataSource = Me.VINTERFASECOLABORADORESBindingSource
        Me.RepositoryItemCheckedComboBoxEdit52.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit52.Name = "RepositoryItemCheckedComboBoxEdit52"
        Me.RepositoryItemCheckedComboBoxEdit52.ValueMember = "CODIGO"
        '
        'colANIO3
        '
        Me.colANIO3.Caption = "Año"
        Me.colANIO3.ColumnEdit = Me.RepositoryItemComboBox36
        Me.colANIO3.FieldName = "ANIO"
        Me.colANIO3.Name = "colANIO3"
        Me.colANIO3.Visible = True
        Me.colANIO3.VisibleIndex = 0
        Me.colANIO3.Width = 138
        '
        'RepositoryItemComboBox36
        '
        Me.RepositoryItemComboBox36.AutoHeight = False
        Me.RepositoryItemComboBox36.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox36.Items.AddRange(New Object() {"2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030"})
        Me.RepositoryItemComboBox36.Name = "RepositoryItemComboBox36"
        '
        'colparticipacion_objetivo
        '
        Me.colparticipacion_objetivo.Caption = "Valor Participación objetivo (0=0% , 1 = 100%)"
        Me.colparticipacion_objetivo.DisplayFormat.FormatString = "p1"
        Me.colparticipacion_objetivo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colparticipacion_objetivo.FieldName = "participacion_objetivo"
        Me.colparticipacion_objetivo.Name = "colparticipacion_objetivo"
        Me.colparticipacion_objetivo.Visible = True
        Me.colparticipacion_objetivo.VisibleIndex = 2
        Me.colparticipacion_objetivo.Width = 355
        '
        'RepositoryItemComboBox32
        '
        Me.RepositoryItemComboBox32.AutoHeight = False
        Me.RepositoryItemComboBox32.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox32.Name = "RepositoryItemComboBox32"
        '
        'RepositoryItemPopupContainerEdit11
        '
        Me.RepositoryItemPopupContainerEdit11.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit11.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit11.Name = "RepositoryItemPopupContainerEdit11"
        '
        'RepositoryItemCheckedComboBoxEdit43
        '
        Me.RepositoryItemCheckedComboBoxEdit43.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit43.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit43.DataSource = Me.VITEMSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit43.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit43.Name = "RepositoryItemCheckedComboBoxEdit43"
        Me.RepositoryItemCheckedComboBoxEdit43.ValueMember = "ITEM_COD"
        '
        'RepositoryItemCheckedComboBoxEdit50
        '
        Me.RepositoryItemCheckedComboBoxEdit50.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit50.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit50.DataSource = Me.TdistribuidoresBindingSource
        Me.RepositoryItemCheckedComboBoxEdit50.DisplayMember = "fantasiacomercial"
        Me.RepositoryItemCheckedComboBoxEdit50.Name = "RepositoryItemCheckedComboBoxEdit50"
        Me.RepositoryItemCheckedComboBoxEdit50.ValueMember = "distribuidor"
        '
        'RepositoryItemCheckedComboBoxEdit51
        '
        Me.RepositoryItemCheckedComboBoxEdit51.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit51.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit51.DataSource = Me.VINTERFASEPOBLACIONBindingSource1
        Me.RepositoryItemCheckedComboBoxEdit51.DisplayMember = "POBLACION"
        Me.RepositoryItemCheckedComboBoxEdit51.Name = "RepositoryItemCheckedComboBoxEdit51"
        Me.RepositoryItemCheckedComboBoxEdit51.ValueMember = "POBL_COD"
        '
        'RepositoryItemCheckedComboBoxEdit42
        '
        Me.RepositoryItemCheckedComboBoxEdit42.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit42.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit42.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit42.Name = "RepositoryItemCheckedComboBoxEdit42"
        Me.RepositoryItemCheckedComboBoxEdit42.ValueMember = "COD_LINEA"
        '
        'tp_Planning
        '
        Me.tp_Planning.Controls.Add(Me.xtb_GeneradorDistribucion)
        Me.tp_Planning.ImageOptions.Image = CType(resources.GetObject("tp_Planning.ImageOptions.Image"), System.Drawing.Image)
        Me.tp_Planning.Name = "tp_Planning"
        Me.tp_Planning.Size = New System.Drawing.Size(1636, 782)
        Me.tp_Planning.Text = "Presup && Forecast"
        '
        'xtb_GeneradorDistribucion
        '
        Me.xtb_GeneradorDistribucion.AppearancePage.HeaderActive.BackColor = System.Drawing.Color.LavenderBlush
        Me.xtb_GeneradorDistribucion.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.Navy
        Me.xtb_GeneradorDistribucion.AppearancePage.HeaderActive.Options.UseBackColor = True
        Me.xtb_GeneradorDistribucion.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.xtb_GeneradorDistribucion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xtb_GeneradorDistribucion.Location = New System.Drawing.Point(0, 0)
        Me.xtb_GeneradorDistribucion.Name = "xtb_GeneradorDistribucion"
        Me.xtb_GeneradorDistribucion.SelectedTabPage = Me.xtp_CalculaHistorialDistribucion
        Me.xtb_GeneradorDistribucion.Size = New System.Drawing.Size(1636, 782)
        Me.xtb_GeneradorDistribucion.TabIndex = 4
        Me.xtb_GeneradorDistribucion.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtp_CalculaHistorialDistribucion, Me.xtp_AplicacionDistribucionMetTarget, Me.xtp_GeneraDistribucion, Me.xtp_ResumenDistribucion, Me.xtp_AplicacionDistribucionMetPlan})
        '
        'xtp_CalculaHistorialDistribucion
        '
        Me.xtp_CalculaHistorialDistribucion.Controls.Add(Me.SplitContainerControlCalcularPorcentajesHistoricosPlanning)
        Me.xtp_CalculaHistorialDistribucion.Name = "xtp_CalculaHistorialDistribucion"
        Me.xtp_CalculaHistorialDistribucion.Size = New System.Drawing.Size(1628, 754)
        Me.xtp_CalculaHistorialDistribucion.Text = "Calcular porcentajes históricos [parametros generales]"
        '
        'SplitContainerControlCalcularPorcentajesHistoricosPlanning
        '
        Me.SplitContainerControlCalcularPorcentajesHistoricosPlanning.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlCalcularPorcentajesHistoricosPlanning.Horizontal = False
        Me.SplitContainerControlCalcularPorcentajesHistoricosPlanning.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlCalcularPorcentajesHistoricosPlanning.Name = "SplitContainerControlCalcularPorcentajesHistoricosPlanning"
    End Sub

End Class
