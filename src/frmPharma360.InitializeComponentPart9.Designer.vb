Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim PivotGridCustomTotal3 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim ExpressionDataBinding6 As DevExpress.XtraPivotGrid.ExpressionDataBinding = New DevExpress.XtraPivotGrid.ExpressionDataBinding()
        Dim DataSourceColumnBinding7 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding8 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim PivotGridCustomTotal4 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim ExpressionDataBinding7 As DevExpress.XtraPivotGrid.ExpressionDataBinding = New DevExpress.XtraPivotGrid.ExpressionDataBinding()
        Dim DataSourceColumnBinding11 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding12 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim PivotGridCustomTotal5 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim ExpressionDataBinding8 As DevExpress.XtraPivotGrid.ExpressionDataBinding = New DevExpress.XtraPivotGrid.ExpressionDataBinding()
        Dim DataSourceColumnBinding13 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding14 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        '
        'fieldFactVentas_UNIDADESVTA
        '
        Me.fieldFactVentas_UNIDADESVTA.DisplayFolder = "Medidas\Unidades"
        Me.fieldFactVentas_UNIDADESVTA.Name = "fieldFactVentas_UNIDADESVTA"
        Me.fieldFactVentas_UNIDADESVTA.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_UNIDADESVTA.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_UNIDADESVTA.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.fieldFactVentas_UNIDADESVTA.ToolTips.HeaderText = "Unidades vendidas [ya incluye bonificaciones]."
        Me.fieldFactVentas_UNIDADESVTA.ToolTips.ValueText = "Unidades vendidas [ya incluye bonificaciones]."
        Me.fieldFactVentas_UNIDADESVTA.Width = 62
        '
        'Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES
        '
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.AllowedAreas = (DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea)
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.Cell.ForeColor = System.Drawing.Color.ForestGreen
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.Cell.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.Cell.Options.UseFont = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.CellTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.CellTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.CellTotal.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.Header.FontStyleDelta = System.Drawing.FontStyle.Italic
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.Header.ForeColor = System.Drawing.Color.ForestGreen
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.Value.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.Value.ForeColor = System.Drawing.Color.ForestGreen
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.Value.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.Value.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.ValueTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.ValueTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.ValueTotal.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Appearance.ValueTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.AreaIndex = 27
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Caption = "%C (U)"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.CellFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        PivotGridCustomTotal3.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        PivotGridCustomTotal3.Tag = "1"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal3})
        ExpressionDataBinding6.Expression = "Iif(Sum([unidades_plan]) = 0, 0, Sum([unidades_reales]) / Sum([unidades_plan]))"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.DataBinding = ExpressionDataBinding6
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.DisplayFolder = "Medidas\Unidades"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.GrandTotalCellFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Name = "Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Options.ShowExpressionEditorMenu = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Options.ShowUnboundExpressionMenu = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.ToolTips.HeaderText = "Porcentaje de cumplimiento de la venta en unidades."
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.ToolTips.ValueText = "Porcentaje de cumplimiento de la venta en unidades."
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.TotalCellFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.TotalValueFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.ValueFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES.Width = 44
        '
        'fieldFactVentas_PlanUnidades_MSU
        '
        Me.fieldFactVentas_PlanUnidades_MSU.AllowedAreas = (DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea)
        Me.fieldFactVentas_PlanUnidades_MSU.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_PlanUnidades_MSU.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_PlanUnidades_MSU.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_PlanUnidades_MSU.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_PlanUnidades_MSU.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_PlanUnidades_MSU.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_PlanUnidades_MSU.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_PlanUnidades_MSU.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_PlanUnidades_MSU.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_PlanUnidades_MSU.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_PlanUnidades_MSU.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_PlanUnidades_MSU.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_PlanUnidades_MSU.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_PlanUnidades_MSU.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_PlanUnidades_MSU.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_PlanUnidades_MSU.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_PlanUnidades_MSU.AreaIndex = 35
        Me.fieldFactVentas_PlanUnidades_MSU.Caption = "Plan unid(MSU)"
        Me.fieldFactVentas_PlanUnidades_MSU.CellFormat.FormatString = "n10"
        Me.fieldFactVentas_PlanUnidades_MSU.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        DataSourceColumnBinding7.ColumnName = "plan_unidades_msu_act"
        Me.fieldFactVentas_PlanUnidades_MSU.DataBinding = DataSourceColumnBinding7
        Me.fieldFactVentas_PlanUnidades_MSU.DisplayFolder = "Medidas\MSU"
        Me.fieldFactVentas_PlanUnidades_MSU.Name = "fieldFactVentas_PlanUnidades_MSU"
        Me.fieldFactVentas_PlanUnidades_MSU.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_PlanUnidades_MSU.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_PlanUnidades_MSU.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.fieldFactVentas_PlanUnidades_MSU.Visible = False
        '
        'fieldFactVentas_VentaUnidades_MSU
        '
        Me.fieldFactVentas_VentaUnidades_MSU.AllowedAreas = (DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea)
        Me.fieldFactVentas_VentaUnidades_MSU.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_VentaUnidades_MSU.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_VentaUnidades_MSU.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_VentaUnidades_MSU.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_VentaUnidades_MSU.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_VentaUnidades_MSU.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_VentaUnidades_MSU.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_VentaUnidades_MSU.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_VentaUnidades_MSU.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_VentaUnidades_MSU.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_VentaUnidades_MSU.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_VentaUnidades_MSU.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_VentaUnidades_MSU.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_VentaUnidades_MSU.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_VentaUnidades_MSU.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_VentaUnidades_MSU.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_VentaUnidades_MSU.AreaIndex = 36
        Me.fieldFactVentas_VentaUnidades_MSU.Caption = "Venta unid (MSU)"
        Me.fieldFactVentas_VentaUnidades_MSU.CellFormat.FormatString = "n10"
        Me.fieldFactVentas_VentaUnidades_MSU.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        DataSourceColumnBinding8.ColumnName = "unidades_reales_msu_act"
        Me.fieldFactVentas_VentaUnidades_MSU.DataBinding = DataSourceColumnBinding8
        Me.fieldFactVentas_VentaUnidades_MSU.DisplayFolder = "Medidas\MSU"
        Me.fieldFactVentas_VentaUnidades_MSU.Name = "fieldFactVentas_VentaUnidades_MSU"
        Me.fieldFactVentas_VentaUnidades_MSU.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_VentaUnidades_MSU.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_VentaUnidades_MSU.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.fieldFactVentas_VentaUnidades_MSU.Visible = False
        '
        'Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU
        '
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.AllowedAreas = (DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea)
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.Appearance.Cell.Options.UseFont = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.Appearance.Value.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.Appearance.ValueTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.AreaIndex = 37
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.Caption = "%C Unid(MSU)"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.CellFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        PivotGridCustomTotal4.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal4})
        ExpressionDataBinding7.Expression = "Iif(Sum([plan_unidades_msu_act]) = 0, 0, Sum([unidades_reales_msu_act]) / Sum([pl" & _
    "an_unidades_msu_act]))"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.DataBinding = ExpressionDataBinding7
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.DisplayFolder = "Medidas\MSU"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.GrandTotalCellFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.Name = "Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.Options.ShowExpressionEditorMenu = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.Options.ShowUnboundExpressionMenu = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.TotalCellFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.TotalValueFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.ValueFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.Visible = False
        '
        'fieldFactRotacion_PLAN_ANT
        '
        Me.fieldFactRotacion_PLAN_ANT.AllowedAreas = (DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea)
        Me.fieldFactRotacion_PLAN_ANT.Appearance.Cell.BackColor = System.Drawing.Color.MintCream
        Me.fieldFactRotacion_PLAN_ANT.Appearance.Cell.Options.UseBackColor = True
        Me.fieldFactRotacion_PLAN_ANT.Appearance.Cell.Options.UseFont = True
        Me.fieldFactRotacion_PLAN_ANT.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactRotacion_PLAN_ANT.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.MintCream
        Me.fieldFactRotacion_PLAN_ANT.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldFactRotacion_PLAN_ANT.Appearance.CellGrandTotal.Options.UseFont = True
        Me.fieldFactRotacion_PLAN_ANT.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_PLAN_ANT.Appearance.CellTotal.BackColor = System.Drawing.Color.MintCream
        Me.fieldFactRotacion_PLAN_ANT.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldFactRotacion_PLAN_ANT.Appearance.CellTotal.Options.UseFont = True
        Me.fieldFactRotacion_PLAN_ANT.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_PLAN_ANT.Appearance.Header.BackColor = System.Drawing.Color.MintCream
        Me.fieldFactRotacion_PLAN_ANT.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactRotacion_PLAN_ANT.Appearance.Header.Options.UseBackColor = True
        Me.fieldFactRotacion_PLAN_ANT.Appearance.Header.Options.UseFont = True
        Me.fieldFactRotacion_PLAN_ANT.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactRotacion_PLAN_ANT.Appearance.Value.BackColor = System.Drawing.Color.MintCream
        Me.fieldFactRotacion_PLAN_ANT.Appearance.Value.Options.UseBackColor = True
        Me.fieldFactRotacion_PLAN_ANT.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactRotacion_PLAN_ANT.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.MintCream
        Me.fieldFactRotacion_PLAN_ANT.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldFactRotacion_PLAN_ANT.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_PLAN_ANT.Appearance.ValueTotal.BackColor = System.Drawing.Color.MintCream
        Me.fieldFactRotacion_PLAN_ANT.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldFactRotacion_PLAN_ANT.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_PLAN_ANT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldFactRotacion_PLAN_ANT.AreaIndex = 3
        Me.fieldFactRotacion_PLAN_ANT.Caption = "Plan Ant ($)"
        Me.fieldFactRotacion_PLAN_ANT.CellFormat.FormatString = "c0"
        Me.fieldFactRotacion_PLAN_ANT.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        DataSourceColumnBinding11.ColumnName = "plan_valores_ant"
        Me.fieldFactRotacion_PLAN_ANT.DataBinding = DataSourceColumnBinding11
        Me.fieldFactRotacion_PLAN_ANT.DisplayFolder = "Medidas\Dolares"
        Me.fieldFactRotacion_PLAN_ANT.GrandTotalCellFormat.FormatString = "c0"
        Me.fieldFactRotacion_PLAN_ANT.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_PLAN_ANT.Name = "fieldFactRotacion_PLAN_ANT"
        Me.fieldFactRotacion_PLAN_ANT.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactRotacion_PLAN_ANT.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactRotacion_PLAN_ANT.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.fieldFactRotacion_PLAN_ANT.ToolTips.HeaderText = "Valor planificado ($) de ventas (periodo anterior)."
        Me.fieldFactRotacion_PLAN_ANT.ToolTips.ValueFormat.FormatString = "c0"
        Me.fieldFactRotacion_PLAN_ANT.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_PLAN_ANT.ToolTips.ValueText = "Valor planificado ($) de ventas (periodo anterior)."
        Me.fieldFactRotacion_PLAN_ANT.TotalCellFormat.FormatString = "c0"
        Me.fieldFactRotacion_PLAN_ANT.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_PLAN_ANT.TotalValueFormat.FormatString = "c0"
        Me.fieldFactRotacion_PLAN_ANT.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_PLAN_ANT.ValueFormat.FormatString = "c0"
        Me.fieldFactRotacion_PLAN_ANT.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_PLAN_ANT.Width = 79
        '
        'fieldFactRotacion_VENTA_ANT
        '
        Me.fieldFactRotacion_VENTA_ANT.AllowedAreas = (DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea)
        Me.fieldFactRotacion_VENTA_ANT.Appearance.Cell.BackColor = System.Drawing.Color.MintCream
        Me.fieldFactRotacion_VENTA_ANT.Appearance.Cell.Options.UseBackColor = True
        Me.fieldFactRotacion_VENTA_ANT.Appearance.Cell.Options.UseFont = True
        Me.fieldFactRotacion_VENTA_ANT.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactRotacion_VENTA_ANT.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.MintCream
        Me.fieldFactRotacion_VENTA_ANT.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldFactRotacion_VENTA_ANT.Appearance.CellGrandTotal.Options.UseFont = True
        Me.fieldFactRotacion_VENTA_ANT.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_VENTA_ANT.Appearance.CellTotal.BackColor = System.Drawing.Color.MintCream
        Me.fieldFactRotacion_VENTA_ANT.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldFactRotacion_VENTA_ANT.Appearance.CellTotal.Options.UseFont = True
        Me.fieldFactRotacion_VENTA_ANT.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_VENTA_ANT.Appearance.Header.BackColor = System.Drawing.Color.MintCream
        Me.fieldFactRotacion_VENTA_ANT.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactRotacion_VENTA_ANT.Appearance.Header.Options.UseBackColor = True
        Me.fieldFactRotacion_VENTA_ANT.Appearance.Header.Options.UseFont = True
        Me.fieldFactRotacion_VENTA_ANT.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactRotacion_VENTA_ANT.Appearance.Value.BackColor = System.Drawing.Color.MintCream
        Me.fieldFactRotacion_VENTA_ANT.Appearance.Value.Options.UseBackColor = True
        Me.fieldFactRotacion_VENTA_ANT.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactRotacion_VENTA_ANT.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.MintCream
        Me.fieldFactRotacion_VENTA_ANT.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldFactRotacion_VENTA_ANT.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_VENTA_ANT.Appearance.ValueTotal.BackColor = System.Drawing.Color.MintCream
        Me.fieldFactRotacion_VENTA_ANT.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldFactRotacion_VENTA_ANT.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_VENTA_ANT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldFactRotacion_VENTA_ANT.AreaIndex = 4
        Me.fieldFactRotacion_VENTA_ANT.Caption = "Rotación($) Ant"
        Me.fieldFactRotacion_VENTA_ANT.CellFormat.FormatString = "c0"
        Me.fieldFactRotacion_VENTA_ANT.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        DataSourceColumnBinding12.ColumnName = "venta_valores_ant"
        Me.fieldFactRotacion_VENTA_ANT.DataBinding = DataSourceColumnBinding12
        Me.fieldFactRotacion_VENTA_ANT.DisplayFolder = "Medidas\Dolares"
        Me.fieldFactRotacion_VENTA_ANT.GrandTotalCellFormat.FormatString = "c0"
        Me.fieldFactRotacion_VENTA_ANT.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_VENTA_ANT.Name = "fieldFactRotacion_VENTA_ANT"
        Me.fieldFactRotacion_VENTA_ANT.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactRotacion_VENTA_ANT.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactRotacion_VENTA_ANT.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.fieldFactRotacion_VENTA_ANT.ToolTips.HeaderText = "Venta neta ($) = venta bruta - descuentos (periodo anterior)."
        Me.fieldFactRotacion_VENTA_ANT.ToolTips.ValueFormat.FormatString = "c0"
        Me.fieldFactRotacion_VENTA_ANT.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_VENTA_ANT.ToolTips.ValueText = "Venta neta ($) = venta bruta - descuentos (periodo anterior)."
        Me.fieldFactRotacion_VENTA_ANT.TotalCellFormat.FormatString = "c0"
        Me.fieldFactRotacion_VENTA_ANT.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_VENTA_ANT.TotalValueFormat.FormatString = "c0"
        Me.fieldFactRotacion_VENTA_ANT.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_VENTA_ANT.ValueFormat.FormatString = "c0"
        Me.fieldFactRotacion_VENTA_ANT.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        '
        'Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT
        '
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.AllowedAreas = (DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea)
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Appearance.Cell.BackColor = System.Drawing.Color.MintCream
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Appearance.Cell.Options.UseBackColor = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Appearance.Cell.Options.UseFont = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.MintCream
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Appearance.CellGrandTotal.Options.UseFont = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Appearance.CellTotal.BackColor = System.Drawing.Color.MintCream
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Appearance.CellTotal.Options.UseBackColor = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Appearance.CellTotal.Options.UseFont = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Appearance.Header.BackColor = System.Drawing.Color.MintCream
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Appearance.Header.Options.UseBackColor = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Appearance.Header.Options.UseFont = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Appearance.Value.BackColor = System.Drawing.Color.MintCream
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Appearance.Value.Options.UseBackColor = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Appearance.Value.Options.UseForeColor = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.MintCream
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Appearance.ValueTotal.BackColor = System.Drawing.Color.MintCream
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Appearance.ValueTotal.Options.UseBackColor = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Appearance.ValueTotal.Options.UseForeColor = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.AreaIndex = 5
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Caption = "%C Ant ($)"
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.CellFormat.FormatString = "p2"
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        PivotGridCustomTotal5.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal5})
        ExpressionDataBinding8.Expression = "ToDecimal(Iif(Sum([fieldFactRotacion_PLAN_ANT]) = 0, 0, Sum([fieldFactRotacion_VE" & _
    "NTA_ANT]) / Sum([fieldFactRotacion_PLAN_ANT])))"
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.DataBinding = ExpressionDataBinding8
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.DisplayFolder = "Medidas\Dolares"
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.GrandTotalCellFormat.FormatString = "p2"
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Name = "Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT"
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Options.ShowExpressionEditorMenu = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Options.ShowUnboundExpressionMenu = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.ToolTips.HeaderText = "Porcentaje de cumplimiento de la venta en valores (periodo anterior)."
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.ToolTips.ValueText = "Porcentaje de cumplimiento de la venta en valores (periodo anterior)."
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.TotalCellFormat.FormatString = "p2"
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.TotalValueFormat.FormatString = "p2"
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.ValueFormat.FormatString = "p2"
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT.Width = 75
        '
        'fieldFactRotacion_PLAN
        '
        Me.fieldFactRotacion_PLAN.AllowedAreas = (DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea)
        Me.fieldFactRotacion_PLAN.Appearance.Cell.BackColor = System.Drawing.Color.GhostWhite
        Me.fieldFactRotacion_PLAN.Appearance.Cell.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactRotacion_PLAN.Appearance.Cell.Options.UseBackColor = True
        Me.fieldFactRotacion_PLAN.Appearance.Cell.Options.UseFont = True
        Me.fieldFactRotacion_PLAN.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactRotacion_PLAN.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.fieldFactRotacion_PLAN.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactRotacion_PLAN.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldFactRotacion_PLAN.Appearance.CellGrandTotal.Options.UseFont = True
        Me.fieldFactRotacion_PLAN.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_PLAN.Appearance.CellTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.fieldFactRotacion_PLAN.Appearance.CellTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactRotacion_PLAN.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldFactRotacion_PLAN.Appearance.CellTotal.Options.UseFont = True
        Me.fieldFactRotacion_PLAN.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_PLAN.Appearance.Header.BackColor = System.Drawing.Color.GhostWhite
        Me.fieldFactRotacion_PLAN.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactRotacion_PLAN.Appearance.Header.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactRotacion_PLAN.Appearance.Header.Options.UseBackColor = True
        Me.fieldFactRotacion_PLAN.Appearance.Header.Options.UseFont = True
        Me.fieldFactRotacion_PLAN.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactRotacion_PLAN.Appearance.Value.BackColor = System.Drawing.Color.GhostWhite
        Me.fieldFactRotacion_PLAN.Appearance.Value.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactRotacion_PLAN.Appearance.Value.Options.UseBackColor = True
        Me.fieldFactRotacion_PLAN.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactRotacion_PLAN.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.fieldFactRotacion_PLAN.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactRotacion_PLAN.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldFactRotacion_PLAN.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_PLAN.Appearance.ValueTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.fieldFactRotacion_PLAN.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactRotacion_PLAN.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldFactRotacion_PLAN.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_PLAN.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldFactRotacion_PLAN.AreaIndex = 6
        Me.fieldFactRotacion_PLAN.Caption = "Plan ($)"
        Me.fieldFactRotacion_PLAN.CellFormat.FormatString = "c0"
        Me.fieldFactRotacion_PLAN.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        DataSourceColumnBinding13.ColumnName = "plan_valores"
        Me.fieldFactRotacion_PLAN.DataBinding = DataSourceColumnBinding13
        Me.fieldFactRotacion_PLAN.DisplayFolder = "Medidas\Dolares"
        Me.fieldFactRotacion_PLAN.GrandTotalCellFormat.FormatString = "c0"
        Me.fieldFactRotacion_PLAN.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_PLAN.Name = "fieldFactRotacion_PLAN"
        Me.fieldFactRotacion_PLAN.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactRotacion_PLAN.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactRotacion_PLAN.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.fieldFactRotacion_PLAN.ToolTips.HeaderText = "Valor planificado ($) de ventas."
        Me.fieldFactRotacion_PLAN.ToolTips.ValueFormat.FormatString = "c0"
        Me.fieldFactRotacion_PLAN.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_PLAN.ToolTips.ValueText = "Valor planificado ($) de ventas."
        Me.fieldFactRotacion_PLAN.TotalCellFormat.FormatString = "c0"
        Me.fieldFactRotacion_PLAN.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_PLAN.TotalValueFormat.FormatString = "c0"
        Me.fieldFactRotacion_PLAN.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_PLAN.ValueFormat.FormatString = "c0"
        Me.fieldFactRotacion_PLAN.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_PLAN.Width = 56
        '
        'fieldFactRotacion_VENTA
        '
        Me.fieldFactRotacion_VENTA.AllowedAreas = (DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea)
        Me.fieldFactRotacion_VENTA.Appearance.Cell.BackColor = System.Drawing.Color.GhostWhite
        Me.fieldFactRotacion_VENTA.Appearance.Cell.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactRotacion_VENTA.Appearance.Cell.Options.UseBackColor = True
        Me.fieldFactRotacion_VENTA.Appearance.Cell.Options.UseFont = True
        Me.fieldFactRotacion_VENTA.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactRotacion_VENTA.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.fieldFactRotacion_VENTA.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactRotacion_VENTA.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldFactRotacion_VENTA.Appearance.CellGrandTotal.Options.UseFont = True
        Me.fieldFactRotacion_VENTA.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_VENTA.Appearance.CellTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.fieldFactRotacion_VENTA.Appearance.CellTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactRotacion_VENTA.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldFactRotacion_VENTA.Appearance.CellTotal.Options.UseFont = True
        Me.fieldFactRotacion_VENTA.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_VENTA.Appearance.Header.BackColor = System.Drawing.Color.GhostWhite
        Me.fieldFactRotacion_VENTA.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactRotacion_VENTA.Appearance.Header.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactRotacion_VENTA.Appearance.Header.Options.UseBackColor = True
        Me.fieldFactRotacion_VENTA.Appearance.Header.Options.UseFont = True
        Me.fieldFactRotacion_VENTA.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactRotacion_VENTA.Appearance.Value.BackColor = System.Drawing.Color.GhostWhite
        Me.fieldFactRotacion_VENTA.Appearance.Value.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactRotacion_VENTA.Appearance.Value.Options.UseBackColor = True
        Me.fieldFactRotacion_VENTA.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactRotacion_VENTA.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.fieldFactRotacion_VENTA.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactRotacion_VENTA.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldFactRotacion_VENTA.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_VENTA.Appearance.ValueTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.fieldFactRotacion_VENTA.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactRotacion_VENTA.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldFactRotacion_VENTA.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_VENTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldFactRotacion_VENTA.AreaIndex = 7
        Me.fieldFactRotacion_VENTA.Caption = "Rotación ($)"
        Me.fieldFactRotacion_VENTA.CellFormat.FormatString = "c0"
        Me.fieldFactRotacion_VENTA.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        DataSourceColumnBinding14.ColumnName = "venta_valores"
        Me.fieldFactRotacion_VENTA.DataBinding = DataSourceColumnBinding14
        Me.fieldFactRotacion_VENTA.DisplayFolder = "Medidas\Dolares"
        Me.fieldFactRotacion_VENTA.GrandTotalCellFormat.FormatString = "c0"
        Me.fieldFactRotacion_VENTA.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_VENTA.Name = "fieldFactRotacion_VENTA"
        Me.fieldFactRotacion_VENTA.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactRotacion_VENTA.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactRotacion_VENTA.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.fieldFactRotacion_VENTA.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldFactRotacion_VENTA.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.fieldFactRotacion_VENTA.ToolTips.HeaderText = "Venta neta ($) = venta bruta - descuentos."
        Me.fieldFactRotacion_VENTA.ToolTips.ValueFormat.FormatString = "c0"
        Me.fieldFactRotacion_VENTA.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_VENTA.ToolTips.ValueText = "Venta neta ($) = venta bruta - descuentos."
        Me.fieldFactRotacion_VENTA.TotalCellFormat.FormatString = "c0"
        Me.fieldFactRotacion_VENTA.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_VENTA.TotalValueFormat.FormatString = "c0"
        Me.fieldFactRotacion_VENTA.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_VENTA.ValueFormat.FormatString = "c0"
        Me.fieldFactRotacion_VENTA.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_VENTA.Width = 81
        '
        'Calc_fieldFactRotacion_CUMPLIMIENTOVALORES
        '
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.AllowedAreas = (DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea)
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Appearance.Cell.BackColor = System.Drawing.Color.GhostWhite
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Appearance.Cell.ForeColor = System.Drawing.Color.Navy
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Appearance.Cell.Options.UseBackColor = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Appearance.Cell.Options.UseFont = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Appearance.CellGrandTotal.Options.UseFont = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Appearance.CellTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Appearance.CellTotal.ForeColor = System.Drawing.Color.Navy
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Appearance.CellTotal.Options.UseBackColor = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Appearance.CellTotal.Options.UseFont = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Appearance.Header.BackColor = System.Drawing.Color.GhostWhite
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Appearance.Header.ForeColor = System.Drawing.Color.Navy
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Appearance.Header.Options.UseBackColor = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Appearance.Header.Options.UseFont = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Appearance.Value.BackColor = System.Drawing.Color.GhostWhite
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Appearance.Value.ForeColor = System.Drawing.Color.Navy
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Appearance.Value.Options.UseBackColor = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Appearance.Value.Options.UseFont = True
        Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES.Appearance.Value.Options.UseForeColor = True
    End Sub

End Class
