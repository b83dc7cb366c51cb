Imports Pharma360.CustomMessageBoxForm
Imports DevExpress.Skins
Imports DevExpress.Dashboard
Imports DevExpress.LookAndFeel
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.PivotGrid
Imports System.Net.Mail
Imports DevExpress.XtraBars
Imports System.Net.NetworkInformation
Imports System.Net.Http
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Xml
Imports DevExpress.XtraScheduler.Exchange
Imports DevExpress.XtraScheduler.Native
Imports Newtonsoft.Json

Partial Public Class frmPharma360

    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim EditorButtonImageOptions104 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject97 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject98 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject99 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject100 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions105 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject101 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject102 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject103 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject104 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions106 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject105 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject106 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject107 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject108 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim DataSourceColumnBinding90 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding91 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        '
        'RepositoryItemSearchLookUpEdit_SEGMENTOCOMPETITIVOItem
        '
        Me.RepositoryItemSearchLookUpEdit_SEGMENTOCOMPETITIVOItem.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions104, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject97, SerializableAppearanceObject98, SerializableAppearanceObject99, SerializableAppearanceObject100, "Segmento competitivo (mercado competencia), o agrupación de producto al que pertenece el ítem.", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemSearchLookUpEdit_SEGMENTOCOMPETITIVOItem.DataSource = Me.VSEGMENTOSXLINEABindingSource
        Me.RepositoryItemSearchLookUpEdit_SEGMENTOCOMPETITIVOItem.DisplayMember = "DES_COMPLETA_PRODUCTO"
        Me.RepositoryItemSearchLookUpEdit_SEGMENTOCOMPETITIVOItem.Name = "RepositoryItemSearchLookUpEdit_SEGMENTOCOMPETITIVOItem"
        Me.RepositoryItemSearchLookUpEdit_SEGMENTOCOMPETITIVOItem.PopupView = Me.GridView33
        Me.RepositoryItemSearchLookUpEdit_SEGMENTOCOMPETITIVOItem.ValueMember = "COD_SEG"
        '
        'VSEGMENTOSXLINEABindingSource
        '
        Me.VSEGMENTOSXLINEABindingSource.DataMember = "V_SEGMENTOSXLINEA"
        Me.VSEGMENTOSXLINEABindingSource.DataSource = Me.DS_V_SEGMENTOSXLINEA
        '
        'DS_V_SEGMENTOSXLINEA
        '
        Me.DS_V_SEGMENTOSXLINEA.DataSetName = "DS_V_SEGMENTOSXLINEA"
        Me.DS_V_SEGMENTOSXLINEA.EnforceConstraints = False
        Me.DS_V_SEGMENTOSXLINEA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView33
        '
        Me.GridView33.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDES_COMPLETA_PRODUCTO, Me.colCOD_LINEA3})
        Me.GridView33.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView33.Name = "GridView33"
        Me.GridView33.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView33.OptionsView.ShowGroupPanel = False
        '
        'colDES_COMPLETA_PRODUCTO
        '
        Me.colDES_COMPLETA_PRODUCTO.Caption = "Producto(Segmento competitivo)"
        Me.colDES_COMPLETA_PRODUCTO.FieldName = "DES_COMPLETA_PRODUCTO"
        Me.colDES_COMPLETA_PRODUCTO.Name = "colDES_COMPLETA_PRODUCTO"
        Me.colDES_COMPLETA_PRODUCTO.Visible = True
        Me.colDES_COMPLETA_PRODUCTO.VisibleIndex = 0
        '
        'colCOD_LINEA3
        '
        Me.colCOD_LINEA3.Caption = "línea"
        Me.colCOD_LINEA3.FieldName = "LINEA"
        Me.colCOD_LINEA3.Name = "colCOD_LINEA3"
        Me.colCOD_LINEA3.Visible = True
        Me.colCOD_LINEA3.VisibleIndex = 1
        '
        'colItem_marca
        '
        Me.colItem_marca.Caption = "Marca"
        Me.colItem_marca.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit_MARCA
        Me.colItem_marca.FieldName = "MARCA"
        Me.colItem_marca.Name = "colItem_marca"
        Me.colItem_marca.OptionsEditForm.ColumnSpan = 2
        Me.colItem_marca.OptionsEditForm.UseEditorColRowSpan = False
        Me.colItem_marca.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.colItem_marca.OptionsEditForm.VisibleIndex = 9
        Me.colItem_marca.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colItem_marca.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colItem_marca.ToolTip = "Marca comercial o nomenclatura de marca a la que pertenece el ítem."
        Me.colItem_marca.Visible = True
        Me.colItem_marca.VisibleIndex = 4
        Me.colItem_marca.Width = 134
        '
        'RepositoryItemCheckedComboBoxEdit_MARCA
        '
        Me.RepositoryItemCheckedComboBoxEdit_MARCA.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_MARCA.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit_MARCA.DataSource = Me.TcatalogosBindingSource_ITEM_MARCA
        Me.RepositoryItemCheckedComboBoxEdit_MARCA.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxEdit_MARCA.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit_MARCA.Name = "RepositoryItemCheckedComboBoxEdit_MARCA"
        Me.RepositoryItemCheckedComboBoxEdit_MARCA.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxEdit_MARCA.ValueMember = "itemcombo"
        '
        'TcatalogosBindingSource_ITEM_MARCA
        '
        Me.TcatalogosBindingSource_ITEM_MARCA.DataMember = "t_catalogos"
        Me.TcatalogosBindingSource_ITEM_MARCA.DataSource = Me.DS_catalogos
        '
        'DS_catalogos
        '
        Me.DS_catalogos.DataSetName = "DS_catalogos"
        Me.DS_catalogos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colITEM
        '
        Me.colITEM.Caption = "Descripción Item"
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        Me.colITEM.OptionsEditForm.ColumnSpan = 3
        Me.colITEM.OptionsEditForm.UseEditorColRowSpan = False
        Me.colITEM.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.colITEM.OptionsEditForm.VisibleIndex = 4
        Me.colITEM.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colITEM.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colITEM.ToolTip = "Descripción comercial o denominación del ítem."
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 2
        Me.colITEM.Width = 163
        '
        'colItem_categoria
        '
        Me.colItem_categoria.Caption = "Categoría"
        Me.colItem_categoria.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit_ItemCategoria
        Me.colItem_categoria.FieldName = "CATEGORIA"
        Me.colItem_categoria.Name = "colItem_categoria"
        Me.colItem_categoria.OptionsEditForm.ColumnSpan = 2
        Me.colItem_categoria.OptionsEditForm.UseEditorColRowSpan = False
        Me.colItem_categoria.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.colItem_categoria.OptionsEditForm.VisibleIndex = 7
        Me.colItem_categoria.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colItem_categoria.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colItem_categoria.ToolTip = "Agrupador de categoría al que pertenece el ítem."
        Me.colItem_categoria.Visible = True
        Me.colItem_categoria.VisibleIndex = 5
        Me.colItem_categoria.Width = 135
        '
        'RepositoryItemCheckedComboBoxEdit_ItemCategoria
        '
        Me.RepositoryItemCheckedComboBoxEdit_ItemCategoria.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_ItemCategoria.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions105, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject101, SerializableAppearanceObject102, SerializableAppearanceObject103, SerializableAppearanceObject104, "Agrupador de categoría al que pertenece el ítem.", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemCheckedComboBoxEdit_ItemCategoria.DataSource = Me.TcatalogosBindingSource_ITEM_CATEGORIA
        Me.RepositoryItemCheckedComboBoxEdit_ItemCategoria.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxEdit_ItemCategoria.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit_ItemCategoria.Name = "RepositoryItemCheckedComboBoxEdit_ItemCategoria"
        Me.RepositoryItemCheckedComboBoxEdit_ItemCategoria.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxEdit_ItemCategoria.ValueMember = "itemcombo"
        '
        'TcatalogosBindingSource_ITEM_CATEGORIA
        '
        Me.TcatalogosBindingSource_ITEM_CATEGORIA.DataMember = "t_catalogos"
        Me.TcatalogosBindingSource_ITEM_CATEGORIA.DataSource = Me.DS_catalogos
        '
        'colDES_COD
        '
        Me.colDES_COD.Caption = "Tipo"
        Me.colDES_COD.ColumnEdit = Me.RepositoryItemSearchLookUpEdit_TIPO
        Me.colDES_COD.FieldName = "DES_COD"
        Me.colDES_COD.Name = "colDES_COD"
        Me.colDES_COD.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.colDES_COD.OptionsEditForm.VisibleIndex = 3
        Me.colDES_COD.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colDES_COD.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colDES_COD.ToolTip = "Tipo de ítem."
        Me.colDES_COD.Visible = True
        Me.colDES_COD.VisibleIndex = 10
        Me.colDES_COD.Width = 70
        '
        'RepositoryItemSearchLookUpEdit_TIPO
        '
        Me.RepositoryItemSearchLookUpEdit_TIPO.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit_TIPO.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions106, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject105, SerializableAppearanceObject106, SerializableAppearanceObject107, SerializableAppearanceObject108, "Tipo de ítem.", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemSearchLookUpEdit_TIPO.DataSource = Me.TcatalogosBindingSource_ITEM_DES_COD
        Me.RepositoryItemSearchLookUpEdit_TIPO.DisplayMember = "itemcombo"
        Me.RepositoryItemSearchLookUpEdit_TIPO.Name = "RepositoryItemSearchLookUpEdit_TIPO"
        Me.RepositoryItemSearchLookUpEdit_TIPO.PopupView = Me.GridView44
        Me.RepositoryItemSearchLookUpEdit_TIPO.ValueMember = "itemcombo"
        '
        'TcatalogosBindingSource_ITEM_DES_COD
        '
        Me.TcatalogosBindingSource_ITEM_DES_COD.DataMember = "t_catalogos"
        Me.TcatalogosBindingSource_ITEM_DES_COD.DataSource = Me.DS_catalogos
        '
        'GridView44
        '
        Me.GridView44.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colitemcombo4})
        Me.GridView44.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView44.Name = "GridView44"
        Me.GridView44.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView44.OptionsView.ShowGroupPanel = False
        '
        'colitemcombo4
        '
        Me.colitemcombo4.Caption = "Tipo"
        Me.colitemcombo4.FieldName = "itemcombo"
        Me.colitemcombo4.Name = "colitemcombo4"
        Me.colitemcombo4.Visible = True
        Me.colitemcombo4.VisibleIndex = 0
        '
        'colITEM_COD
        '
        Me.colITEM_COD.Caption = "Item P360°"
        Me.colITEM_COD.ColumnEdit = Me.RepositoryItemSearchLookUpEditItemsxDistribuidor
        Me.colITEM_COD.FieldName = "ITEM_COD"
        Me.colITEM_COD.Name = "colITEM_COD"
        Me.colITEM_COD.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colITEM_COD.Visible = True
        Me.colITEM_COD.VisibleIndex = 3
        Me.colITEM_COD.Width = 442
        '
        'RepositoryItemSearchLookUpEditItemsxDistribuidor
        '
        Me.RepositoryItemSearchLookUpEditItemsxDistribuidor.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditItemsxDistribuidor.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditItemsxDistribuidor.DataSource = Me.VITEMSBindingSource
        Me.RepositoryItemSearchLookUpEditItemsxDistribuidor.DisplayMember = "ITEM"
        Me.RepositoryItemSearchLookUpEditItemsxDistribuidor.Name = "RepositoryItemSearchLookUpEditItemsxDistribuidor"
        Me.RepositoryItemSearchLookUpEditItemsxDistribuidor.PopupView = Me.RepositoryItemSearchLookUpEdit2View
        Me.RepositoryItemSearchLookUpEditItemsxDistribuidor.ValueMember = "ITEM_COD"
        '
        'VITEMSBindingSource
        '
        Me.VITEMSBindingSource.DataMember = "V_ITEMS"
        Me.VITEMSBindingSource.DataSource = Me.DS_V_ITEMS
        '
        'DS_V_ITEMS
        '
        Me.DS_V_ITEMS.DataSetName = "DS_V_ITEMS"
        Me.DS_V_ITEMS.EnforceConstraints = False
        Me.DS_V_ITEMS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepositoryItemSearchLookUpEdit2View
        '
        Me.RepositoryItemSearchLookUpEdit2View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM2})
        Me.RepositoryItemSearchLookUpEdit2View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit2View.Name = "RepositoryItemSearchLookUpEdit2View"
        Me.RepositoryItemSearchLookUpEdit2View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit2View.OptionsView.ShowGroupPanel = False
        '
        'colITEM2
        '
        Me.colITEM2.Caption = "Item P360°"
        Me.colITEM2.FieldName = "ITEM"
        Me.colITEM2.Name = "colITEM2"
        Me.colITEM2.Visible = True
        Me.colITEM2.VisibleIndex = 0
        Me.colITEM2.Width = 1316
        '
        'ColClientePoblacion
        '
        Me.ColClientePoblacion.Caption = "Población"
        Me.ColClientePoblacion.ColumnEdit = Me.RepositoryItemSearchLookUpEdit_poblacionClientes
        Me.ColClientePoblacion.FieldName = "POBL_COD"
        Me.ColClientePoblacion.Name = "ColClientePoblacion"
        Me.ColClientePoblacion.OptionsEditForm.ColumnSpan = 2
        Me.ColClientePoblacion.OptionsEditForm.UseEditorColRowSpan = False
        Me.ColClientePoblacion.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ColClientePoblacion.OptionsEditForm.VisibleIndex = 9
        Me.ColClientePoblacion.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.ColClientePoblacion.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.ColClientePoblacion.Visible = True
        Me.ColClientePoblacion.VisibleIndex = 9
        Me.ColClientePoblacion.Width = 71
        '
        'RepositoryItemSearchLookUpEdit_poblacionClientes
        '
        Me.RepositoryItemSearchLookUpEdit_poblacionClientes.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit_poblacionClientes.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit_poblacionClientes.DataSource = Me.VINTERFASEPOBLACIONBindingSource2
        Me.RepositoryItemSearchLookUpEdit_poblacionClientes.DisplayMember = "POBLACION"
        Me.RepositoryItemSearchLookUpEdit_poblacionClientes.Name = "RepositoryItemSearchLookUpEdit_poblacionClientes"
        Me.RepositoryItemSearchLookUpEdit_poblacionClientes.PopupView = Me.GridView46
        Me.RepositoryItemSearchLookUpEdit_poblacionClientes.ValueMember = "POBL_COD"
        '
        'VINTERFASEPOBLACIONBindingSource2
        '
        Me.VINTERFASEPOBLACIONBindingSource2.DataMember = "V_INTERFASE_POBLACION"
        Me.VINTERFASEPOBLACIONBindingSource2.DataSource = Me.PoblacionDataSet
        '
        'GridView46
        '
        Me.GridView46.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPOBLACION1})
        Me.GridView46.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView46.Name = "GridView46"
        Me.GridView46.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView46.OptionsView.ShowGroupPanel = False
        '
        'colPOBLACION1
        '
        Me.colPOBLACION1.Caption = "Población"
        Me.colPOBLACION1.CustomizationCaption = "Población"
        Me.colPOBLACION1.FieldName = "POBLACION"
        Me.colPOBLACION1.Name = "colPOBLACION1"
        Me.colPOBLACION1.Visible = True
        Me.colPOBLACION1.VisibleIndex = 0
        '
        'ColClienteNombre
        '
        Me.ColClienteNombre.Caption = "Nombre(Cliente|Distribuidor)"
        Me.ColClienteNombre.FieldName = "NOMBRE"
        Me.ColClienteNombre.Name = "ColClienteNombre"
        Me.ColClienteNombre.OptionsEditForm.ColumnSpan = 2
        Me.ColClienteNombre.OptionsEditForm.UseEditorColRowSpan = False
        Me.ColClienteNombre.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ColClienteNombre.OptionsEditForm.VisibleIndex = 7
        Me.ColClienteNombre.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.ColClienteNombre.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.ColClienteNombre.Visible = True
        Me.ColClienteNombre.VisibleIndex = 2
        Me.ColClienteNombre.Width = 245
        '
        'ColClienteGrupo
        '
        Me.ColClienteGrupo.Caption = "Grupo"
        Me.ColClienteGrupo.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit_grupoClientes
        Me.ColClienteGrupo.FieldName = "GRUPO"
        Me.ColClienteGrupo.Name = "ColClienteGrupo"
        Me.ColClienteGrupo.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ColClienteGrupo.OptionsEditForm.VisibleIndex = 100
        Me.ColClienteGrupo.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.ColClienteGrupo.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.ColClienteGrupo.Visible = True
        Me.ColClienteGrupo.VisibleIndex = 6
        Me.ColClienteGrupo.Width = 72
        '
        'RepositoryItemCheckedComboBoxEdit_grupoClientes
        '
        Me.RepositoryItemCheckedComboBoxEdit_grupoClientes.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_grupoClientes.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit_grupoClientes.DataSource = Me.TcatalogosBindingSource_CLI_GRUPO
        Me.RepositoryItemCheckedComboBoxEdit_grupoClientes.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxEdit_grupoClientes.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit_grupoClientes.Name = "RepositoryItemCheckedComboBoxEdit_grupoClientes"
        Me.RepositoryItemCheckedComboBoxEdit_grupoClientes.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxEdit_grupoClientes.ValueMember = "itemcombo"
        '
        'TcatalogosBindingSource_CLI_GRUPO
        '
        Me.TcatalogosBindingSource_CLI_GRUPO.DataMember = "t_catalogos"
        Me.TcatalogosBindingSource_CLI_GRUPO.DataSource = Me.DS_catalogos
        '
        'ColClienteCategoria
        '
        Me.ColClienteCategoria.Caption = "Categoría/Especilidad"
        Me.ColClienteCategoria.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit_categoriaClientes
        Me.ColClienteCategoria.FieldName = "CATEGORIA_CLIENTE"
        Me.ColClienteCategoria.Name = "ColClienteCategoria"
        Me.ColClienteCategoria.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ColClienteCategoria.OptionsEditForm.VisibleIndex = 101
        Me.ColClienteCategoria.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.ColClienteCategoria.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.ColClienteCategoria.Visible = True
        Me.ColClienteCategoria.VisibleIndex = 7
        Me.ColClienteCategoria.Width = 137
        '
        'RepositoryItemCheckedComboBoxEdit_categoriaClientes
        '
        Me.RepositoryItemCheckedComboBoxEdit_categoriaClientes.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_categoriaClientes.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit_categoriaClientes.DataSource = Me.TcatalogosBindingSource_CLI_CATEGORIA
        Me.RepositoryItemCheckedComboBoxEdit_categoriaClientes.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxEdit_categoriaClientes.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit_categoriaClientes.Name = "RepositoryItemCheckedComboBoxEdit_categoriaClientes"
        Me.RepositoryItemCheckedComboBoxEdit_categoriaClientes.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxEdit_categoriaClientes.ValueMember = "itemcombo"
        '
        'TcatalogosBindingSource_CLI_CATEGORIA
        '
        Me.TcatalogosBindingSource_CLI_CATEGORIA.DataMember = "t_catalogos"
        Me.TcatalogosBindingSource_CLI_CATEGORIA.DataSource = Me.DS_catalogos
        '
        'ColClienteGrupoCadena
        '
        Me.ColClienteGrupoCadena.Caption = "Cadena"
        Me.ColClienteGrupoCadena.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit_grupocadenaClientes
        Me.ColClienteGrupoCadena.FieldName = "GRUPO_CADENA"
        Me.ColClienteGrupoCadena.Name = "ColClienteGrupoCadena"
        Me.ColClienteGrupoCadena.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ColClienteGrupoCadena.OptionsEditForm.VisibleIndex = 102
        Me.ColClienteGrupoCadena.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.ColClienteGrupoCadena.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.ColClienteGrupoCadena.Visible = True
        Me.ColClienteGrupoCadena.VisibleIndex = 8
        Me.ColClienteGrupoCadena.Width = 79
        '
        'RepositoryItemCheckedComboBoxEdit_grupocadenaClientes
        '
        Me.RepositoryItemCheckedComboBoxEdit_grupocadenaClientes.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_grupocadenaClientes.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit_grupocadenaClientes.DataSource = Me.TcatalogosBindingSource_CLI_GRUPOCADENA
        Me.RepositoryItemCheckedComboBoxEdit_grupocadenaClientes.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxEdit_grupocadenaClientes.ForceUpdateEditValue = DevExpress.Utils.DefaultBoolean.[True]
        Me.RepositoryItemCheckedComboBoxEdit_grupocadenaClientes.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.Skinned
        Me.RepositoryItemCheckedComboBoxEdit_grupocadenaClientes.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit_grupocadenaClientes.Name = "RepositoryItemCheckedComboBoxEdit_grupocadenaClientes"
        Me.RepositoryItemCheckedComboBoxEdit_grupocadenaClientes.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxEdit_grupocadenaClientes.ValueMember = "itemcombo"
        '
        'TcatalogosBindingSource_CLI_GRUPOCADENA
        '
        Me.TcatalogosBindingSource_CLI_GRUPOCADENA.DataMember = "t_catalogos"
        Me.TcatalogosBindingSource_CLI_GRUPOCADENA.DataSource = Me.DS_catalogos
        '
        'GridColumnClientesxDistribuidoresCodClidistrib
        '
        Me.GridColumnClientesxDistribuidoresCodClidistrib.Caption = "Cliente P360°"
        Me.GridColumnClientesxDistribuidoresCodClidistrib.ColumnEdit = Me.RepositoryItemSearchLookUpEdit1
        Me.GridColumnClientesxDistribuidoresCodClidistrib.FieldName = "COD_CLIDISTRIB"
        Me.GridColumnClientesxDistribuidoresCodClidistrib.Name = "GridColumnClientesxDistribuidoresCodClidistrib"
        Me.GridColumnClientesxDistribuidoresCodClidistrib.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.GridColumnClientesxDistribuidoresCodClidistrib.Visible = True
        Me.GridColumnClientesxDistribuidoresCodClidistrib.VisibleIndex = 3
        Me.GridColumnClientesxDistribuidoresCodClidistrib.Width = 507
        '
        'RepositoryItemSearchLookUpEdit1
        '
        Me.RepositoryItemSearchLookUpEdit1.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit1.DataSource = Me.VCLIENTESBindingSource
        Me.RepositoryItemSearchLookUpEdit1.DisplayMember = "NOMBRE_COMPLETO"
        Me.RepositoryItemSearchLookUpEdit1.Name = "RepositoryItemSearchLookUpEdit1"
        Me.RepositoryItemSearchLookUpEdit1.PopupView = Me.GridViewPopupCorrespondenciaClientesxDistribuidor
        Me.RepositoryItemSearchLookUpEdit1.ValueMember = "COD_CLIDISTRIB"
        '
        'VCLIENTESBindingSource
        '
        Me.VCLIENTESBindingSource.DataMember = "V_CLIENTES"
        Me.VCLIENTESBindingSource.DataSource = Me.DS_V_CLIENTES
        '
        'DS_V_CLIENTES
        '
        Me.DS_V_CLIENTES.DataSetName = "DS_V_CLIENTES"
        Me.DS_V_CLIENTES.EnforceConstraints = False
        Me.DS_V_CLIENTES.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewPopupCorrespondenciaClientesxDistribuidor
        '
        Me.GridViewPopupCorrespondenciaClientesxDistribuidor.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn24})
        Me.GridViewPopupCorrespondenciaClientesxDistribuidor.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridViewPopupCorrespondenciaClientesxDistribuidor.Name = "GridViewPopupCorrespondenciaClientesxDistribuidor"
        Me.GridViewPopupCorrespondenciaClientesxDistribuidor.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewPopupCorrespondenciaClientesxDistribuidor.OptionsView.ShowGroupPanel = False
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Cliente P360°"
        Me.GridColumn24.FieldName = "NOMBRE_COMPLETO"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 0
        '
        'colPOBL_COD
        '
        Me.colPOBL_COD.Caption = "Población P360°"
        Me.colPOBL_COD.ColumnEdit = Me.RepositoryItemSearchLookUpEdit_PoblacionesxDistribuidor
        Me.colPOBL_COD.FieldName = "POBL_COD"
        Me.colPOBL_COD.Name = "colPOBL_COD"
        Me.colPOBL_COD.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colPOBL_COD.Visible = True
        Me.colPOBL_COD.VisibleIndex = 4
        Me.colPOBL_COD.Width = 507
        '
        'RepositoryItemSearchLookUpEdit_PoblacionesxDistribuidor
        '
        Me.RepositoryItemSearchLookUpEdit_PoblacionesxDistribuidor.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit_PoblacionesxDistribuidor.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit_PoblacionesxDistribuidor.DataSource = Me.VINTERFASEPOBLACIONBindingSource1
        Me.RepositoryItemSearchLookUpEdit_PoblacionesxDistribuidor.DisplayMember = "POBLACION"
        Me.RepositoryItemSearchLookUpEdit_PoblacionesxDistribuidor.Name = "RepositoryItemSearchLookUpEdit_PoblacionesxDistribuidor"
        Me.RepositoryItemSearchLookUpEdit_PoblacionesxDistribuidor.PopupView = Me.GridView7
        Me.RepositoryItemSearchLookUpEdit_PoblacionesxDistribuidor.ValueMember = "POBL_COD"
        '
        'GridView7
        '
        Me.GridView7.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPOBLACION3})
        Me.GridView7.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView7.Name = "GridView7"
        Me.GridView7.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView7.OptionsView.ShowGroupPanel = False
        '
        'colPOBLACION3
        '
        Me.colPOBLACION3.Caption = "Población P360°"
        Me.colPOBLACION3.FieldName = "POBLACION"
        Me.colPOBLACION3.Name = "colPOBLACION3"
        Me.colPOBLACION3.Visible = True
        Me.colPOBLACION3.VisibleIndex = 0
        '
        'colpobl_cod4
        '
        Me.colpobl_cod4.Caption = "Población P360°"
        Me.colpobl_cod4.ColumnEdit = Me.RepositoryItemSearchLookUpEdit_BricksPoblacion
        Me.colpobl_cod4.FieldName = "pobl_cod"
        Me.colpobl_cod4.Name = "colpobl_cod4"
        Me.colpobl_cod4.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colpobl_cod4.Visible = True
        Me.colpobl_cod4.VisibleIndex = 4
        Me.colpobl_cod4.Width = 393
        '
        'RepositoryItemSearchLookUpEdit_BricksPoblacion
        '
        Me.RepositoryItemSearchLookUpEdit_BricksPoblacion.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit_BricksPoblacion.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit_BricksPoblacion.DataSource = Me.VINTERFASEPOBLACIONBindingSource1
        Me.RepositoryItemSearchLookUpEdit_BricksPoblacion.DisplayMember = "POBLACION"
        Me.RepositoryItemSearchLookUpEdit_BricksPoblacion.Name = "RepositoryItemSearchLookUpEdit_BricksPoblacion"
        Me.RepositoryItemSearchLookUpEdit_BricksPoblacion.NullValuePrompt = "ingrese el valor de población"
        Me.RepositoryItemSearchLookUpEdit_BricksPoblacion.PopupView = Me.GridView6
        Me.RepositoryItemSearchLookUpEdit_BricksPoblacion.ValueMember = "POBL_COD"
        '
        'GridView6
        '
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPOBLACION4})
        Me.GridView6.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView6.OptionsView.ShowGroupPanel = False
        '
        'colPOBLACION4
        '
        Me.colPOBLACION4.Caption = "Poblacion P360°"
        Me.colPOBLACION4.FieldName = "POBLACION"
        Me.colPOBLACION4.Name = "colPOBLACION4"
        Me.colPOBLACION4.Visible = True
        Me.colPOBLACION4.VisibleIndex = 0
        '
        'RepositoryItemCheckedComboBoxEdit120
        '
        Me.RepositoryItemCheckedComboBoxEdit120.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit120.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit120.DataSource = Me.VINTERFASEPOBLACIONBindingSource1
        Me.RepositoryItemCheckedComboBoxEdit120.DisplayMember = "POBLACION"
        Me.RepositoryItemCheckedComboBoxEdit120.Name = "RepositoryItemCheckedComboBoxEdit120"
        Me.RepositoryItemCheckedComboBoxEdit120.ValueMember = "POBL_COD"
        '
        'RepositoryItemCheckedComboBoxEditBrick
        '
        Me.RepositoryItemCheckedComboBoxEditBrick.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEditBrick.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEditBrick.DataSource = Me.VAPPBRICKBindingSource
        Me.RepositoryItemCheckedComboBoxEditBrick.DisplayMember = "brick"
        Me.RepositoryItemCheckedComboBoxEditBrick.Name = "RepositoryItemCheckedComboBoxEditBrick"
        Me.RepositoryItemCheckedComboBoxEditBrick.ValueMember = "cod_brick"
        '
        'RepositoryItemToggleSwitch3
        '
        Me.RepositoryItemToggleSwitch3.AutoHeight = False
        Me.RepositoryItemToggleSwitch3.Name = "RepositoryItemToggleSwitch3"
        Me.RepositoryItemToggleSwitch3.OffText = "Inactivo"
        Me.RepositoryItemToggleSwitch3.OnText = "Activo"
        Me.RepositoryItemToggleSwitch3.Tag = "Status"
        Me.RepositoryItemToggleSwitch3.ValueOff = "I"
        Me.RepositoryItemToggleSwitch3.ValueOn = "A"
        '
        'TCLIDISTRIBBindingSource
        '
        Me.TCLIDISTRIBBindingSource.DataMember = "T_CLIDISTRIB"
        Me.TCLIDISTRIBBindingSource.DataSource = Me.DS_t_clidistrib_ADMIN
        '
        'DS_t_clidistrib_ADMIN
        '
        Me.DS_t_clidistrib_ADMIN.DataSetName = "DS_t_clidistrib_ADMIN"
        Me.DS_t_clidistrib_ADMIN.EnforceConstraints = False
        Me.DS_t_clidistrib_ADMIN.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colporcentaje_unidades
        '
        Me.colporcentaje_unidades.AppearanceCell.ForeColor = System.Drawing.Color.Navy
        Me.colporcentaje_unidades.AppearanceCell.Options.UseForeColor = True
        Me.colporcentaje_unidades.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colporcentaje_unidades.AppearanceHeader.Options.UseForeColor = True
        Me.colporcentaje_unidades.Caption = "Distribución/peso porcentual Unidades(%)"
        Me.colporcentaje_unidades.ColumnEdit = Me.RepositoryItemCalcEdit3
        Me.colporcentaje_unidades.DisplayFormat.FormatString = "p2"
        Me.colporcentaje_unidades.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colporcentaje_unidades.FieldName = "porcentaje_unidades"
        Me.colporcentaje_unidades.GroupFormat.FormatString = "p2"
        Me.colporcentaje_unidades.GroupFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colporcentaje_unidades.Name = "colporcentaje_unidades"
        Me.colporcentaje_unidades.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colporcentaje_unidades.Visible = True
        Me.colporcentaje_unidades.VisibleIndex = 1
        Me.colporcentaje_unidades.Width = 701
        '
        'RepositoryItemCalcEdit3
        '
        Me.RepositoryItemCalcEdit3.AutoHeight = False
        Me.RepositoryItemCalcEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit3.DisplayFormat.FormatString = "p2"
        Me.RepositoryItemCalcEdit3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemCalcEdit3.EditFormat.FormatString = "p2"
        Me.RepositoryItemCalcEdit3.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemCalcEdit3.MaskSettings.Set("mask", "p")
        Me.RepositoryItemCalcEdit3.Name = "RepositoryItemCalcEdit3"
        '
        'RepositoryItemSearchLookUpEdit_LINEA
        '
        Me.RepositoryItemSearchLookUpEdit_LINEA.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit_LINEA.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit_LINEA.DataSource = Me.TLINEASBindingSource3
        Me.RepositoryItemSearchLookUpEdit_LINEA.DisplayMember = "NOMBRE"
        Me.RepositoryItemSearchLookUpEdit_LINEA.Name = "RepositoryItemSearchLookUpEdit_LINEA"
        Me.RepositoryItemSearchLookUpEdit_LINEA.PopupView = Me.GridView43
        Me.RepositoryItemSearchLookUpEdit_LINEA.ValueMember = "COD_LINEA"
        '
        'GridView43
        '
        Me.GridView43.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNOMBRE3})
        Me.GridView43.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView43.Name = "GridView43"
        Me.GridView43.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView43.OptionsView.ShowGroupPanel = False
        '
        'colNOMBRE3
        '
        Me.colNOMBRE3.Caption = "lïnea"
        Me.colNOMBRE3.FieldName = "NOMBRE"
        Me.colNOMBRE3.Name = "colNOMBRE3"
        Me.colNOMBRE3.Visible = True
        Me.colNOMBRE3.VisibleIndex = 0
        '
        'RepositoryItemProgressBar5
        '
        Me.RepositoryItemProgressBar5.Name = "RepositoryItemProgressBar5"
        '
        'RepositoryItemImageEdit1
        '
        Me.RepositoryItemImageEdit1.AutoHeight = False
        Me.RepositoryItemImageEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageEdit1.Name = "RepositoryItemImageEdit1"
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'RepositoryItemCheckedComboBoxEdit61
        '
        Me.RepositoryItemCheckedComboBoxEdit61.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit61.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit61.DataSource = Me.VAPPCAMPANASPANELMEDICOBindingSource
        Me.RepositoryItemCheckedComboBoxEdit61.DisplayMember = "CAMPANA"
        Me.RepositoryItemCheckedComboBoxEdit61.Name = "RepositoryItemCheckedComboBoxEdit61"
        Me.RepositoryItemCheckedComboBoxEdit61.ValueMember = "CODIGO_CAMPANA"
        '
        'VAPPCAMPANASPANELMEDICOBindingSource
        '
        Me.VAPPCAMPANASPANELMEDICOBindingSource.DataMember = "V_APP_CAMPANAS_PANELMEDICO"
        Me.VAPPCAMPANASPANELMEDICOBindingSource.DataSource = Me.DS_V_APP_CAMPANAS_PANELMEDICO
        '
        'DS_V_APP_CAMPANAS_PANELMEDICO
        '
        Me.DS_V_APP_CAMPANAS_PANELMEDICO.DataSetName = "DS_V_APP_CAMPANAS_PANELMEDICO"
        Me.DS_V_APP_CAMPANAS_PANELMEDICO.EnforceConstraints = False
        Me.DS_V_APP_CAMPANAS_PANELMEDICO.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepositoryItemCheckedComboBoxPanelMedico
        '
        Me.RepositoryItemCheckedComboBoxPanelMedico.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxPanelMedico.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxPanelMedico.DataSource = Me.VAPPPANELMEDICOBindingSource
        Me.RepositoryItemCheckedComboBoxPanelMedico.DisplayMember = "MEDICO"
        Me.RepositoryItemCheckedComboBoxPanelMedico.Name = "RepositoryItemCheckedComboBoxPanelMedico"
        Me.RepositoryItemCheckedComboBoxPanelMedico.ValueMember = "MEDICO"
        '
        'VAPPPANELMEDICOBindingSource
        '
        Me.VAPPPANELMEDICOBindingSource.DataMember = "V_APP_PANELMEDICO"
        Me.VAPPPANELMEDICOBindingSource.DataSource = Me.DS_V_APP_PANELMEDICO
        '
        'DS_V_APP_PANELMEDICO
        '
        Me.DS_V_APP_PANELMEDICO.DataSetName = "DS_V_APP_PANELMEDICO"
        Me.DS_V_APP_PANELMEDICO.EnforceConstraints = False
        Me.DS_V_APP_PANELMEDICO.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        '
        'Repository_comboPoblacion
        '
        Me.Repository_comboPoblacion.AutoHeight = False
        Me.Repository_comboPoblacion.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Repository_comboPoblacion.DataSource = Me.VINTERFASEPOBLACIONBindingSource1
        Me.Repository_comboPoblacion.DisplayMember = "POBLACION"
        Me.Repository_comboPoblacion.IncrementalSearch = True
        Me.Repository_comboPoblacion.Name = "Repository_comboPoblacion"
        Me.Repository_comboPoblacion.ValueMember = "POBL_COD"
        '
        'Repository_ComboItem
        '
        Me.Repository_ComboItem.AutoHeight = False
        Me.Repository_ComboItem.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Repository_ComboItem.DataSource = Me.VITEMSBindingSource
        Me.Repository_ComboItem.DisplayMember = "ITEM"
        Me.Repository_ComboItem.IncrementalSearch = True
        Me.Repository_ComboItem.Name = "Repository_ComboItem"
        Me.Repository_ComboItem.ValueMember = "ITEM_COD"
        '
        'fieldFactVentas_ANO
        '
        Me.fieldFactVentas_ANO.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactVentas_ANO.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_ANO.Appearance.Cell.ForeColor = System.Drawing.Color.Blue
        Me.fieldFactVentas_ANO.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_ANO.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_ANO.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Blue
        Me.fieldFactVentas_ANO.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_ANO.Appearance.CellTotal.ForeColor = System.Drawing.Color.Blue
        Me.fieldFactVentas_ANO.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_ANO.Appearance.Header.ForeColor = System.Drawing.Color.Blue
        Me.fieldFactVentas_ANO.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_ANO.Appearance.Value.ForeColor = System.Drawing.Color.Blue
        Me.fieldFactVentas_ANO.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_ANO.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Blue
        Me.fieldFactVentas_ANO.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_ANO.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Blue
        Me.fieldFactVentas_ANO.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_ANO.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldFactVentas_ANO.AreaIndex = 0
        Me.fieldFactVentas_ANO.Caption = "Año"
        DataSourceColumnBinding90.ColumnName = "fecha_ord"
        DataSourceColumnBinding90.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateYear
        Me.fieldFactVentas_ANO.DataBinding = DataSourceColumnBinding90
        Me.fieldFactVentas_ANO.DisplayFolder = "Fecha"
        Me.fieldFactVentas_ANO.ImageOptions.Image = CType(resources.GetObject("fieldFactVentas_ANO.ImageOptions.Image"), System.Drawing.Image)
        Me.fieldFactVentas_ANO.Name = "fieldFactVentas_ANO"
        Me.fieldFactVentas_ANO.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_ANO.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_ANO.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[False]
        Me.fieldFactVentas_ANO.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.fieldFactVentas_ANO.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldFactVentas_ANO.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.fieldFactVentas_ANO.ToolTips.HeaderText = "Año del periodo de análisis."
        Me.fieldFactVentas_ANO.ToolTips.ValueText = "Año del periodo de análisis."
        Me.fieldFactVentas_ANO.Width = 70
        '
        'fieldFactVentas_ANIOFISCAL
        '
        Me.fieldFactVentas_ANIOFISCAL.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactVentas_ANIOFISCAL.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_ANIOFISCAL.Appearance.Cell.ForeColor = System.Drawing.Color.Blue
        Me.fieldFactVentas_ANIOFISCAL.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_ANIOFISCAL.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_ANIOFISCAL.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Blue
        Me.fieldFactVentas_ANIOFISCAL.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_ANIOFISCAL.Appearance.CellTotal.ForeColor = System.Drawing.Color.Blue
        Me.fieldFactVentas_ANIOFISCAL.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_ANIOFISCAL.Appearance.Header.ForeColor = System.Drawing.Color.Blue
        Me.fieldFactVentas_ANIOFISCAL.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_ANIOFISCAL.Appearance.Value.ForeColor = System.Drawing.Color.Blue
        Me.fieldFactVentas_ANIOFISCAL.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_ANIOFISCAL.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Blue
        Me.fieldFactVentas_ANIOFISCAL.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_ANIOFISCAL.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Blue
        Me.fieldFactVentas_ANIOFISCAL.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_ANIOFISCAL.AreaIndex = 0
        Me.fieldFactVentas_ANIOFISCAL.Caption = "Año fiscal"
        DataSourceColumnBinding91.ColumnName = "anio_fiscal"
        Me.fieldFactVentas_ANIOFISCAL.DataBinding = DataSourceColumnBinding91
        Me.fieldFactVentas_ANIOFISCAL.DisplayFolder = "Fecha"
        Me.fieldFactVentas_ANIOFISCAL.Name = "fieldFactVentas_ANIOFISCAL"
        Me.fieldFactVentas_ANIOFISCAL.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_ANIOFISCAL.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_ANIOFISCAL.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.fieldFactVentas_ANIOFISCAL.SortBySummaryInfo.CustomTotalSummaryType = New System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType)(DevExpress.Data.PivotGrid.PivotSummaryType.Sum)
        Me.fieldFactVentas_ANIOFISCAL.SortBySummaryInfo.Field = Me.fieldFactVentas_VENTA
        Me.fieldFactVentas_ANIOFISCAL.SortBySummaryInfo.FieldName = "valor_venta_neto"
        Me.fieldFactVentas_ANIOFISCAL.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value

    End Sub
End Class
