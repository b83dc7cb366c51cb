Partial Class frmPharma360Mix
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim PivotGridCustomTotal1 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim PivotGridCustomTotal2 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim PivotGridFormatRule1 As DevExpress.XtraPivotGrid.PivotGridFormatRule = New DevExpress.XtraPivotGrid.PivotGridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim FormatRuleTotalTypeSettings1 As DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings = New DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings()
        Dim PivotGridFormatRule2 As DevExpress.XtraPivotGrid.PivotGridFormatRule = New DevExpress.XtraPivotGrid.PivotGridFormatRule()
        Dim FormatConditionRuleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim FormatRuleTotalTypeSettings2 As DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings = New DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings()
        Dim PivotGridFormatRule3 As DevExpress.XtraPivotGrid.PivotGridFormatRule = New DevExpress.XtraPivotGrid.PivotGridFormatRule()
        Dim FormatConditionRuleExpression3 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim FormatRuleTotalTypeSettings3 As DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings = New DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings()
        Dim PivotGridFormatRule4 As DevExpress.XtraPivotGrid.PivotGridFormatRule = New DevExpress.XtraPivotGrid.PivotGridFormatRule()
        Dim FormatConditionRuleExpression4 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim FormatRuleTotalTypeSettings4 As DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings = New DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings()
        Dim PivotGridFormatRule5 As DevExpress.XtraPivotGrid.PivotGridFormatRule = New DevExpress.XtraPivotGrid.PivotGridFormatRule()
        Dim FormatConditionRuleExpression5 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim FormatRuleTotalTypeSettings5 As DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings = New DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings()
        Dim PivotGridFormatRule6 As DevExpress.XtraPivotGrid.PivotGridFormatRule = New DevExpress.XtraPivotGrid.PivotGridFormatRule()
        Dim FormatConditionRuleExpression6 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim FormatRuleTotalTypeSettings6 As DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings = New DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings()
        Dim PivotGridFormatRule7 As DevExpress.XtraPivotGrid.PivotGridFormatRule = New DevExpress.XtraPivotGrid.PivotGridFormatRule()
        Dim FormatConditionRuleExpression7 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim FormatRuleTotalTypeSettings7 As DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings = New DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings()
        '
        'Calc_fieldP360MIX_SELLOUT_Cump_act_valores
        '
        PivotGridCustomTotal1.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal1})
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.DisplayFolder = "KPIs - Medidas\SellOUT\Valores ($)"
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.GrandTotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Name = "Calc_fieldP360MIX_SELLOUT_Cump_act_valores"
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.ToolTips.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.TotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.TotalValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        '
        'Calc_fieldP360MIX_SELLOUT_Cump_act_unidades
        '
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.AllowedAreas = DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.Cell.BackColor = System.Drawing.Color.LavenderBlush
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.Cell.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.LavenderBlush
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.CellTotal.BackColor = System.Drawing.Color.LavenderBlush
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.CellTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.Header.BackColor = System.Drawing.Color.LavenderBlush
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.Header.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.Value.BackColor = System.Drawing.Color.LavenderBlush
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.Value.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.Value.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.LavenderBlush
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.ValueTotal.BackColor = System.Drawing.Color.LavenderBlush
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.ValueTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Appearance.ValueTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.AreaIndex = 29
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Caption = "[SellOut] %Cump (U) Act"
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.CellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        PivotGridCustomTotal2.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal2})
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.DisplayFolder = "KPIs - Medidas\SellOUT\Unidades (U)"
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.GrandTotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Name = "Calc_fieldP360MIX_SELLOUT_Cump_act_unidades"
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.ToolTips.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.TotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.TotalValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        '
        'PivotGridControlP360MIX
        '
        Me.PivotGridControlP360MIX.Appearance.HeaderArea.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.PivotGridControlP360MIX.Appearance.HeaderArea.BackColor2 = System.Drawing.Color.LightBlue
        Me.PivotGridControlP360MIX.Appearance.HeaderArea.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControlP360MIX.Appearance.HeaderArea.Options.UseBackColor = True
        Me.PivotGridControlP360MIX.Appearance.HeaderArea.Options.UseFont = True
        Me.PivotGridControlP360MIX.AppearancePrint.Cell.ForeColor = System.Drawing.Color.Black
        Me.PivotGridControlP360MIX.AppearancePrint.Cell.Options.UseForeColor = True
        Me.PivotGridControlP360MIX.AppearancePrint.CustomTotalCell.ForeColor = System.Drawing.Color.Black
        Me.PivotGridControlP360MIX.AppearancePrint.CustomTotalCell.Options.UseForeColor = True
        Me.PivotGridControlP360MIX.AppearancePrint.FieldHeader.ForeColor = System.Drawing.Color.Black
        Me.PivotGridControlP360MIX.AppearancePrint.FieldHeader.Options.UseForeColor = True
        Me.PivotGridControlP360MIX.AppearancePrint.FieldValue.ForeColor = System.Drawing.Color.Black
        Me.PivotGridControlP360MIX.AppearancePrint.FieldValue.Options.UseForeColor = True
        Me.PivotGridControlP360MIX.AppearancePrint.FieldValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.PivotGridControlP360MIX.AppearancePrint.FieldValueGrandTotal.Options.UseForeColor = True
        Me.PivotGridControlP360MIX.AppearancePrint.FieldValueTotal.ForeColor = System.Drawing.Color.Black
        Me.PivotGridControlP360MIX.AppearancePrint.FieldValueTotal.Options.UseForeColor = True
        Me.PivotGridControlP360MIX.AppearancePrint.FilterSeparator.ForeColor = System.Drawing.Color.Black
        Me.PivotGridControlP360MIX.AppearancePrint.FilterSeparator.Options.UseForeColor = True
        Me.PivotGridControlP360MIX.AppearancePrint.GrandTotalCell.ForeColor = System.Drawing.Color.Black
        Me.PivotGridControlP360MIX.AppearancePrint.GrandTotalCell.Options.UseForeColor = True
        Me.PivotGridControlP360MIX.AppearancePrint.HeaderGroupLine.ForeColor = System.Drawing.Color.Black
        Me.PivotGridControlP360MIX.AppearancePrint.HeaderGroupLine.Options.UseForeColor = True
        Me.PivotGridControlP360MIX.AppearancePrint.Lines.ForeColor = System.Drawing.Color.Black
        Me.PivotGridControlP360MIX.AppearancePrint.Lines.Options.UseForeColor = True
        Me.PivotGridControlP360MIX.AppearancePrint.TotalCell.ForeColor = System.Drawing.Color.Black
        Me.PivotGridControlP360MIX.AppearancePrint.TotalCell.Options.UseForeColor = True
        Me.PivotGridControlP360MIX.DataSource = Me.SP_GetFactP360MIXBindingSource
        Me.PivotGridControlP360MIX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PivotGridControlP360MIX.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fieldFuente, Me.fieldAnio, Me.fieldP360MIX_FechaOrdMes, Me.fieldP360MIX_Laboratorio, Me.fieldP360MIX_Supervisor, Me.fieldP360MIX_Colaborador, Me.fieldP360MIX_Linea, Me.fieldP360MIX_Segmento, Me.fieldP360MIX_Producto, Me.fieldP360MIX_Region, Me.fieldP360MIX_RX_lab_ant_unidades, Me.fieldP360MIX_RX_lab_act_unidades, Me.fieldP360MIX_RX_mdo_ant_unidades, Me.fieldP360MIX_RX_mdo_act_unidades, Me.Calc_fieldP360MIX_RX_CrecLab_unidades, Me.Calc_fieldP360MIX_RX_CrecMdo_unidades, Me.Calc_fieldP360MIX_RX_MS_ant_unidades, Me.Calc_fieldP360MIX_RX_MS_act_unidades, Me.Calc_fieldP360MIX_RX_IE_unidades, Me.fieldP360MIX_VTA_lab_ant_valores, Me.fieldP360MIX_VTA_lab_act_valores, Me.fieldP360MIX_VTA_mdo_ant_valores, Me.fieldP360MIX_VTA_mdo_act_valores, Me.Calc_fieldP360MIX_VTA_CrecLab_valores, Me.Calc_fieldP360MIX_VTA_CrecMdo_valores, Me.Calc_fieldP360MIX_VTA_MS_ant_valores, Me.Calc_fieldP360MIX_VTA_MS_act_valores, Me.Calc_fieldP360MIX_VTA_IE_valores, Me.fieldP360MIX_VTA_lab_ant_unidades, Me.fieldP360MIX_VTA_lab_act_unidades, Me.fieldP360MIX_VTA_mdo_ant_unidades, Me.fieldP360MIX_VTA_mdo_act_unidades, Me.Calc_fieldP360MIX_VTA_CrecLab_unidades, Me.Calc_fieldP360MIX_VTA_CrecMdo_unidades, Me.Calc_fieldP360MIX_VTA_MS_ant_unidades, Me.Calc_fieldP360MIX_VTA_MS_act_unidades, Me.Calc_fieldP360MIX_VTA_IE_unidades, Me.fieldP360MIX_SELLIN_plan_ant_valores, Me.fieldP360MIX_SELLIN_venta_ant_valores, Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores, Me.fieldP360MIX_SELLIN_plan_act_valores, Me.fieldP360MIX_SELLIN_venta_act_valores, Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores, Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores, Me.fieldP360MIX_SELLIN_plan_ant_unidades, Me.fieldP360MIX_SELLIN_venta_ant_unidades, Me.Calc_fieldP360MIX_SELLIN_Cump_ant_unidades, Me.fieldP360MIX_SELLIN_plan_act_unidades, Me.fieldP360MIX_SELLIN_venta_act_unidades, Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades, Me.Calc_fieldP360MIX_SELLIN_crecimiento_unidades, Me.fieldP360MIX_SELLOUT_plan_ant_valores, Me.fieldP360MIX_SELLOUT_venta_ant_valores, Me.Calc_fieldP360MIX_SELLOUT_Cump_ant_valores, Me.fieldP360MIX_SELLOUT_plan_act_valores, Me.fieldP360MIX_SELLOUT_venta_act_valores, Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores, Me.Calc_fieldP360MIX_SELLOUT_crecimiento_valores, Me.fieldP360MIX_SELLOUT_plan_ant_unidades, Me.fieldP360MIX_SELLOUT_venta_ant_unidades, Me.Calc_fieldP360MIX_SELLOUT_Cump_ant_unidades, Me.fieldP360MIX_SELLOUT_plan_act_unidades, Me.fieldP360MIX_SELLOUT_venta_act_unidades, Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades, Me.Calc_fieldP360MIX_SELLOUT_crecimiento_unidades})
        PivotGridFormatRule1.Measure = Me.Calc_fieldP360MIX_RX_IE_unidades
        PivotGridFormatRule1.Name = "IndiceEvolucionBueno_IEUnidadesRX"
        FormatConditionRuleExpression1.AllowAnimation = DevExpress.Utils.DefaultBoolean.[True]
        FormatConditionRuleExpression1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleExpression1.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        FormatConditionRuleExpression1.Appearance.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
        FormatConditionRuleExpression1.Appearance.Options.UseFont = True
        FormatConditionRuleExpression1.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression1.Expression = "[Calc_fieldP360MIX_RX_IE_unidades] >= 100"
        PivotGridFormatRule1.Rule = FormatConditionRuleExpression1
        PivotGridFormatRule1.Settings = FormatRuleTotalTypeSettings1
        PivotGridFormatRule2.Measure = Me.Calc_fieldP360MIX_VTA_IE_valores
        PivotGridFormatRule2.Name = "IndiceEvolucionBueno_IEValoresMDO"
        FormatConditionRuleExpression2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleExpression2.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        FormatConditionRuleExpression2.Appearance.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
        FormatConditionRuleExpression2.Appearance.Options.UseFont = True
        FormatConditionRuleExpression2.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression2.Expression = "[Calc_fieldP360MIX_VTA_IE_valores] >= 100"
        PivotGridFormatRule2.Rule = FormatConditionRuleExpression2
        PivotGridFormatRule2.Settings = FormatRuleTotalTypeSettings2
        PivotGridFormatRule3.Measure = Me.Calc_fieldP360MIX_VTA_IE_unidades
        PivotGridFormatRule3.Name = "IndiceEvolucionBueno_IEUnidadesMDO"
        FormatConditionRuleExpression3.AllowAnimation = DevExpress.Utils.DefaultBoolean.[True]
        FormatConditionRuleExpression3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleExpression3.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        FormatConditionRuleExpression3.Appearance.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
        FormatConditionRuleExpression3.Appearance.Options.UseFont = True
        FormatConditionRuleExpression3.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression3.Expression = "[Calc_fieldP360MIX_VTA_IE_unidades] >= 100"
        PivotGridFormatRule3.Rule = FormatConditionRuleExpression3
        PivotGridFormatRule3.Settings = FormatRuleTotalTypeSettings3
        PivotGridFormatRule4.Measure = Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores
        PivotGridFormatRule4.Name = "IndiceEvolucionBueno_Calc_fieldP360MIX_SELLIN_Cump_act_valores"
        FormatConditionRuleExpression4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleExpression4.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        FormatConditionRuleExpression4.Appearance.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
        FormatConditionRuleExpression4.Appearance.Options.UseFont = True
        FormatConditionRuleExpression4.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression4.Expression = "[Calc_fieldP360MIX_SELLIN_Cump_act_valores] > 1"
        PivotGridFormatRule4.Rule = FormatConditionRuleExpression4
        PivotGridFormatRule4.Settings = FormatRuleTotalTypeSettings4
        PivotGridFormatRule5.Measure = Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades
        PivotGridFormatRule5.Name = "IndiceEvolucionBueno_Calc_fieldP360MIX_SELLIN_Cump_act_unidades"
        FormatConditionRuleExpression5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleExpression5.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        FormatConditionRuleExpression5.Appearance.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
        FormatConditionRuleExpression5.Appearance.Options.UseFont = True
        FormatConditionRuleExpression5.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression5.Expression = "[Calc_fieldP360MIX_SELLIN_Cump_act_unidades] > 1"
        PivotGridFormatRule5.Rule = FormatConditionRuleExpression5
        PivotGridFormatRule5.Settings = FormatRuleTotalTypeSettings5
        PivotGridFormatRule6.Measure = Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores
        PivotGridFormatRule6.Name = "IndiceEvolucionBueno_Calc_fieldP360MIX_SELLOUT_Cump_act_valores"
        FormatConditionRuleExpression6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleExpression6.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        FormatConditionRuleExpression6.Appearance.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
        FormatConditionRuleExpression6.Appearance.Options.UseFont = True
        FormatConditionRuleExpression6.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression6.Expression = "[Calc_fieldP360MIX_SELLOUT_Cump_act_valores] > 1"
        PivotGridFormatRule6.Rule = FormatConditionRuleExpression6
        PivotGridFormatRule6.Settings = FormatRuleTotalTypeSettings6
        PivotGridFormatRule7.Measure = Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades
        PivotGridFormatRule7.Name = "IndiceEvolucionBueno_Calc_fieldP360MIX_SELLOUT_Cump_act_unidades"
        FormatConditionRuleExpression7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleExpression7.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        FormatConditionRuleExpression7.Appearance.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
        FormatConditionRuleExpression7.Appearance.Options.UseFont = True
        FormatConditionRuleExpression7.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression7.Expression = "[Calc_fieldP360MIX_SELLOUT_Cump_act_unidades] > 1"
        PivotGridFormatRule7.Rule = FormatConditionRuleExpression7
        PivotGridFormatRule7.Settings = FormatRuleTotalTypeSettings7
        Me.PivotGridControlP360MIX.FormatRules.Add(PivotGridFormatRule1)
        Me.PivotGridControlP360MIX.FormatRules.Add(PivotGridFormatRule2)
        Me.PivotGridControlP360MIX.FormatRules.Add(PivotGridFormatRule3)
        Me.PivotGridControlP360MIX.FormatRules.Add(PivotGridFormatRule4)
        Me.PivotGridControlP360MIX.FormatRules.Add(PivotGridFormatRule5)
        Me.PivotGridControlP360MIX.FormatRules.Add(PivotGridFormatRule6)
        Me.PivotGridControlP360MIX.FormatRules.Add(PivotGridFormatRule7)
        Me.PivotGridControlP360MIX.Location = New System.Drawing.Point(0, 0)
        Me.PivotGridControlP360MIX.Name = "PivotGridControlP360MIX"
        Me.PivotGridControlP360MIX.OptionsBehavior.UseAsyncMode = True
        Me.PivotGridControlP360MIX.OptionsCustomization.AllowFilter = False
        Me.PivotGridControlP360MIX.OptionsPrint.UsePrintAppearance = True
        Me.PivotGridControlP360MIX.Size = New System.Drawing.Size(1599, 695)
        Me.PivotGridControlP360MIX.TabIndex = 2
        '
        'SP_GetFactP360MIXBindingSource
        '
        Me.SP_GetFactP360MIXBindingSource.DataMember = "SP_GetFactP360MIX"
        Me.SP_GetFactP360MIXBindingSource.DataSource = Me.DS_SP_GetFactP360MIX
        '
        'DS_SP_GetFactP360MIX
        '
        Me.DS_SP_GetFactP360MIX.DataSetName = "DS_SP_GetFactP360MIX"
        Me.DS_SP_GetFactP360MIX.EnforceConstraints = False
        Me.DS_SP_GetFactP360MIX.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'fieldFuente
        '
        Me.fieldFuente.AllowedAreas = DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea
        Me.fieldFuente.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.fieldFuente.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFuente.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldFuente.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFuente.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldFuente.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFuente.Appearance.Header.BorderColor = System.Drawing.Color.DarkRed
        Me.fieldFuente.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.fieldFuente.Appearance.Header.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.fieldFuente.Appearance.Header.Options.UseBorderColor = True
        Me.fieldFuente.Appearance.Header.Options.UseForeColor = True
        Me.fieldFuente.Appearance.Header.Options.UseImage = True
        Me.fieldFuente.Appearance.Header.Options.UseTextOptions = True
        Me.fieldFuente.Appearance.Header.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.fieldFuente.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.fieldFuente.Appearance.Value.Options.UseForeColor = True
        Me.fieldFuente.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldFuente.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFuente.Appearance.ValueGrandTotal.Options.UseImage = True
        Me.fieldFuente.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldFuente.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFuente.AreaIndex = 0
        Me.fieldFuente.Caption = "Fuente"
        Me.fieldFuente.DisplayFolder = "Fuente"
        Me.fieldFuente.FieldName = "fuente"
        Me.fieldFuente.ImageOptions.ImageIndex = 1
        Me.fieldFuente.Name = "fieldFuente"
        Me.fieldFuente.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFuente.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFuente.SortByAttribute = ""
        Me.fieldFuente.SortBySummaryInfo.CustomTotalSummaryType = New System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType)(DevExpress.Data.PivotGrid.PivotSummaryType.Sum)
        Me.fieldFuente.SortBySummaryInfo.Field = Me.fieldP360MIX_VTA_mdo_act_valores
        Me.fieldFuente.SortBySummaryInfo.FieldName = "dddventas_mdo_act"
        Me.fieldFuente.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldFuente.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.fieldFuente.ToolTips.HeaderText = "teeeexto tooltil"
        Me.fieldFuente.Width = 240
        '
        'fieldP360MIX_VTA_mdo_act_valores
        '
        Me.fieldP360MIX_VTA_mdo_act_valores.AllowedAreas = DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.Cell.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.Cell.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.CellTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.CellTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.Header.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.Header.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.Header.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.Value.BackColor = System.Drawing.Color.AliceBlue
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.Value.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.Value.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.Value.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.ValueTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_mdo_act_valores.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_mdo_act_valores.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldP360MIX_VTA_mdo_act_valores.AreaIndex = 0
        Me.fieldP360MIX_VTA_mdo_act_valores.Caption = "[VTA] Mdo ($) Act"
        Me.fieldP360MIX_VTA_mdo_act_valores.CellFormat.FormatString = "c0"
        Me.fieldP360MIX_VTA_mdo_act_valores.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_VTA_mdo_act_valores.DisplayFolder = "KPIs - Medidas\Auditoría de ventas\Valores ($)\Mercado"
        Me.fieldP360MIX_VTA_mdo_act_valores.FieldName = "auditventas_mdo_act_valores"
        Me.fieldP360MIX_VTA_mdo_act_valores.GrandTotalCellFormat.FormatString = "c0"
        Me.fieldP360MIX_VTA_mdo_act_valores.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_VTA_mdo_act_valores.Name = "fieldP360MIX_VTA_mdo_act_valores"
        Me.fieldP360MIX_VTA_mdo_act_valores.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_VTA_mdo_act_valores.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_VTA_mdo_act_valores.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.fieldP360MIX_VTA_mdo_act_valores.TotalCellFormat.FormatString = "c0"
        Me.fieldP360MIX_VTA_mdo_act_valores.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_VTA_mdo_act_valores.TotalValueFormat.FormatString = "c0"
        Me.fieldP360MIX_VTA_mdo_act_valores.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_VTA_mdo_act_valores.ValueFormat.FormatString = "c0"
        Me.fieldP360MIX_VTA_mdo_act_valores.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        '
        'fieldAnio
        '
        Me.fieldAnio.AllowedAreas = DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea
        Me.fieldAnio.Appearance.Cell.ForeColor = System.Drawing.Color.Blue
        Me.fieldAnio.Appearance.Cell.Options.UseForeColor = True
        Me.fieldAnio.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Blue
        Me.fieldAnio.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldAnio.Appearance.CellTotal.ForeColor = System.Drawing.Color.Blue
        Me.fieldAnio.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldAnio.Appearance.Header.ForeColor = System.Drawing.Color.Blue
        Me.fieldAnio.Appearance.Header.Options.UseForeColor = True
        Me.fieldAnio.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.fieldAnio.Appearance.Value.Options.UseForeColor = True
        Me.fieldAnio.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Blue
        Me.fieldAnio.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldAnio.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Blue
        Me.fieldAnio.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldAnio.AreaIndex = 2
        Me.fieldAnio.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateYear
        Me.fieldAnio.Caption = "Año"
        Me.fieldAnio.CellFormat.FormatString = "yyyy"
        Me.fieldAnio.CellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.fieldAnio.DisplayFolder = "Fecha"
        Me.fieldAnio.FieldName = "fecha_ord"
        Me.fieldAnio.GrandTotalCellFormat.FormatString = "yyyy"
        Me.fieldAnio.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.fieldAnio.Name = "fieldAnio"
        Me.fieldAnio.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldAnio.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldAnio.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldAnio.SortByAttribute = ""
        Me.fieldAnio.SortBySummaryInfo.CustomTotalSummaryType = New System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType)(DevExpress.Data.PivotGrid.PivotSummaryType.Sum)
        Me.fieldAnio.SortBySummaryInfo.Field = Me.fieldP360MIX_VTA_mdo_act_valores
        Me.fieldAnio.SortBySummaryInfo.FieldName = "dddventas_mdo_act"
        Me.fieldAnio.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldAnio.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.fieldAnio.TotalCellFormat.FormatString = "yyyy"
        Me.fieldAnio.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.fieldAnio.TotalValueFormat.FormatString = "0"
        Me.fieldAnio.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldAnio.ValueFormat.FormatString = "0"
        Me.fieldAnio.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldAnio.Width = 80
        '
        'fieldP360MIX_FechaOrdMes
        '
        Me.fieldP360MIX_FechaOrdMes.AllowedAreas = DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea
        Me.fieldP360MIX_FechaOrdMes.Appearance.Cell.ForeColor = System.Drawing.Color.Blue
        Me.fieldP360MIX_FechaOrdMes.Appearance.Cell.Options.UseForeColor = True
        Me.fieldP360MIX_FechaOrdMes.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Blue
        Me.fieldP360MIX_FechaOrdMes.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_FechaOrdMes.Appearance.CellTotal.ForeColor = System.Drawing.Color.Blue
        Me.fieldP360MIX_FechaOrdMes.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldP360MIX_FechaOrdMes.Appearance.Header.ForeColor = System.Drawing.Color.Blue
        Me.fieldP360MIX_FechaOrdMes.Appearance.Header.Options.UseForeColor = True
        Me.fieldP360MIX_FechaOrdMes.Appearance.Value.ForeColor = System.Drawing.Color.Blue
        Me.fieldP360MIX_FechaOrdMes.Appearance.Value.Options.UseForeColor = True
        Me.fieldP360MIX_FechaOrdMes.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Blue
        Me.fieldP360MIX_FechaOrdMes.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_FechaOrdMes.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Blue
        Me.fieldP360MIX_FechaOrdMes.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldP360MIX_FechaOrdMes.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldP360MIX_FechaOrdMes.AreaIndex = 0
        Me.fieldP360MIX_FechaOrdMes.Caption = "Mes"
        Me.fieldP360MIX_FechaOrdMes.CellFormat.FormatString = "MMMM yyyy"
        Me.fieldP360MIX_FechaOrdMes.CellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.fieldP360MIX_FechaOrdMes.DisplayFolder = "Fecha"
        Me.fieldP360MIX_FechaOrdMes.FieldName = "fecha_ord"
        Me.fieldP360MIX_FechaOrdMes.GrandTotalCellFormat.FormatString = "MMMM yyyy"
        Me.fieldP360MIX_FechaOrdMes.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.fieldP360MIX_FechaOrdMes.Name = "fieldP360MIX_FechaOrdMes"
        Me.fieldP360MIX_FechaOrdMes.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_FechaOrdMes.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_FechaOrdMes.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_FechaOrdMes.SortByAttribute = ""
        Me.fieldP360MIX_FechaOrdMes.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldP360MIX_FechaOrdMes.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.fieldP360MIX_FechaOrdMes.TotalCellFormat.FormatString = "MMMM yyyy"
        Me.fieldP360MIX_FechaOrdMes.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.fieldP360MIX_FechaOrdMes.TotalValueFormat.FormatString = "MMMM yyyy"
        Me.fieldP360MIX_FechaOrdMes.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.fieldP360MIX_FechaOrdMes.ValueFormat.FormatString = "MMMM yyyy"
        Me.fieldP360MIX_FechaOrdMes.ValueFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.fieldP360MIX_FechaOrdMes.Width = 80
        '
        'fieldP360MIX_Laboratorio
        '
        Me.fieldP360MIX_Laboratorio.AllowedAreas = DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea
        Me.fieldP360MIX_Laboratorio.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_Laboratorio.Appearance.Cell.Options.UseForeColor = True
        Me.fieldP360MIX_Laboratorio.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_Laboratorio.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Laboratorio.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_Laboratorio.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Laboratorio.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_Laboratorio.Appearance.Header.Options.UseForeColor = True
        Me.fieldP360MIX_Laboratorio.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_Laboratorio.Appearance.Value.Options.UseForeColor = True
        Me.fieldP360MIX_Laboratorio.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_Laboratorio.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Laboratorio.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_Laboratorio.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Laboratorio.AreaIndex = 1
        Me.fieldP360MIX_Laboratorio.Caption = "Laboratorio"
        Me.fieldP360MIX_Laboratorio.DisplayFolder = "Laboratorio"
        Me.fieldP360MIX_Laboratorio.FieldName = "laboratorio"
        Me.fieldP360MIX_Laboratorio.Name = "fieldP360MIX_Laboratorio"
        Me.fieldP360MIX_Laboratorio.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_Laboratorio.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_Laboratorio.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_Laboratorio.SortByAttribute = ""
        Me.fieldP360MIX_Laboratorio.SortBySummaryInfo.CustomTotalSummaryType = New System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType)(DevExpress.Data.PivotGrid.PivotSummaryType.Sum)
        Me.fieldP360MIX_Laboratorio.SortBySummaryInfo.Field = Me.fieldP360MIX_VTA_mdo_act_valores
        Me.fieldP360MIX_Laboratorio.SortBySummaryInfo.FieldName = "dddventas_mdo_act"
        Me.fieldP360MIX_Laboratorio.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldP360MIX_Laboratorio.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.fieldP360MIX_Laboratorio.Width = 130
        '
        'fieldP360MIX_Supervisor
        '
        Me.fieldP360MIX_Supervisor.AllowedAreas = DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea
        Me.fieldP360MIX_Supervisor.Appearance.Cell.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.fieldP360MIX_Supervisor.Appearance.Cell.Options.UseForeColor = True
        Me.fieldP360MIX_Supervisor.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.fieldP360MIX_Supervisor.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Supervisor.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.fieldP360MIX_Supervisor.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Supervisor.Appearance.Header.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.fieldP360MIX_Supervisor.Appearance.Header.Options.UseForeColor = True
        Me.fieldP360MIX_Supervisor.Appearance.Value.ForeColor = System.Drawing.Color.DarkSlateGray
    End Sub

End Class
