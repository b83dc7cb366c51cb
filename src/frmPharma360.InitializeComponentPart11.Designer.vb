Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Requerido por el Diseñador de Windows Forms
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim PivotGridCustomTotal1 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim ExpressionDataBinding16 As DevExpress.XtraPivotGrid.ExpressionDataBinding = New DevExpress.XtraPivotGrid.ExpressionDataBinding()
        Dim PivotGridCustomTotal2 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim ExpressionDataBinding17 As DevExpress.XtraPivotGrid.ExpressionDataBinding = New DevExpress.XtraPivotGrid.ExpressionDataBinding()
        Dim DataSourceColumnBinding211 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim PivotGridCustomTotal3 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim ExpressionDataBinding18 As DevExpress.XtraPivotGrid.ExpressionDataBinding = New DevExpress.XtraPivotGrid.ExpressionDataBinding()
        Me.Calc_fieldFactRotacion_DiasInventario.Name = "Calc_fieldFactRotacion_DiasInventario"
        Me.Calc_fieldFactRotacion_DiasInventario.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldFactRotacion_DiasInventario.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldFactRotacion_DiasInventario.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.CheckedList
        Me.Calc_fieldFactRotacion_DiasInventario.Options.ShowExpressionEditorMenu = True
        Me.Calc_fieldFactRotacion_DiasInventario.Options.ShowUnboundExpressionMenu = True
        Me.Calc_fieldFactRotacion_DiasInventario.ToolTips.HeaderText = "Inventory Days of Supply(Días de Inventario). Método = [stock(U)] / [venta(U)] *" &
    " 30"
        Me.Calc_fieldFactRotacion_DiasInventario.ToolTips.ValueText = "Inventory Days of Supply(Días de Inventario). Método = [stock(U)] / [venta(U)] *" &
    " 30"
        Me.Calc_fieldFactRotacion_DiasInventario.TotalCellFormat.FormatString = "###,###,##"
        Me.Calc_fieldFactRotacion_DiasInventario.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldFactRotacion_DiasInventario.TotalValueFormat.FormatString = "###,###,##"
        Me.Calc_fieldFactRotacion_DiasInventario.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldFactRotacion_DiasInventario.ValueFormat.FormatString = "###,###,##"
        Me.Calc_fieldFactRotacion_DiasInventario.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldFactRotacion_DiasInventario.Width = 80
        Me.field_Plan_ANIO.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
        Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_ANIO.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_ANIO.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.field_Plan_ANIO.Appearance.Cell.Options.UseBackColor = True
        Me.field_Plan_ANIO.Appearance.Cell.Options.UseFont = True
        Me.field_Plan_ANIO.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_ANIO.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.field_Plan_ANIO.Appearance.Header.Options.UseBackColor = True
        Me.field_Plan_ANIO.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_ANIO.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.field_Plan_ANIO.AreaIndex = 0
        Me.field_Plan_ANIO.Caption = "Año"
        Me.field_Plan_ANIO.CellFormat.FormatString = "yyyy"
        Me.field_Plan_ANIO.CellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.field_Plan_ANIO.DisplayFolder = "Fecha"
        Me.field_Plan_ANIO.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateYear
        Me.field_Plan_ANIO.FieldName = "fecha_ord"
        Me.field_Plan_ANIO.GrandTotalCellFormat.FormatString = "yyyy"
        Me.field_Plan_ANIO.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.field_Plan_ANIO.Name = "field_Plan_ANIO"
        Me.field_Plan_ANIO.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_ANIO.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_ANIO.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.List
        Me.field_Plan_ANIO.TotalCellFormat.FormatString = "yyyy"
        Me.field_Plan_ANIO.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.field_Plan_ANIO.TotalValueFormat.FormatString = "0"
        Me.field_Plan_ANIO.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.field_Plan_ANIO.UnboundFieldName = "field_Plan_ANIO"
        Me.field_Plan_ANIO.ValueFormat.FormatString = "0"
        Me.field_Plan_ANIO.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.field_Plan_ANIO.Width = 80
        Me.field_Plan_MES.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
        Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_MES.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_MES.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.field_Plan_MES.Appearance.Cell.Options.UseBackColor = True
        Me.field_Plan_MES.Appearance.Cell.Options.UseFont = True
        Me.field_Plan_MES.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_MES.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.field_Plan_MES.Appearance.Header.Options.UseBackColor = True
        Me.field_Plan_MES.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_MES.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.field_Plan_MES.AreaIndex = 1
        Me.field_Plan_MES.Caption = "Mes"
        Me.field_Plan_MES.DisplayFolder = "Fecha"
        Me.field_Plan_MES.FieldName = "fecha_ord"
        Me.field_Plan_MES.Name = "field_Plan_MES"
        Me.field_Plan_MES.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_MES.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_MES.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.List
        Me.field_Plan_MES.ValueFormat.FormatString = "MMMM"
        Me.field_Plan_MES.ValueFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.field_Plan_MES.Width = 80
        Me.auditVtas_calc_Valores_IE.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea),DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_calc_Valores_IE.Appearance.Cell.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.auditVtas_calc_Valores_IE.Appearance.Cell.BackColor2 = System.Drawing.Color.LightBlue
        Me.auditVtas_calc_Valores_IE.Appearance.Cell.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.auditVtas_calc_Valores_IE.Appearance.Cell.Options.UseBackColor = True
        Me.auditVtas_calc_Valores_IE.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_calc_Valores_IE.Appearance.CellGrandTotal.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.auditVtas_calc_Valores_IE.Appearance.CellGrandTotal.BackColor2 = System.Drawing.Color.LightBlue
        Me.auditVtas_calc_Valores_IE.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.auditVtas_calc_Valores_IE.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Valores_IE.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Valores_IE.Appearance.CellTotal.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.auditVtas_calc_Valores_IE.Appearance.CellTotal.BackColor2 = System.Drawing.Color.LightBlue
        Me.auditVtas_calc_Valores_IE.Appearance.CellTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.auditVtas_calc_Valores_IE.Appearance.CellTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Valores_IE.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Valores_IE.Appearance.Header.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.auditVtas_calc_Valores_IE.Appearance.Header.BackColor2 = System.Drawing.Color.LightBlue
        Me.auditVtas_calc_Valores_IE.Appearance.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.auditVtas_calc_Valores_IE.Appearance.Header.Options.UseBackColor = True
        Me.auditVtas_calc_Valores_IE.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_calc_Valores_IE.Appearance.Value.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.auditVtas_calc_Valores_IE.Appearance.Value.BackColor2 = System.Drawing.Color.LightBlue
        Me.auditVtas_calc_Valores_IE.Appearance.Value.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.auditVtas_calc_Valores_IE.Appearance.Value.Options.UseBackColor = True
        Me.auditVtas_calc_Valores_IE.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_calc_Valores_IE.Appearance.ValueGrandTotal.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.auditVtas_calc_Valores_IE.Appearance.ValueGrandTotal.BackColor2 = System.Drawing.Color.LightBlue
        Me.auditVtas_calc_Valores_IE.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.auditVtas_calc_Valores_IE.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Valores_IE.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Valores_IE.Appearance.ValueTotal.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.auditVtas_calc_Valores_IE.Appearance.ValueTotal.BackColor2 = System.Drawing.Color.LightBlue
        Me.auditVtas_calc_Valores_IE.Appearance.ValueTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.auditVtas_calc_Valores_IE.Appearance.ValueTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Valores_IE.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Valores_IE.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.auditVtas_calc_Valores_IE.AreaIndex = 8
        Me.auditVtas_calc_Valores_IE.Caption = "IE ($)"
        Me.auditVtas_calc_Valores_IE.CellFormat.FormatString = "n2"
        Me.auditVtas_calc_Valores_IE.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        PivotGridCustomTotal1.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.auditVtas_calc_Valores_IE.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal1})
        ExpressionDataBinding16.Expression = resources.GetString("ExpressionDataBinding16.Expression")
        Me.auditVtas_calc_Valores_IE.DataBinding = ExpressionDataBinding16
        Me.auditVtas_calc_Valores_IE.DisplayFolder = "Medidas"
        Me.auditVtas_calc_Valores_IE.GrandTotalCellFormat.FormatString = "n2"
        Me.auditVtas_calc_Valores_IE.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_calc_Valores_IE.Name = "auditVtas_calc_Valores_IE"
        Me.auditVtas_calc_Valores_IE.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_calc_Valores_IE.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_calc_Valores_IE.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.CheckedList
        Me.auditVtas_calc_Valores_IE.Options.ShowExpressionEditorMenu = True
        Me.auditVtas_calc_Valores_IE.Options.ShowUnboundExpressionMenu = True
        Me.auditVtas_calc_Valores_IE.ToolTips.HeaderText = "Índice de evolución de ventas en valores ($)."
        Me.auditVtas_calc_Valores_IE.ToolTips.ValueFormat.FormatString = "n2"
        Me.auditVtas_calc_Valores_IE.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_calc_Valores_IE.ToolTips.ValueText = "Índice de evolución de ventas en valores ($)."
        Me.auditVtas_calc_Valores_IE.TotalCellFormat.FormatString = "n2"
        Me.auditVtas_calc_Valores_IE.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_calc_Valores_IE.TotalValueFormat.FormatString = "n2"
        Me.auditVtas_calc_Valores_IE.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_calc_Valores_IE.ValueFormat.FormatString = "n2"
        Me.auditVtas_calc_Valores_IE.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_calc_Valores_IE.Width = 60
        Me.auditVtas_calc_Unidades_IE.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea),DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_calc_Unidades_IE.Appearance.Cell.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.auditVtas_calc_Unidades_IE.Appearance.Cell.BackColor2 = System.Drawing.Color.LightCyan
        Me.auditVtas_calc_Unidades_IE.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Unidades_IE.Appearance.Cell.Options.UseBackColor = True
        Me.auditVtas_calc_Unidades_IE.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_calc_Unidades_IE.Appearance.CellGrandTotal.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.auditVtas_calc_Unidades_IE.Appearance.CellGrandTotal.BackColor2 = System.Drawing.Color.LightCyan
        Me.auditVtas_calc_Unidades_IE.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Unidades_IE.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Unidades_IE.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Unidades_IE.Appearance.CellTotal.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.auditVtas_calc_Unidades_IE.Appearance.CellTotal.BackColor2 = System.Drawing.Color.LightCyan
        Me.auditVtas_calc_Unidades_IE.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Unidades_IE.Appearance.CellTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Unidades_IE.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Unidades_IE.Appearance.Header.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.auditVtas_calc_Unidades_IE.Appearance.Header.BackColor2 = System.Drawing.Color.LightCyan
        Me.auditVtas_calc_Unidades_IE.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Unidades_IE.Appearance.Header.Options.UseBackColor = True
        Me.auditVtas_calc_Unidades_IE.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_calc_Unidades_IE.Appearance.Value.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.auditVtas_calc_Unidades_IE.Appearance.Value.BackColor2 = System.Drawing.Color.LightCyan
        Me.auditVtas_calc_Unidades_IE.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Unidades_IE.Appearance.Value.Options.UseBackColor = True
        Me.auditVtas_calc_Unidades_IE.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_calc_Unidades_IE.Appearance.ValueGrandTotal.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.auditVtas_calc_Unidades_IE.Appearance.ValueGrandTotal.BackColor2 = System.Drawing.Color.LightCyan
        Me.auditVtas_calc_Unidades_IE.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Unidades_IE.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Unidades_IE.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Unidades_IE.Appearance.ValueTotal.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.auditVtas_calc_Unidades_IE.Appearance.ValueTotal.BackColor2 = System.Drawing.Color.LightCyan
        Me.auditVtas_calc_Unidades_IE.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Unidades_IE.Appearance.ValueTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Unidades_IE.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Unidades_IE.AreaIndex = 23
        Me.auditVtas_calc_Unidades_IE.Caption = "IE (U)"
        Me.auditVtas_calc_Unidades_IE.CellFormat.FormatString = "n2"
        Me.auditVtas_calc_Unidades_IE.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        PivotGridCustomTotal2.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.auditVtas_calc_Unidades_IE.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal2})
        ExpressionDataBinding17.Expression = resources.GetString("ExpressionDataBinding17.Expression")
        Me.auditVtas_calc_Unidades_IE.DataBinding = ExpressionDataBinding17
        Me.auditVtas_calc_Unidades_IE.DisplayFolder = "Medidas"
        Me.auditVtas_calc_Unidades_IE.GrandTotalCellFormat.FormatString = "n2"
        Me.auditVtas_calc_Unidades_IE.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_calc_Unidades_IE.Name = "auditVtas_calc_Unidades_IE"
        Me.auditVtas_calc_Unidades_IE.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_calc_Unidades_IE.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_calc_Unidades_IE.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.CheckedList
        Me.auditVtas_calc_Unidades_IE.Options.ShowExpressionEditorMenu = True
        Me.auditVtas_calc_Unidades_IE.Options.ShowUnboundExpressionMenu = True
        Me.auditVtas_calc_Unidades_IE.ToolTips.HeaderText = "Índice de evolución de ventas en unidades (U)."
        Me.auditVtas_calc_Unidades_IE.ToolTips.ValueText = "Índice de evolución de ventas en unidades (U)."
        Me.auditVtas_calc_Unidades_IE.TotalCellFormat.FormatString = "n2"
        Me.auditVtas_calc_Unidades_IE.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_calc_Unidades_IE.TotalValueFormat.FormatString = "n2"
        Me.auditVtas_calc_Unidades_IE.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_calc_Unidades_IE.ValueFormat.FormatString = "n2"
        Me.auditVtas_calc_Unidades_IE.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colCOD_ATC_DDD.Caption = "ATC [Sistema de Clasificación Anatómica, Terapéutica y Química]"
        Me.colCOD_ATC_DDD.ColumnEdit = Me.RepositoryItemSearchLookUpEditATC
        Me.colCOD_ATC_DDD.FieldName = "id_atc"
        Me.colCOD_ATC_DDD.Name = "colCOD_ATC_DDD"
        Me.colCOD_ATC_DDD.Visible = True
        Me.colCOD_ATC_DDD.VisibleIndex = 3
        Me.colCOD_ATC_DDD.Width = 761
        '
        'RepositoryItemSearchLookUpEditATC
        '
        Me.RepositoryItemSearchLookUpEditATC.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditATC.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditATC.DataSource = Me.VCLASIFICACIONATCBindingSource1
        Me.RepositoryItemSearchLookUpEditATC.DisplayMember = "arbol_codigosydescripciones_atc"
        Me.RepositoryItemSearchLookUpEditATC.Name = "RepositoryItemSearchLookUpEditATC"
        Me.RepositoryItemSearchLookUpEditATC.PopupView = Me.RepositoryItemSearchLookUpEdit3View
        Me.RepositoryItemSearchLookUpEditATC.ValueMember = "id_atc"
        '
        'VCLASIFICACIONATCBindingSource1
        '
        Me.VCLASIFICACIONATCBindingSource1.DataMember = "V_CLASIFICACION_ATC"
        Me.VCLASIFICACIONATCBindingSource1.DataSource = Me.DSVCLASIFICACIONATCBindingSource
        '
        'DSVCLASIFICACIONATCBindingSource
        '
        Me.DSVCLASIFICACIONATCBindingSource.DataSource = Me.DS_V_CLASIFICACION_ATC
        Me.DSVCLASIFICACIONATCBindingSource.Position = 0
        '
        'DS_V_CLASIFICACION_ATC
        '
        Me.DS_V_CLASIFICACION_ATC.DataSetName = "DS_V_CLASIFICACION_ATC"
        Me.DS_V_CLASIFICACION_ATC.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepositoryItemSearchLookUpEdit3View
        '
        Me.RepositoryItemSearchLookUpEdit3View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colarbol_codigosydescripciones_atc1})
        Me.RepositoryItemSearchLookUpEdit3View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit3View.Name = "RepositoryItemSearchLookUpEdit3View"
        Me.RepositoryItemSearchLookUpEdit3View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit3View.OptionsView.ShowGroupPanel = False
        '
        'colarbol_codigosydescripciones_atc1
        '
        Me.colarbol_codigosydescripciones_atc1.Caption = "ATC [Sistema de Clasificación Anatómica, Terapéutica y Química]"
        Me.colarbol_codigosydescripciones_atc1.FieldName = "arbol_codigosydescripciones_atc"
        Me.colarbol_codigosydescripciones_atc1.Name = "colarbol_codigosydescripciones_atc1"
        Me.colarbol_codigosydescripciones_atc1.Visible = True
        Me.colarbol_codigosydescripciones_atc1.VisibleIndex = 0
        '
        'rx_fieldprescripciones_mdo_act
        '
        Me.rx_fieldprescripciones_mdo_act.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea),DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.rx_fieldprescripciones_mdo_act.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.rx_fieldprescripciones_mdo_act.Appearance.Cell.ForeColor = System.Drawing.Color.ForestGreen
        Me.rx_fieldprescripciones_mdo_act.Appearance.Cell.Options.UseBackColor = True
        Me.rx_fieldprescripciones_mdo_act.Appearance.Cell.Options.UseForeColor = True
        Me.rx_fieldprescripciones_mdo_act.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.rx_fieldprescripciones_mdo_act.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.rx_fieldprescripciones_mdo_act.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.rx_fieldprescripciones_mdo_act.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.rx_fieldprescripciones_mdo_act.Appearance.CellTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.rx_fieldprescripciones_mdo_act.Appearance.CellTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.rx_fieldprescripciones_mdo_act.Appearance.CellTotal.Options.UseBackColor = True
        Me.rx_fieldprescripciones_mdo_act.Appearance.CellTotal.Options.UseForeColor = True
        Me.rx_fieldprescripciones_mdo_act.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.rx_fieldprescripciones_mdo_act.Appearance.Header.ForeColor = System.Drawing.Color.ForestGreen
        Me.rx_fieldprescripciones_mdo_act.Appearance.Header.Options.UseBackColor = True
        Me.rx_fieldprescripciones_mdo_act.Appearance.Header.Options.UseForeColor = True
        Me.rx_fieldprescripciones_mdo_act.Appearance.Value.BackColor = System.Drawing.Color.AliceBlue
        Me.rx_fieldprescripciones_mdo_act.Appearance.Value.ForeColor = System.Drawing.Color.ForestGreen
        Me.rx_fieldprescripciones_mdo_act.Appearance.Value.Options.UseBackColor = True
        Me.rx_fieldprescripciones_mdo_act.Appearance.Value.Options.UseForeColor = True
        Me.rx_fieldprescripciones_mdo_act.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.rx_fieldprescripciones_mdo_act.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.rx_fieldprescripciones_mdo_act.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.rx_fieldprescripciones_mdo_act.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.rx_fieldprescripciones_mdo_act.Appearance.ValueTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.rx_fieldprescripciones_mdo_act.Appearance.ValueTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.rx_fieldprescripciones_mdo_act.Appearance.ValueTotal.Options.UseBackColor = True
        Me.rx_fieldprescripciones_mdo_act.Appearance.ValueTotal.Options.UseForeColor = True
        Me.rx_fieldprescripciones_mdo_act.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.rx_fieldprescripciones_mdo_act.AreaIndex = 6
        Me.rx_fieldprescripciones_mdo_act.Caption = "(RX) MDO Act"
        Me.rx_fieldprescripciones_mdo_act.CellFormat.FormatString = "n0"
        Me.rx_fieldprescripciones_mdo_act.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        DataSourceColumnBinding211.ColumnName = "prescripciones_mdo_act"
        Me.rx_fieldprescripciones_mdo_act.DataBinding = DataSourceColumnBinding211
        Me.rx_fieldprescripciones_mdo_act.DisplayFolder = "Medidas\Mercado"
        Me.rx_fieldprescripciones_mdo_act.Name = "rx_fieldprescripciones_mdo_act"
        Me.rx_fieldprescripciones_mdo_act.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldprescripciones_mdo_act.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldprescripciones_mdo_act.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.CheckedList
        Me.rx_fieldprescripciones_mdo_act.ToolTips.HeaderText = "Prescripciones  reportadas por la auditoría para el Mercado (periodo actual)."
        Me.rx_fieldprescripciones_mdo_act.ToolTips.ValueText = "Prescripciones  reportadas por la auditoría para el Mercado (periodo actual)."
        Me.rx_fieldprescripciones_mdo_act.Width = 103
        Me.rxCalc_IE.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea),DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.rxCalc_IE.Appearance.Cell.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.rxCalc_IE.Appearance.Cell.BackColor2 = System.Drawing.Color.LightBlue
        Me.rxCalc_IE.Appearance.Cell.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rxCalc_IE.Appearance.Cell.Options.UseBackColor = True
        Me.rxCalc_IE.Appearance.Cell.Options.UseForeColor = True
        Me.rxCalc_IE.Appearance.CellGrandTotal.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.rxCalc_IE.Appearance.CellGrandTotal.BackColor2 = System.Drawing.Color.LightBlue
        Me.rxCalc_IE.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rxCalc_IE.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.rxCalc_IE.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.rxCalc_IE.Appearance.CellTotal.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.rxCalc_IE.Appearance.CellTotal.BackColor2 = System.Drawing.Color.LightBlue
        Me.rxCalc_IE.Appearance.CellTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rxCalc_IE.Appearance.CellTotal.Options.UseBackColor = True
        Me.rxCalc_IE.Appearance.CellTotal.Options.UseForeColor = True
        Me.rxCalc_IE.Appearance.Header.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.rxCalc_IE.Appearance.Header.BackColor2 = System.Drawing.Color.LightBlue
        Me.rxCalc_IE.Appearance.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rxCalc_IE.Appearance.Header.Options.UseBackColor = True
        Me.rxCalc_IE.Appearance.Header.Options.UseForeColor = True
        Me.rxCalc_IE.Appearance.Value.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.rxCalc_IE.Appearance.Value.BackColor2 = System.Drawing.Color.LightBlue
        Me.rxCalc_IE.Appearance.Value.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rxCalc_IE.Appearance.Value.Options.UseBackColor = True
        Me.rxCalc_IE.Appearance.Value.Options.UseForeColor = True
        Me.rxCalc_IE.Appearance.ValueGrandTotal.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.rxCalc_IE.Appearance.ValueGrandTotal.BackColor2 = System.Drawing.Color.LightBlue
        Me.rxCalc_IE.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rxCalc_IE.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.rxCalc_IE.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.rxCalc_IE.Appearance.ValueTotal.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.rxCalc_IE.Appearance.ValueTotal.BackColor2 = System.Drawing.Color.LightBlue
        Me.rxCalc_IE.Appearance.ValueTotal.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rxCalc_IE.Appearance.ValueTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rxCalc_IE.Appearance.ValueTotal.Options.UseBackColor = True
        Me.rxCalc_IE.Appearance.ValueTotal.Options.UseBorderColor = True
        Me.rxCalc_IE.Appearance.ValueTotal.Options.UseForeColor = True
        Me.rxCalc_IE.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.rxCalc_IE.AreaIndex = 10
        Me.rxCalc_IE.Caption = "IE"
        Me.rxCalc_IE.CellFormat.FormatString = "n2"
        Me.rxCalc_IE.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        PivotGridCustomTotal3.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.rxCalc_IE.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal3})
        ExpressionDataBinding18.Expression = resources.GetString("ExpressionDataBinding18.Expression")
        Me.rxCalc_IE.DataBinding = ExpressionDataBinding18
        Me.rxCalc_IE.DisplayFolder = "Medidas"
        Me.rxCalc_IE.GrandTotalCellFormat.FormatString = "n2"
        Me.rxCalc_IE.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.rxCalc_IE.Name = "rxCalc_IE"
        Me.rxCalc_IE.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.rxCalc_IE.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.rxCalc_IE.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.CheckedList
        Me.rxCalc_IE.Options.ShowExpressionEditorMenu = True
        Me.rxCalc_IE.Options.ShowUnboundExpressionMenu = True
        Me.rxCalc_IE.ToolTips.HeaderText = "Índice de evolución de prescripciones"
        Me.rxCalc_IE.ToolTips.ValueText = "Índice de evolución de prescripciones"
        Me.rxCalc_IE.TotalCellFormat.FormatString = "n2"
        Me.rxCalc_IE.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.rxCalc_IE.TotalValueFormat.FormatString = "n2"
        Me.rxCalc_IE.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.rxCalc_IE.ValueFormat.FormatString = "n2"
        Me.rxCalc_IE.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.rxCalc_IE.Width = 65
        '
        'colpobl_cod2
        '
        Me.colpobl_cod2.Caption = "Población"
        Me.colpobl_cod2.ColumnEdit = Me.RepositoryItemSearchLookUpEdit5
        Me.colpobl_cod2.FieldName = "pobl_cod"
        Me.colpobl_cod2.Name = "colpobl_cod2"
        Me.colpobl_cod2.Visible = True
        Me.colpobl_cod2.VisibleIndex = 7
        Me.colpobl_cod2.Width = 141
        '
        'RepositoryItemSearchLookUpEdit5
        '
        Me.RepositoryItemSearchLookUpEdit5.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit5.DataSource = Me.VINTERFASEPOBLACIONBindingSource1
        Me.RepositoryItemSearchLookUpEdit5.DisplayMember = "POBLACION"
        Me.RepositoryItemSearchLookUpEdit5.Name = "RepositoryItemSearchLookUpEdit5"
        Me.RepositoryItemSearchLookUpEdit5.PopupView = Me.RepositoryItemSearchLookUpEdit5View
        Me.RepositoryItemSearchLookUpEdit5.ValueMember = "POBL_COD"
        '
        'VINTERFASEPOBLACIONBindingSource1
        '
        Me.VINTERFASEPOBLACIONBindingSource1.DataMember = "V_INTERFASE_POBLACION"
        Me.VINTERFASEPOBLACIONBindingSource1.DataSource = Me.PoblacionDataSet
        '
        'PoblacionDataSet
        '
        Me.PoblacionDataSet.DataSetName = "PoblacionDataSet"
        Me.PoblacionDataSet.EnforceConstraints = False
        Me.PoblacionDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepositoryItemSearchLookUpEdit5View
        '
        Me.RepositoryItemSearchLookUpEdit5View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit5View.Name = "RepositoryItemSearchLookUpEdit5View"
        Me.RepositoryItemSearchLookUpEdit5View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit5View.OptionsView.ShowGroupPanel = False
        '
        'colBrick
        '
        Me.colBrick.Caption = "Bloque territorial"
        Me.colBrick.ColumnEdit = Me.RepositoryItemSearchLookUpEdit6
        Me.colBrick.FieldName = "cod_brick"
        Me.colBrick.Name = "colBrick"
        Me.colBrick.Visible = True
        Me.colBrick.VisibleIndex = 8
        Me.colBrick.Width = 154
        '
        'RepositoryItemSearchLookUpEdit6
        '
        Me.RepositoryItemSearchLookUpEdit6.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit6.DataSource = Me.VAPPBRICKBindingSource
        Me.RepositoryItemSearchLookUpEdit6.DisplayMember = "brick"
        Me.RepositoryItemSearchLookUpEdit6.Name = "RepositoryItemSearchLookUpEdit6"
        Me.RepositoryItemSearchLookUpEdit6.PopupView = Me.RepositoryItemSearchLookUpEdit6View
        Me.RepositoryItemSearchLookUpEdit6.ValueMember = "cod_brick"
        '
        'VAPPBRICKBindingSource
        '
        Me.VAPPBRICKBindingSource.DataMember = "V_APP_BRICK"
        Me.VAPPBRICKBindingSource.DataSource = Me.DS_V_APP_BRICK_PRINC
        '
        'DS_V_APP_BRICK_PRINC
        '
        Me.DS_V_APP_BRICK_PRINC.DataSetName = "DS_V_APP_BRICK_PRINC"
        Me.DS_V_APP_BRICK_PRINC.EnforceConstraints = False
        Me.DS_V_APP_BRICK_PRINC.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepositoryItemSearchLookUpEdit6View
        '
        Me.RepositoryItemSearchLookUpEdit6View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit6View.Name = "RepositoryItemSearchLookUpEdit6View"
        Me.RepositoryItemSearchLookUpEdit6View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit6View.OptionsView.ShowGroupPanel = False
        '
        'colcod_ATC_RX
        '
        Me.colcod_ATC_RX.Caption = "ATC [Sistema de Clasificación Anatómica, Terapéutica y Química]"
        Me.colcod_ATC_RX.ColumnEdit = Me.RepositoryItemSearchLookUpEdit3
        Me.colcod_ATC_RX.FieldName = "id_atc"
        Me.colcod_ATC_RX.Name = "colcod_ATC_RX"
        Me.colcod_ATC_RX.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colcod_ATC_RX.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colcod_ATC_RX.Visible = True
        Me.colcod_ATC_RX.VisibleIndex = 3
        Me.colcod_ATC_RX.Width = 728
        '
        'RepositoryItemSearchLookUpEdit3
        '
        Me.RepositoryItemSearchLookUpEdit3.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit3.DataSource = Me.VCLASIFICACIONATCBindingSource2
        Me.RepositoryItemSearchLookUpEdit3.DisplayMember = "arbol_codigosydescripciones_atc"
        Me.RepositoryItemSearchLookUpEdit3.Name = "RepositoryItemSearchLookUpEdit3"
        Me.RepositoryItemSearchLookUpEdit3.PopupView = Me.GridView24
        Me.RepositoryItemSearchLookUpEdit3.ValueMember = "id_atc"
        '
        'VCLASIFICACIONATCBindingSource2
        '
        Me.VCLASIFICACIONATCBindingSource2.DataMember = "V_CLASIFICACION_ATC"
        Me.VCLASIFICACIONATCBindingSource2.DataSource = Me.DSVCLASIFICACIONATCBindingSource
        '
        'GridView24
        '
        Me.GridView24.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colarbol_codigosydescripciones_atc})
        Me.GridView24.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView24.Name = "GridView24"
        Me.GridView24.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView24.OptionsView.ShowGroupPanel = False
        '
        'colarbol_codigosydescripciones_atc
        '
        Me.colarbol_codigosydescripciones_atc.Caption = "ATC [Sistema de Clasificación Anatómica, Terapéutica y Química]"
        Me.colarbol_codigosydescripciones_atc.FieldName = "arbol_codigosydescripciones_atc"
        Me.colarbol_codigosydescripciones_atc.Name = "colarbol_codigosydescripciones_atc"
        Me.colarbol_codigosydescripciones_atc.Visible = True
        Me.colarbol_codigosydescripciones_atc.VisibleIndex = 0
        '
        'fieldGeneracionPresupuesto_Unidades
        '
        Me.fieldGeneracionPresupuesto_Unidades.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea),DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_Unidades.Appearance.CellTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldGeneracionPresupuesto_Unidades.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Unidades.Appearance.Header.ForeColor = System.Drawing.Color.Navy
        Me.fieldGeneracionPresupuesto_Unidades.Appearance.Header.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Unidades.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldGeneracionPresupuesto_Unidades.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Unidades.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldGeneracionPresupuesto_Unidades.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Unidades.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldGeneracionPresupuesto_Unidades.AreaIndex = 0
        Me.fieldGeneracionPresupuesto_Unidades.Caption = "Presupuesto MTD(U)"
        Me.fieldGeneracionPresupuesto_Unidades.CellFormat.FormatString = "n0"
        Me.fieldGeneracionPresupuesto_Unidades.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldGeneracionPresupuesto_Unidades.DisplayFolder = "Medidas"
        Me.fieldGeneracionPresupuesto_Unidades.FieldName = "unidades"
        Me.fieldGeneracionPresupuesto_Unidades.GrandTotalCellFormat.FormatString = "n0"
        Me.fieldGeneracionPresupuesto_Unidades.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldGeneracionPresupuesto_Unidades.Name = "fieldGeneracionPresupuesto_Unidades"
        Me.fieldGeneracionPresupuesto_Unidades.Options.AllowEdit = False
        Me.fieldGeneracionPresupuesto_Unidades.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_Unidades.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_Unidades.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.CheckedList
        Me.fieldGeneracionPresupuesto_Unidades.TotalCellFormat.FormatString = "n0"
        Me.fieldGeneracionPresupuesto_Unidades.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldGeneracionPresupuesto_Unidades.ValueFormat.FormatString = "n0"
        Me.fieldGeneracionPresupuesto_Unidades.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldGeneracionPresupuesto_Unidades.Width = 112
        '
        'colSegmentosCompetitivosCOD_LINEA
        '
        Me.colSegmentosCompetitivosCOD_LINEA.Caption = "Línea de Negocio"
        Me.colSegmentosCompetitivosCOD_LINEA.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit_V_LINEAS
        Me.colSegmentosCompetitivosCOD_LINEA.FieldName = "COD_LINEA"
        Me.colSegmentosCompetitivosCOD_LINEA.Name = "colSegmentosCompetitivosCOD_LINEA"
        Me.colSegmentosCompetitivosCOD_LINEA.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colSegmentosCompetitivosCOD_LINEA.Visible = True
        Me.colSegmentosCompetitivosCOD_LINEA.VisibleIndex = 1
        Me.colSegmentosCompetitivosCOD_LINEA.Width = 272
        '
        'RepositoryItemCheckedComboBoxEdit_V_LINEAS
        '
        Me.RepositoryItemCheckedComboBoxEdit_V_LINEAS.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_V_LINEAS.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit_V_LINEAS.DataSource = Me.TLINEASBindingSource3
        Me.RepositoryItemCheckedComboBoxEdit_V_LINEAS.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit_V_LINEAS.Name = "RepositoryItemCheckedComboBoxEdit_V_LINEAS"
        Me.RepositoryItemCheckedComboBoxEdit_V_LINEAS.ValueMember = "COD_LINEA"
        '
        'TLINEASBindingSource3
        '
        Me.TLINEASBindingSource3.DataMember = "T_LINEAS"
        Me.TLINEASBindingSource3.DataSource = Me.DS_lineas_ADM
        '
        'DS_lineas_ADM
        '
        Me.DS_lineas_ADM.DataSetName = "DS_lineas_ADM"
        Me.DS_lineas_ADM.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colSegmentosCompetitivosCOD_SEG_AUDITORIA_RX
        '
        Me.colSegmentosCompetitivosCOD_SEG_AUDITORIA_RX.Caption = "Mercado relevante- Auditoría Prescripciones"
        Me.colSegmentosCompetitivosCOD_SEG_AUDITORIA_RX.FieldName = "COD_SEG_AUDITORIA_RX"
        Me.colSegmentosCompetitivosCOD_SEG_AUDITORIA_RX.Name = "colSegmentosCompetitivosCOD_SEG_AUDITORIA_RX"
        Me.colSegmentosCompetitivosCOD_SEG_AUDITORIA_RX.ToolTip = "Establece correspondencia entre el Mercado(Marca-Producto) y el Segmento Competit" &
    "ivo usado en la empresa que gestiona la información de la auditoria de prescripc" &
    "iones."
        Me.colSegmentosCompetitivosCOD_SEG_AUDITORIA_RX.Visible = True
        Me.colSegmentosCompetitivosCOD_SEG_AUDITORIA_RX.VisibleIndex = 2
        Me.colSegmentosCompetitivosCOD_SEG_AUDITORIA_RX.Width = 342
        '
        'colSegmentosCompetitivosCOD_SEG_AUDITORIA_MDO
        '
        Me.colSegmentosCompetitivosCOD_SEG_AUDITORIA_MDO.Caption = "Mercado relevante- Auditoría Mercado"
        Me.colSegmentosCompetitivosCOD_SEG_AUDITORIA_MDO.FieldName = "COD_SEG_AUDITORIA_MDO"
        Me.colSegmentosCompetitivosCOD_SEG_AUDITORIA_MDO.Name = "colSegmentosCompetitivosCOD_SEG_AUDITORIA_MDO"
        Me.colSegmentosCompetitivosCOD_SEG_AUDITORIA_MDO.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colSegmentosCompetitivosCOD_SEG_AUDITORIA_MDO.ToolTip = "Establece correspondencia entre el Mercado(Marca-Producto) y el Segmento Competit" &
    "ivo usado en la empresa que gestiona la información de la auditoria de Ventas"
        Me.colSegmentosCompetitivosCOD_SEG_AUDITORIA_MDO.Visible = True
        Me.colSegmentosCompetitivosCOD_SEG_AUDITORIA_MDO.VisibleIndex = 3
        Me.colSegmentosCompetitivosCOD_SEG_AUDITORIA_MDO.Width = 325
        '
        'colSegmentosCompetitivosESPECIALIDAD_TERAPEUTICA
        '
        Me.colSegmentosCompetitivosESPECIALIDAD_TERAPEUTICA.Caption = "Especialidad terapéutica"
        Me.colSegmentosCompetitivosESPECIALIDAD_TERAPEUTICA.ColumnEdit = Me.RepositoryItemSearchLookUpEditEspecialidadTerapeutica
        Me.colSegmentosCompetitivosESPECIALIDAD_TERAPEUTICA.FieldName = "ESPECIALIDAD_TERAPEUTICA"
        Me.colSegmentosCompetitivosESPECIALIDAD_TERAPEUTICA.Name = "colSegmentosCompetitivosESPECIALIDAD_TERAPEUTICA"
        Me.colSegmentosCompetitivosESPECIALIDAD_TERAPEUTICA.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colSegmentosCompetitivosESPECIALIDAD_TERAPEUTICA.Visible = True
        Me.colSegmentosCompetitivosESPECIALIDAD_TERAPEUTICA.VisibleIndex = 4
        Me.colSegmentosCompetitivosESPECIALIDAD_TERAPEUTICA.Width = 247
        '
        'RepositoryItemSearchLookUpEditEspecialidadTerapeutica
        '
        Me.RepositoryItemSearchLookUpEditEspecialidadTerapeutica.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditEspecialidadTerapeutica.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditEspecialidadTerapeutica.DataSource = Me.VCATALOGOSMOBILEBindingSource
        Me.RepositoryItemSearchLookUpEditEspecialidadTerapeutica.DisplayMember = "Catalog_name"
        Me.RepositoryItemSearchLookUpEditEspecialidadTerapeutica.Name = "RepositoryItemSearchLookUpEditEspecialidadTerapeutica"
        Me.RepositoryItemSearchLookUpEditEspecialidadTerapeutica.PopupView = Me.GridViewEspecialidadTerapeutica
        Me.RepositoryItemSearchLookUpEditEspecialidadTerapeutica.ValueMember = "CatalogID"
        '
        'VCATALOGOSMOBILEBindingSource
        '
        Me.VCATALOGOSMOBILEBindingSource.DataMember = "V_CATALOGOS_MOBILE"
        Me.VCATALOGOSMOBILEBindingSource.DataSource = Me.DS_V_CATALOGOS_MOBILE
        '
        'DS_V_CATALOGOS_MOBILE
        '
        Me.DS_V_CATALOGOS_MOBILE.DataSetName = "DS_V_CATALOGOS_MOBILE"
        Me.DS_V_CATALOGOS_MOBILE.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewEspecialidadTerapeutica
        '
        Me.GridViewEspecialidadTerapeutica.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCatalog_name})
        Me.GridViewEspecialidadTerapeutica.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridViewEspecialidadTerapeutica.Name = "GridViewEspecialidadTerapeutica"
        Me.GridViewEspecialidadTerapeutica.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewEspecialidadTerapeutica.OptionsView.ShowGroupPanel = False
        Me.GridViewEspecialidadTerapeutica.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCatalog_name, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colCatalog_name
        '
        Me.colCatalog_name.FieldName = "Catalog_name"
        Me.colCatalog_name.Name = "colCatalog_name"
        Me.colCatalog_name.OptionsEditForm.Caption = "Especialidad terapéutica:"
        Me.colCatalog_name.Visible = True
        Me.colCatalog_name.VisibleIndex = 0
        '
        'colCOD_PRODUCTO
        '
        Me.colCOD_PRODUCTO.Caption = "Mercado relevante (Línea de negocio)"
        Me.colCOD_PRODUCTO.ColumnEdit = Me.RepositoryItemSearchLookUpEdit_SEGMENTOCOMPETITIVOItem
        Me.colCOD_PRODUCTO.FieldName = "COD_PRODUCTO"
        Me.colCOD_PRODUCTO.Name = "colCOD_PRODUCTO"
        Me.colCOD_PRODUCTO.OptionsEditForm.ColumnSpan = 2
        Me.colCOD_PRODUCTO.OptionsEditForm.UseEditorColRowSpan = False
        Me.colCOD_PRODUCTO.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.colCOD_PRODUCTO.OptionsEditForm.VisibleIndex = 6
        Me.colCOD_PRODUCTO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colCOD_PRODUCTO.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colCOD_PRODUCTO.ToolTip = "Mercado relevante o agrupación de producto al que pertenece el ítem."
        Me.colCOD_PRODUCTO.Visible = True
        Me.colCOD_PRODUCTO.VisibleIndex = 3
        Me.colCOD_PRODUCTO.Width = 244
        '
        'RepositoryItemSearchLookUpEdit_SEGMENTOCOMPETITIVOItem
        '
        Me.RepositoryItemSearchLookUpEdit_SEGMENTOCOMPETITIVOItem.AutoHeight = False
    End Sub

End Class
