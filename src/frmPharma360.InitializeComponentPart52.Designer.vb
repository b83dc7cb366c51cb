Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart52()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim GridLevelNode9 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridLevelNode10 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Me.GridViewPresentacionAuditoriaMercado.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridViewPresentacionAuditoriaMercado.Name = "GridViewPresentacionAuditoriaMercado"
        Me.GridViewPresentacionAuditoriaMercado.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewPresentacionAuditoriaMercado.OptionsView.ShowGroupPanel = False
        Me.colpresentacion2.Caption = "Presentación de auditoría mercado"
        Me.colpresentacion2.FieldName = "presentacion"
        Me.colpresentacion2.Name = "colpresentacion2"
        Me.colpresentacion2.Visible = True
        Me.colpresentacion2.VisibleIndex = 0
        Me.colcod_presentacion2.Caption = "Código"
        Me.colcod_presentacion2.FieldName = "cod_presentacion"
        Me.colcod_presentacion2.Name = "colcod_presentacion2"
        Me.colcod_presentacion2.Visible = True
        Me.colcod_presentacion2.VisibleIndex = 1
        Me.colCOD_PRESENTACION_RX.Caption = "Presentación auditoria RX"
        Me.colCOD_PRESENTACION_RX.ColumnEdit = Me.RepositoryItemSearchLookUpEdit_cod_presentacion_rx
        Me.colCOD_PRESENTACION_RX.FieldName = "COD_PRESENTACION_RX"
        Me.colCOD_PRESENTACION_RX.Name = "colCOD_PRESENTACION_RX"
        Me.colCOD_PRESENTACION_RX.OptionsEditForm.ColumnSpan = 3
        Me.colCOD_PRESENTACION_RX.OptionsEditForm.StartNewRow = True
        Me.colCOD_PRESENTACION_RX.OptionsEditForm.UseEditorColRowSpan = False
        Me.colCOD_PRESENTACION_RX.OptionsEditForm.VisibleIndex = 1010
        Me.colCOD_PRESENTACION_RX.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colCOD_PRESENTACION_RX.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colCOD_PRESENTACION_RX.Visible = True
        Me.colCOD_PRESENTACION_RX.VisibleIndex = 9
        Me.colCOD_PRESENTACION_RX.Width = 161
        Me.RepositoryItemSearchLookUpEdit_cod_presentacion_rx.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit_cod_presentacion_rx.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit_cod_presentacion_rx.DataSource = Me.VAPPPRESENTACIONESRXBindingSource1
        Me.RepositoryItemSearchLookUpEdit_cod_presentacion_rx.DisplayMember = "presentacion"
        Me.RepositoryItemSearchLookUpEdit_cod_presentacion_rx.Name = "RepositoryItemSearchLookUpEdit_cod_presentacion_rx"
        Me.RepositoryItemSearchLookUpEdit_cod_presentacion_rx.PopupView = Me.GridViewPresentacionAuditoriaRX
        Me.RepositoryItemSearchLookUpEdit_cod_presentacion_rx.ValueMember = "cod_presentacion"
        '
        'VAPPPRESENTACIONESRXBindingSource1
        '
        Me.VAPPPRESENTACIONESRXBindingSource1.DataMember = "V_APP_PRESENTACIONES_RX"
        Me.VAPPPRESENTACIONESRXBindingSource1.DataSource = Me.DS_V_APP_PRESENTACIONES_RX
        '
        'GridViewPresentacionAuditoriaRX
        '
        Me.GridViewPresentacionAuditoriaRX.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colpresentacion3, Me.colcod_presentacion3})
        Me.GridViewPresentacionAuditoriaRX.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridViewPresentacionAuditoriaRX.Name = "GridViewPresentacionAuditoriaRX"
        Me.GridViewPresentacionAuditoriaRX.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewPresentacionAuditoriaRX.OptionsView.ShowGroupPanel = False
        '
        'colpresentacion3
        '
        Me.colpresentacion3.Caption = "Presentación de auditoría prescriptiva"
        Me.colpresentacion3.FieldName = "presentacion"
        Me.colpresentacion3.Name = "colpresentacion3"
        Me.colpresentacion3.Visible = True
        Me.colpresentacion3.VisibleIndex = 0
        '
        'colcod_presentacion3
        '
        Me.colcod_presentacion3.Caption = "Código"
        Me.colcod_presentacion3.FieldName = "cod_presentacion"
        Me.colcod_presentacion3.Name = "colcod_presentacion3"
        Me.colcod_presentacion3.Visible = True
        Me.colcod_presentacion3.VisibleIndex = 1
        '
        'RepositoryItemComboBox6
        '
        Me.RepositoryItemComboBox6.AutoHeight = False
        Me.RepositoryItemComboBox6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox6.Name = "RepositoryItemComboBox6"
        '
        'RepositoryItemPopupContainerEdit3
        '
        Me.RepositoryItemPopupContainerEdit3.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit3.Name = "RepositoryItemPopupContainerEdit3"
        '
        'RepositoryItemCheckedComboBoxEdit2
        '
        Me.RepositoryItemCheckedComboBoxEdit2.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit2.DataSource = Me.VITEMSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit2.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit2.Name = "RepositoryItemCheckedComboBoxEdit2"
        Me.RepositoryItemCheckedComboBoxEdit2.ValueMember = "ITEM_COD"
        '
        'RepositoryItemCheckedComboBoxEdit1
        '
        Me.RepositoryItemCheckedComboBoxEdit1.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit1.DataSource = Me.TdistribuidoresBindingSource
        Me.RepositoryItemCheckedComboBoxEdit1.DisplayMember = "fantasiacomercial"
        Me.RepositoryItemCheckedComboBoxEdit1.Name = "RepositoryItemCheckedComboBoxEdit1"
        Me.RepositoryItemCheckedComboBoxEdit1.ValueMember = "distribuidor"
        '
        'RepositoryItemComboBox7
        '
        Me.RepositoryItemComboBox7.AutoHeight = False
        Me.RepositoryItemComboBox7.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox7.Name = "RepositoryItemComboBox7"
        '
        'RepositoryItemCheckedComboBoxEdit3
        '
        Me.RepositoryItemCheckedComboBoxEdit3.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit3.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit3.Name = "RepositoryItemCheckedComboBoxEdit3"
        Me.RepositoryItemCheckedComboBoxEdit3.ValueMember = "COD_LINEA"
        '
        'RepositoryItemComboBox8
        '
        Me.RepositoryItemComboBox8.AutoHeight = False
        Me.RepositoryItemComboBox8.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox8.Items.AddRange(New Object() {"PT", "MM", "PTO", "PTI", "PTM"})
        Me.RepositoryItemComboBox8.Name = "RepositoryItemComboBox8"
        '
        'RepositoryItemCheckedComboBoxEdit5
        '
        Me.RepositoryItemCheckedComboBoxEdit5.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit5.Name = "RepositoryItemCheckedComboBoxEdit5"
        '
        'RepositoryItemCheckedComboBoxEdit_SEGMENTOCOMPETITIVOItem
        '
        Me.RepositoryItemCheckedComboBoxEdit_SEGMENTOCOMPETITIVOItem.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_SEGMENTOCOMPETITIVOItem.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit_SEGMENTOCOMPETITIVOItem.DataSource = Me.VSEGMENTOSXLINEABindingSource
        Me.RepositoryItemCheckedComboBoxEdit_SEGMENTOCOMPETITIVOItem.DisplayMember = "DES_COMPLETA_PRODUCTO"
        Me.RepositoryItemCheckedComboBoxEdit_SEGMENTOCOMPETITIVOItem.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit_SEGMENTOCOMPETITIVOItem.Name = "RepositoryItemCheckedComboBoxEdit_SEGMENTOCOMPETITIVOItem"
        Me.RepositoryItemCheckedComboBoxEdit_SEGMENTOCOMPETITIVOItem.ValueMember = "COD_SEG"
        '
        'RepositoryItemCheckedComboBoxEdit20
        '
        Me.RepositoryItemCheckedComboBoxEdit20.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit20.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit20.Name = "RepositoryItemCheckedComboBoxEdit20"
        '
        'RepositoryItemCheckedComboBoxEdit_V_LINEA
        '
        Me.RepositoryItemCheckedComboBoxEdit_V_LINEA.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_V_LINEA.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit_V_LINEA.DataSource = Me.TLINEASBindingSource3
        Me.RepositoryItemCheckedComboBoxEdit_V_LINEA.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit_V_LINEA.Name = "RepositoryItemCheckedComboBoxEdit_V_LINEA"
        Me.RepositoryItemCheckedComboBoxEdit_V_LINEA.ValueMember = "COD_LINEA"
        '
        'RepositoryItemCheckedComboBoxCatalogosMarca
        '
        Me.RepositoryItemCheckedComboBoxCatalogosMarca.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxCatalogosMarca.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxCatalogosMarca.DataSource = Me.TcatalogosBindingSource_ITEM_MARCA
        Me.RepositoryItemCheckedComboBoxCatalogosMarca.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxCatalogosMarca.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxCatalogosMarca.Name = "RepositoryItemCheckedComboBoxCatalogosMarca"
        Me.RepositoryItemCheckedComboBoxCatalogosMarca.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxCatalogosMarca.ValueMember = "itemcombo"
        '
        'RepositoryItemCheckedComboBoxCatalogosFamilia1
        '
        Me.RepositoryItemCheckedComboBoxCatalogosFamilia1.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxCatalogosFamilia1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxCatalogosFamilia1.DataSource = Me.TcatalogosBindingSource_ITEM_FAMILIA1
        Me.RepositoryItemCheckedComboBoxCatalogosFamilia1.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxCatalogosFamilia1.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxCatalogosFamilia1.Name = "RepositoryItemCheckedComboBoxCatalogosFamilia1"
        Me.RepositoryItemCheckedComboBoxCatalogosFamilia1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxCatalogosFamilia1.ValueMember = "itemcombo"
        '
        'RepositoryItemCheckedComboBoxCatalogosFamilia2
        '
        Me.RepositoryItemCheckedComboBoxCatalogosFamilia2.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxCatalogosFamilia2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxCatalogosFamilia2.DataSource = Me.TcatalogosBindingSource_ITEM_FAMILIA2
        Me.RepositoryItemCheckedComboBoxCatalogosFamilia2.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxCatalogosFamilia2.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxCatalogosFamilia2.Name = "RepositoryItemCheckedComboBoxCatalogosFamilia2"
        Me.RepositoryItemCheckedComboBoxCatalogosFamilia2.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxCatalogosFamilia2.ValueMember = "itemcombo"
        '
        'RepositoryItemCheckedComboBoxCatalogosFamilia3
        '
        Me.RepositoryItemCheckedComboBoxCatalogosFamilia3.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxCatalogosFamilia3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxCatalogosFamilia3.DataSource = Me.TcatalogosBindingSource_ITEM_FAMILIA3
        Me.RepositoryItemCheckedComboBoxCatalogosFamilia3.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxCatalogosFamilia3.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxCatalogosFamilia3.Name = "RepositoryItemCheckedComboBoxCatalogosFamilia3"
        Me.RepositoryItemCheckedComboBoxCatalogosFamilia3.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxCatalogosFamilia3.ValueMember = "itemcombo"
        '
        'RepositoryItemCheckedComboBoxCatalogosCategoria
        '
        Me.RepositoryItemCheckedComboBoxCatalogosCategoria.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxCatalogosCategoria.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxCatalogosCategoria.DataSource = Me.TcatalogosBindingSource_CLI_CATEGORIA
        Me.RepositoryItemCheckedComboBoxCatalogosCategoria.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxCatalogosCategoria.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxCatalogosCategoria.Name = "RepositoryItemCheckedComboBoxCatalogosCategoria"
        Me.RepositoryItemCheckedComboBoxCatalogosCategoria.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxCatalogosCategoria.ValueMember = "itemcombo"
        '
        'RepositoryItemCheckedComboBoxCatalogosVersion
        '
        Me.RepositoryItemCheckedComboBoxCatalogosVersion.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxCatalogosVersion.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxCatalogosVersion.DataSource = Me.TcatalogosBindingSource_ITEM_VERSION
        Me.RepositoryItemCheckedComboBoxCatalogosVersion.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxCatalogosVersion.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxCatalogosVersion.Name = "RepositoryItemCheckedComboBoxCatalogosVersion"
        Me.RepositoryItemCheckedComboBoxCatalogosVersion.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxCatalogosVersion.ValueMember = "itemcombo"
        '
        'RepositoryItemCheckedComboBoxCatalogosTipo
        '
        Me.RepositoryItemCheckedComboBoxCatalogosTipo.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxCatalogosTipo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxCatalogosTipo.DataSource = Me.TcatalogosBindingSource_ITEM_DES_COD
        Me.RepositoryItemCheckedComboBoxCatalogosTipo.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxCatalogosTipo.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxCatalogosTipo.Name = "RepositoryItemCheckedComboBoxCatalogosTipo"
        Me.RepositoryItemCheckedComboBoxCatalogosTipo.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxCatalogosTipo.ValueMember = "itemcombo"
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'RepositoryItemSearchLookUpEdit_Familia1
        '
        Me.RepositoryItemSearchLookUpEdit_Familia1.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit_Familia1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit_Familia1.DataSource = Me.TcatalogosBindingSource_ITEM_FAMILIA1
        Me.RepositoryItemSearchLookUpEdit_Familia1.DisplayMember = "itemcombo"
        Me.RepositoryItemSearchLookUpEdit_Familia1.Name = "RepositoryItemSearchLookUpEdit_Familia1"
        Me.RepositoryItemSearchLookUpEdit_Familia1.PopupView = Me.RepositoryItemSearchLookUpEdit1View
        Me.RepositoryItemSearchLookUpEdit_Familia1.UseReadOnlyAppearance = False
        Me.RepositoryItemSearchLookUpEdit_Familia1.ValueMember = "itemcombo"
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn17})
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsEditForm.EditFormColumnCount = 1
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Familia1"
        Me.GridColumn17.FieldName = "itemcombo"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 0
        '
        'RepositoryItemSearchLookUpEdit_Familia2
        '
        Me.RepositoryItemSearchLookUpEdit_Familia2.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit_Familia2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit_Familia2.DataSource = Me.TcatalogosBindingSource_ITEM_FAMILIA2
        Me.RepositoryItemSearchLookUpEdit_Familia2.DisplayMember = "itemcombo"
        Me.RepositoryItemSearchLookUpEdit_Familia2.Name = "RepositoryItemSearchLookUpEdit_Familia2"
        Me.RepositoryItemSearchLookUpEdit_Familia2.PopupView = Me.GridView1
        Me.RepositoryItemSearchLookUpEdit_Familia2.ValueMember = "itemcombo"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colitemcombo})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colitemcombo
        '
        Me.colitemcombo.Caption = "Familia 2"
        Me.colitemcombo.FieldName = "itemcombo"
        Me.colitemcombo.Name = "colitemcombo"
        Me.colitemcombo.Visible = True
        Me.colitemcombo.VisibleIndex = 0
        '
        'RepositoryItemSearchLookUpEdit_Familia3
        '
        Me.RepositoryItemSearchLookUpEdit_Familia3.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit_Familia3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit_Familia3.DataSource = Me.TcatalogosBindingSource_ITEM_FAMILIA3
        Me.RepositoryItemSearchLookUpEdit_Familia3.DisplayMember = "itemcombo"
        Me.RepositoryItemSearchLookUpEdit_Familia3.Name = "RepositoryItemSearchLookUpEdit_Familia3"
        Me.RepositoryItemSearchLookUpEdit_Familia3.PopupView = Me.GridView2
        Me.RepositoryItemSearchLookUpEdit_Familia3.ValueMember = "itemcombo"
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colitemcombo1})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colitemcombo1
        '
        Me.colitemcombo1.Caption = "Familia 3"
        Me.colitemcombo1.FieldName = "itemcombo"
        Me.colitemcombo1.Name = "colitemcombo1"
        Me.colitemcombo1.Visible = True
        Me.colitemcombo1.VisibleIndex = 0
        '
        'RepositoryItemSearchLookUpEdit_CATEGORIA
        '
        Me.RepositoryItemSearchLookUpEdit_CATEGORIA.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit_CATEGORIA.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit_CATEGORIA.DataSource = Me.TcatalogosBindingSource_CLI_CATEGORIA
        Me.RepositoryItemSearchLookUpEdit_CATEGORIA.DisplayMember = "itemcombo"
        Me.RepositoryItemSearchLookUpEdit_CATEGORIA.Name = "RepositoryItemSearchLookUpEdit_CATEGORIA"
        Me.RepositoryItemSearchLookUpEdit_CATEGORIA.PopupView = Me.GridView4
        Me.RepositoryItemSearchLookUpEdit_CATEGORIA.ValueMember = "itemcombo"
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colitemcombo2})
        Me.GridView4.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView4.OptionsView.ShowGroupPanel = False
        '
        'colitemcombo2
        '
        Me.colitemcombo2.Caption = "Categoría"
        Me.colitemcombo2.FieldName = "itemcombo"
        Me.colitemcombo2.Name = "colitemcombo2"
        Me.colitemcombo2.Visible = True
        Me.colitemcombo2.VisibleIndex = 0
        '
        'RepositoryItemSearchLookUpEdit_MARCA
        '
        Me.RepositoryItemSearchLookUpEdit_MARCA.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit_MARCA.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit_MARCA.DataSource = Me.TcatalogosBindingSource_ITEM_MARCA
        Me.RepositoryItemSearchLookUpEdit_MARCA.DisplayMember = "itemcombo"
        Me.RepositoryItemSearchLookUpEdit_MARCA.Name = "RepositoryItemSearchLookUpEdit_MARCA"
        Me.RepositoryItemSearchLookUpEdit_MARCA.PopupView = Me.GridView34
        Me.RepositoryItemSearchLookUpEdit_MARCA.ValueMember = "itemcombo"
        '
        'GridView34
        '
        Me.GridView34.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colitemcombo3})
        Me.GridView34.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView34.Name = "GridView34"
        Me.GridView34.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView34.OptionsView.ShowGroupPanel = False
        '
        'colitemcombo3
        '
        Me.colitemcombo3.Caption = "Marca"
        Me.colitemcombo3.FieldName = "itemcombo"
        Me.colitemcombo3.Name = "colitemcombo3"
        Me.colitemcombo3.Visible = True
        Me.colitemcombo3.VisibleIndex = 0
        '
        'RepositoryItemComboBox14
        '
        Me.RepositoryItemComboBox14.AutoHeight = False
        Me.RepositoryItemComboBox14.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox14.Name = "RepositoryItemComboBox14"
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        '
        'xtp_conf_st_ItemDistr
        '
        Me.xtp_conf_st_ItemDistr.AutoScroll = True
        Me.xtp_conf_st_ItemDistr.Controls.Add(Me.SplitContainerControl_ItemsxDistribuidor)
        Me.xtp_conf_st_ItemDistr.Name = "xtp_conf_st_ItemDistr"
        Me.xtp_conf_st_ItemDistr.Size = New System.Drawing.Size(1628, 735)
        Me.xtp_conf_st_ItemDistr.Text = "Items x Distribuidor"
        '
        'SplitContainerControl_ItemsxDistribuidor
        '
        Me.SplitContainerControl_ItemsxDistribuidor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl_ItemsxDistribuidor.Horizontal = False
        Me.SplitContainerControl_ItemsxDistribuidor.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl_ItemsxDistribuidor.Name = "SplitContainerControl_ItemsxDistribuidor"
        '
        'SplitContainerControl_ItemsxDistribuidor.Panel1
        '
        Me.SplitContainerControl_ItemsxDistribuidor.Panel1.Controls.Add(Me.ToggleSwitchItemsxDistribuidor)
        Me.SplitContainerControl_ItemsxDistribuidor.Panel1.Controls.Add(Me.Binding_ItemsxDistribuidor)
        Me.SplitContainerControl_ItemsxDistribuidor.Panel1.MinSize = 33
        Me.SplitContainerControl_ItemsxDistribuidor.Panel1.Text = "Panel1"
        '
        'SplitContainerControl_ItemsxDistribuidor.Panel2
        '
        Me.SplitContainerControl_ItemsxDistribuidor.Panel2.Controls.Add(Me.GridControlItemsxDistribuidor)
        Me.SplitContainerControl_ItemsxDistribuidor.Panel2.Text = "Panel2"
        Me.SplitContainerControl_ItemsxDistribuidor.Size = New System.Drawing.Size(1628, 735)
        Me.SplitContainerControl_ItemsxDistribuidor.SplitterPosition = 40
        Me.SplitContainerControl_ItemsxDistribuidor.TabIndex = 75
        Me.SplitContainerControl_ItemsxDistribuidor.Text = "SplitContainerControl1"
        '
        'ToggleSwitchItemsxDistribuidor
        '
        Me.ToggleSwitchItemsxDistribuidor.Location = New System.Drawing.Point(460, 13)
        Me.ToggleSwitchItemsxDistribuidor.Margin = New System.Windows.Forms.Padding(2)
        Me.ToggleSwitchItemsxDistribuidor.Name = "ToggleSwitchItemsxDistribuidor"
        Me.ToggleSwitchItemsxDistribuidor.Properties.OffText = "Todos los Items"
        Me.ToggleSwitchItemsxDistribuidor.Properties.OnText = "Solo Items No Configurados"
        Me.ToggleSwitchItemsxDistribuidor.Size = New System.Drawing.Size(225, 24)
        Me.ToggleSwitchItemsxDistribuidor.TabIndex = 96
        '
        'Binding_ItemsxDistribuidor
        '
        Me.Binding_ItemsxDistribuidor.AddNewItem = Me.ToolStripButton2
        Me.Binding_ItemsxDistribuidor.BindingSource = Me.TCORRESPONDENCIAITEMXDISTRIBUIDORBindingSource
        Me.Binding_ItemsxDistribuidor.CountItem = Me.ToolStripLabel1
        Me.Binding_ItemsxDistribuidor.DeleteItem = Me.ToolStripButton3
        Me.Binding_ItemsxDistribuidor.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Binding_ItemsxDistribuidor.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.Binding_ItemsxDistribuidor.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripSeparator3, Me.ToolStripButton2, Me.ToolStripButton3, Me.btnRepsxbricks, Me.btnGrabarItemsxDistribuidor})
        Me.Binding_ItemsxDistribuidor.Location = New System.Drawing.Point(0, 13)
        Me.Binding_ItemsxDistribuidor.MoveFirstItem = Me.ToolStripButton4
        Me.Binding_ItemsxDistribuidor.MoveLastItem = Me.ToolStripButton7
        Me.Binding_ItemsxDistribuidor.MoveNextItem = Me.ToolStripButton6
        Me.Binding_ItemsxDistribuidor.MovePreviousItem = Me.ToolStripButton5
        Me.Binding_ItemsxDistribuidor.Name = "Binding_ItemsxDistribuidor"
        Me.Binding_ItemsxDistribuidor.PositionItem = Me.ToolStripTextBox1
        Me.Binding_ItemsxDistribuidor.Size = New System.Drawing.Size(1628, 27)
        Me.Binding_ItemsxDistribuidor.TabIndex = 4
        Me.Binding_ItemsxDistribuidor.Text = "BindingNavigator1"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton2.Text = "Add new"
        '
        'TCORRESPONDENCIAITEMXDISTRIBUIDORBindingSource
        '
        Me.TCORRESPONDENCIAITEMXDISTRIBUIDORBindingSource.DataMember = "T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR"
        Me.TCORRESPONDENCIAITEMXDISTRIBUIDORBindingSource.DataSource = Me.DS_t_correspondencia_item_x_distribuidor
        '
        'DS_t_correspondencia_item_x_distribuidor
        '
        Me.DS_t_correspondencia_item_x_distribuidor.DataSetName = "DS_t_correspondencia_item_x_distribuidor"
        Me.DS_t_correspondencia_item_x_distribuidor.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel1.Text = "de {0}"
        Me.ToolStripLabel1.ToolTipText = "Total number of items"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton3.Text = "Delete"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton4.Text = "Move first"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton5.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton5.Text = "Move previous"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.ToolTipText = "Current position"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton6.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton6.Text = "Move next"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton7.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton7.Text = "Move last"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 27)
        '
        'btnRepsxbricks
        '
        Me.btnRepsxbricks.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnRepsxbricks.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRepsxbricks.Name = "btnRepsxbricks"
        Me.btnRepsxbricks.Size = New System.Drawing.Size(23, 24)
        Me.btnRepsxbricks.Text = "ToolStripButton1"
        '
        'btnGrabarItemsxDistribuidor
        '
        Me.btnGrabarItemsxDistribuidor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabarItemsxDistribuidor.Image = CType(resources.GetObject("btnGrabarItemsxDistribuidor.Image"), System.Drawing.Image)
        Me.btnGrabarItemsxDistribuidor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabarItemsxDistribuidor.Name = "btnGrabarItemsxDistribuidor"
        Me.btnGrabarItemsxDistribuidor.Size = New System.Drawing.Size(24, 24)
        Me.btnGrabarItemsxDistribuidor.Text = "Grabar Información"
        '
        'GridControlItemsxDistribuidor
        '
        Me.GridControlItemsxDistribuidor.DataSource = Me.TCORRESPONDENCIAITEMXDISTRIBUIDORBindingSource
        Me.GridControlItemsxDistribuidor.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode9.RelationName = "Level1"
        GridLevelNode10.RelationName = "Level2"
        Me.GridControlItemsxDistribuidor.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode9, GridLevelNode10})
        Me.GridControlItemsxDistribuidor.Location = New System.Drawing.Point(0, 0)
        Me.GridControlItemsxDistribuidor.MainView = Me.GridView_lItemsxDistribuidor
        Me.GridControlItemsxDistribuidor.Name = "GridControlItemsxDistribuidor"
        Me.GridControlItemsxDistribuidor.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSearchLookUpEditItemsxDistribuidor})
        Me.GridControlItemsxDistribuidor.Size = New System.Drawing.Size(1628, 689)
        Me.GridControlItemsxDistribuidor.TabIndex = 0
        Me.GridControlItemsxDistribuidor.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView_lItemsxDistribuidor})
        '
        'GridView_lItemsxDistribuidor
        '
        Me.GridView_lItemsxDistribuidor.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView_lItemsxDistribuidor.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView_lItemsxDistribuidor.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.Empty.Options.UseBackColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView_lItemsxDistribuidor.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_lItemsxDistribuidor.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_lItemsxDistribuidor.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_lItemsxDistribuidor.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_lItemsxDistribuidor.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_lItemsxDistribuidor.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_lItemsxDistribuidor.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_lItemsxDistribuidor.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_lItemsxDistribuidor.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_lItemsxDistribuidor.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView_lItemsxDistribuidor.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView_lItemsxDistribuidor.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_lItemsxDistribuidor.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_lItemsxDistribuidor.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView_lItemsxDistribuidor.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView_lItemsxDistribuidor.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_lItemsxDistribuidor.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_lItemsxDistribuidor.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView_lItemsxDistribuidor.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView_lItemsxDistribuidor.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView_lItemsxDistribuidor.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_lItemsxDistribuidor.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView_lItemsxDistribuidor.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView_lItemsxDistribuidor.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.Preview.Options.UseBackColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.Preview.Options.UseForeColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView_lItemsxDistribuidor.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView_lItemsxDistribuidor.Appearance.Row.Options.UseBackColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.Row.Options.UseForeColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView_lItemsxDistribuidor.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_lItemsxDistribuidor.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView_lItemsxDistribuidor.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_lItemsxDistribuidor.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView_lItemsxDistribuidor.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM_COD_DISTRIBUIDOR, Me.colITEM_DISTRIBUIDOR, Me.colDISTRIBUIDOR, Me.colITEM_COD})
    End Sub

End Class
