Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim PivotGridCustomTotal8 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim ExpressionDataBinding7 As DevExpress.XtraPivotGrid.ExpressionDataBinding = New DevExpress.XtraPivotGrid.ExpressionDataBinding()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim PivotGridCustomTotal9 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim ExpressionDataBinding8 As DevExpress.XtraPivotGrid.ExpressionDataBinding = New DevExpress.XtraPivotGrid.ExpressionDataBinding()
        Dim DataSourceColumnBinding13 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding2 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim PivotGridCustomTotal10 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim ExpressionDataBinding9 As DevExpress.XtraPivotGrid.ExpressionDataBinding = New DevExpress.XtraPivotGrid.ExpressionDataBinding()
        Dim DataSourceColumnBinding14 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding3 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim PivotGridCustomTotal11 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim ExpressionDataBinding10 As DevExpress.XtraPivotGrid.ExpressionDataBinding = New DevExpress.XtraPivotGrid.ExpressionDataBinding()
        Dim PivotGridCustomTotal12 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim ExpressionDataBinding11 As DevExpress.XtraPivotGrid.ExpressionDataBinding = New DevExpress.XtraPivotGrid.ExpressionDataBinding()
        Dim DataSourceColumnBinding15 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding4 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        '
        'PivotGridCustomTotal8
        '
        PivotGridCustomTotal8.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Calc_fieldFactVentas_KPIVALORES.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal8})
        '
        'ExpressionDataBinding7
        '
        ExpressionDataBinding7.Expression = resources.GetString("ExpressionDataBinding3.Expression")
        '
        'Calc_fieldFactVentas_KPIVALORES
        '
        Calc_fieldFactVentas_KPIVALORES.DataBinding = ExpressionDataBinding7
        Calc_fieldFactVentas_KPIVALORES.DisplayFolder = "Medidas\KPIs"
        Calc_fieldFactVentas_KPIVALORES.KPIGraphic = DevExpress.XtraPivotGrid.PivotKPIGraphic.Shapes
        Calc_fieldFactVentas_KPIVALORES.Name = "Calc_fieldFactVentas_KPIVALORES"
        Calc_fieldFactVentas_KPIVALORES.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.True
        Calc_fieldFactVentas_KPIVALORES.Options.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Calc_fieldFactVentas_KPIVALORES.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Calc_fieldFactVentas_KPIVALORES.Options.ShowExpressionEditorMenu = True
        Calc_fieldFactVentas_KPIVALORES.Options.ShowUnboundExpressionMenu = True
        Calc_fieldFactVentas_KPIVALORES.ToolTips.HeaderText = "Key Primay Indicator KPI cumplimiento en ventas valores, ROJO: mal performance(<80" &
    "); AMARILLO: alerta (>=80 y <100); VERDE: cumplimiento logrado(>=100)"
        Calc_fieldFactVentas_KPIVALORES.ToolTips.ValueText = "Key Primay Indicator KPI cumplimiento en ventas valores, ROJO: mal performance(<80" &
    "); AMARILLO: alerta (>=80 y <100); VERDE: cumplimiento logrado(>=100)"
        Calc_fieldFactVentas_KPIVALORES.Width = 46
        '
        'Calc_fieldFactVentas_CRECIMIENTO
        '
        Calc_fieldFactVentas_CRECIMIENTO.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Calc_fieldFactVentas_CRECIMIENTO.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Calc_fieldFactVentas_CRECIMIENTO.Appearance.Cell.ForeColor = System.Drawing.Color.Navy
        Calc_fieldFactVentas_CRECIMIENTO.Appearance.Cell.Options.UseFont = True
        Calc_fieldFactVentas_CRECIMIENTO.Appearance.Cell.Options.UseForeColor = True
        Calc_fieldFactVentas_CRECIMIENTO.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Navy
        Calc_fieldFactVentas_CRECIMIENTO.Appearance.CellGrandTotal.Options.UseForeColor = True
        Calc_fieldFactVentas_CRECIMIENTO.Appearance.CellTotal.ForeColor = System.Drawing.Color.Navy
        Calc_fieldFactVentas_CRECIMIENTO.Appearance.CellTotal.Options.UseForeColor = True
        Calc_fieldFactVentas_CRECIMIENTO.Appearance.Header.ForeColor = System.Drawing.Color.Navy
        Calc_fieldFactVentas_CRECIMIENTO.Appearance.Header.Options.UseForeColor = True
        Calc_fieldFactVentas_CRECIMIENTO.Appearance.Value.ForeColor = System.Drawing.Color.Navy
        Calc_fieldFactVentas_CRECIMIENTO.Appearance.Value.Options.UseForeColor = True
        Calc_fieldFactVentas_CRECIMIENTO.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Navy
        Calc_fieldFactVentas_CRECIMIENTO.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Calc_fieldFactVentas_CRECIMIENTO.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Navy
        Calc_fieldFactVentas_CRECIMIENTO.Appearance.ValueTotal.Options.UseForeColor = True
        Calc_fieldFactVentas_CRECIMIENTO.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Calc_fieldFactVentas_CRECIMIENTO.AreaIndex = 7
        Calc_fieldFactVentas_CRECIMIENTO.Caption = "(+/-) Ventas"
        Calc_fieldFactVentas_CRECIMIENTO.CellFormat.FormatString = "p2"
        Calc_fieldFactVentas_CRECIMIENTO.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        PivotGridCustomTotal9.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Calc_fieldFactVentas_CRECIMIENTO.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal9})
        ExpressionDataBinding8.Expression = "ToDecimal(Iif(Sum([fieldFactVentas_VENTA_ANT]) = 0, 0, Sum([fieldFactVentas_VENTA]" &
    ") / Sum([fieldFactVentas_VENTA_ANT]) - 1))"
        Calc_fieldFactVentas_CRECIMIENTO.DataBinding = ExpressionDataBinding8
        Calc_fieldFactVentas_CRECIMIENTO.DisplayFolder = "Medidas"
        Calc_fieldFactVentas_CRECIMIENTO.GrandTotalCellFormat.FormatString = "p2"
        Calc_fieldFactVentas_CRECIMIENTO.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Calc_fieldFactVentas_CRECIMIENTO.Name = "Calc_fieldFactVentas_CRECIMIENTO"
        Calc_fieldFactVentas_CRECIMIENTO.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.True
        Calc_fieldFactVentas_CRECIMIENTO.Options.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Calc_fieldFactVentas_CRECIMIENTO.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Calc_fieldFactVentas_CRECIMIENTO.Options.ShowExpressionEditorMenu = True
        Calc_fieldFactVentas_CRECIMIENTO.Options.ShowUnboundExpressionMenu = True
        Calc_fieldFactVentas_CRECIMIENTO.ToolTips.HeaderText = "Crecimiento de las ventas (periodo anterior vs periodo actual)."
        Calc_fieldFactVentas_CRECIMIENTO.ToolTips.ValueText = "Crecimiento de las ventas (periodo anterior vs periodo actual)."
        Calc_fieldFactVentas_CRECIMIENTO.TotalCellFormat.FormatString = "p2"
        Calc_fieldFactVentas_CRECIMIENTO.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Calc_fieldFactVentas_CRECIMIENTO.TotalValueFormat.FormatString = "p2"
        Calc_fieldFactVentas_CRECIMIENTO.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Calc_fieldFactVentas_CRECIMIENTO.ValueFormat.FormatString = "p2"
        Calc_fieldFactVentas_CRECIMIENTO.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Calc_fieldFactVentas_CRECIMIENTO.Width = 82
        '
        'fieldFactVentas_PLAN_ANT_MSU
        '
        fieldFactVentas_PLAN_ANT_MSU.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        fieldFactVentas_PLAN_ANT_MSU.Appearance.Cell.BackColor = System.Drawing.Color.MintCream
        fieldFactVentas_PLAN_ANT_MSU.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        fieldFactVentas_PLAN_ANT_MSU.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_PLAN_ANT_MSU.Appearance.Cell.Options.UseBackColor = True
        fieldFactVentas_PLAN_ANT_MSU.Appearance.Cell.Options.UseFont = True
        fieldFactVentas_PLAN_ANT_MSU.Appearance.Cell.Options.UseForeColor = True
        fieldFactVentas_PLAN_ANT_MSU.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.MintCream
        fieldFactVentas_PLAN_ANT_MSU.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_PLAN_ANT_MSU.Appearance.CellGrandTotal.Options.UseBackColor = True
        fieldFactVentas_PLAN_ANT_MSU.Appearance.CellGrandTotal.Options.UseForeColor = True
        fieldFactVentas_PLAN_ANT_MSU.Appearance.CellTotal.BackColor = System.Drawing.Color.MintCream
        fieldFactVentas_PLAN_ANT_MSU.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_PLAN_ANT_MSU.Appearance.CellTotal.Options.UseBackColor = True
        fieldFactVentas_PLAN_ANT_MSU.Appearance.CellTotal.Options.UseForeColor = True
        fieldFactVentas_PLAN_ANT_MSU.Appearance.Header.BackColor = System.Drawing.Color.MintCream
        fieldFactVentas_PLAN_ANT_MSU.Appearance.Header.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_PLAN_ANT_MSU.Appearance.Header.Options.UseBackColor = True
        fieldFactVentas_PLAN_ANT_MSU.Appearance.Header.Options.UseForeColor = True
        fieldFactVentas_PLAN_ANT_MSU.Appearance.Value.BackColor = System.Drawing.Color.MintCream
        fieldFactVentas_PLAN_ANT_MSU.Appearance.Value.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_PLAN_ANT_MSU.Appearance.Value.Options.UseBackColor = True
        fieldFactVentas_PLAN_ANT_MSU.Appearance.Value.Options.UseForeColor = True
        fieldFactVentas_PLAN_ANT_MSU.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.MintCream
        fieldFactVentas_PLAN_ANT_MSU.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_PLAN_ANT_MSU.Appearance.ValueGrandTotal.Options.UseBackColor = True
        fieldFactVentas_PLAN_ANT_MSU.Appearance.ValueGrandTotal.Options.UseForeColor = True
        fieldFactVentas_PLAN_ANT_MSU.Appearance.ValueTotal.BackColor = System.Drawing.Color.MintCream
        fieldFactVentas_PLAN_ANT_MSU.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_PLAN_ANT_MSU.Appearance.ValueTotal.Options.UseBackColor = True
        fieldFactVentas_PLAN_ANT_MSU.Appearance.ValueTotal.Options.UseForeColor = True
        fieldFactVentas_PLAN_ANT_MSU.AreaIndex = 38
        fieldFactVentas_PLAN_ANT_MSU.Caption = "Plan Ant (MUSD)"
        fieldFactVentas_PLAN_ANT_MSU.CellFormat.FormatString = "n10"
        fieldFactVentas_PLAN_ANT_MSU.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        DataSourceColumnBinding13.ColumnName = "valor_plan_msu_ant"
        fieldFactVentas_PLAN_ANT_MSU.DataBinding = DataSourceColumnBinding13
        fieldFactVentas_PLAN_ANT_MSU.DisplayFolder = "Medidas\MUSD"
        fieldFactVentas_PLAN_ANT_MSU.Name = "fieldFactVentas_PLAN_ANT_MSU"
        fieldFactVentas_PLAN_ANT_MSU.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.True
        fieldFactVentas_PLAN_ANT_MSU.Options.AllowSort = DevExpress.Utils.DefaultBoolean.True
        fieldFactVentas_PLAN_ANT_MSU.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        fieldFactVentas_PLAN_ANT_MSU.Visible = False
        '
        'fieldFactVentas_VENTA_ANT_MSU
        '
        fieldFactVentas_VENTA_ANT_MSU.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        fieldFactVentas_VENTA_ANT_MSU.Appearance.Cell.BackColor = System.Drawing.Color.MintCream
        fieldFactVentas_VENTA_ANT_MSU.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        fieldFactVentas_VENTA_ANT_MSU.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_VENTA_ANT_MSU.Appearance.Cell.Options.UseBackColor = True
        fieldFactVentas_VENTA_ANT_MSU.Appearance.Cell.Options.UseFont = True
        fieldFactVentas_VENTA_ANT_MSU.Appearance.Cell.Options.UseForeColor = True
        fieldFactVentas_VENTA_ANT_MSU.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.MintCream
        fieldFactVentas_VENTA_ANT_MSU.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_VENTA_ANT_MSU.Appearance.CellGrandTotal.Options.UseBackColor = True
        fieldFactVentas_VENTA_ANT_MSU.Appearance.CellGrandTotal.Options.UseForeColor = True
        fieldFactVentas_VENTA_ANT_MSU.Appearance.CellTotal.BackColor = System.Drawing.Color.MintCream
        fieldFactVentas_VENTA_ANT_MSU.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_VENTA_ANT_MSU.Appearance.CellTotal.Options.UseBackColor = True
        fieldFactVentas_VENTA_ANT_MSU.Appearance.CellTotal.Options.UseForeColor = True
        fieldFactVentas_VENTA_ANT_MSU.Appearance.Header.BackColor = System.Drawing.Color.MintCream
        fieldFactVentas_VENTA_ANT_MSU.Appearance.Header.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_VENTA_ANT_MSU.Appearance.Header.Options.UseBackColor = True
        fieldFactVentas_VENTA_ANT_MSU.Appearance.Header.Options.UseForeColor = True
        fieldFactVentas_VENTA_ANT_MSU.Appearance.Value.BackColor = System.Drawing.Color.MintCream
        fieldFactVentas_VENTA_ANT_MSU.Appearance.Value.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_VENTA_ANT_MSU.Appearance.Value.Options.UseBackColor = True
        fieldFactVentas_VENTA_ANT_MSU.Appearance.Value.Options.UseForeColor = True
        fieldFactVentas_VENTA_ANT_MSU.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.MintCream
        fieldFactVentas_VENTA_ANT_MSU.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_VENTA_ANT_MSU.Appearance.ValueGrandTotal.Options.UseBackColor = True
        fieldFactVentas_VENTA_ANT_MSU.Appearance.ValueGrandTotal.Options.UseForeColor = True
        fieldFactVentas_VENTA_ANT_MSU.Appearance.ValueTotal.BackColor = System.Drawing.Color.MintCream
        fieldFactVentas_VENTA_ANT_MSU.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_VENTA_ANT_MSU.Appearance.ValueTotal.Options.UseBackColor = True
        fieldFactVentas_VENTA_ANT_MSU.Appearance.ValueTotal.Options.UseForeColor = True
        fieldFactVentas_VENTA_ANT_MSU.AreaIndex = 39
        fieldFactVentas_VENTA_ANT_MSU.Caption = "Venta Ant (MUSD)"
        fieldFactVentas_VENTA_ANT_MSU.CellFormat.FormatString = "n10"
        fieldFactVentas_VENTA_ANT_MSU.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        DataSourceColumnBinding2.ColumnName = "valor_venta_msu_ant"
        fieldFactVentas_VENTA_ANT_MSU.DataBinding = DataSourceColumnBinding2
        fieldFactVentas_VENTA_ANT_MSU.DisplayFolder = "Medidas\MUSD"
        fieldFactVentas_VENTA_ANT_MSU.Name = "fieldFactVentas_VENTA_ANT_MSU"
        fieldFactVentas_VENTA_ANT_MSU.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.True
        fieldFactVentas_VENTA_ANT_MSU.Options.AllowSort = DevExpress.Utils.DefaultBoolean.True
        fieldFactVentas_VENTA_ANT_MSU.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        fieldFactVentas_VENTA_ANT_MSU.Visible = False
        '
        'Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD
        '
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.Cell.BackColor = System.Drawing.Color.MintCream
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.Cell.Options.UseBackColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.Cell.Options.UseFont = True
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.Cell.Options.UseForeColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.MintCream
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.CellGrandTotal.Options.UseBackColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.CellGrandTotal.Options.UseForeColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.CellTotal.BackColor = System.Drawing.Color.MintCream
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.CellTotal.Options.UseBackColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.CellTotal.Options.UseForeColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.Header.BackColor = System.Drawing.Color.MintCream
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.Header.Options.UseBackColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.Header.Options.UseForeColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.Value.BackColor = System.Drawing.Color.MintCream
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.Value.Options.UseBackColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.Value.Options.UseForeColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.MintCream
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.ValueTotal.BackColor = System.Drawing.Color.MintCream
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.ValueTotal.Options.UseBackColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Appearance.ValueTotal.Options.UseForeColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.AreaIndex = 40
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Caption = "%C Ant (MUSD)"
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.CellFormat.FormatString = "p2"
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        PivotGridCustomTotal10.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal10})
        ExpressionDataBinding9.Expression = "Iif(Sum([valor_plan_msu_ant]) = 0, 0, Sum([valor_venta_msu_ant]) / Sum([valor_pl" &
    "an_msu_ant]))"
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.DataBinding = ExpressionDataBinding9
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.DisplayFolder = "Medidas\MUSD"
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.GrandTotalCellFormat.FormatString = "p2"
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Name = "Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD"
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.True
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Options.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Options.ShowExpressionEditorMenu = True
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Options.ShowUnboundExpressionMenu = True
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.TotalCellFormat.FormatString = "p2"
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.TotalValueFormat.FormatString = "p2"
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.ValueFormat.FormatString = "p2"
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Visible = False
        '
        'fieldFactVentas_PLAN_MSU
        '
        fieldFactVentas_PLAN_MSU.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        fieldFactVentas_PLAN_MSU.Appearance.Cell.BackColor = System.Drawing.Color.GhostWhite
        fieldFactVentas_PLAN_MSU.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        fieldFactVentas_PLAN_MSU.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_PLAN_MSU.Appearance.Cell.Options.UseBackColor = True
        fieldFactVentas_PLAN_MSU.Appearance.Cell.Options.UseFont = True
        fieldFactVentas_PLAN_MSU.Appearance.Cell.Options.UseForeColor = True
        fieldFactVentas_PLAN_MSU.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        fieldFactVentas_PLAN_MSU.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_PLAN_MSU.Appearance.CellGrandTotal.Options.UseBackColor = True
        fieldFactVentas_PLAN_MSU.Appearance.CellGrandTotal.Options.UseForeColor = True
        fieldFactVentas_PLAN_MSU.Appearance.CellTotal.BackColor = System.Drawing.Color.GhostWhite
        fieldFactVentas_PLAN_MSU.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_PLAN_MSU.Appearance.CellTotal.Options.UseBackColor = True
        fieldFactVentas_PLAN_MSU.Appearance.CellTotal.Options.UseForeColor = True
        fieldFactVentas_PLAN_MSU.Appearance.Header.BackColor = System.Drawing.Color.GhostWhite
        fieldFactVentas_PLAN_MSU.Appearance.Header.FontStyleDelta = System.Drawing.FontStyle.Italic
        fieldFactVentas_PLAN_MSU.Appearance.Header.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_PLAN_MSU.Appearance.Header.Options.UseBackColor = True
        fieldFactVentas_PLAN_MSU.Appearance.Header.Options.UseForeColor = True
        fieldFactVentas_PLAN_MSU.Appearance.Value.BackColor = System.Drawing.Color.GhostWhite
        fieldFactVentas_PLAN_MSU.Appearance.Value.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_PLAN_MSU.Appearance.Value.Options.UseBackColor = True
        fieldFactVentas_PLAN_MSU.Appearance.Value.Options.UseForeColor = True
        fieldFactVentas_PLAN_MSU.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        fieldFactVentas_PLAN_MSU.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_PLAN_MSU.Appearance.ValueGrandTotal.Options.UseBackColor = True
        fieldFactVentas_PLAN_MSU.Appearance.ValueGrandTotal.Options.UseForeColor = True
        fieldFactVentas_PLAN_MSU.Appearance.ValueTotal.BackColor = System.Drawing.Color.GhostWhite
        fieldFactVentas_PLAN_MSU.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_PLAN_MSU.Appearance.ValueTotal.Options.UseBackColor = True
        fieldFactVentas_PLAN_MSU.Appearance.ValueTotal.Options.UseForeColor = True
        fieldFactVentas_PLAN_MSU.AreaIndex = 41
        fieldFactVentas_PLAN_MSU.Caption = "Plan (MUSD)"
        fieldFactVentas_PLAN_MSU.CellFormat.FormatString = "n10"
        fieldFactVentas_PLAN_MSU.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        DataSourceColumnBinding14.ColumnName = "valor_plan_msu"
        fieldFactVentas_PLAN_MSU.DataBinding = DataSourceColumnBinding14
        fieldFactVentas_PLAN_MSU.DisplayFolder = "Medidas\MUSD"
        fieldFactVentas_PLAN_MSU.Name = "fieldFactVentas_PLAN_MSU"
        fieldFactVentas_PLAN_MSU.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.True
        fieldFactVentas_PLAN_MSU.Options.AllowSort = DevExpress.Utils.DefaultBoolean.True
        fieldFactVentas_PLAN_MSU.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        fieldFactVentas_PLAN_MSU.ToolTips.HeaderText = "[Plan(MUSD) = ((Plan($)/1000]"
        fieldFactVentas_PLAN_MSU.ToolTips.ValueText = "[Plan(MUSD) = ((Plan($)/1000]"
        fieldFactVentas_PLAN_MSU.Visible = False
        fieldFactVentas_PLAN_MSU.Width = 64
        '
        'fieldFactVentas_VENTA_MSU
        '
        fieldFactVentas_VENTA_MSU.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        fieldFactVentas_VENTA_MSU.Appearance.Cell.BackColor = System.Drawing.Color.GhostWhite
        fieldFactVentas_VENTA_MSU.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        fieldFactVentas_VENTA_MSU.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_VENTA_MSU.Appearance.Cell.Options.UseBackColor = True
        fieldFactVentas_VENTA_MSU.Appearance.Cell.Options.UseFont = True
        fieldFactVentas_VENTA_MSU.Appearance.Cell.Options.UseForeColor = True
        fieldFactVentas_VENTA_MSU.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        fieldFactVentas_VENTA_MSU.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_VENTA_MSU.Appearance.CellGrandTotal.Options.UseBackColor = True
        fieldFactVentas_VENTA_MSU.Appearance.CellGrandTotal.Options.UseForeColor = True
        fieldFactVentas_VENTA_MSU.Appearance.CellTotal.BackColor = System.Drawing.Color.GhostWhite
        fieldFactVentas_VENTA_MSU.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_VENTA_MSU.Appearance.CellTotal.Options.UseBackColor = True
        fieldFactVentas_VENTA_MSU.Appearance.CellTotal.Options.UseForeColor = True
        fieldFactVentas_VENTA_MSU.Appearance.Header.BackColor = System.Drawing.Color.GhostWhite
        fieldFactVentas_VENTA_MSU.Appearance.Header.FontStyleDelta = System.Drawing.FontStyle.Italic
        fieldFactVentas_VENTA_MSU.Appearance.Header.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_VENTA_MSU.Appearance.Header.Options.UseBackColor = True
        fieldFactVentas_VENTA_MSU.Appearance.Header.Options.UseForeColor = True
        fieldFactVentas_VENTA_MSU.Appearance.Value.BackColor = System.Drawing.Color.GhostWhite
        fieldFactVentas_VENTA_MSU.Appearance.Value.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_VENTA_MSU.Appearance.Value.Options.UseBackColor = True
        fieldFactVentas_VENTA_MSU.Appearance.Value.Options.UseForeColor = True
        fieldFactVentas_VENTA_MSU.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        fieldFactVentas_VENTA_MSU.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_VENTA_MSU.Appearance.ValueGrandTotal.Options.UseBackColor = True
        fieldFactVentas_VENTA_MSU.Appearance.ValueGrandTotal.Options.UseForeColor = True
        fieldFactVentas_VENTA_MSU.Appearance.ValueTotal.BackColor = System.Drawing.Color.GhostWhite
        fieldFactVentas_VENTA_MSU.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        fieldFactVentas_VENTA_MSU.Appearance.ValueTotal.Options.UseBackColor = True
        fieldFactVentas_VENTA_MSU.Appearance.ValueTotal.Options.UseForeColor = True
        fieldFactVentas_VENTA_MSU.AreaIndex = 42
        fieldFactVentas_VENTA_MSU.Caption = "Venta (MUSD)"
        fieldFactVentas_VENTA_MSU.CellFormat.FormatString = "n10"
        fieldFactVentas_VENTA_MSU.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        DataSourceColumnBinding3.ColumnName = "valor_venta_msu"
        fieldFactVentas_VENTA_MSU.DataBinding = DataSourceColumnBinding3
        fieldFactVentas_VENTA_MSU.DisplayFolder = "Medidas\MUSD"
        fieldFactVentas_VENTA_MSU.Name = "fieldFactVentas_VENTA_MSU"
        fieldFactVentas_VENTA_MSU.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.True
        fieldFactVentas_VENTA_MSU.Options.AllowSort = DevExpress.Utils.DefaultBoolean.True
        fieldFactVentas_VENTA_MSU.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        fieldFactVentas_VENTA_MSU.ToolTips.HeaderText = "Venta (MUSD)=Venta($)/1000"
        fieldFactVentas_VENTA_MSU.ToolTips.ValueText = "Venta (MUSD)=Venta($)/1000"
        fieldFactVentas_VENTA_MSU.Visible = False
        fieldFactVentas_VENTA_MSU.Width = 72
        '
        'Calc_fieldFactVentas_CUMPLIMIENTO_MUSD
        '
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.Cell.BackColor = System.Drawing.Color.GhostWhite
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.Cell.Options.UseBackColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.Cell.Options.UseFont = True
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.Cell.Options.UseForeColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.CellGrandTotal.Options.UseBackColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.CellGrandTotal.Options.UseForeColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.CellTotal.BackColor = System.Drawing.Color.GhostWhite
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.CellTotal.Options.UseBackColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.CellTotal.Options.UseForeColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.Header.BackColor = System.Drawing.Color.GhostWhite
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.Header.Options.UseBackColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.Header.Options.UseForeColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.Value.BackColor = System.Drawing.Color.GhostWhite
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.Value.Options.UseBackColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.Value.Options.UseForeColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.ValueTotal.BackColor = System.Drawing.Color.GhostWhite
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.ValueTotal.Options.UseBackColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Appearance.ValueTotal.Options.UseForeColor = True
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.AreaIndex = 43
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Caption = "%C (MUSD)"
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.CellFormat.FormatString = "p2"
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        PivotGridCustomTotal11.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal11})
        ExpressionDataBinding10.Expression = "Iif(Sum([valor_plan_msu]) = 0, 0, Sum([valor_venta_msu]) / Sum([valor_plan_msu]))"
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.DataBinding = ExpressionDataBinding10
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.DisplayFolder = "Medidas\MUSD"
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.GrandTotalCellFormat.FormatString = "p2"
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Name = "Calc_fieldFactVentas_CUMPLIMIENTO_MUSD"
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.True
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Options.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Options.ShowExpressionEditorMenu = True
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Options.ShowUnboundExpressionMenu = True
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.TotalCellFormat.FormatString = "p2"
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.TotalValueFormat.FormatString = "p2"
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.ValueFormat.FormatString = "p2"
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Visible = False
        Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Width = 64
        '
        'Calc_fieldFactVentas_CRECIMIENTO_MSU
        '
        Calc_fieldFactVentas_CRECIMIENTO_MSU.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Calc_fieldFactVentas_CRECIMIENTO_MSU.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Calc_fieldFactVentas_CRECIMIENTO_MSU.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Calc_fieldFactVentas_CRECIMIENTO_MSU.Appearance.Cell.Options.UseFont = True
        Calc_fieldFactVentas_CRECIMIENTO_MSU.Appearance.Cell.Options.UseForeColor = True
        Calc_fieldFactVentas_CRECIMIENTO_MSU.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Calc_fieldFactVentas_CRECIMIENTO_MSU.Appearance.CellGrandTotal.Options.UseForeColor = True
        Calc_fieldFactVentas_CRECIMIENTO_MSU.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Calc_fieldFactVentas_CRECIMIENTO_MSU.Appearance.CellTotal.Options.UseForeColor = True
        Calc_fieldFactVentas_CRECIMIENTO_MSU.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Calc_fieldFactVentas_CRECIMIENTO_MSU.Appearance.Header.Options.UseForeColor = True
        Calc_fieldFactVentas_CRECIMIENTO_MSU.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Calc_fieldFactVentas_CRECIMIENTO_MSU.Appearance.Value.Options.UseForeColor = True
        Calc_fieldFactVentas_CRECIMIENTO_MSU.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Calc_fieldFactVentas_CRECIMIENTO_MSU.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Calc_fieldFactVentas_CRECIMIENTO_MSU.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Calc_fieldFactVentas_CRECIMIENTO_MSU.Appearance.ValueTotal.Options.UseForeColor = True
        Calc_fieldFactVentas_CRECIMIENTO_MSU.AreaIndex = 44
        Calc_fieldFactVentas_CRECIMIENTO_MSU.Caption = "(+/-) (MUSD)"
        Calc_fieldFactVentas_CRECIMIENTO_MSU.CellFormat.FormatString = "p2"
        Calc_fieldFactVentas_CRECIMIENTO_MSU.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        PivotGridCustomTotal12.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Calc_fieldFactVentas_CRECIMIENTO_MSU.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal12})
        ExpressionDataBinding11.Expression = "Iif(Sum([valor_venta_msu_ant]) = 0, 0, (Sum([valor_venta_msu]) / Sum([valor_venta" &
    "_msu_ant]) - 1))"
        Calc_fieldFactVentas_CRECIMIENTO_MSU.DataBinding = ExpressionDataBinding11
        Calc_fieldFactVentas_CRECIMIENTO_MSU.DisplayFolder = "Medidas\MUSD"
        Calc_fieldFactVentas_CRECIMIENTO_MSU.GrandTotalCellFormat.FormatString = "p2"
        Calc_fieldFactVentas_CRECIMIENTO_MSU.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Calc_fieldFactVentas_CRECIMIENTO_MSU.Name = "Calc_fieldFactVentas_CRECIMIENTO_MSU"
        Calc_fieldFactVentas_CRECIMIENTO_MSU.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.True
        Calc_fieldFactVentas_CRECIMIENTO_MSU.Options.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Calc_fieldFactVentas_CRECIMIENTO_MSU.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Calc_fieldFactVentas_CRECIMIENTO_MSU.Options.ShowExpressionEditorMenu = True
        Calc_fieldFactVentas_CRECIMIENTO_MSU.Options.ShowUnboundExpressionMenu = True
        Calc_fieldFactVentas_CRECIMIENTO_MSU.TotalCellFormat.FormatString = "p2"
        Calc_fieldFactVentas_CRECIMIENTO_MSU.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Calc_fieldFactVentas_CRECIMIENTO_MSU.TotalValueFormat.FormatString = "p2"
        Calc_fieldFactVentas_CRECIMIENTO_MSU.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Calc_fieldFactVentas_CRECIMIENTO_MSU.ValueFormat.FormatString = "p2"
        Calc_fieldFactVentas_CRECIMIENTO_MSU.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Calc_fieldFactVentas_CRECIMIENTO_MSU.Visible = False
        '
        'fieldFactVentas_UNIDADESPLAN
        '
        fieldFactVentas_UNIDADESPLAN.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        fieldFactVentas_UNIDADESPLAN.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        fieldFactVentas_UNIDADESPLAN.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        fieldFactVentas_UNIDADESPLAN.Appearance.Cell.ForeColor = System.Drawing.Color.ForestGreen
        fieldFactVentas_UNIDADESPLAN.Appearance.Cell.Options.UseBackColor = True
        fieldFactVentas_UNIDADESPLAN.Appearance.Cell.Options.UseFont = True
        fieldFactVentas_UNIDADESPLAN.Appearance.Cell.Options.UseForeColor = True
        fieldFactVentas_UNIDADESPLAN.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        fieldFactVentas_UNIDADESPLAN.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.ForestGreen
        fieldFactVentas_UNIDADESPLAN.Appearance.CellGrandTotal.Options.UseBackColor = True
        fieldFactVentas_UNIDADESPLAN.Appearance.CellGrandTotal.Options.UseForeColor = True
        fieldFactVentas_UNIDADESPLAN.Appearance.CellTotal.BackColor = System.Drawing.Color.AliceBlue
        fieldFactVentas_UNIDADESPLAN.Appearance.CellTotal.ForeColor = System.Drawing.Color.ForestGreen
        fieldFactVentas_UNIDADESPLAN.Appearance.CellTotal.Options.UseBackColor = True
        fieldFactVentas_UNIDADESPLAN.Appearance.CellTotal.Options.UseForeColor = True
        fieldFactVentas_UNIDADESPLAN.Appearance.Header.FontStyleDelta = System.Drawing.FontStyle.Italic
        fieldFactVentas_UNIDADESPLAN.Appearance.Header.ForeColor = System.Drawing.Color.ForestGreen
        fieldFactVentas_UNIDADESPLAN.Appearance.Header.Options.UseForeColor = True
        fieldFactVentas_UNIDADESPLAN.Appearance.Value.BackColor = System.Drawing.Color.AliceBlue
        fieldFactVentas_UNIDADESPLAN.Appearance.Value.ForeColor = System.Drawing.Color.ForestGreen
        fieldFactVentas_UNIDADESPLAN.Appearance.Value.Options.UseBackColor = True
        fieldFactVentas_UNIDADESPLAN.Appearance.Value.Options.UseForeColor = True
        fieldFactVentas_UNIDADESPLAN.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        fieldFactVentas_UNIDADESPLAN.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.ForestGreen
        fieldFactVentas_UNIDADESPLAN.Appearance.ValueGrandTotal.Options.UseBackColor = True
        fieldFactVentas_UNIDADESPLAN.Appearance.ValueGrandTotal.Options.UseForeColor = True
        fieldFactVentas_UNIDADESPLAN.Appearance.ValueTotal.BackColor = System.Drawing.Color.AliceBlue
        fieldFactVentas_UNIDADESPLAN.Appearance.ValueTotal.ForeColor = System.Drawing.Color.ForestGreen
        fieldFactVentas_UNIDADESPLAN.Appearance.ValueTotal.Options.UseBackColor = True
        fieldFactVentas_UNIDADESPLAN.Appearance.ValueTotal.Options.UseForeColor = True
        fieldFactVentas_UNIDADESPLAN.AreaIndex = 25
        fieldFactVentas_UNIDADESPLAN.Caption = "Plan (U)"
        fieldFactVentas_UNIDADESPLAN.CellFormat.FormatString = "###,###,##"
        fieldFactVentas_UNIDADESPLAN.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        DataSourceColumnBinding15.ColumnName = "unidades_plan"
        fieldFactVentas_UNIDADESPLAN.DataBinding = DataSourceColumnBinding15
        fieldFactVentas_UNIDADESPLAN.DisplayFolder = "Medidas\Unidades"
        fieldFactVentas_UNIDADESPLAN.Name = "fieldFactVentas_UNIDADESPLAN"
        fieldFactVentas_UNIDADESPLAN.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.True
        fieldFactVentas_UNIDADESPLAN.Options.AllowSort = DevExpress.Utils.DefaultBoolean.True
        fieldFactVentas_UNIDADESPLAN.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        fieldFactVentas_UNIDADESPLAN.ToolTips.HeaderText = "Unidades planificadas para la venta."
        fieldFactVentas_UNIDADESPLAN.ToolTips.ValueText = "Unidades planificadas para la venta."
        fieldFactVentas_UNIDADESPLAN.Width = 53
        '
        'fieldFactVentas_UNIDADESVTA
        '
        fieldFactVentas_UNIDADESVTA.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        fieldFactVentas_UNIDADESVTA.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        fieldFactVentas_UNIDADESVTA.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        fieldFactVentas_UNIDADESVTA.Appearance.Cell.ForeColor = System.Drawing.Color.ForestGreen
        fieldFactVentas_UNIDADESVTA.Appearance.Cell.Options.UseBackColor = True
        fieldFactVentas_UNIDADESVTA.Appearance.Cell.Options.UseFont = True
        fieldFactVentas_UNIDADESVTA.Appearance.Cell.Options.UseForeColor = True
        fieldFactVentas_UNIDADESVTA.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        fieldFactVentas_UNIDADESVTA.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.ForestGreen
        fieldFactVentas_UNIDADESVTA.Appearance.CellGrandTotal.Options.UseBackColor = True
        fieldFactVentas_UNIDADESVTA.Appearance.CellGrandTotal.Options.UseForeColor = True
        fieldFactVentas_UNIDADESVTA.Appearance.CellTotal.BackColor = System.Drawing.Color.AliceBlue
        fieldFactVentas_UNIDADESVTA.Appearance.CellTotal.ForeColor = System.Drawing.Color.ForestGreen
        fieldFactVentas_UNIDADESVTA.Appearance.CellTotal.Options.UseBackColor = True
        fieldFactVentas_UNIDADESVTA.Appearance.CellTotal.Options.UseForeColor = True
        fieldFactVentas_UNIDADESVTA.Appearance.Header.FontStyleDelta = System.Drawing.FontStyle.Italic
        fieldFactVentas_UNIDADESVTA.Appearance.Header.ForeColor = System.Drawing.Color.ForestGreen
        fieldFactVentas_UNIDADESVTA.Appearance.Header.Options.UseForeColor = True
        fieldFactVentas_UNIDADESVTA.Appearance.Value.BackColor = System.Drawing.Color.AliceBlue
        fieldFactVentas_UNIDADESVTA.Appearance.Value.ForeColor = System.Drawing.Color.ForestGreen
        fieldFactVentas_UNIDADESVTA.Appearance.Value.Options.UseBackColor = True
        fieldFactVentas_UNIDADESVTA.Appearance.Value.Options.UseForeColor = True
        fieldFactVentas_UNIDADESVTA.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        fieldFactVentas_UNIDADESVTA.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.ForestGreen
        fieldFactVentas_UNIDADESVTA.Appearance.ValueGrandTotal.Options.UseBackColor = True
        fieldFactVentas_UNIDADESVTA.Appearance.ValueGrandTotal.Options.UseForeColor = True
        fieldFactVentas_UNIDADESVTA.Appearance.ValueTotal.BackColor = System.Drawing.Color.AliceBlue
        fieldFactVentas_UNIDADESVTA.Appearance.ValueTotal.ForeColor = System.Drawing.Color.ForestGreen
        fieldFactVentas_UNIDADESVTA.Appearance.ValueTotal.Options.UseBackColor = True
        fieldFactVentas_UNIDADESVTA.Appearance.ValueTotal.Options.UseForeColor = True
        fieldFactVentas_UNIDADESVTA.AreaIndex = 26
        fieldFactVentas_UNIDADESVTA.Caption = "Venta (U)"
        fieldFactVentas_UNIDADESVTA.CellFormat.FormatString = "###,###,##"
        fieldFactVentas_UNIDADESVTA.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        DataSourceColumnBinding4.ColumnName = "unidades_reales"
        fieldFactVentas_UNIDADESVTA.DataBinding = DataSourceColumnBinding4

    End Sub

End Class
