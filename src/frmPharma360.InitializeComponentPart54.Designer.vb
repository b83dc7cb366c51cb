Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart54()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        '
        'RepositoryItemCheckedComboBoxEditClientesAtributo2
        '
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo2.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo2.DataSource = Me.TcatalogosBindingSource_CLI_ATRIBUTO2
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo2.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo2.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo2.Name = "RepositoryItemCheckedComboBoxEditClientesAtributo2"
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo2.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo2.ValueMember = "itemcombo"
        '
        'TcatalogosBindingSource_CLI_ATRIBUTO2
        '
        Me.TcatalogosBindingSource_CLI_ATRIBUTO2.DataMember = "t_catalogos"
        Me.TcatalogosBindingSource_CLI_ATRIBUTO2.DataSource = Me.DS_catalogos
        '
        'ColClienteAtributo3
        '
        Me.ColClienteAtributo3.Caption = "Atributo 3"
        Me.ColClienteAtributo3.ColumnEdit = Me.RepositoryItemCheckedComboBoxEditClientesAtributo3
        Me.ColClienteAtributo3.FieldName = "ATRIBUTO3"
        Me.ColClienteAtributo3.MinWidth = 25
        Me.ColClienteAtributo3.Name = "ColClienteAtributo3"
        Me.ColClienteAtributo3.OptionsEditForm.ColumnSpan = 2
        Me.ColClienteAtributo3.OptionsEditForm.StartNewRow = True
        Me.ColClienteAtributo3.OptionsEditForm.UseEditorColRowSpan = False
        Me.ColClienteAtributo3.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ColClienteAtributo3.OptionsEditForm.VisibleIndex = 202
        Me.ColClienteAtributo3.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.ColClienteAtributo3.Width = 94
        '
        'RepositoryItemCheckedComboBoxEditClientesAtributo3
        '
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo3.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo3.DataSource = Me.TcatalogosBindingSource_CLI_ATRIBUTO3
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo3.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo3.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo3.Name = "RepositoryItemCheckedComboBoxEditClientesAtributo3"
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo3.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo3.ValueMember = "itemcombo"
        '
        'TcatalogosBindingSource_CLI_ATRIBUTO3
        '
        Me.TcatalogosBindingSource_CLI_ATRIBUTO3.DataMember = "t_catalogos"
        Me.TcatalogosBindingSource_CLI_ATRIBUTO3.DataSource = Me.DS_catalogos
        '
        'ColClienteAtributo4
        '
        Me.ColClienteAtributo4.Caption = "Categ./Clas./ABC"
        Me.ColClienteAtributo4.ColumnEdit = Me.RepositoryItemCheckedComboBoxEditClientesAtributo4
        Me.ColClienteAtributo4.FieldName = "ATRIBUTO4"
        Me.ColClienteAtributo4.MinWidth = 25
        Me.ColClienteAtributo4.Name = "ColClienteAtributo4"
        Me.ColClienteAtributo4.OptionsEditForm.ColumnSpan = 2
        Me.ColClienteAtributo4.OptionsEditForm.UseEditorColRowSpan = False
        Me.ColClienteAtributo4.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ColClienteAtributo4.OptionsEditForm.VisibleIndex = 203
        Me.ColClienteAtributo4.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.ColClienteAtributo4.Width = 94
        '
        'RepositoryItemCheckedComboBoxEditClientesAtributo4
        '
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo4.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo4.DataSource = Me.TcatalogosBindingSource_CLI_ATRIBUTO4
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo4.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo4.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo4.Name = "RepositoryItemCheckedComboBoxEditClientesAtributo4"
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo4.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxEditClientesAtributo4.ValueMember = "itemcombo"
        '
        'TcatalogosBindingSource_CLI_ATRIBUTO4
        '
        Me.TcatalogosBindingSource_CLI_ATRIBUTO4.DataMember = "t_catalogos"
        Me.TcatalogosBindingSource_CLI_ATRIBUTO4.DataSource = Me.DS_catalogos
        '
        'ColClienteLatitud
        '
        Me.ColClienteLatitud.Caption = "Latitud"
        Me.ColClienteLatitud.FieldName = "LATITUD"
        Me.ColClienteLatitud.Name = "ColClienteLatitud"
        Me.ColClienteLatitud.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ColClienteLatitud.OptionsEditForm.VisibleIndex = 110
        Me.ColClienteLatitud.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.ColClienteLatitud.Width = 20
        '
        'ColClienteLongitud
        '
        Me.ColClienteLongitud.Caption = "Longitud"
        Me.ColClienteLongitud.FieldName = "LONGITUD"
        Me.ColClienteLongitud.Name = "ColClienteLongitud"
        Me.ColClienteLongitud.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ColClienteLongitud.OptionsEditForm.VisibleIndex = 111
        Me.ColClienteLongitud.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.ColClienteLongitud.Width = 20
        '
        'ColClienteCuentaClave
        '
        Me.ColClienteCuentaClave.Caption = "Cuenta clave"
        Me.ColClienteCuentaClave.ColumnEdit = Me.RepositoryItemCheckEdit3
        Me.ColClienteCuentaClave.FieldName = "CUENTA_CLAVE"
        Me.ColClienteCuentaClave.Name = "ColClienteCuentaClave"
        Me.ColClienteCuentaClave.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ColClienteCuentaClave.OptionsEditForm.VisibleIndex = 211
        Me.ColClienteCuentaClave.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.ColClienteCuentaClave.Width = 111
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        '
        'ColClienteAplicaMobile
        '
        Me.ColClienteAplicaMobile.Caption = "Aplica Mobile?"
        Me.ColClienteAplicaMobile.FieldName = "APLICA_MOBILE"
        Me.ColClienteAplicaMobile.Name = "ColClienteAplicaMobile"
        Me.ColClienteAplicaMobile.OptionsEditForm.StartNewRow = True
        Me.ColClienteAplicaMobile.OptionsEditForm.VisibleIndex = 210
        Me.ColClienteAplicaMobile.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.ColClienteAplicaMobile.Visible = True
        Me.ColClienteAplicaMobile.VisibleIndex = 12
        Me.ColClienteAplicaMobile.Width = 124
        '
        'RepositoryItemComboBox34
        '
        Me.RepositoryItemComboBox34.AutoHeight = False
        Me.RepositoryItemComboBox34.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox34.Name = "RepositoryItemComboBox34"
        '
        'RepositoryItemPopupContainerEdit13
        '
        Me.RepositoryItemPopupContainerEdit13.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit13.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit13.Name = "RepositoryItemPopupContainerEdit13"
        '
        'RepositoryItemCheckedComboBoxEdit47
        '
        Me.RepositoryItemCheckedComboBoxEdit47.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit47.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit47.DataSource = Me.VITEMSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit47.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit47.Name = "RepositoryItemCheckedComboBoxEdit47"
        Me.RepositoryItemCheckedComboBoxEdit47.ValueMember = "ITEM_COD"
        '
        'RepositoryItemCheckedComboBoxEdit48
        '
        Me.RepositoryItemCheckedComboBoxEdit48.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit48.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit48.DataSource = Me.TdistribuidoresBindingSource
        Me.RepositoryItemCheckedComboBoxEdit48.DisplayMember = "fantasiacomercial"
        Me.RepositoryItemCheckedComboBoxEdit48.Name = "RepositoryItemCheckedComboBoxEdit48"
        Me.RepositoryItemCheckedComboBoxEdit48.ValueMember = "distribuidor"
        '
        'RepositoryItemComboBox35
        '
        Me.RepositoryItemComboBox35.AutoHeight = False
        Me.RepositoryItemComboBox35.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox35.Name = "RepositoryItemComboBox35"
        '
        'RepositoryItemCheckedComboBoxEdit_GrupoClientesDistrib
        '
        Me.RepositoryItemCheckedComboBoxEdit_GrupoClientesDistrib.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_GrupoClientesDistrib.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit_GrupoClientesDistrib.DataSource = Me.TcatalogosBindingSource_CLI_GRUPO
        Me.RepositoryItemCheckedComboBoxEdit_GrupoClientesDistrib.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxEdit_GrupoClientesDistrib.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit_GrupoClientesDistrib.Name = "RepositoryItemCheckedComboBoxEdit_GrupoClientesDistrib"
        Me.RepositoryItemCheckedComboBoxEdit_GrupoClientesDistrib.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxEdit_GrupoClientesDistrib.ValueMember = "itemcombo"
        '
        'RepositoryItemCheckedComboBoxEdit_CampoCatalogoCombo
        '
        Me.RepositoryItemCheckedComboBoxEdit_CampoCatalogoCombo.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_CampoCatalogoCombo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit_CampoCatalogoCombo.DataSource = Me.TcatalogosBindingSource_CLI_CATEGORIA
        Me.RepositoryItemCheckedComboBoxEdit_CampoCatalogoCombo.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxEdit_CampoCatalogoCombo.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit_CampoCatalogoCombo.Name = "RepositoryItemCheckedComboBoxEdit_CampoCatalogoCombo"
        Me.RepositoryItemCheckedComboBoxEdit_CampoCatalogoCombo.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxEdit_CampoCatalogoCombo.ValueMember = "itemcombo"
        '
        'RepositoryItemCheckedComboBoxEdit49
        '
        Me.RepositoryItemCheckedComboBoxEdit49.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit49.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit49.DataSource = Me.TdistribuidoresBindingSource
        Me.RepositoryItemCheckedComboBoxEdit49.DisplayMember = "fantasiacomercial"
        Me.RepositoryItemCheckedComboBoxEdit49.Name = "RepositoryItemCheckedComboBoxEdit49"
        Me.RepositoryItemCheckedComboBoxEdit49.ValueMember = "distribuidor"
        '
        'RepositoryItemCheckedComboBoxEdit84
        '
        Me.RepositoryItemCheckedComboBoxEdit84.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit84.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit84.DataSource = Me.VINTERFASEPOBLACIONBindingSource2
        Me.RepositoryItemCheckedComboBoxEdit84.DisplayMember = "POBLACION"
        Me.RepositoryItemCheckedComboBoxEdit84.Name = "RepositoryItemCheckedComboBoxEdit84"
        Me.RepositoryItemCheckedComboBoxEdit84.ValueMember = "POBL_COD"
        '
        'RepositoryItemCheckedComboBoxEdit83
        '
        Me.RepositoryItemCheckedComboBoxEdit83.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit83.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit83.DataSource = Me.VAPPBRICKBindingSource
        Me.RepositoryItemCheckedComboBoxEdit83.DisplayMember = "brick"
        Me.RepositoryItemCheckedComboBoxEdit83.Name = "RepositoryItemCheckedComboBoxEdit83"
        Me.RepositoryItemCheckedComboBoxEdit83.ValueMember = "cod_brick"
        '
        'RepositoryItemCheckedComboBoxEdit_CampoGrupoCadena
        '
        Me.RepositoryItemCheckedComboBoxEdit_CampoGrupoCadena.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_CampoGrupoCadena.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit_CampoGrupoCadena.DataSource = Me.TcatalogosBindingSource_CLI_GRUPOCADENA
        Me.RepositoryItemCheckedComboBoxEdit_CampoGrupoCadena.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxEdit_CampoGrupoCadena.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit_CampoGrupoCadena.Name = "RepositoryItemCheckedComboBoxEdit_CampoGrupoCadena"
        Me.RepositoryItemCheckedComboBoxEdit_CampoGrupoCadena.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxEdit_CampoGrupoCadena.ValueMember = "itemcombo"
        '
        'RepositoryItemTextEdit7
        '
        Me.RepositoryItemTextEdit7.AutoHeight = False
        Me.RepositoryItemTextEdit7.Mask.EditMask = "^[\w\.\-]+@([\w\-]+\.)*[\w\-]{2,63}\.[a-zA-Z]{2,4}$"
        Me.RepositoryItemTextEdit7.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit7.Name = "RepositoryItemTextEdit7"
        '
        'RepositoryItemSearchLookUpEdit_grupoClientes
        '
        Me.RepositoryItemSearchLookUpEdit_grupoClientes.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit_grupoClientes.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit_grupoClientes.DataSource = Me.TcatalogosBindingSource_CLI_GRUPO
        Me.RepositoryItemSearchLookUpEdit_grupoClientes.DisplayMember = "itemcombo"
        Me.RepositoryItemSearchLookUpEdit_grupoClientes.Name = "RepositoryItemSearchLookUpEdit_grupoClientes"
        Me.RepositoryItemSearchLookUpEdit_grupoClientes.PopupView = Me.GridView48
        Me.RepositoryItemSearchLookUpEdit_grupoClientes.ValueMember = "itemcombo"
        '
        'GridView48
        '
        Me.GridView48.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridView48.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView48.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView48.Appearance.FocusedRow.BackColor = System.Drawing.Color.Yellow
        Me.GridView48.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.Red
        Me.GridView48.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView48.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colitemcombo5})
        Me.GridView48.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView48.Name = "GridView48"
        Me.GridView48.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView48.OptionsView.ShowGroupPanel = False
        '
        'colitemcombo5
        '
        Me.colitemcombo5.Caption = "Grupo cliente"
        Me.colitemcombo5.CustomizationCaption = "Grupo cliente"
        Me.colitemcombo5.FieldName = "itemcombo"
        Me.colitemcombo5.Name = "colitemcombo5"
        Me.colitemcombo5.Visible = True
        Me.colitemcombo5.VisibleIndex = 0
        '
        'RepositoryItemSearchLookUpEdit1_categoriaClientes
        '
        Me.RepositoryItemSearchLookUpEdit1_categoriaClientes.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit1_categoriaClientes.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit1_categoriaClientes.DataSource = Me.TcatalogosBindingSource_CLI_CATEGORIA
        Me.RepositoryItemSearchLookUpEdit1_categoriaClientes.DisplayMember = "itemcombo"
        Me.RepositoryItemSearchLookUpEdit1_categoriaClientes.Name = "RepositoryItemSearchLookUpEdit1_categoriaClientes"
        Me.RepositoryItemSearchLookUpEdit1_categoriaClientes.PopupView = Me.GridView49
        Me.RepositoryItemSearchLookUpEdit1_categoriaClientes.ValueMember = "itemcombo"
        '
        'GridView49
        '
        Me.GridView49.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colitemcombo6})
        Me.GridView49.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView49.Name = "GridView49"
        Me.GridView49.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView49.OptionsView.ShowGroupPanel = False
        '
        'colitemcombo6
        '
        Me.colitemcombo6.Caption = "Categoría cliente"
        Me.colitemcombo6.CustomizationCaption = "Categoría cliente"
        Me.colitemcombo6.FieldName = "itemcombo"
        Me.colitemcombo6.Name = "colitemcombo6"
        Me.colitemcombo6.Visible = True
        Me.colitemcombo6.VisibleIndex = 0
        '
        'RepositoryItemSearchLookUpEdit1_grupocadenaClientes
        '
        Me.RepositoryItemSearchLookUpEdit1_grupocadenaClientes.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit1_grupocadenaClientes.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit1_grupocadenaClientes.DataSource = Me.TcatalogosBindingSource_CLI_GRUPOCADENA
        Me.RepositoryItemSearchLookUpEdit1_grupocadenaClientes.DisplayMember = "itemcombo"
        Me.RepositoryItemSearchLookUpEdit1_grupocadenaClientes.Name = "RepositoryItemSearchLookUpEdit1_grupocadenaClientes"
        Me.RepositoryItemSearchLookUpEdit1_grupocadenaClientes.PopupView = Me.GridView50
        Me.RepositoryItemSearchLookUpEdit1_grupocadenaClientes.ValueMember = "itemcombo"
        '
        'GridView50
        '
        Me.GridView50.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colitemcombo7})
        Me.GridView50.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView50.Name = "GridView50"
        Me.GridView50.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView50.OptionsView.ShowGroupPanel = False
        '
        'colitemcombo7
        '
        Me.colitemcombo7.Caption = "Grupo cadena"
        Me.colitemcombo7.CustomizationCaption = "Grupo cadena"
        Me.colitemcombo7.FieldName = "itemcombo"
        Me.colitemcombo7.Name = "colitemcombo7"
        Me.colitemcombo7.Visible = True
        Me.colitemcombo7.VisibleIndex = 0
        '
        'LayoutView2
        '
        Me.LayoutView2.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LayoutView2.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.LayoutView2.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LayoutView2.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.LayoutView2.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.LayoutView2.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.LayoutView2.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.LayoutView2.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.LayoutView2.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.LayoutView2.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LayoutView2.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.LayoutView2.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.LayoutView2.Appearance.FilterPanel.Options.UseBackColor = True
        Me.LayoutView2.Appearance.FilterPanel.Options.UseForeColor = True
        Me.LayoutView2.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LayoutView2.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LayoutView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LayoutView2.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.LayoutView2.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.LayoutView2.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.LayoutView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.LayoutView2.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.LayoutView2.CardMinSize = New System.Drawing.Size(439, 329)
        Me.LayoutView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.LayoutViewColumn() {Me.colCOD_CLIDISTRIB1, Me.colCODIGO, Me.colNOMBRE1, Me.colTIPO3, Me.ColClienteGrupo1, Me.ColClienteCategoria1, Me.colDISTRIBUIDOR2, Me.colDIRECCION1, Me.colNOMBRE_ALTERNO, Me.ColClienteGrupo_CADENA, Me.colPOBL_COD3, Me.colLATITUD1, Me.colLONGITUD1, Me.colCODIGO_EMPRESA, Me.colCOD_BRICK, Me.colCOD_NEGOCIO2})
        Me.LayoutView2.GridControl = Me.GridControl_ClientesDistribuidores
        Me.LayoutView2.Name = "LayoutView2"
        Me.LayoutView2.OptionsView.DefaultColumnCount = 2
        Me.LayoutView2.TemplateCard = Me.LayoutViewCard3
        '
        'colCOD_CLIDISTRIB1
        '
        Me.colCOD_CLIDISTRIB1.FieldName = "COD_CLIDISTRIB"
        Me.colCOD_CLIDISTRIB1.LayoutViewField = Me.layoutViewField_colCOD_CLIDISTRIB1
        Me.colCOD_CLIDISTRIB1.Name = "colCOD_CLIDISTRIB1"
        '
        'layoutViewField_colCOD_CLIDISTRIB1
        '
        Me.layoutViewField_colCOD_CLIDISTRIB1.EditorPreferredWidth = 521
        Me.layoutViewField_colCOD_CLIDISTRIB1.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_colCOD_CLIDISTRIB1.Name = "layoutViewField_colCOD_CLIDISTRIB1"
        Me.layoutViewField_colCOD_CLIDISTRIB1.Size = New System.Drawing.Size(641, 24)
        Me.layoutViewField_colCOD_CLIDISTRIB1.TextSize = New System.Drawing.Size(111, 13)
        '
        'colCODIGO
        '
        Me.colCODIGO.FieldName = "CODIGO"
        Me.colCODIGO.LayoutViewField = Me.layoutViewField_colCODIGO
        Me.colCODIGO.Name = "colCODIGO"
        '
        'layoutViewField_colCODIGO
        '
        Me.layoutViewField_colCODIGO.EditorPreferredWidth = 521
        Me.layoutViewField_colCODIGO.Location = New System.Drawing.Point(0, 24)
        Me.layoutViewField_colCODIGO.Name = "layoutViewField_colCODIGO"
        Me.layoutViewField_colCODIGO.Size = New System.Drawing.Size(641, 24)
        Me.layoutViewField_colCODIGO.TextSize = New System.Drawing.Size(111, 13)
        '
        'colNOMBRE1
        '
        Me.colNOMBRE1.FieldName = "NOMBRE"
        Me.colNOMBRE1.LayoutViewField = Me.layoutViewField_colNOMBRE1
        Me.colNOMBRE1.Name = "colNOMBRE1"
        '
        'layoutViewField_colNOMBRE1
        '
        Me.layoutViewField_colNOMBRE1.EditorPreferredWidth = 521
        Me.layoutViewField_colNOMBRE1.Location = New System.Drawing.Point(0, 48)
        Me.layoutViewField_colNOMBRE1.Name = "layoutViewField_colNOMBRE1"
        Me.layoutViewField_colNOMBRE1.Size = New System.Drawing.Size(641, 24)
        Me.layoutViewField_colNOMBRE1.TextSize = New System.Drawing.Size(111, 13)
        '
        'colTIPO3
        '
        Me.colTIPO3.ColumnEdit = Me.RepositoryItemRadioGroup_ClienteDistribuidor
        Me.colTIPO3.FieldName = "TIPO"
        Me.colTIPO3.LayoutViewField = Me.layoutViewField_colTIPO3
        Me.colTIPO3.Name = "colTIPO3"
        '
        'layoutViewField_colTIPO3
        '
        Me.layoutViewField_colTIPO3.EditorPreferredWidth = 117
        Me.layoutViewField_colTIPO3.Location = New System.Drawing.Point(404, 137)
        Me.layoutViewField_colTIPO3.Name = "layoutViewField_colTIPO3"
        Me.layoutViewField_colTIPO3.Size = New System.Drawing.Size(237, 24)
        Me.layoutViewField_colTIPO3.TextSize = New System.Drawing.Size(111, 13)
        '
        'ColClienteGrupo1
        '
        Me.ColClienteGrupo1.FieldName = "GRUPO"
        Me.ColClienteGrupo1.LayoutViewField = Me.layoutViewField_ColClienteGrupo1
        Me.ColClienteGrupo1.Name = "ColClienteGrupo1"
        '
        'layoutViewField_ColClienteGrupo1
        '
        Me.layoutViewField_ColClienteGrupo1.EditorPreferredWidth = 132
        Me.layoutViewField_ColClienteGrupo1.Location = New System.Drawing.Point(152, 113)
        Me.layoutViewField_ColClienteGrupo1.Name = "layoutViewField_ColClienteGrupo1"
        Me.layoutViewField_ColClienteGrupo1.Size = New System.Drawing.Size(252, 24)
        Me.layoutViewField_ColClienteGrupo1.TextSize = New System.Drawing.Size(111, 13)
        '
        'ColClienteCategoria1
        '
        Me.ColClienteCategoria1.FieldName = "CATEGORIA_CLIENTE"
        Me.ColClienteCategoria1.LayoutViewField = Me.layoutViewField_ColClienteCategoria1
        Me.ColClienteCategoria1.Name = "ColClienteCategoria1"
        '
        'layoutViewField_ColClienteCategoria1
        '
        Me.layoutViewField_ColClienteCategoria1.EditorPreferredWidth = 117
        Me.layoutViewField_ColClienteCategoria1.Location = New System.Drawing.Point(404, 113)
        Me.layoutViewField_ColClienteCategoria1.Name = "layoutViewField_ColClienteCategoria1"
        Me.layoutViewField_ColClienteCategoria1.Size = New System.Drawing.Size(237, 24)
        Me.layoutViewField_ColClienteCategoria1.TextSize = New System.Drawing.Size(111, 13)
        '
        'colDISTRIBUIDOR2
        '
        Me.colDISTRIBUIDOR2.FieldName = "DISTRIBUIDOR"
        Me.colDISTRIBUIDOR2.LayoutViewField = Me.layoutViewField_colDISTRIBUIDOR2
        Me.colDISTRIBUIDOR2.Name = "colDISTRIBUIDOR2"
        '
        'layoutViewField_colDISTRIBUIDOR2
        '
        Me.layoutViewField_colDISTRIBUIDOR2.EditorPreferredWidth = 369
        Me.layoutViewField_colDISTRIBUIDOR2.Location = New System.Drawing.Point(152, 233)
        Me.layoutViewField_colDISTRIBUIDOR2.Name = "layoutViewField_colDISTRIBUIDOR2"
        Me.layoutViewField_colDISTRIBUIDOR2.Size = New System.Drawing.Size(489, 24)
        Me.layoutViewField_colDISTRIBUIDOR2.TextSize = New System.Drawing.Size(111, 13)
        '
        'colDIRECCION1
        '
        Me.colDIRECCION1.FieldName = "DIRECCION"
        Me.colDIRECCION1.LayoutViewField = Me.layoutViewField_colDIRECCION1
        Me.colDIRECCION1.Name = "colDIRECCION1"
        '
        'layoutViewField_colDIRECCION1
        '
        Me.layoutViewField_colDIRECCION1.EditorPreferredWidth = 369
        Me.layoutViewField_colDIRECCION1.Location = New System.Drawing.Point(152, 185)
        Me.layoutViewField_colDIRECCION1.Name = "layoutViewField_colDIRECCION1"
        Me.layoutViewField_colDIRECCION1.Size = New System.Drawing.Size(489, 24)
        Me.layoutViewField_colDIRECCION1.TextSize = New System.Drawing.Size(111, 13)
        '
        'colNOMBRE_ALTERNO
        '
        Me.colNOMBRE_ALTERNO.FieldName = "NOMBRE_ALTERNO"
        Me.colNOMBRE_ALTERNO.LayoutViewField = Me.layoutViewField_colNOMBRE_ALTERNO
        Me.colNOMBRE_ALTERNO.Name = "colNOMBRE_ALTERNO"
        '
        'layoutViewField_colNOMBRE_ALTERNO
        '
        Me.layoutViewField_colNOMBRE_ALTERNO.EditorPreferredWidth = 521
        Me.layoutViewField_colNOMBRE_ALTERNO.Location = New System.Drawing.Point(0, 72)
        Me.layoutViewField_colNOMBRE_ALTERNO.Name = "layoutViewField_colNOMBRE_ALTERNO"
        Me.layoutViewField_colNOMBRE_ALTERNO.Size = New System.Drawing.Size(641, 24)
        Me.layoutViewField_colNOMBRE_ALTERNO.TextSize = New System.Drawing.Size(111, 13)
        '
        'ColClienteGrupo_CADENA
        '
        Me.ColClienteGrupo_CADENA.FieldName = "GRUPO_CADENA"
        Me.ColClienteGrupo_CADENA.LayoutViewField = Me.layoutViewField_ColClienteGrupo_CADENA
        Me.ColClienteGrupo_CADENA.Name = "ColClienteGrupo_CADENA"
        '
        'layoutViewField_ColClienteGrupo_CADENA
        '
        Me.layoutViewField_ColClienteGrupo_CADENA.EditorPreferredWidth = 132
        Me.layoutViewField_ColClienteGrupo_CADENA.Location = New System.Drawing.Point(152, 137)
        Me.layoutViewField_ColClienteGrupo_CADENA.Name = "layoutViewField_ColClienteGrupo_CADENA"
        Me.layoutViewField_ColClienteGrupo_CADENA.Size = New System.Drawing.Size(252, 24)
        Me.layoutViewField_ColClienteGrupo_CADENA.TextSize = New System.Drawing.Size(111, 13)
        '
        'colPOBL_COD3
        '
        Me.colPOBL_COD3.FieldName = "POBL_COD"
        Me.colPOBL_COD3.LayoutViewField = Me.layoutViewField_colPOBL_COD3
        Me.colPOBL_COD3.Name = "colPOBL_COD3"
        '
        'layoutViewField_colPOBL_COD3
        '
        Me.layoutViewField_colPOBL_COD3.EditorPreferredWidth = 369
        Me.layoutViewField_colPOBL_COD3.Location = New System.Drawing.Point(152, 161)
        Me.layoutViewField_colPOBL_COD3.Name = "layoutViewField_colPOBL_COD3"
        Me.layoutViewField_colPOBL_COD3.Size = New System.Drawing.Size(489, 24)
        Me.layoutViewField_colPOBL_COD3.TextSize = New System.Drawing.Size(111, 13)
        '
        'colLATITUD1
        '
        Me.colLATITUD1.FieldName = "LATITUD"
        Me.colLATITUD1.LayoutViewField = Me.layoutViewField_colLATITUD1
        Me.colLATITUD1.Name = "colLATITUD1"
        '
        'layoutViewField_colLATITUD1
        '
        Me.layoutViewField_colLATITUD1.EditorPreferredWidth = 124
        Me.layoutViewField_colLATITUD1.Location = New System.Drawing.Point(152, 209)
        Me.layoutViewField_colLATITUD1.Name = "layoutViewField_colLATITUD1"
        Me.layoutViewField_colLATITUD1.Size = New System.Drawing.Size(244, 24)
        Me.layoutViewField_colLATITUD1.TextSize = New System.Drawing.Size(111, 13)
        '
        'colLONGITUD1
        '
        Me.colLONGITUD1.FieldName = "LONGITUD"
        Me.colLONGITUD1.LayoutViewField = Me.layoutViewField_colLONGITUD1
        Me.colLONGITUD1.Name = "colLONGITUD1"
        '
        'layoutViewField_colLONGITUD1
        '
        Me.layoutViewField_colLONGITUD1.EditorPreferredWidth = 125
        Me.layoutViewField_colLONGITUD1.Location = New System.Drawing.Point(396, 209)
        Me.layoutViewField_colLONGITUD1.Name = "layoutViewField_colLONGITUD1"
        Me.layoutViewField_colLONGITUD1.Size = New System.Drawing.Size(245, 24)
        Me.layoutViewField_colLONGITUD1.TextSize = New System.Drawing.Size(111, 13)
        '
        'colCODIGO_EMPRESA
        '
        Me.colCODIGO_EMPRESA.FieldName = "CODIGO_EMPRESA"
        Me.colCODIGO_EMPRESA.LayoutViewField = Me.layoutViewField_colCODIGO_EMPRESA
        Me.colCODIGO_EMPRESA.Name = "colCODIGO_EMPRESA"
        '
        'layoutViewField_colCODIGO_EMPRESA
        '
        Me.layoutViewField_colCODIGO_EMPRESA.EditorPreferredWidth = 218
        Me.layoutViewField_colCODIGO_EMPRESA.Location = New System.Drawing.Point(0, 281)
        Me.layoutViewField_colCODIGO_EMPRESA.Name = "layoutViewField_colCODIGO_EMPRESA"
        Me.layoutViewField_colCODIGO_EMPRESA.Size = New System.Drawing.Size(338, 24)
        Me.layoutViewField_colCODIGO_EMPRESA.TextSize = New System.Drawing.Size(111, 13)
        '
        'colCOD_BRICK
        '
        Me.colCOD_BRICK.CustomizationCaption = "Bloque territorial"
        Me.colCOD_BRICK.FieldName = "COD_BRICK"
        Me.colCOD_BRICK.LayoutViewField = Me.layoutViewField_colCOD_BRICK
        Me.colCOD_BRICK.Name = "colCOD_BRICK"
        '
        'layoutViewField_colCOD_BRICK
        '
        Me.layoutViewField_colCOD_BRICK.EditorPreferredWidth = 369
        Me.layoutViewField_colCOD_BRICK.Location = New System.Drawing.Point(152, 257)
        Me.layoutViewField_colCOD_BRICK.Name = "layoutViewField_colCOD_BRICK"
        Me.layoutViewField_colCOD_BRICK.Size = New System.Drawing.Size(489, 24)
        Me.layoutViewField_colCOD_BRICK.TextSize = New System.Drawing.Size(111, 13)
        '
        'colCOD_NEGOCIO2
        '
        Me.colCOD_NEGOCIO2.FieldName = "COD_NEGOCIO"
        Me.colCOD_NEGOCIO2.LayoutViewField = Me.layoutViewField_colCOD_NEGOCIO2
        Me.colCOD_NEGOCIO2.Name = "colCOD_NEGOCIO2"
        '
        'layoutViewField_colCOD_NEGOCIO2
        '
        Me.layoutViewField_colCOD_NEGOCIO2.EditorPreferredWidth = 183
        Me.layoutViewField_colCOD_NEGOCIO2.Location = New System.Drawing.Point(338, 281)
        Me.layoutViewField_colCOD_NEGOCIO2.Name = "layoutViewField_colCOD_NEGOCIO2"
        Me.layoutViewField_colCOD_NEGOCIO2.Size = New System.Drawing.Size(303, 24)
        Me.layoutViewField_colCOD_NEGOCIO2.TextSize = New System.Drawing.Size(111, 13)
        '
        'LayoutViewCard3
        '
        Me.LayoutViewCard3.CustomizationFormText = "TemplateCard"
        Me.LayoutViewCard3.HeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.LayoutViewCard3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layoutViewField_colCOD_CLIDISTRIB1, Me.layoutViewField_ColClienteGrupo1, Me.layoutViewField_colDISTRIBUIDOR2, Me.layoutViewField_colCODIGO_EMPRESA, Me.SimpleSeparator4, Me.layoutViewField_ColClienteCategoria1, Me.layoutViewField_colCODIGO, Me.layoutViewField_colNOMBRE1, Me.layoutViewField_colNOMBRE_ALTERNO, Me.layoutViewField_ColClienteGrupo_CADENA, Me.layoutViewField_colTIPO3, Me.SimpleLabelItem1, Me.layoutViewField_colCOD_NEGOCIO2, Me.EmptySpaceItem25, Me.EmptySpaceItem26, Me.SimpleLabelItem2, Me.SimpleLabelItem3, Me.layoutViewField_colPOBL_COD3, Me.layoutViewField_colLATITUD1, Me.layoutViewField_colLONGITUD1, Me.layoutViewField_colDIRECCION1, Me.layoutViewField_colCOD_BRICK, Me.item0})
        Me.LayoutViewCard3.Name = "layoutViewTemplateCard"
        Me.LayoutViewCard3.OptionsItemText.TextToControlDistance = 5
        Me.LayoutViewCard3.Text = "TemplateCard"
        '
        'SimpleSeparator4
        '
        Me.SimpleSeparator4.CustomizationFormText = "item1"
        Me.SimpleSeparator4.Location = New System.Drawing.Point(641, 0)
        Me.SimpleSeparator4.Name = "SimpleSeparator4"
        Me.SimpleSeparator4.Size = New System.Drawing.Size(2, 305)
        '
        'SimpleLabelItem1
        '
        Me.SimpleLabelItem1.CustomizationFormText = "LabelSimpleLabelItem1"
        Me.SimpleLabelItem1.Location = New System.Drawing.Point(152, 96)
        Me.SimpleLabelItem1.Name = "SimpleLabelItem1"
        Me.SimpleLabelItem1.Size = New System.Drawing.Size(489, 17)
        Me.SimpleLabelItem1.TextSize = New System.Drawing.Size(111, 13)
        '
        'EmptySpaceItem25
        '
        Me.EmptySpaceItem25.CustomizationFormText = "item1"
        Me.EmptySpaceItem25.Location = New System.Drawing.Point(0, 96)
        Me.EmptySpaceItem25.Name = "EmptySpaceItem25"
        Me.EmptySpaceItem25.Size = New System.Drawing.Size(37, 65)
        '
        'EmptySpaceItem26
        '
        Me.EmptySpaceItem26.CustomizationFormText = "item2"
        Me.EmptySpaceItem26.Location = New System.Drawing.Point(0, 161)
        Me.EmptySpaceItem26.Name = "EmptySpaceItem26"
        Me.EmptySpaceItem26.Size = New System.Drawing.Size(37, 120)
        '
        'SimpleLabelItem2
        '
        Me.SimpleLabelItem2.CustomizationFormText = "Categorías"
        Me.SimpleLabelItem2.Location = New System.Drawing.Point(37, 96)
        Me.SimpleLabelItem2.Name = "SimpleLabelItem2"
        Me.SimpleLabelItem2.Size = New System.Drawing.Size(115, 65)
        Me.SimpleLabelItem2.Text = "Categorías"
        Me.SimpleLabelItem2.TextSize = New System.Drawing.Size(111, 13)
        '
        'SimpleLabelItem3
        '
        Me.SimpleLabelItem3.CustomizationFormText = "Información geográfica"
        Me.SimpleLabelItem3.Location = New System.Drawing.Point(37, 161)
        Me.SimpleLabelItem3.Name = "SimpleLabelItem3"
        Me.SimpleLabelItem3.Size = New System.Drawing.Size(115, 120)
        Me.SimpleLabelItem3.Text = "Información geográfica"
        Me.SimpleLabelItem3.TextSize = New System.Drawing.Size(111, 13)
        '
        'item0
        '
        Me.item0.CustomizationFormText = "item3"
        Me.item0.Location = New System.Drawing.Point(0, 305)
        Me.item0.Name = "item0"
        Me.item0.Size = New System.Drawing.Size(643, 58)
        '
        'xtp_conf_st_ClientesDistr
        '
        Me.xtp_conf_st_ClientesDistr.AutoScroll = True
        Me.xtp_conf_st_ClientesDistr.Controls.Add(Me.SplitContainerControl_ClientesxDistribuidor)
        Me.xtp_conf_st_ClientesDistr.Name = "xtp_conf_st_ClientesDistr"
        Me.xtp_conf_st_ClientesDistr.Size = New System.Drawing.Size(1628, 735)
        Me.xtp_conf_st_ClientesDistr.Text = "Clientes x Distribuidor"
        '
        'SplitContainerControl_ClientesxDistribuidor
        '
        Me.SplitContainerControl_ClientesxDistribuidor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl_ClientesxDistribuidor.Horizontal = False
        Me.SplitContainerControl_ClientesxDistribuidor.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl_ClientesxDistribuidor.Name = "SplitContainerControl_ClientesxDistribuidor"
        '
        'SplitContainerControl_ClientesxDistribuidor.Panel1
        '
        Me.SplitContainerControl_ClientesxDistribuidor.Panel1.Controls.Add(Me.ToggleSwitchClientesxDistribuidor)
        Me.SplitContainerControl_ClientesxDistribuidor.Panel1.Controls.Add(Me.BindingNavigator22)
        Me.SplitContainerControl_ClientesxDistribuidor.Panel1.MinSize = 33
        Me.SplitContainerControl_ClientesxDistribuidor.Panel1.Text = "Panel1"
        '
        'SplitContainerControl_ClientesxDistribuidor.Panel2
        '
        Me.SplitContainerControl_ClientesxDistribuidor.Panel2.Controls.Add(Me.GridControl_ClientesxDistribuidor)
        Me.SplitContainerControl_ClientesxDistribuidor.Panel2.Text = "Panel2"
        Me.SplitContainerControl_ClientesxDistribuidor.Size = New System.Drawing.Size(1628, 735)
        Me.SplitContainerControl_ClientesxDistribuidor.SplitterPosition = 40
        Me.SplitContainerControl_ClientesxDistribuidor.TabIndex = 77
        Me.SplitContainerControl_ClientesxDistribuidor.Text = "SplitContainerControl1"
        '
        'ToggleSwitchClientesxDistribuidor
        '
        Me.ToggleSwitchClientesxDistribuidor.Location = New System.Drawing.Point(460, 13)
        Me.ToggleSwitchClientesxDistribuidor.Margin = New System.Windows.Forms.Padding(2)
        Me.ToggleSwitchClientesxDistribuidor.Name = "ToggleSwitchClientesxDistribuidor"
        Me.ToggleSwitchClientesxDistribuidor.Properties.OffText = "Todos los Distribuidores"
        Me.ToggleSwitchClientesxDistribuidor.Properties.OnText = "Solo Distribuidores No Configurados"
        Me.ToggleSwitchClientesxDistribuidor.Size = New System.Drawing.Size(225, 24)
        Me.ToggleSwitchClientesxDistribuidor.TabIndex = 97
        '
        'BindingNavigator22
        '
        Me.BindingNavigator22.AddNewItem = Me.ToolStripButton185
        Me.BindingNavigator22.BindingSource = Me.TCORRESPONDENCIACLIENTEXDISTRIBUIDORBindingSource
        Me.BindingNavigator22.CountItem = Me.ToolStripLabel28
        Me.BindingNavigator22.DeleteItem = Me.ToolStripButton186
        Me.BindingNavigator22.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator22.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator22.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton187, Me.ToolStripButton188, Me.ToolStripSeparator84, Me.ToolStripTextBox28, Me.ToolStripLabel28, Me.ToolStripSeparator85, Me.ToolStripButton189, Me.ToolStripButton190, Me.ToolStripSeparator86, Me.ToolStripButton185, Me.ToolStripButton186, Me.ToolStripButton191, Me.btnGrabarClientesxDistribuidor})
        Me.BindingNavigator22.Location = New System.Drawing.Point(0, 13)
        Me.BindingNavigator22.MoveFirstItem = Me.ToolStripButton187
        Me.BindingNavigator22.MoveLastItem = Me.ToolStripButton190
        Me.BindingNavigator22.MoveNextItem = Me.ToolStripButton189
        Me.BindingNavigator22.MovePreviousItem = Me.ToolStripButton188
        Me.BindingNavigator22.Name = "BindingNavigator22"
        Me.BindingNavigator22.PositionItem = Me.ToolStripTextBox28
        Me.BindingNavigator22.Size = New System.Drawing.Size(1628, 27)
        Me.BindingNavigator22.TabIndex = 5
        Me.BindingNavigator22.Text = "BindingNavigator1"
        '
        'ToolStripButton185
        '
        Me.ToolStripButton185.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton185.Image = CType(resources.GetObject("ToolStripButton185.Image"), System.Drawing.Image)
        Me.ToolStripButton185.Name = "ToolStripButton185"
        Me.ToolStripButton185.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton185.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton185.Text = "Add new"
        '
        'TCORRESPONDENCIACLIENTEXDISTRIBUIDORBindingSource
        '
        Me.TCORRESPONDENCIACLIENTEXDISTRIBUIDORBindingSource.DataMember = "T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR"
        Me.TCORRESPONDENCIACLIENTEXDISTRIBUIDORBindingSource.DataSource = Me.DS_T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR
        '
        'DS_T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR
        '
        Me.DS_T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR.DataSetName = "DS_T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR"
        Me.DS_T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel28
        '
        Me.ToolStripLabel28.Name = "ToolStripLabel28"
        Me.ToolStripLabel28.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel28.Text = "de {0}"
        Me.ToolStripLabel28.ToolTipText = "Total number of items"
        '
        'ToolStripButton186
        '
        Me.ToolStripButton186.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton186.Image = CType(resources.GetObject("ToolStripButton186.Image"), System.Drawing.Image)
        Me.ToolStripButton186.Name = "ToolStripButton186"
        Me.ToolStripButton186.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton186.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton186.Text = "Delete"
        '
        'ToolStripButton187
        '
        Me.ToolStripButton187.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton187.Image = CType(resources.GetObject("ToolStripButton187.Image"), System.Drawing.Image)
        Me.ToolStripButton187.Name = "ToolStripButton187"
        Me.ToolStripButton187.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton187.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton187.Text = "Move first"
        '
        'ToolStripButton188
        '
        Me.ToolStripButton188.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton188.Image = CType(resources.GetObject("ToolStripButton188.Image"), System.Drawing.Image)
        Me.ToolStripButton188.Name = "ToolStripButton188"
        Me.ToolStripButton188.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton188.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton188.Text = "Move previous"
        '
        'ToolStripSeparator84
        '
        Me.ToolStripSeparator84.Name = "ToolStripSeparator84"
        Me.ToolStripSeparator84.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox28
        '
        Me.ToolStripTextBox28.AccessibleName = "Position"
        Me.ToolStripTextBox28.AutoSize = False
        Me.ToolStripTextBox28.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox28.Name = "ToolStripTextBox28"
        Me.ToolStripTextBox28.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox28.Text = "0"
        Me.ToolStripTextBox28.ToolTipText = "Current position"
        '
        'ToolStripSeparator85
        '
        Me.ToolStripSeparator85.Name = "ToolStripSeparator85"
        Me.ToolStripSeparator85.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton189
        '
        Me.ToolStripButton189.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton189.Image = CType(resources.GetObject("ToolStripButton189.Image"), System.Drawing.Image)
        Me.ToolStripButton189.Name = "ToolStripButton189"
        Me.ToolStripButton189.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton189.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton189.Text = "Move next"
        '
        'ToolStripButton190
        '
        Me.ToolStripButton190.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    End Sub

End Class
