Partial Class frmPharma360Mix
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim PivotGridCustomTotal1 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim PivotGridCustomTotal2 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim PivotGridCustomTotal3 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim PivotGridCustomTotal4 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim PivotGridCustomTotal5 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim PivotGridCustomTotal6 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        ' 
        ' Calc_fieldP360MIX_RX_MS_ant_unidades
        ' 
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.ValueTotal.BackColor = Color.Ivory
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.ValueTotal.BorderColor = Color.FromArgb(CByte(0), CByte(0), CByte(64))
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.ValueTotal.ForeColor = Color.Black
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.ValueTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.ValueTotal.Options.UseBorderColor = True
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.ValueTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.AreaIndex = 38
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Caption = "[RX] MS(%) Ant"
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.CellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        PivotGridCustomTotal1.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal1})
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.DisplayFolder = "KPIs - Medidas\Auditoría de prescripciones"
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.GrandTotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Name = "Calc_fieldP360MIX_RX_MS_ant_unidades"
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.ToolTips.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.TotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.TotalValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        ' 
        ' Calc_fieldP360MIX_RX_MS_act_unidades
        ' 
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.AllowedAreas = (DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea)
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.Cell.BackColor = Color.Ivory
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.Cell.ForeColor = Color.Black
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.Cell.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.CellGrandTotal.BackColor = Color.Ivory
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.CellGrandTotal.ForeColor = Color.Black
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.CellTotal.BackColor = Color.Ivory
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.CellTotal.ForeColor = Color.Black
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.CellTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.Header.BackColor = Color.Ivory
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.Header.ForeColor = Color.Black
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.Header.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.Value.BackColor = Color.Ivory
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.Value.ForeColor = Color.Black
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.Value.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.Value.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.ValueGrandTotal.BackColor = Color.Ivory
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.ValueGrandTotal.ForeColor = Color.Black
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.ValueTotal.BackColor = Color.Ivory
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.ValueTotal.BorderColor = Color.FromArgb(CByte(0), CByte(0), CByte(64))
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.ValueTotal.ForeColor = Color.Black
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.ValueTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.ValueTotal.Options.UseBorderColor = True
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Appearance.ValueTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.AreaIndex = 11
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Caption = "[RX] MS(%) Act"
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.CellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        PivotGridCustomTotal2.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal2})
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.DisplayFolder = "KPIs - Medidas\Auditoría de prescripciones"
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.GrandTotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Name = "Calc_fieldP360MIX_RX_MS_act_unidades"
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.ToolTips.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.TotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.TotalValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_RX_MS_act_unidades.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        ' 
        ' fieldP360MIX_VTA_lab_ant_valores
        ' 
        Me.fieldP360MIX_VTA_lab_ant_valores.AllowedAreas = (DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea)
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.Cell.BackColor = Color.AliceBlue
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.Cell.ForeColor = Color.Black
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.Cell.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.Cell.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.CellGrandTotal.BackColor = Color.AliceBlue
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.CellGrandTotal.ForeColor = Color.Black
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.CellTotal.BackColor = Color.AliceBlue
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.CellTotal.ForeColor = Color.DodgerBlue
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.Header.BackColor = Color.AliceBlue
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.Header.ForeColor = Color.DodgerBlue
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.Header.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.Header.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.Value.BackColor = Color.AliceBlue
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.Value.ForeColor = Color.DodgerBlue
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.Value.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.Value.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.ValueGrandTotal.BackColor = Color.AliceBlue
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.ValueGrandTotal.ForeColor = Color.DodgerBlue
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.ValueTotal.BackColor = Color.AliceBlue
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.ValueTotal.ForeColor = Color.DodgerBlue
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_lab_ant_valores.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_lab_ant_valores.AreaIndex = 31
        Me.fieldP360MIX_VTA_lab_ant_valores.Caption = "[VTA] Lab ($) Ant"
        Me.fieldP360MIX_VTA_lab_ant_valores.CellFormat.FormatString = "c0"
        Me.fieldP360MIX_VTA_lab_ant_valores.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_VTA_lab_ant_valores.DisplayFolder = "KPIs - Medidas\Auditoría de ventas\Valores ($)\Laboratorio"
        Me.fieldP360MIX_VTA_lab_ant_valores.FieldName = "auditventas_lab_ant_valores"
        Me.fieldP360MIX_VTA_lab_ant_valores.GrandTotalCellFormat.FormatString = "c0"
        Me.fieldP360MIX_VTA_lab_ant_valores.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_VTA_lab_ant_valores.Name = "fieldP360MIX_VTA_lab_ant_valores"
        Me.fieldP360MIX_VTA_lab_ant_valores.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_VTA_lab_ant_valores.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_VTA_lab_ant_valores.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.fieldP360MIX_VTA_lab_ant_valores.TotalCellFormat.FormatString = "c0"
        Me.fieldP360MIX_VTA_lab_ant_valores.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_VTA_lab_ant_valores.TotalValueFormat.FormatString = "c0"
        Me.fieldP360MIX_VTA_lab_ant_valores.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_VTA_lab_ant_valores.ValueFormat.FormatString = "c0"
        Me.fieldP360MIX_VTA_lab_ant_valores.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        ' 
        ' fieldP360MIX_VTA_lab_act_valores
        ' 
        Me.fieldP360MIX_VTA_lab_act_valores.AllowedAreas = (DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea)
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.Cell.BackColor = Color.AliceBlue
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.Cell.ForeColor = Color.Black
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.Cell.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.Cell.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.CellGrandTotal.BackColor = Color.AliceBlue
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.CellGrandTotal.ForeColor = Color.Black
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.CellTotal.BackColor = Color.AliceBlue
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.CellTotal.ForeColor = Color.DodgerBlue
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.Header.BackColor = Color.AliceBlue
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.Header.ForeColor = Color.DodgerBlue
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.Header.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.Header.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.Value.BackColor = Color.AliceBlue
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.Value.ForeColor = Color.DodgerBlue
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.Value.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.Value.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.ValueGrandTotal.BackColor = Color.AliceBlue
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.ValueGrandTotal.ForeColor = Color.DodgerBlue
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.ValueTotal.BackColor = Color.AliceBlue
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.ValueTotal.ForeColor = Color.DodgerBlue
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_lab_act_valores.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_lab_act_valores.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldP360MIX_VTA_lab_act_valores.AreaIndex = 13
        Me.fieldP360MIX_VTA_lab_act_valores.Caption = "[VTA] Lab ($) Act"
        Me.fieldP360MIX_VTA_lab_act_valores.CellFormat.FormatString = "c0"
        Me.fieldP360MIX_VTA_lab_act_valores.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_VTA_lab_act_valores.DisplayFolder = "KPIs - Medidas\Auditoría de ventas\Valores ($)\Laboratorio"
        Me.fieldP360MIX_VTA_lab_act_valores.FieldName = "auditventas_lab_act_valores"
        Me.fieldP360MIX_VTA_lab_act_valores.GrandTotalCellFormat.FormatString = "c0"
        Me.fieldP360MIX_VTA_lab_act_valores.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_VTA_lab_act_valores.Name = "fieldP360MIX_VTA_lab_act_valores"
        Me.fieldP360MIX_VTA_lab_act_valores.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_VTA_lab_act_valores.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_VTA_lab_act_valores.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.fieldP360MIX_VTA_lab_act_valores.TotalCellFormat.FormatString = "c0"
        Me.fieldP360MIX_VTA_lab_act_valores.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_VTA_lab_act_valores.TotalValueFormat.FormatString = "c0"
        Me.fieldP360MIX_VTA_lab_act_valores.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_VTA_lab_act_valores.ValueFormat.FormatString = "c0"
        Me.fieldP360MIX_VTA_lab_act_valores.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        ' 
        ' fieldP360MIX_VTA_mdo_ant_valores
        ' 
        Me.fieldP360MIX_VTA_mdo_ant_valores.AllowedAreas = (DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea)
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.Cell.BackColor = Color.AliceBlue
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.Cell.ForeColor = Color.Black
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.Cell.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.Cell.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.CellGrandTotal.BackColor = Color.AliceBlue
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.CellGrandTotal.ForeColor = Color.Black
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.CellTotal.BackColor = Color.AliceBlue
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.CellTotal.ForeColor = Color.DodgerBlue
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.Header.BackColor = Color.AliceBlue
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.Header.ForeColor = Color.DodgerBlue
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.Header.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.Header.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.Value.BackColor = Color.AliceBlue
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.Value.ForeColor = Color.DodgerBlue
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.Value.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.Value.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.ValueGrandTotal.BackColor = Color.AliceBlue
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.ValueGrandTotal.ForeColor = Color.DodgerBlue
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.ValueTotal.BackColor = Color.AliceBlue
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.ValueTotal.ForeColor = Color.DodgerBlue
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldP360MIX_VTA_mdo_ant_valores.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldP360MIX_VTA_mdo_ant_valores.AreaIndex = 32
        Me.fieldP360MIX_VTA_mdo_ant_valores.Caption = "[VTA] Mdo ($) Ant"
        Me.fieldP360MIX_VTA_mdo_ant_valores.CellFormat.FormatString = "c0"
        Me.fieldP360MIX_VTA_mdo_ant_valores.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_VTA_mdo_ant_valores.DisplayFolder = "KPIs - Medidas\Auditoría de ventas\Valores ($)\Mercado"
        Me.fieldP360MIX_VTA_mdo_ant_valores.FieldName = "auditventas_mdo_ant_valores"
        Me.fieldP360MIX_VTA_mdo_ant_valores.GrandTotalCellFormat.FormatString = "c0"
        Me.fieldP360MIX_VTA_mdo_ant_valores.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_VTA_mdo_ant_valores.Name = "fieldP360MIX_VTA_mdo_ant_valores"
        Me.fieldP360MIX_VTA_mdo_ant_valores.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_VTA_mdo_ant_valores.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_VTA_mdo_ant_valores.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.fieldP360MIX_VTA_mdo_ant_valores.TotalCellFormat.FormatString = "c0"
        Me.fieldP360MIX_VTA_mdo_ant_valores.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_VTA_mdo_ant_valores.TotalValueFormat.FormatString = "c0"
        Me.fieldP360MIX_VTA_mdo_ant_valores.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_VTA_mdo_ant_valores.ValueFormat.FormatString = "c0"
        Me.fieldP360MIX_VTA_mdo_ant_valores.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        ' 
        ' Calc_fieldP360MIX_VTA_CrecLab_valores
        ' 
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.AllowedAreas = (DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea)
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.Cell.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.Cell.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.Cell.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.CellGrandTotal.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.CellGrandTotal.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.CellTotal.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.CellTotal.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.CellTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.Header.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.Header.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.Header.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.Value.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.Value.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.Value.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.Value.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.ValueGrandTotal.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.ValueGrandTotal.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.ValueTotal.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.ValueTotal.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.ValueTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Appearance.ValueTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.AreaIndex = 2
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Caption = "[VTA] (+/-) Lab ($)"
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.CellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        PivotGridCustomTotal3.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal3})
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.DisplayFolder = "KPIs - Medidas\Auditoría de ventas\Valores ($)\Laboratorio"
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.GrandTotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Name = "Calc_fieldP360MIX_VTA_CrecLab_valores"
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.ToolTips.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.TotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.TotalValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        ' 
        ' Calc_fieldP360MIX_VTA_CrecMdo_valores
        ' 
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.AllowedAreas = (DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea)
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.Cell.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.Cell.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.Cell.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.CellGrandTotal.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.CellGrandTotal.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.CellTotal.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.CellTotal.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.CellTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.Header.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.Header.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.Header.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.Value.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.Value.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.Value.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.Value.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.ValueGrandTotal.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.ValueGrandTotal.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.ValueTotal.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.ValueTotal.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.ValueTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Appearance.ValueTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.AreaIndex = 34
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Caption = "[VTA] (+/-) Mdo ($)"
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.CellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        PivotGridCustomTotal4.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal4})
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.DisplayFolder = "KPIs - Medidas\Auditoría de ventas\Valores ($)\Mercado"
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.GrandTotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Name = "Calc_fieldP360MIX_VTA_CrecMdo_valores"
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.ToolTips.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.TotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.TotalValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        ' 
        ' Calc_fieldP360MIX_VTA_MS_ant_valores
        ' 
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.AllowedAreas = (DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea)
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.Cell.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.Cell.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.Cell.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.CellGrandTotal.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.CellGrandTotal.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.CellTotal.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.CellTotal.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.CellTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.Header.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.Header.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.Header.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.Value.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.Value.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.Value.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.Value.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.ValueGrandTotal.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.ValueGrandTotal.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.ValueTotal.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.ValueTotal.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.ValueTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Appearance.ValueTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.AreaIndex = 33
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Caption = "[VTA] MS(%) ($) Ant"
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.CellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        PivotGridCustomTotal5.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal5})
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.DisplayFolder = "KPIs - Medidas\Auditoría de ventas\Valores ($)"
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.GrandTotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Name = "Calc_fieldP360MIX_VTA_MS_ant_valores"
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.ToolTips.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.TotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.TotalValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        ' 
        ' Calc_fieldP360MIX_VTA_MS_act_valores
        ' 
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.AllowedAreas = (DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea)
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.Cell.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.Cell.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.Cell.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.CellGrandTotal.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.CellGrandTotal.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.CellTotal.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.CellTotal.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.CellTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.Header.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.Header.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.Header.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.Value.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.Value.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.Value.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.Value.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.ValueGrandTotal.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.ValueGrandTotal.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.ValueTotal.BackColor = Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.ValueTotal.ForeColor = Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.ValueTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Appearance.ValueTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.AreaIndex = 1
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Caption = "[VTA] MS(%) ($) Act"
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.CellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        PivotGridCustomTotal6.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal6})
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.DisplayFolder = "KPIs - Medidas\Auditoría de ventas\Valores ($)"
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.GrandTotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Name = "Calc_fieldP360MIX_VTA_MS_act_valores"
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.ToolTips.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.TotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_VTA_MS_act_valores.TotalValueFormat.FormatString = "p2"
    End Sub
End Class
