Imports DevExpress.XtraSplashScreen
Imports DevExpress.Utils.Frames
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Native
Imports DevExpress.DashboardCommon
Imports DevExpress.DashboardCommon.Native
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Dashboard.Designer
Imports DevExpress.PivotGrid
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Windows.Forms
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports Newtonsoft.Json

Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart38()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim GridFormatRule20 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression20 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Me.GridView13.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView13.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView13.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView13.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView13.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView13.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView13.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView13.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView13.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView13.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView13.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView13.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView13.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView13.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView13.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridView13.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView13.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView13.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView13.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView13.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView13.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView13.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView13.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView13.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView13.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView13.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView13.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView13.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView13.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView13.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView13.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView13.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView13.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView13.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView13.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView13.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView13.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView13.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView13.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView13.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridView13.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView13.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView13.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView13.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView13.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView13.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView13.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView13.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView13.Appearance.Preview.Options.UseBackColor = True
        Me.GridView13.Appearance.Preview.Options.UseForeColor = True
        Me.GridView13.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView13.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView13.Appearance.Row.Options.UseBackColor = True
        Me.GridView13.Appearance.Row.Options.UseForeColor = True
        Me.GridView13.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView13.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView13.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView13.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridView13.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView13.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView13.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView13.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView13.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView13.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcod_presentacionRX, Me.colcod_productoRX, Me.colproductoRX, Me.colpresentacionRX, Me.colcod_ATC_RX, Me.colcod_labRX})
        GridFormatRule20.Column = Me.colcod_ATC_RX
        GridFormatRule20.ColumnApplyTo = Me.colcod_ATC_RX
        GridFormatRule20.Name = "FormatATCNulo"
        FormatConditionRuleExpression20.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression20.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression20.Expression = "IsNullOrEmpty([id_atc])"
        GridFormatRule20.Rule = FormatConditionRuleExpression20
        Me.GridView13.FormatRules.Add(GridFormatRule20)
        Me.GridView13.GridControl = Me.GridControl_PresentacionesRX
        Me.GridView13.Name = "GridView13"
        Me.GridView13.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView13.OptionsView.EnableAppearanceOddRow = True
        Me.GridView13.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colpresentacionRX, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colcod_labRX, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colcod_ATC_RX, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colcod_presentacionRX
        '
        Me.colcod_presentacionRX.Caption = "Código Presentación"
        Me.colcod_presentacionRX.FieldName = "cod_presentacion"
        Me.colcod_presentacionRX.Name = "colcod_presentacionRX"
        Me.colcod_presentacionRX.OptionsColumn.AllowEdit = False
        Me.colcod_presentacionRX.OptionsColumn.ReadOnly = True
        Me.colcod_presentacionRX.Visible = True
        Me.colcod_presentacionRX.VisibleIndex = 0
        Me.colcod_presentacionRX.Width = 159
        '
        'colcod_productoRX
        '
        Me.colcod_productoRX.Caption = "Código Producto"
        Me.colcod_productoRX.FieldName = "cod_producto"
        Me.colcod_productoRX.Name = "colcod_productoRX"
        Me.colcod_productoRX.Width = 124
        '
        'colproductoRX
        '
        Me.colproductoRX.Caption = "Producto"
        Me.colproductoRX.FieldName = "producto"
        Me.colproductoRX.Name = "colproductoRX"
        Me.colproductoRX.Visible = True
        Me.colproductoRX.VisibleIndex = 2
        Me.colproductoRX.Width = 253
        '
        'colpresentacionRX
        '
        Me.colpresentacionRX.Caption = "Presentación"
        Me.colpresentacionRX.FieldName = "presentacion"
        Me.colpresentacionRX.Name = "colpresentacionRX"
        Me.colpresentacionRX.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colpresentacionRX.Visible = True
        Me.colpresentacionRX.VisibleIndex = 1
        Me.colpresentacionRX.Width = 280
        '
        'colcod_labRX
        '
        Me.colcod_labRX.Caption = "Laboratorio"
        Me.colcod_labRX.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit104
        Me.colcod_labRX.FieldName = "cod_lab"
        Me.colcod_labRX.Name = "colcod_labRX"
        Me.colcod_labRX.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colcod_labRX.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colcod_labRX.Visible = True
        Me.colcod_labRX.VisibleIndex = 4
        Me.colcod_labRX.Width = 198
        '
        'RepositoryItemCheckedComboBoxEdit104
        '
        Me.RepositoryItemCheckedComboBoxEdit104.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit104.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit104.DataSource = Me.VAPPLABORATORIOSRXBindingSource
        Me.RepositoryItemCheckedComboBoxEdit104.DisplayMember = "LABORATORIO"
        Me.RepositoryItemCheckedComboBoxEdit104.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit104.Name = "RepositoryItemCheckedComboBoxEdit104"
        Me.RepositoryItemCheckedComboBoxEdit104.ValueMember = "COD_LAB"
        '
        'RepositoryItemComboBox24
        '
        Me.RepositoryItemComboBox24.AutoHeight = False
        Me.RepositoryItemComboBox24.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox24.Name = "RepositoryItemComboBox24"
        '
        'RepositoryItemPopupContainerEdit9
        '
        Me.RepositoryItemPopupContainerEdit9.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit9.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit9.Name = "RepositoryItemPopupContainerEdit9"
        '
        'RepositoryItemCheckedComboBoxEdit31
        '
        Me.RepositoryItemCheckedComboBoxEdit31.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit31.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit31.DataSource = Me.VITEMSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit31.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit31.Name = "RepositoryItemCheckedComboBoxEdit31"
        Me.RepositoryItemCheckedComboBoxEdit31.ValueMember = "ITEM_COD"
        '
        'RepositoryItemCheckedComboBoxEdit32
        '
        Me.RepositoryItemCheckedComboBoxEdit32.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit32.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit32.DataSource = Me.TdistribuidoresBindingSource
        Me.RepositoryItemCheckedComboBoxEdit32.DisplayMember = "fantasiacomercial"
        Me.RepositoryItemCheckedComboBoxEdit32.Name = "RepositoryItemCheckedComboBoxEdit32"
        Me.RepositoryItemCheckedComboBoxEdit32.ValueMember = "distribuidor"
        '
        'RepositoryItemCheckedComboBoxEdit33
        '
        Me.RepositoryItemCheckedComboBoxEdit33.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit33.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit33.DataSource = Me.VINTERFASEPOBLACIONBindingSource1
        Me.RepositoryItemCheckedComboBoxEdit33.DisplayMember = "POBLACION"
        Me.RepositoryItemCheckedComboBoxEdit33.Name = "RepositoryItemCheckedComboBoxEdit33"
        Me.RepositoryItemCheckedComboBoxEdit33.ValueMember = "POBL_COD"
        '
        'RepositoryItemCheckedComboBoxEdit34
        '
        Me.RepositoryItemCheckedComboBoxEdit34.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit34.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit34.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit34.Name = "RepositoryItemCheckedComboBoxEdit34"
        Me.RepositoryItemCheckedComboBoxEdit34.ValueMember = "COD_LINEA"
        '
        'RepositoryItemCheckedComboBoxEdit60
        '
        Me.RepositoryItemCheckedComboBoxEdit60.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit60.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit60.DataSource = Me.VINTERFASECOLABORADORESBindingSource
        Me.RepositoryItemCheckedComboBoxEdit60.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit60.Name = "RepositoryItemCheckedComboBoxEdit60"
        Me.RepositoryItemCheckedComboBoxEdit60.ValueMember = "CODIGO"
        '
        'RepositoryItemComboBox25
        '
        Me.RepositoryItemComboBox25.AutoHeight = False
        Me.RepositoryItemComboBox25.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox25.Items.AddRange(New Object() {"2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030"})
        Me.RepositoryItemComboBox25.Name = "RepositoryItemComboBox25"
        '
        'RepositoryItemCheckedComboBoxEdit29
        '
        Me.RepositoryItemCheckedComboBoxEdit29.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit29.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit29.DataSource = Me.VAPPPRESENTACIONESRXBindingSource
        Me.RepositoryItemCheckedComboBoxEdit29.DisplayMember = "presentacion"
        Me.RepositoryItemCheckedComboBoxEdit29.Name = "RepositoryItemCheckedComboBoxEdit29"
        Me.RepositoryItemCheckedComboBoxEdit29.ValueMember = "cod_presentacion"
        '
        'RepositoryItemCheckedComboBoxEdit30
        '
        Me.RepositoryItemCheckedComboBoxEdit30.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit30.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit30.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit30.Name = "RepositoryItemCheckedComboBoxEdit30"
        Me.RepositoryItemCheckedComboBoxEdit30.ValueMember = "COD_LINEA"
        '
        'RepositoryItemCheckedComboBoxEdit28
        '
        Me.RepositoryItemCheckedComboBoxEdit28.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit28.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit28.DataSource = Me.TSEGMENTOSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit28.DisplayMember = "COD_SEG_AUDITORIA_MDO"
        Me.RepositoryItemCheckedComboBoxEdit28.Name = "RepositoryItemCheckedComboBoxEdit28"
        Me.RepositoryItemCheckedComboBoxEdit28.ValueMember = "COD_SEG"
        '
        'RepositoryItemGridLookUpEditATC
        '
        Me.RepositoryItemGridLookUpEditATC.AutoHeight = False
        Me.RepositoryItemGridLookUpEditATC.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEditATC.DataSource = Me.VCLASIFICACIONATCBindingSource
        Me.RepositoryItemGridLookUpEditATC.DisplayMember = "arbol_codigosydescripciones_atc"
        Me.RepositoryItemGridLookUpEditATC.Name = "RepositoryItemGridLookUpEditATC"
        Me.RepositoryItemGridLookUpEditATC.PopupView = Me.RepositoryItemGridLookUpEdit9View
        Me.RepositoryItemGridLookUpEditATC.ValueMember = "id_atc"
        '
        'VCLASIFICACIONATCBindingSource
        '
        Me.VCLASIFICACIONATCBindingSource.DataMember = "V_CLASIFICACION_ATC"
        Me.VCLASIFICACIONATCBindingSource.DataSource = Me.DS_V_CLASIFICACION_ATC
        '
        'RepositoryItemGridLookUpEdit9View
        '
        Me.RepositoryItemGridLookUpEdit9View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemGridLookUpEdit9View.Name = "RepositoryItemGridLookUpEdit9View"
        Me.RepositoryItemGridLookUpEdit9View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemGridLookUpEdit9View.OptionsView.ShowGroupPanel = False
        '
        'xtp_PresentacionesxSegmentoRX
        '
        Me.xtp_PresentacionesxSegmentoRX.Controls.Add(Me.SplitContainerControl2)
        Me.xtp_PresentacionesxSegmentoRX.Name = "xtp_PresentacionesxSegmentoRX"
        Me.xtp_PresentacionesxSegmentoRX.Size = New System.Drawing.Size(1628, 754)
        Me.xtp_PresentacionesxSegmentoRX.Text = "Composición de competencias Mercados Relevantes (RX)"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.Horizontal = False
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.LabelControl23)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.btnRefrescarPresentacionesxSegmentoRX)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.BindingNavigator5)
        Me.SplitContainerControl2.Panel1.MinSize = 33
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.GridControl_PresentacionesxSegmentoRX)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(1628, 754)
        Me.SplitContainerControl2.SplitterPosition = 33
        Me.SplitContainerControl2.TabIndex = 88
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.BackColor = System.Drawing.Color.GhostWhite
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl23.Appearance.Options.UseBackColor = True
        Me.LabelControl23.Appearance.Options.UseForeColor = True
        Me.LabelControl23.Location = New System.Drawing.Point(442, 3)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(434, 26)
        Me.LabelControl23.TabIndex = 87
        Me.LabelControl23.Text = "La información registrada en esta sección es resultante del proceso de carga de la" & _
    " data RX" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ya que esta asociación si encuentra en la información de p" & _
    "rescripciones."
        '
        'btnRefrescarPresentacionesxSegmentoRX
        '
        Me.btnRefrescarPresentacionesxSegmentoRX.Image = CType(resources.GetObject("btnRefrescarPresentacionesxSegmentoRX.Image"), System.Drawing.Image)
        Me.btnRefrescarPresentacionesxSegmentoRX.Location = New System.Drawing.Point(370, 0)
        Me.btnRefrescarPresentacionesxSegmentoRX.Name = "btnRefrescarPresentacionesxSegmentoRX"
        Me.btnRefrescarPresentacionesxSegmentoRX.Size = New System.Drawing.Size(37, 32)
        Me.btnRefrescarPresentacionesxSegmentoRX.TabIndex = 76
        Me.btnRefrescarPresentacionesxSegmentoRX.UseVisualStyleBackColor = True
        '
        'BindingNavigator5
        '
        Me.BindingNavigator5.AddNewItem = Me.ToolStripButton112
        Me.BindingNavigator5.BindingSource = Me.TPRESENTACIONESXSEGMENTORXBindingSource
        Me.BindingNavigator5.CountItem = Me.ToolStripLabel18
        Me.BindingNavigator5.DeleteItem = Me.ToolStripButton120
        Me.BindingNavigator5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator5.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton121, Me.ToolStripButton122, Me.ToolStripSeparator52, Me.ToolStripTextBox18, Me.ToolStripLabel18, Me.ToolStripSeparator53, Me.ToolStripButton123, Me.ToolStripButton124, Me.ToolStripSeparator54, Me.ToolStripButton112, Me.ToolStripButton120, Me.ToolStripButton125, Me.btnGrabarPresentacionesxSegmentoRX})
        Me.BindingNavigator5.Location = New System.Drawing.Point(0, 6)
        Me.BindingNavigator5.MoveFirstItem = Me.ToolStripButton121
        Me.BindingNavigator5.MoveLastItem = Me.ToolStripButton124
        Me.BindingNavigator5.MoveNextItem = Me.ToolStripButton123
        Me.BindingNavigator5.MovePreviousItem = Me.ToolStripButton122
        Me.BindingNavigator5.Name = "BindingNavigator5"
        Me.BindingNavigator5.PositionItem = Me.ToolStripTextBox18
        Me.BindingNavigator5.Size = New System.Drawing.Size(1628, 27)
        Me.BindingNavigator5.TabIndex = 75
        Me.BindingNavigator5.Text = "BindingNavigator1"
        '
        'ToolStripButton112
        '
        Me.ToolStripButton112.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton112.Image = CType(resources.GetObject("ToolStripButton112.Image"), System.Drawing.Image)
        Me.ToolStripButton112.Name = "ToolStripButton112"
        Me.ToolStripButton112.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton112.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton112.Text = "Add new"
        '
        'TPRESENTACIONESXSEGMENTORXBindingSource
        '
        Me.TPRESENTACIONESXSEGMENTORXBindingSource.DataMember = "T_PRESENTACIONESXSEGMENTO_RX"
        Me.TPRESENTACIONESXSEGMENTORXBindingSource.DataSource = Me.DS_T_PRESENTACIONESXSEGMENTO_RX
        '
        'DS_T_PRESENTACIONESXSEGMENTO_RX
        '
        Me.DS_T_PRESENTACIONESXSEGMENTO_RX.DataSetName = "DS_T_PRESENTACIONESXSEGMENTO_RX"
        Me.DS_T_PRESENTACIONESXSEGMENTO_RX.EnforceConstraints = False
        Me.DS_T_PRESENTACIONESXSEGMENTO_RX.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel18
        '
        Me.ToolStripLabel18.Name = "ToolStripLabel18"
        Me.ToolStripLabel18.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel18.Text = "de {0}"
        Me.ToolStripLabel18.ToolTipText = "Total number of items"
        '
        'ToolStripButton120
        '
        Me.ToolStripButton120.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton120.Image = CType(resources.GetObject("ToolStripButton120.Image"), System.Drawing.Image)
        Me.ToolStripButton120.Name = "ToolStripButton120"
        Me.ToolStripButton120.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton120.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton120.Text = "Delete"
        '
        'ToolStripButton121
        '
        Me.ToolStripButton121.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton121.Image = CType(resources.GetObject("ToolStripButton121.Image"), System.Drawing.Image)
        Me.ToolStripButton121.Name = "ToolStripButton121"
        Me.ToolStripButton121.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton121.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton121.Text = "Move first"
        '
        'ToolStripButton122
        '
        Me.ToolStripButton122.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton122.Image = CType(resources.GetObject("ToolStripButton122.Image"), System.Drawing.Image)
        Me.ToolStripButton122.Name = "ToolStripButton122"
        Me.ToolStripButton122.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton122.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton122.Text = "Move previous"
        '
        'ToolStripSeparator52
        '
        Me.ToolStripSeparator52.Name = "ToolStripSeparator52"
        Me.ToolStripSeparator52.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox18
        '
        Me.ToolStripTextBox18.AccessibleName = "Position"
        Me.ToolStripTextBox18.AutoSize = False
        Me.ToolStripTextBox18.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox18.Name = "ToolStripTextBox18"
        Me.ToolStripTextBox18.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox18.Text = "0"
        Me.ToolStripTextBox18.ToolTipText = "Current position"
        '
        'ToolStripSeparator53
        '
        Me.ToolStripSeparator53.Name = "ToolStripSeparator53"
        Me.ToolStripSeparator53.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton123
        '
        Me.ToolStripButton123.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton123.Image = CType(resources.GetObject("ToolStripButton123.Image"), System.Drawing.Image)
        Me.ToolStripButton123.Name = "ToolStripButton123"
        Me.ToolStripButton123.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton123.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton123.Text = "Move next"
        '
        'ToolStripButton124
        '
        Me.ToolStripButton124.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton124.Image = CType(resources.GetObject("ToolStripButton124.Image"), System.Drawing.Image)
        Me.ToolStripButton124.Name = "ToolStripButton124"
        Me.ToolStripButton124.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton124.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton124.Text = "Move last"
        '
        'ToolStripSeparator54
        '
        Me.ToolStripSeparator54.Name = "ToolStripSeparator54"
        Me.ToolStripSeparator54.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton125
        '
        Me.ToolStripButton125.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton125.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton125.Name = "ToolStripButton125"
        Me.ToolStripButton125.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton125.Text = "ToolStripButton1"
        '
        'btnGrabarPresentacionesxSegmentoRX
        '
        Me.btnGrabarPresentacionesxSegmentoRX.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabarPresentacionesxSegmentoRX.Image = CType(resources.GetObject("btnGrabarPresentacionesxSegmentoRX.Image"), System.Drawing.Image)
        Me.btnGrabarPresentacionesxSegmentoRX.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabarPresentacionesxSegmentoRX.Name = "btnGrabarPresentacionesxSegmentoRX"
        Me.btnGrabarPresentacionesxSegmentoRX.Size = New System.Drawing.Size(24, 24)
        Me.btnGrabarPresentacionesxSegmentoRX.Text = "Grabar Información"
        '
        'GridControl_PresentacionesxSegmentoRX
        '
        Me.GridControl_PresentacionesxSegmentoRX.DataSource = Me.TPRESENTACIONESXSEGMENTORXBindingSource
        Me.GridControl_PresentacionesxSegmentoRX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl_PresentacionesxSegmentoRX.Location = New System.Drawing.Point(0, 0)
        Me.GridControl_PresentacionesxSegmentoRX.MainView = Me.GridView27
        Me.GridControl_PresentacionesxSegmentoRX.Name = "GridControl_PresentacionesxSegmentoRX"
        Me.GridControl_PresentacionesxSegmentoRX.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox42, Me.RepositoryItemPopupContainerEdit15, Me.RepositoryItemCheckedComboBoxEdit63, Me.RepositoryItemCheckedComboBoxEdit64, Me.RepositoryItemCheckedComboBoxEdit65, Me.RepositoryItemCheckedComboBoxEdit66, Me.RepositoryItemCheckedComboBoxEdit62, Me.RepositoryItemComboBox41, Me.RepositoryItemCheckedComboBox_PRESENTACIONESXSEGMENTORX, Me.RepositoryItemCheckedComboBoxEdit_LINEA, Me.RepositoryItemCheckedComboBoxEdit_SEGMENTOCOMPETITIVO, Me.RepositoryItemGridLookUpEdit_PRESENTACIONESXSEGMENTO_RX, Me.RepositoryItemCheckedComboBoxEdit_lineas})
        Me.GridControl_PresentacionesxSegmentoRX.Size = New System.Drawing.Size(1628, 715)
        Me.GridControl_PresentacionesxSegmentoRX.TabIndex = 74
        Me.GridControl_PresentacionesxSegmentoRX.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView27})
        '
        'GridView27
        '
        Me.GridView27.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView27.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView27.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView27.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView27.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView27.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView27.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView27.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView27.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView27.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView27.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView27.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView27.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView27.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView27.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView27.Appearance.Empty.Options.UseBackColor = True
        Me.GridView27.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView27.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView27.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView27.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView27.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView27.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView27.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView27.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridView27.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView27.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView27.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView27.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView27.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView27.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView27.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridView27.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView27.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView27.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView27.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView27.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView27.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridView27.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView27.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView27.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridView27.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView27.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView27.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView27.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView27.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView27.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView27.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView27.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView27.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView27.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView27.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView27.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView27.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView27.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView27.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView27.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView27.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView27.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView27.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView27.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView27.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView27.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridView27.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView27.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView27.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView27.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView27.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView27.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView27.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView27.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView27.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView27.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView27.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView27.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView27.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView27.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView27.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView27.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView27.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView27.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView27.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView27.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView27.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView27.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView27.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView27.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView27.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridView27.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView27.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView27.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView27.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView27.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView27.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView27.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView27.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView27.Appearance.Preview.Options.UseBackColor = True
        Me.GridView27.Appearance.Preview.Options.UseForeColor = True
        Me.GridView27.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView27.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView27.Appearance.Row.Options.UseBackColor = True
        Me.GridView27.Appearance.Row.Options.UseForeColor = True
        Me.GridView27.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView27.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView27.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView27.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridView27.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView27.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView27.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView27.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView27.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView27.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colANIO4, Me.colMES2, Me.colcod_seg2, Me.colcod_presentacion, Me.colproductos_descripcion, Me.colfechaTransaccion})
        Me.GridView27.GridControl = Me.GridControl_PresentacionesxSegmentoRX
        Me.GridView27.GroupCount = 3
        Me.GridView27.Name = "GridView27"
        Me.GridView27.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView27.OptionsView.EnableAppearanceOddRow = True
        Me.GridView27.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colANIO4, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colMES2, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colcod_seg2, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colcod_presentacion, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colANIO4
        '
        Me.colANIO4.Caption = "Año"
        Me.colANIO4.FieldName = "ANIO"
        Me.colANIO4.Name = "colANIO4"
        Me.colANIO4.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colANIO4.Width = 51
        '
        'colMES2
        '
        Me.colMES2.Caption = "Mes"
        Me.colMES2.FieldName = "MES"
        Me.colMES2.Name = "colMES2"
        Me.colMES2.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colMES2.Width = 108
        '
        'colcod_seg2
        '
        Me.colcod_seg2.Caption = "Segmento Competitivo"
        Me.colcod_seg2.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit_SEGMENTOCOMPETITIVO
        Me.colcod_seg2.FieldName = "cod_seg"
        Me.colcod_seg2.Name = "colcod_seg2"
        Me.colcod_seg2.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colcod_seg2.Visible = True
        Me.colcod_seg2.VisibleIndex = 2
        Me.colcod_seg2.Width = 188
        '
        'RepositoryItemCheckedComboBoxEdit_SEGMENTOCOMPETITIVO
        '
        Me.RepositoryItemCheckedComboBoxEdit_SEGMENTOCOMPETITIVO.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_SEGMENTOCOMPETITIVO.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit_SEGMENTOCOMPETITIVO.DataSource = Me.TSEGMENTOSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit_SEGMENTOCOMPETITIVO.DisplayMember = "DES_SEGMENTO"
        Me.RepositoryItemCheckedComboBoxEdit_SEGMENTOCOMPETITIVO.Name = "RepositoryItemCheckedComboBoxEdit_SEGMENTOCOMPETITIVO"
        Me.RepositoryItemCheckedComboBoxEdit_SEGMENTOCOMPETITIVO.ValueMember = "COD_SEG"
        '
        'colcod_presentacion
        '
        Me.colcod_presentacion.Caption = "Presentación"
        Me.colcod_presentacion.ColumnEdit = Me.RepositoryItemGridLookUpEdit_PRESENTACIONESXSEGMENTO_RX
        Me.colcod_presentacion.FieldName = "cod_presentacion"
        Me.colcod_presentacion.Name = "colcod_presentacion"
        Me.colcod_presentacion.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colcod_presentacion.Visible = True
        Me.colcod_presentacion.VisibleIndex = 0
        Me.colcod_presentacion.Width = 375
        '
        'RepositoryItemGridLookUpEdit_PRESENTACIONESXSEGMENTO_RX
        '
        Me.RepositoryItemGridLookUpEdit_PRESENTACIONESXSEGMENTO_RX.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit_PRESENTACIONESXSEGMENTO_RX.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit_PRESENTACIONESXSEGMENTO_RX.DataSource = Me.VAPPPRESENTACIONESRXBindingSource
        Me.RepositoryItemGridLookUpEdit_PRESENTACIONESXSEGMENTO_RX.DisplayMember = "presentacion"
        Me.RepositoryItemGridLookUpEdit_PRESENTACIONESXSEGMENTO_RX.Name = "RepositoryItemGridLookUpEdit_PRESENTACIONESXSEGMENTO_RX"
        Me.RepositoryItemGridLookUpEdit_PRESENTACIONESXSEGMENTO_RX.PopupView = Me.RepositoryItemGridLookUpEdit4View
        Me.RepositoryItemGridLookUpEdit_PRESENTACIONESXSEGMENTO_RX.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemGridLookUpEdit_PRESENTACIONESXSEGMENTO_RX.ValidateOnEnterKey = True
        Me.RepositoryItemGridLookUpEdit_PRESENTACIONESXSEGMENTO_RX.ValueMember = "cod_presentacion"
        '
        'RepositoryItemGridLookUpEdit4View
        '
        Me.RepositoryItemGridLookUpEdit4View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colpresentacion})
        Me.RepositoryItemGridLookUpEdit4View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemGridLookUpEdit4View.Name = "RepositoryItemGridLookUpEdit4View"
        Me.RepositoryItemGridLookUpEdit4View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemGridLookUpEdit4View.OptionsView.ShowGroupPanel = False
        '
        'colpresentacion
        '
        Me.colpresentacion.Caption = "Presentación"
        Me.colpresentacion.FieldName = "presentacion"
        Me.colpresentacion.Name = "colpresentacion"
        Me.colpresentacion.OptionsColumn.ReadOnly = True
        Me.colpresentacion.Visible = True
        Me.colpresentacion.VisibleIndex = 0
        '
        'colproductos_descripcion
        '
        Me.colproductos_descripcion.Caption = "Producto"
        Me.colproductos_descripcion.FieldName = "presentacion"
        Me.colproductos_descripcion.Name = "colproductos_descripcion"
        Me.colproductos_descripcion.Visible = True
        Me.colproductos_descripcion.VisibleIndex = 1
        Me.colproductos_descripcion.Width = 273
        '
        'colfechaTransaccion
        '
        Me.colfechaTransaccion.FieldName = "fechaTransaccion"
        Me.colfechaTransaccion.Name = "colfechaTransaccion"
        Me.colfechaTransaccion.Width = 134
        '
        'RepositoryItemComboBox42
        '
        Me.RepositoryItemComboBox42.AutoHeight = False
        Me.RepositoryItemComboBox42.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox42.Name = "RepositoryItemComboBox42"
        '
        'RepositoryItemPopupContainerEdit15
        '
        Me.RepositoryItemPopupContainerEdit15.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit15.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit15.Name = "RepositoryItemPopupContainerEdit15"
        '
        'RepositoryItemCheckedComboBoxEdit63
        '
        Me.RepositoryItemCheckedComboBoxEdit63.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit63.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit63.DataSource = Me.VITEMSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit63.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit63.Name = "RepositoryItemCheckedComboBoxEdit63"
        Me.RepositoryItemCheckedComboBoxEdit63.ValueMember = "ITEM_COD"
        '
        'RepositoryItemCheckedComboBoxEdit64
        '
        Me.RepositoryItemCheckedComboBoxEdit64.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit64.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit64.DataSource = Me.TdistribuidoresBindingSource
        Me.RepositoryItemCheckedComboBoxEdit64.DisplayMember = "fantasiacomercial"
        Me.RepositoryItemCheckedComboBoxEdit64.Name = "RepositoryItemCheckedComboBoxEdit64"
        Me.RepositoryItemCheckedComboBoxEdit64.ValueMember = "distribuidor"
        '
        'RepositoryItemCheckedComboBoxEdit65
        '
        Me.RepositoryItemCheckedComboBoxEdit65.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit65.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit65.DataSource = Me.VINTERFASEPOBLACIONBindingSource1
        Me.RepositoryItemCheckedComboBoxEdit65.DisplayMember = "POBLACION"
        Me.RepositoryItemCheckedComboBoxEdit65.Name = "RepositoryItemCheckedComboBoxEdit65"
        Me.RepositoryItemCheckedComboBoxEdit65.ValueMember = "POBL_COD"
        '
        'RepositoryItemCheckedComboBoxEdit66
        '
        Me.RepositoryItemCheckedComboBoxEdit66.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit66.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit66.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit66.Name = "RepositoryItemCheckedComboBoxEdit66"
        Me.RepositoryItemCheckedComboBoxEdit66.ValueMember = "COD_LINEA"
        '
        'RepositoryItemCheckedComboBoxEdit62
        '
        Me.RepositoryItemCheckedComboBoxEdit62.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit62.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit62.DataSource = Me.VINTERFASECOLABORADORESBindingSource
        Me.RepositoryItemCheckedComboBoxEdit62.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit62.Name = "RepositoryItemCheckedComboBoxEdit62"
        Me.RepositoryItemCheckedComboBoxEdit62.ValueMember = "CODIGO"
        '
        'RepositoryItemComboBox41
        '
        Me.RepositoryItemComboBox41.AutoHeight = False
        Me.RepositoryItemComboBox41.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox41.Items.AddRange(New Object() {"2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030"})
        Me.RepositoryItemComboBox41.Name = "RepositoryItemComboBox41"
        '
        'RepositoryItemCheckedComboBox_PRESENTACIONESXSEGMENTORX
        '
        Me.RepositoryItemCheckedComboBox_PRESENTACIONESXSEGMENTORX.AutoHeight = False
        Me.RepositoryItemCheckedComboBox_PRESENTACIONESXSEGMENTORX.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBox_PRESENTACIONESXSEGMENTORX.DataSource = Me.VAPPPRESENTACIONESRXBindingSource
        Me.RepositoryItemCheckedComboBox_PRESENTACIONESXSEGMENTORX.DisplayMember = "presentacion"
        Me.RepositoryItemCheckedComboBox_PRESENTACIONESXSEGMENTORX.Name = "RepositoryItemCheckedComboBox_PRESENTACIONESXSEGMENTORX"
        Me.RepositoryItemCheckedComboBox_PRESENTACIONESXSEGMENTORX.ValueMember = "cod_presentacion"
    End Sub

End Class
