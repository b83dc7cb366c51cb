Imports System.ComponentModel
Imports SpreadsheetLocation = DevExpress.XtraSpreadsheet.Localization
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet
Imports System
Imports System.Text

Imports System.Web
Imports Newtonsoft.Json

Imports System.Windows.Forms

Imports DevExpress.XtraBars.ToolbarForm
Imports DevExpress.Utils
Imports System.Data.SqlClient


Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPivotGrid
Imports DevExpress.Office.Utils
Imports DevExpress.RichEdit
Imports View = DevExpress.XtraRichEdit.View
Imports ViewBar = DevExpress.XtraRichEdit.ViewBarVisibility
Imports SpellCheckerBar = DevExpress.XtraSpellChecker.SpellCheckerBarVisibility
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars.Controls
Imports DevExpress.XtraCharts
Imports DevExpress.XtraSpellChecker
Imports System.Data
Imports System.Data.OleDb
Imports System.Net.Http
Imports System.Globalization.CultureInfo
Imports System.Web.UI.WebControls

Imports DevExpress.XtraGauges.Win.Gauges.Digital
Imports DevExpress.XtraGauges.Win.Gauges.Circular
Imports DevExpress.XtraGauges.Win.Gauges.Linear


Imports DevExpress.XtraScheduler

Imports DevExpress.XtraLayout
Imports DevExpress.Pdf


Partial Public Class frmPharma360


    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart51()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim GridFormatRule51 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression51 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule52 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression52 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule53 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression53 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule54 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression54 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule55 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression55 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim EditorButtonImageOptions235 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject381 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject382 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject383 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject384 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions236 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject385 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject386 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject387 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject388 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions237 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject389 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject390 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject391 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject392 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions238 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject393 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject394 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject395 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject396 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions239 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject397 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject398 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject399 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject400 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions240 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject401 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject402 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject403 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject404 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions241 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject405 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject406 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject407 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject408 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions242 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject409 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject410 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject411 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject412 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions243 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject413 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject414 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject415 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject416 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        GridViewGestionItemsListado.Appearance.GroupFooter.Options.UseForeColor = True
        GridViewGestionItemsListado.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        GridViewGestionItemsListado.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        GridViewGestionItemsListado.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        GridViewGestionItemsListado.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        GridViewGestionItemsListado.Appearance.GroupPanel.Options.UseBackColor = True
        GridViewGestionItemsListado.Appearance.GroupPanel.Options.UseFont = True
        GridViewGestionItemsListado.Appearance.GroupPanel.Options.UseForeColor = True
        GridViewGestionItemsListado.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        GridViewGestionItemsListado.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        GridViewGestionItemsListado.Appearance.GroupRow.Options.UseBackColor = True
        GridViewGestionItemsListado.Appearance.GroupRow.Options.UseForeColor = True
        GridViewGestionItemsListado.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        GridViewGestionItemsListado.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        GridViewGestionItemsListado.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        GridViewGestionItemsListado.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        GridViewGestionItemsListado.Appearance.HeaderPanel.Options.UseBackColor = True
        GridViewGestionItemsListado.Appearance.HeaderPanel.Options.UseBorderColor = True
        GridViewGestionItemsListado.Appearance.HeaderPanel.Options.UseFont = True
        GridViewGestionItemsListado.Appearance.HeaderPanel.Options.UseForeColor = True
        GridViewGestionItemsListado.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        GridViewGestionItemsListado.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        GridViewGestionItemsListado.Appearance.HideSelectionRow.Options.UseBackColor = True
        GridViewGestionItemsListado.Appearance.HideSelectionRow.Options.UseForeColor = True
        GridViewGestionItemsListado.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        GridViewGestionItemsListado.Appearance.HorzLine.Options.UseBackColor = True
        GridViewGestionItemsListado.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        GridViewGestionItemsListado.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        GridViewGestionItemsListado.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        GridViewGestionItemsListado.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        GridViewGestionItemsListado.Appearance.OddRow.Options.UseBackColor = True
        GridViewGestionItemsListado.Appearance.OddRow.Options.UseForeColor = True
        GridViewGestionItemsListado.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        GridViewGestionItemsListado.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        GridViewGestionItemsListado.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        GridViewGestionItemsListado.Appearance.Preview.Options.UseBackColor = True
        GridViewGestionItemsListado.Appearance.Preview.Options.UseForeColor = True
        GridViewGestionItemsListado.Appearance.Row.BackColor = System.Drawing.Color.White
        GridViewGestionItemsListado.Appearance.Row.ForeColor = System.Drawing.Color.Black
        GridViewGestionItemsListado.Appearance.Row.Options.UseBackColor = True
        GridViewGestionItemsListado.Appearance.Row.Options.UseForeColor = True
        GridViewGestionItemsListado.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        GridViewGestionItemsListado.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        GridViewGestionItemsListado.Appearance.RowSeparator.Options.UseBackColor = True
        GridViewGestionItemsListado.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        GridViewGestionItemsListado.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        GridViewGestionItemsListado.Appearance.SelectedRow.Options.UseBackColor = True
        GridViewGestionItemsListado.Appearance.SelectedRow.Options.UseForeColor = True
        GridViewGestionItemsListado.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        GridViewGestionItemsListado.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewGestionItemsListado.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM_ID, Me.colITEM_COD1, Me.colITEM, Me.colCOD_PRODUCTO, Me.colItem_categoria, Me.colItem_marca, Me.colDES_COD, Me.colItem_familia1, Me.colItem_familia2, Me.colItem_familia3, Me.colItem_version, Me.colItem_EANCode, Me.colItem_UPCCode, Me.colItem_FotoArticulo, Me.colSTATUS, Me.colAPLICACORE, Me.colAPLICAMOBILE, Me.colAPLICAINCENTIVOS, Me.colItem_Atributo1, Me.colItem_Atributo2, Me.colItem_Atributo3, Me.colItem_Atributo4, Me.colItem_FactorConversion, Me.colItem_TamanioLote, Me.colItem_UnidadesxPaquete, Me.colItem_DisplaysxPaquete, Me.colItem_UnidadesxDisplay, Me.colFORECAST_MODALIDAD, Me.colCOD_PRESENTACION_DDD, Me.colCOD_PRESENTACION_RX})
        Me.GridViewGestionItemsListado.CustomizationFormBounds = New System.Drawing.Rectangle(1070, 524, 210, 172)
        GridFormatRule51.Column = Me.colCOD_PRODUCTO
        GridFormatRule51.ColumnApplyTo = Me.colCOD_PRODUCTO
        GridFormatRule51.Name = "FormatNoNuloProducto"
        FormatConditionRuleExpression51.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression51.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression51.Expression = "IsNullOrEmpty([COD_PRODUCTO]) Or [COD_PRODUCTO] = '9999'"
        GridFormatRule51.Rule = FormatConditionRuleExpression51
        GridFormatRule52.Column = Me.colItem_marca
        GridFormatRule52.ColumnApplyTo = Me.colItem_marca
        GridFormatRule52.Name = "FormatNoNuloMarca"
        FormatConditionRuleExpression52.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression52.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression52.Expression = "IsNullOrEmpty([MARCA])"
        GridFormatRule52.Rule = FormatConditionRuleExpression52
        GridFormatRule53.Column = Me.colITEM
        GridFormatRule53.ColumnApplyTo = Me.colITEM
        GridFormatRule53.Name = "FormatNoNuloItem"
        FormatConditionRuleExpression53.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression53.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression53.Expression = "IsNullOrEmpty([ITEM])"
        GridFormatRule53.Rule = FormatConditionRuleExpression53
        GridFormatRule54.Column = Me.colItem_categoria
        GridFormatRule54.ColumnApplyTo = Me.colItem_categoria
        GridFormatRule54.Name = "FormatNoNuloCategoria"
        FormatConditionRuleExpression54.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression54.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression54.Expression = "IsNullOrEmpty([CATEGORIA])"
        GridFormatRule54.Rule = FormatConditionRuleExpression54
        GridFormatRule55.Column = Me.colDES_COD
        GridFormatRule55.ColumnApplyTo = Me.colDES_COD
        GridFormatRule55.Name = "FormatNoNuloTipo"
        FormatConditionRuleExpression55.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression55.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression55.Expression = "IsNullOrEmpty([DES_COD]) Or [DES_COD] = 'Por Configurar'"
        GridFormatRule55.Rule = FormatConditionRuleExpression55
        Me.GridViewGestionItemsListado.FormatRules.Add(GridFormatRule51)
        Me.GridViewGestionItemsListado.FormatRules.Add(GridFormatRule52)
        Me.GridViewGestionItemsListado.FormatRules.Add(GridFormatRule53)
        Me.GridViewGestionItemsListado.FormatRules.Add(GridFormatRule54)
        Me.GridViewGestionItemsListado.FormatRules.Add(GridFormatRule55)
        Me.GridViewGestionItemsListado.GridControl = Me.GridControl_Items
        Me.GridViewGestionItemsListado.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "ITEM_ID", Me.colITEM_ID, "(Código Item: Recuento={0})")})
        Me.GridViewGestionItemsListado.Name = "GridViewGestionItemsListado"
        Me.GridViewGestionItemsListado.OptionsBehavior.EditingMode = DevExpress.XtraGrid.Views.Grid.GridEditingMode.EditForm
        Me.GridViewGestionItemsListado.OptionsDetail.EnableDetailToolTip = True
        Me.GridViewGestionItemsListado.OptionsEditForm.EditFormColumnCount = 4
        Me.GridViewGestionItemsListado.OptionsEditForm.FormCaptionFormat = "Edición de {Name} con {colITEM}"
        Me.GridViewGestionItemsListado.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewGestionItemsListado.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewGestionItemsListado.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colITEM, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colITEM_ID
        '
        Me.colITEM_ID.Caption = "Código Item"
        Me.colITEM_ID.FieldName = "ITEM_ID"
        Me.colITEM_ID.Name = "colITEM_ID"
        Me.colITEM_ID.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.True
        Me.colITEM_ID.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colITEM_ID.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "ITEM_ID", "total de Items {0}")})
        Me.colITEM_ID.ToolTip = "Código único del ítem."
        Me.colITEM_ID.Visible = True
        Me.colITEM_ID.VisibleIndex = 0
        Me.colITEM_ID.Width = 87
        '
        'colITEM_COD1
        '
        Me.colITEM_COD1.Caption = "Código alterno"
        Me.colITEM_COD1.FieldName = "ITEM_COD"
        Me.colITEM_COD1.Name = "colITEM_COD1"
        Me.colITEM_COD1.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.True
        Me.colITEM_COD1.OptionsEditForm.VisibleIndex = 1
        Me.colITEM_COD1.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colITEM_COD1.ToolTip = "Código alternativo del ítem."
        Me.colITEM_COD1.Visible = True
        Me.colITEM_COD1.VisibleIndex = 1
        Me.colITEM_COD1.Width = 103
        '
        'colItem_familia1
        '
        Me.colItem_familia1.Caption = "Familia 1"
        Me.colItem_familia1.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia1
        Me.colItem_familia1.FieldName = "FAMILIA1"
        Me.colItem_familia1.Name = "colItem_familia1"
        Me.colItem_familia1.OptionsEditForm.ColumnSpan = 2
        Me.colItem_familia1.OptionsEditForm.UseEditorColRowSpan = False
        Me.colItem_familia1.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.True
        Me.colItem_familia1.OptionsEditForm.VisibleIndex = 80
        Me.colItem_familia1.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colItem_familia1.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colItem_familia1.ToolTip = "Agrupador de familia jerárquica nivel 1 al que pertenece el ítem."
        Me.colItem_familia1.Visible = True
        Me.colItem_familia1.VisibleIndex = 6
        Me.colItem_familia1.Width = 102
        '
        'RepositoryItemCheckedComboBoxEdit_Itemfamilia1
        '
        Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia1.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions235, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject381, SerializableAppearanceObject382, SerializableAppearanceObject383, SerializableAppearanceObject384, "Agrupador de familia jerárquica nivel 1 al que pertenece el ítem.", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia1.DataSource = Me.TcatalogosBindingSource_ITEM_FAMILIA1
        Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia1.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia1.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia1.Name = "RepositoryItemCheckedComboBoxEdit_Itemfamilia1"
        Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia1.ValueMember = "itemcombo"
        '
        'TcatalogosBindingSource_ITEM_FAMILIA1
        '
        Me.TcatalogosBindingSource_ITEM_FAMILIA1.DataMember = "t_catalogos"
        Me.TcatalogosBindingSource_ITEM_FAMILIA1.DataSource = Me.DS_catalogos
        '
        'colItem_familia2
        '
        Me.colItem_familia2.Caption = "Familia 2"
        Me.colItem_familia2.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia2
        Me.colItem_familia2.FieldName = "FAMILIA2"
        Me.colItem_familia2.Name = "colItem_familia2"
        Me.colItem_familia2.OptionsEditForm.ColumnSpan = 2
        Me.colItem_familia2.OptionsEditForm.UseEditorColRowSpan = False
        Me.colItem_familia2.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.True
        Me.colItem_familia2.OptionsEditForm.VisibleIndex = 81
        Me.colItem_familia2.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colItem_familia2.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colItem_familia2.ToolTip = "Agrupador de familia jerárquica nivel 2 al que pertenece el ítem."
        Me.colItem_familia2.Width = 123
        '
        'RepositoryItemCheckedComboBoxEdit_Itemfamilia2
        '
        Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia2.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions236, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject385, SerializableAppearanceObject386, SerializableAppearanceObject387, SerializableAppearanceObject388, "Agrupador de familia jerárquica nivel 2 al que pertenece el ítem.", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia2.DataSource = Me.TcatalogosBindingSource_ITEM_FAMILIA2
        Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia2.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia2.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia2.Name = "RepositoryItemCheckedComboBoxEdit_Itemfamilia2"
        Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia2.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia2.ValueMember = "itemcombo"
        '
        'TcatalogosBindingSource_ITEM_FAMILIA2
        '
        Me.TcatalogosBindingSource_ITEM_FAMILIA2.DataMember = "t_catalogos"
        Me.TcatalogosBindingSource_ITEM_FAMILIA2.DataSource = Me.DS_catalogos
        '
        'colItem_familia3
        '
        Me.colItem_familia3.Caption = "Familia 3"
        Me.colItem_familia3.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia3
        Me.colItem_familia3.FieldName = "FAMILIA3"
        Me.colItem_familia3.Name = "colItem_familia3"
        Me.colItem_familia3.OptionsEditForm.ColumnSpan = 2
        Me.colItem_familia3.OptionsEditForm.UseEditorColRowSpan = False
        Me.colItem_familia3.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.True
        Me.colItem_familia3.OptionsEditForm.VisibleIndex = 83
        Me.colItem_familia3.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colItem_familia3.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colItem_familia3.ToolTip = "Agrupador de familia jerárquica nivel 3 al que pertenece el ítem."
        Me.colItem_familia3.Width = 125
        '
        'RepositoryItemCheckedComboBoxEdit_Itemfamilia3
        '
        Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia3.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions237, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject389, SerializableAppearanceObject390, SerializableAppearanceObject391, SerializableAppearanceObject392, "Agrupador de familia jerárquica nivel 3 al que pertenece el ítem.", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia3.DataSource = Me.TcatalogosBindingSource_ITEM_FAMILIA3
        Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia3.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia3.Name = "RepositoryItemCheckedComboBoxEdit_Itemfamilia3"
        Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia3.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia3.ValueMember = "itemcombo"
        '
        'TcatalogosBindingSource_ITEM_FAMILIA3
        '
        Me.TcatalogosBindingSource_ITEM_FAMILIA3.DataMember = "t_catalogos"
        Me.TcatalogosBindingSource_ITEM_FAMILIA3.DataSource = Me.DS_catalogos
        '
        'colItem_version
        '
        Me.colItem_version.Caption = "Versión"
        Me.colItem_version.ColumnEdit = Me.RepositoryItemSearchLookUpEdit_VERSION
        Me.colItem_version.FieldName = "VERSION"
        Me.colItem_version.Name = "colItem_version"
        Me.colItem_version.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.True
        Me.colItem_version.OptionsEditForm.VisibleIndex = 5
        Me.colItem_version.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colItem_version.Width = 20
        '
        'RepositoryItemSearchLookUpEdit_VERSION
        '
        Me.RepositoryItemSearchLookUpEdit_VERSION.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit_VERSION.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit_VERSION.DataSource = Me.TcatalogosBindingSource_ITEM_VERSION
        Me.RepositoryItemSearchLookUpEdit_VERSION.DisplayMember = "itemcombo"
        Me.RepositoryItemSearchLookUpEdit_VERSION.Name = "RepositoryItemSearchLookUpEdit_VERSION"
        Me.RepositoryItemSearchLookUpEdit_VERSION.PopupView = Me.GridView20
        Me.RepositoryItemSearchLookUpEdit_VERSION.ValueMember = "itemcombo"
        '
        'TcatalogosBindingSource_ITEM_VERSION
        '
        Me.TcatalogosBindingSource_ITEM_VERSION.DataMember = "t_catalogos"
        Me.TcatalogosBindingSource_ITEM_VERSION.DataSource = Me.DS_catalogos
        '
        'GridView20
        '
        Me.GridView20.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView20.Name = "GridView20"
        Me.GridView20.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView20.OptionsView.ShowGroupPanel = False
        '
        'colItem_EANCode
        '
        Me.colItem_EANCode.Caption = "EAN Code"
        Me.colItem_EANCode.FieldName = "EAN_COD"
        Me.colItem_EANCode.Name = "colItem_EANCode"
        Me.colItem_EANCode.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.True
        Me.colItem_EANCode.OptionsEditForm.VisibleIndex = 7
        Me.colItem_EANCode.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colItem_EANCode.ToolTip = resources.GetString("colItem_EANCode.ToolTip")
        Me.colItem_EANCode.Width = 20
        '
        'colItem_UPCCode
        '
        Me.colItem_UPCCode.Caption = "UPC Code"
        Me.colItem_UPCCode.FieldName = "UPC_COD"
        Me.colItem_UPCCode.Name = "colItem_UPCCode"
        Me.colItem_UPCCode.OptionsEditForm.UseEditorColRowSpan = False
        Me.colItem_UPCCode.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.True
        Me.colItem_UPCCode.OptionsEditForm.VisibleIndex = 8
        Me.colItem_UPCCode.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colItem_UPCCode.ToolTip = resources.GetString("colItem_UPCCode.ToolTip")
        Me.colItem_UPCCode.Width = 20
        '
        'colItem_FotoArticulo
        '
        Me.colItem_FotoArticulo.Caption = "Foto artículo"
        Me.colItem_FotoArticulo.ColumnEdit = Me.RepositoryItemPictureEdit2
        Me.colItem_FotoArticulo.FieldName = "FOTO"
        Me.colItem_FotoArticulo.Name = "colItem_FotoArticulo"
        Me.colItem_FotoArticulo.OptionsEditForm.CaptionLocation = DevExpress.XtraGrid.EditForm.EditFormColumnCaptionLocation.Top
        Me.colItem_FotoArticulo.OptionsEditForm.ColumnSpan = 2
        Me.colItem_FotoArticulo.OptionsEditForm.RowSpan = 12
        Me.colItem_FotoArticulo.OptionsEditForm.UseEditorColRowSpan = False
        Me.colItem_FotoArticulo.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.True
        Me.colItem_FotoArticulo.OptionsEditForm.VisibleIndex = 80
        Me.colItem_FotoArticulo.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colItem_FotoArticulo.ToolTip = "Foto del ítem"
        Me.colItem_FotoArticulo.Width = 20
        '
        'RepositoryItemPictureEdit2
        '
        Me.RepositoryItemPictureEdit2.Name = "RepositoryItemPictureEdit2"
        Me.RepositoryItemPictureEdit2.PictureStoreMode = DevExpress.XtraEditors.Controls.PictureStoreMode.ByteArray
        Me.RepositoryItemPictureEdit2.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        '
        'colSTATUS
        '
        Me.colSTATUS.Caption = "Estado"
        Me.colSTATUS.ColumnEdit = Me.RepositoryItemComboBox9
        Me.colSTATUS.FieldName = "STATUS"
        Me.colSTATUS.Name = "colSTATUS"
        Me.colSTATUS.OptionsEditForm.UseEditorColRowSpan = False
        Me.colSTATUS.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.True
        Me.colSTATUS.OptionsEditForm.VisibleIndex = 2
        Me.colSTATUS.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colSTATUS.ToolTip = "Estado del Ítem (se marcarán dos posibles estados del ítem, ‘A’ como estado activ" &
    "o o ‘I’ como estado inactivo)"
        Me.colSTATUS.Width = 85
        '
        'RepositoryItemComboBox9
        '
        Me.RepositoryItemComboBox9.AutoHeight = False
        Me.RepositoryItemComboBox9.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions238, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject393, SerializableAppearanceObject394, SerializableAppearanceObject395, SerializableAppearanceObject396, "Estado del Ítem (se marcarán dos posibles estados del ítem, ‘A’ como estado activo o" &
        " ‘I’ como estado inactivo)", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemComboBox9.Items.AddRange(New Object() {"A", "I"})
        Me.RepositoryItemComboBox9.Name = "RepositoryItemComboBox9"
        '
        'colAPLICACORE
        '
        Me.colAPLICACORE.Caption = "Core?"
        Me.colAPLICACORE.FieldName = "APLICACORE"
        Me.colAPLICACORE.Name = "colAPLICACORE"
        Me.colAPLICACORE.OptionsEditForm.StartNewRow = True
        Me.colAPLICACORE.OptionsEditForm.UseEditorColRowSpan = False
        Me.colAPLICACORE.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.True
        Me.colAPLICACORE.OptionsEditForm.VisibleIndex = 200
        Me.colAPLICACORE.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colAPLICACORE.ToolTip = "Determinación acerca de si un ítem es Core (central/importante), este parámetro e" &
    "s usado para ciertos procesos de la plataforma que permiten consultar y calcular" &
    " métricas."
        Me.colAPLICACORE.Width = 52
        '
        'colAPLICAMOBILE
        '
        Me.colAPLICAMOBILE.Caption = "Aplica Mobile?"
        Me.colAPLICAMOBILE.FieldName = "APLICA_MOBILE"
        Me.colAPLICAMOBILE.Name = "colAPLICAMOBILE"
        Me.colAPLICAMOBILE.OptionsEditForm.UseEditorColRowSpan = False
        Me.colAPLICAMOBILE.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.True
        Me.colAPLICAMOBILE.OptionsEditForm.VisibleIndex = 202
        Me.colAPLICAMOBILE.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colAPLICAMOBILE.ToolTip = resources.GetString("colAPLICAMOBILE.ToolTip")
        Me.colAPLICAMOBILE.Visible = True
        Me.colAPLICAMOBILE.VisibleIndex = 11
        Me.colAPLICAMOBILE.Width = 100
        '
        'colAPLICAINCENTIVOS
        '
        Me.colAPLICAINCENTIVOS.Caption = "Aplica incentivos?"
        Me.colAPLICAINCENTIVOS.FieldName = "APLICAINCENTIVOS"
        Me.colAPLICAINCENTIVOS.Name = "colAPLICAINCENTIVOS"
        Me.colAPLICAINCENTIVOS.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.True
        Me.colAPLICAINCENTIVOS.OptionsEditForm.VisibleIndex = 201
        Me.colAPLICAINCENTIVOS.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colAPLICAINCENTIVOS.Width = 135
        '
        'colItem_Atributo1
        '
        Me.colItem_Atributo1.Caption = "Atributo 1"
        Me.colItem_Atributo1.ColumnEdit = Me.RepositoryItemCheckedComboBoxEditItemAtributo1
        Me.colItem_Atributo1.FieldName = "ATRIBUTO1"
        Me.colItem_Atributo1.MinWidth = 25
        Me.colItem_Atributo1.Name = "colItem_Atributo1"
        Me.colItem_Atributo1.OptionsEditForm.ColumnSpan = 2
        Me.colItem_Atributo1.OptionsEditForm.StartNewRow = True
        Me.colItem_Atributo1.OptionsEditForm.UseEditorColRowSpan = False
        Me.colItem_Atributo1.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.True
        Me.colItem_Atributo1.OptionsEditForm.VisibleIndex = 101
        Me.colItem_Atributo1.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colItem_Atributo1.ToolTip = "Agrupador de atributo jerárquico nivel 1 al que pertenece el ítem."
        Me.colItem_Atributo1.Visible = True
        Me.colItem_Atributo1.VisibleIndex = 7
        Me.colItem_Atributo1.Width = 102
        '
        'RepositoryItemCheckedComboBoxEditItemAtributo1
        '
        Me.RepositoryItemCheckedComboBoxEditItemAtributo1.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEditItemAtributo1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions239, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject397, SerializableAppearanceObject398, SerializableAppearanceObject399, SerializableAppearanceObject400, "Agrupador de atributo jerárquico nivel 1 al que pertenece el ítem.", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemCheckedComboBoxEditItemAtributo1.DataSource = Me.TcatalogosBindingSource_ITEM_ATRIBUTO1
        Me.RepositoryItemCheckedComboBoxEditItemAtributo1.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxEditItemAtributo1.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEditItemAtributo1.Name = "RepositoryItemCheckedComboBoxEditItemAtributo1"
        Me.RepositoryItemCheckedComboBoxEditItemAtributo1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxEditItemAtributo1.ValueMember = "itemcombo"
        '
        'TcatalogosBindingSource_ITEM_ATRIBUTO1
        '
        Me.TcatalogosBindingSource_ITEM_ATRIBUTO1.DataMember = "t_catalogos"
        Me.TcatalogosBindingSource_ITEM_ATRIBUTO1.DataSource = Me.DS_catalogos
        '
        'colItem_Atributo2
        '
        Me.colItem_Atributo2.Caption = "Atributo 2"
        Me.colItem_Atributo2.ColumnEdit = Me.RepositoryItemCheckedComboBoxEditItemAtributo2
        Me.colItem_Atributo2.FieldName = "ATRIBUTO2"
        Me.colItem_Atributo2.MinWidth = 25
        Me.colItem_Atributo2.Name = "colItem_Atributo2"
        Me.colItem_Atributo2.OptionsEditForm.ColumnSpan = 2
        Me.colItem_Atributo2.OptionsEditForm.UseEditorColRowSpan = False
        Me.colItem_Atributo2.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.True
        Me.colItem_Atributo2.OptionsEditForm.VisibleIndex = 102
        Me.colItem_Atributo2.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colItem_Atributo2.ToolTip = "Agrupador de atributo jerárquico nivel 2 al que pertenece el ítem."
        Me.colItem_Atributo2.Width = 108
        '
        'RepositoryItemCheckedComboBoxEditItemAtributo2
        '
        Me.RepositoryItemCheckedComboBoxEditItemAtributo2.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEditItemAtributo2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions240, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject401, SerializableAppearanceObject402, SerializableAppearanceObject403, SerializableAppearanceObject404, "Agrupador de atributo jerárquico nivel 2 al que pertenece el ítem.", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemCheckedComboBoxEditItemAtributo2.DataSource = Me.TcatalogosBindingSource_ITEM_ATRIBUTO2
        Me.RepositoryItemCheckedComboBoxEditItemAtributo2.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxEditItemAtributo2.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEditItemAtributo2.Name = "RepositoryItemCheckedComboBoxEditItemAtributo2"
        Me.RepositoryItemCheckedComboBoxEditItemAtributo2.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxEditItemAtributo2.ValueMember = "itemcombo"
        '
        'TcatalogosBindingSource_ITEM_ATRIBUTO2
        '
        Me.TcatalogosBindingSource_ITEM_ATRIBUTO2.DataMember = "t_catalogos"
        Me.TcatalogosBindingSource_ITEM_ATRIBUTO2.DataSource = Me.DS_catalogos
        '
        'colItem_Atributo3
        '
        Me.colItem_Atributo3.Caption = "Atributo 3"
        Me.colItem_Atributo3.ColumnEdit = Me.RepositoryItemCheckedComboBoxEditItemAtributo3
        Me.colItem_Atributo3.FieldName = "ATRIBUTO3"
        Me.colItem_Atributo3.MinWidth = 25
        Me.colItem_Atributo3.Name = "colItem_Atributo3"
        Me.colItem_Atributo3.OptionsEditForm.ColumnSpan = 2
        Me.colItem_Atributo3.OptionsEditForm.UseEditorColRowSpan = False
        Me.colItem_Atributo3.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.True
        Me.colItem_Atributo3.OptionsEditForm.VisibleIndex = 103
        Me.colItem_Atributo3.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colItem_Atributo3.ToolTip = "Agrupador de atributo jerárquico nivel 3 al que pertenece el ítem."
        Me.colItem_Atributo3.Width = 94
        '
        'RepositoryItemCheckedComboBoxEditItemAtributo3
        '
        Me.RepositoryItemCheckedComboBoxEditItemAtributo3.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEditItemAtributo3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions241, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject405, SerializableAppearanceObject406, SerializableAppearanceObject407, SerializableAppearanceObject408, "Agrupador de atributo jerárquico nivel 3 al que pertenece el ítem.", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemCheckedComboBoxEditItemAtributo3.DataSource = Me.TcatalogosBindingSource_ITEM_ATRIBUTO3
        Me.RepositoryItemCheckedComboBoxEditItemAtributo3.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxEditItemAtributo3.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEditItemAtributo3.Name = "RepositoryItemCheckedComboBoxEditItemAtributo3"
        Me.RepositoryItemCheckedComboBoxEditItemAtributo3.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxEditItemAtributo3.ValueMember = "itemcombo"
        '
        'TcatalogosBindingSource_ITEM_ATRIBUTO3
        '
        Me.TcatalogosBindingSource_ITEM_ATRIBUTO3.DataMember = "t_catalogos"
        Me.TcatalogosBindingSource_ITEM_ATRIBUTO3.DataSource = Me.DS_catalogos
        '
        'colItem_Atributo4
        '
        Me.colItem_Atributo4.Caption = "Categ./Clas./ABC"
        Me.colItem_Atributo4.ColumnEdit = Me.RepositoryItemCheckedComboBoxEditItemAtributo4
        Me.colItem_Atributo4.FieldName = "ATRIBUTO4"
        Me.colItem_Atributo4.MinWidth = 25
        Me.colItem_Atributo4.Name = "colItem_Atributo4"
        Me.colItem_Atributo4.OptionsEditForm.ColumnSpan = 2
        Me.colItem_Atributo4.OptionsEditForm.UseEditorColRowSpan = False
        Me.colItem_Atributo4.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.True
        Me.colItem_Atributo4.OptionsEditForm.VisibleIndex = 104
        Me.colItem_Atributo4.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colItem_Atributo4.ToolTip = "Agrupador de atributo jerárquico nivel 4 al que pertenece el ítem."
        Me.colItem_Atributo4.Width = 94
        '
        'RepositoryItemCheckedComboBoxEditItemAtributo4
        '
        Me.RepositoryItemCheckedComboBoxEditItemAtributo4.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEditItemAtributo4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions242, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject409, SerializableAppearanceObject410, SerializableAppearanceObject411, SerializableAppearanceObject412, "Agrupador de atributo jerárquico nivel 4 al que pertenece el ítem.", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemCheckedComboBoxEditItemAtributo4.DataSource = Me.TcatalogosBindingSource_ITEM_ATRIBUTO4
        Me.RepositoryItemCheckedComboBoxEditItemAtributo4.DisplayMember = "itemcombo"
        Me.RepositoryItemCheckedComboBoxEditItemAtributo4.Name = "RepositoryItemCheckedComboBoxEditItemAtributo4"
        Me.RepositoryItemCheckedComboBoxEditItemAtributo4.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemCheckedComboBoxEditItemAtributo4.ValueMember = "itemcombo"
        '
        'TcatalogosBindingSource_ITEM_ATRIBUTO4
        '
        Me.TcatalogosBindingSource_ITEM_ATRIBUTO4.DataMember = "t_catalogos"
        Me.TcatalogosBindingSource_ITEM_ATRIBUTO4.DataSource = Me.DS_catalogos
        '
        'colItem_FactorConversion
        '
        Me.colItem_FactorConversion.Caption = "Factor conversión"
        Me.colItem_FactorConversion.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colItem_FactorConversion.FieldName = "FACTOR_CONVERSION"
        Me.colItem_FactorConversion.Name = "colItem_FactorConversion"
        Me.colItem_FactorConversion.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.True
        Me.colItem_FactorConversion.OptionsEditForm.VisibleIndex = 302
        Me.colItem_FactorConversion.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colItem_FactorConversion.ToolTip = resources.GetString("colItem_FactorConversion.ToolTip")
        Me.colItem_FactorConversion.Width = 20
        '
        'RepositoryItemCalcEdit2
        '
        Me.RepositoryItemCalcEdit2.AutoHeight = False
        Me.RepositoryItemCalcEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions243, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject413, SerializableAppearanceObject414, SerializableAppearanceObject415, SerializableAppearanceObject416, resources.GetString("RepositoryItemCalcEdit2.Buttons"), Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemCalcEdit2.Name = "RepositoryItemCalcEdit2"
        '
        'colItem_TamanioLote
        '
        Me.colItem_TamanioLote.Caption = "Tamaño de lote"
        Me.colItem_TamanioLote.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colItem_TamanioLote.FieldName = "TAMANIO_LOTE"
        Me.colItem_TamanioLote.Name = "colItem_TamanioLote"
        Me.colItem_TamanioLote.OptionsEditForm.StartNewRow = True
        Me.colItem_TamanioLote.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.True
        Me.colItem_TamanioLote.OptionsEditForm.VisibleIndex = 301
        Me.colItem_TamanioLote.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        '
        'colItem_UnidadesxPaquete
        '
        Me.colItem_UnidadesxPaquete.Caption = "Unidades x paquete"
        Me.colItem_UnidadesxPaquete.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colItem_UnidadesxPaquete.FieldName = "UNIDADES_PAQUETE"
        Me.colItem_UnidadesxPaquete.Name = "colItem_UnidadesxPaquete"
        Me.colItem_UnidadesxPaquete.OptionsEditForm.StartNewRow = True
        Me.colItem_UnidadesxPaquete.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.True
        Me.colItem_UnidadesxPaquete.OptionsEditForm.VisibleIndex = 303
        Me.colItem_UnidadesxPaquete.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colItem_UnidadesxPaquete.ToolTip = resources.GetString("colItem_UnidadesxPaquete.ToolTip")
        Me.colItem_UnidadesxPaquete.Width = 20
        '
        'colItem_DisplaysxPaquete
        '
        Me.colItem_DisplaysxPaquete.Caption = "Displays x paquete"
        Me.colItem_DisplaysxPaquete.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colItem_DisplaysxPaquete.FieldName = "DISPLAYS_PAQUETE"
        Me.colItem_DisplaysxPaquete.Name = "colItem_DisplaysxPaquete"
        Me.colItem_DisplaysxPaquete.OptionsEditForm.StartNewRow = True
        Me.colItem_DisplaysxPaquete.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.True
        Me.colItem_DisplaysxPaquete.OptionsEditForm.VisibleIndex = 304
        Me.colItem_DisplaysxPaquete.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colItem_DisplaysxPaquete.UnboundDataType = GetType(Object)
        '
        'colItem_UnidadesxDisplay
        '
        Me.colItem_UnidadesxDisplay.AccessibleName = "colItem_UnidadesxDisplay"
        Me.colItem_UnidadesxDisplay.Caption = "Unidades x display"
        Me.colItem_UnidadesxDisplay.FieldName = "colItem_UnidadesxDisplay"
        Me.colItem_UnidadesxDisplay.Name = "colItem_UnidadesxDisplay"
        Me.colItem_UnidadesxDisplay.OptionsColumn.ReadOnly = True
        Me.colItem_UnidadesxDisplay.OptionsEditForm.UseEditorColRowSpan = False
        Me.colItem_UnidadesxDisplay.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.True
        Me.colItem_UnidadesxDisplay.OptionsEditForm.VisibleIndex = 305
        Me.colItem_UnidadesxDisplay.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colItem_UnidadesxDisplay.UnboundDataType = GetType(Short)
        Me.colItem_UnidadesxDisplay.UnboundExpression = "Iif([DISPLAYS_PAQUETE] <> 0, [UNIDADES_PAQUETE] / [DISPLAYS_PAQUETE], 0)"
        '
        'colFORECAST_MODALIDAD
        '
        Me.colFORECAST_MODALIDAD.Caption = "Modalidad Forecast"
        Me.colFORECAST_MODALIDAD.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit53
        Me.colFORECAST_MODALIDAD.FieldName = "FORECAST_MODALIDAD"
        Me.colFORECAST_MODALIDAD.Name = "colFORECAST_MODALIDAD"
        Me.colFORECAST_MODALIDAD.OptionsEditForm.Caption = "Modalidad Forecast:"
        Me.colFORECAST_MODALIDAD.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.True
        Me.colFORECAST_MODALIDAD.OptionsEditForm.VisibleIndex = 306
        '
        'RepositoryItemCheckedComboBoxEdit53
        '
        Me.RepositoryItemCheckedComboBoxEdit53.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit53.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit53.Items.AddRange(New DevExpress.XtraEditors.Controls.CheckedListBoxItem() {New DevExpress.XtraEditors.Controls.CheckedListBoxItem("forecast_NotInputandHistory", "No habilitado para Forecast"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("forecast_InputandHistory", "Habilitado para Input Forecast y Dashboard Forecast"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("forecast_OnlyInput", "Habilitado solo para Input Forecast"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("forecast_OnlyHistory", "Habilitado solo para Dashboard Forecast")})
        Me.RepositoryItemCheckedComboBoxEdit53.Name = "RepositoryItemCheckedComboBoxEdit53"
        '
        'colCOD_PRESENTACION_DDD
        '
        Me.colCOD_PRESENTACION_DDD.Caption = "Presentación auditoria mercado"
        Me.colCOD_PRESENTACION_DDD.ColumnEdit = Me.RepositoryItemSearchLookUpEdit_cod_presentacion_ddd
        Me.colCOD_PRESENTACION_DDD.FieldName = "COD_PRESENTACION_DDD"
        Me.colCOD_PRESENTACION_DDD.Name = "colCOD_PRESENTACION_DDD"
        Me.colCOD_PRESENTACION_DDD.OptionsEditForm.ColumnSpan = 3
        Me.colCOD_PRESENTACION_DDD.OptionsEditForm.StartNewRow = True
        Me.colCOD_PRESENTACION_DDD.OptionsEditForm.UseEditorColRowSpan = False
        Me.colCOD_PRESENTACION_DDD.OptionsEditForm.VisibleIndex = 1000
        Me.colCOD_PRESENTACION_DDD.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colCOD_PRESENTACION_DDD.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colCOD_PRESENTACION_DDD.Visible = True
        Me.colCOD_PRESENTACION_DDD.VisibleIndex = 8
        Me.colCOD_PRESENTACION_DDD.Width = 208
        '
        'RepositoryItemSearchLookUpEdit_cod_presentacion_ddd
        '
        Me.RepositoryItemSearchLookUpEdit_cod_presentacion_ddd.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit_cod_presentacion_ddd.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit_cod_presentacion_ddd.DataSource = Me.VAPPPRESENTACIONESDDDBindingSource1
        Me.RepositoryItemSearchLookUpEdit_cod_presentacion_ddd.DisplayMember = "presentacion"
        Me.RepositoryItemSearchLookUpEdit_cod_presentacion_ddd.Name = "RepositoryItemSearchLookUpEdit_cod_presentacion_ddd"
        Me.RepositoryItemSearchLookUpEdit_cod_presentacion_ddd.PopupView = Me.GridViewPresentacionAuditoriaMercado
        Me.RepositoryItemSearchLookUpEdit_cod_presentacion_ddd.ValueMember = "cod_presentacion"
        '
        'VAPPPRESENTACIONESDDDBindingSource1
        '
        Me.VAPPPRESENTACIONESDDDBindingSource1.DataMember = "V_APP_PRESENTACIONES_DDD"
        Me.VAPPPRESENTACIONESDDDBindingSource1.DataSource = Me.DS_V_APP_PRESENTACIONES_DDD
        '
        'GridViewPresentacionAuditoriaMercado
        '
        Me.GridViewPresentacionAuditoriaMercado.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colpresentacion2, Me.colcod_presentacion2})
    End Sub

End Class
