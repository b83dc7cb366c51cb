Imports Pharma360.DataBroker
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraBars
Imports DevExpress.XtraScheduler
Imports System.Drawing.Printing
Imports System.Collections.Generic
Imports DevExpress.Office.Utils
Imports DevExpress.XtraBars.TabFormControl
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Search
Imports System.Drawing

Partial Public Class frmPharma360Mix
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim PivotGridCustomTotal15 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim PivotGridCustomTotal16 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim PivotGridCustomTotal17 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        '
        'Calc_fieldP360MIX_VTA_MS_act_unidades
        '
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.Cell.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.Cell.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.Cell.Options.UseBorderColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.CellGrandTotal.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.CellGrandTotal.Options.UseBorderColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.CellTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.CellTotal.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.CellTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.CellTotal.Options.UseBorderColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.Header.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.Header.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.Header.Options.UseBorderColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.Value.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.Value.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.Value.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.Value.Options.UseBorderColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.Value.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.ValueGrandTotal.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.ValueGrandTotal.Options.UseBorderColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.ValueTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.ValueTotal.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.ValueTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.ValueTotal.Options.UseBorderColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Appearance.ValueTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.AreaIndex = 44
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Caption = "[VTA] MS(%) (U) Act"
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.CellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        PivotGridCustomTotal15.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal15})
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.DisplayFolder = "KPIs - Medidas\Auditoría de ventas\Unidades (U)"
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.GrandTotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Name = "Calc_fieldP360MIX_VTA_MS_act_unidades"
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.ToolTips.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.TotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.TotalValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        '
        'fieldP360MIX_SELLIN_plan_ant_valores
        '
        Me.fieldP360MIX_SELLIN_plan_ant_valores.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.Cell.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.Cell.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.Cell.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.Cell.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.CellGrandTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.CellTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.CellTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.Header.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.Header.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.Header.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.Header.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.Value.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.Value.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.Value.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.Value.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.ValueGrandTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.ValueTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_valores.AreaIndex = 7
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Caption = "[SellIn] Plan ($) Ant"
        Me.fieldP360MIX_SELLIN_plan_ant_valores.CellFormat.FormatString = "c0"
        Me.fieldP360MIX_SELLIN_plan_ant_valores.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_SELLIN_plan_ant_valores.DisplayFolder = "KPIs - Medidas\SellIN\Valores ($)"
        Me.fieldP360MIX_SELLIN_plan_ant_valores.FieldName = "sellin_plan_ant_valores"
        Me.fieldP360MIX_SELLIN_plan_ant_valores.GrandTotalCellFormat.FormatString = "c0"
        Me.fieldP360MIX_SELLIN_plan_ant_valores.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Name = "fieldP360MIX_SELLIN_plan_ant_valores"
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_SELLIN_plan_ant_valores.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.fieldP360MIX_SELLIN_plan_ant_valores.TotalCellFormat.FormatString = "c0"
        Me.fieldP360MIX_SELLIN_plan_ant_valores.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_SELLIN_plan_ant_valores.TotalValueFormat.FormatString = "c0"
        Me.fieldP360MIX_SELLIN_plan_ant_valores.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_SELLIN_plan_ant_valores.ValueFormat.FormatString = "c0"
        Me.fieldP360MIX_SELLIN_plan_ant_valores.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        '
        'fieldP360MIX_SELLIN_venta_ant_valores
        '
        Me.fieldP360MIX_SELLIN_venta_ant_valores.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.Cell.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.Cell.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.Cell.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.Cell.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.CellGrandTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.CellTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.CellTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.Header.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.Header.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.Header.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.Header.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.Value.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.Value.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.Value.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.Value.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.ValueGrandTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.ValueTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_venta_ant_valores.AreaIndex = 8
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Caption = "[SellIn] Venta ($) Ant"
        Me.fieldP360MIX_SELLIN_venta_ant_valores.CellFormat.FormatString = "c0"
        Me.fieldP360MIX_SELLIN_venta_ant_valores.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_SELLIN_venta_ant_valores.DisplayFolder = "KPIs - Medidas\SellIN\Valores ($)"
        Me.fieldP360MIX_SELLIN_venta_ant_valores.FieldName = "sellin_vta_ant_valores"
        Me.fieldP360MIX_SELLIN_venta_ant_valores.GrandTotalCellFormat.FormatString = "c0"
        Me.fieldP360MIX_SELLIN_venta_ant_valores.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Name = "fieldP360MIX_SELLIN_venta_ant_valores"
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_SELLIN_venta_ant_valores.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.fieldP360MIX_SELLIN_venta_ant_valores.TotalCellFormat.FormatString = "c0"
        Me.fieldP360MIX_SELLIN_venta_ant_valores.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_SELLIN_venta_ant_valores.TotalValueFormat.FormatString = "c0"
        Me.fieldP360MIX_SELLIN_venta_ant_valores.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_SELLIN_venta_ant_valores.ValueFormat.FormatString = "c0"
        Me.fieldP360MIX_SELLIN_venta_ant_valores.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        '
        'Calc_fieldP360MIX_SELLIN_Cump_ant_valores
        '
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.Cell.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.Cell.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.Cell.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.CellGrandTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.CellTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.CellTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.CellTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.Header.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.Header.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.Header.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.Value.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.Value.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.Value.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.Value.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.ValueGrandTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.ValueTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.ValueTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Appearance.ValueTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.AreaIndex = 9
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Caption = "[SellIn] %Cump ($) Ant"
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.CellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        PivotGridCustomTotal16.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal16})
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.DisplayFolder = "KPIs - Medidas\SellIN\Valores ($)"
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.GrandTotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Name = "Calc_fieldP360MIX_SELLIN_Cump_ant_valores"
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.ToolTips.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.TotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.TotalValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        '
        'fieldP360MIX_SELLIN_plan_act_valores
        '
        Me.fieldP360MIX_SELLIN_plan_act_valores.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.Cell.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.Cell.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.Cell.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.Cell.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.CellGrandTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.CellTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.CellTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.Header.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.Header.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.Header.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.Header.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.Value.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.Value.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.Value.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.Value.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.ValueGrandTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.ValueTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_plan_act_valores.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_plan_act_valores.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldP360MIX_SELLIN_plan_act_valores.AreaIndex = 4
        Me.fieldP360MIX_SELLIN_plan_act_valores.Caption = "[SellIn] Plan ($) Act"
        Me.fieldP360MIX_SELLIN_plan_act_valores.CellFormat.FormatString = "c0"
        Me.fieldP360MIX_SELLIN_plan_act_valores.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_SELLIN_plan_act_valores.DisplayFolder = "KPIs - Medidas\SellIN\Valores ($)"
        Me.fieldP360MIX_SELLIN_plan_act_valores.FieldName = "sellin_plan_act_valores"
        Me.fieldP360MIX_SELLIN_plan_act_valores.GrandTotalCellFormat.FormatString = "c0"
        Me.fieldP360MIX_SELLIN_plan_act_valores.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_SELLIN_plan_act_valores.Name = "fieldP360MIX_SELLIN_plan_act_valores"
        Me.fieldP360MIX_SELLIN_plan_act_valores.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_SELLIN_plan_act_valores.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_SELLIN_plan_act_valores.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.fieldP360MIX_SELLIN_plan_act_valores.TotalCellFormat.FormatString = "c0"
        Me.fieldP360MIX_SELLIN_plan_act_valores.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_SELLIN_plan_act_valores.TotalValueFormat.FormatString = "c0"
        Me.fieldP360MIX_SELLIN_plan_act_valores.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_SELLIN_plan_act_valores.ValueFormat.FormatString = "c0"
        Me.fieldP360MIX_SELLIN_plan_act_valores.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        '
        'fieldP360MIX_SELLIN_venta_act_valores
        '
        Me.fieldP360MIX_SELLIN_venta_act_valores.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.Cell.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.Cell.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.Cell.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.Cell.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.CellGrandTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.CellTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.CellTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.Header.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.Header.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.Header.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.Header.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.Value.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.Value.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.Value.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.Value.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.ValueGrandTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.ValueTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_venta_act_valores.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_venta_act_valores.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldP360MIX_SELLIN_venta_act_valores.AreaIndex = 5
        Me.fieldP360MIX_SELLIN_venta_act_valores.Caption = "[SellIn] Venta ($) Act"
        Me.fieldP360MIX_SELLIN_venta_act_valores.CellFormat.FormatString = "c0"
        Me.fieldP360MIX_SELLIN_venta_act_valores.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_SELLIN_venta_act_valores.DisplayFolder = "KPIs - Medidas\SellIN\Valores ($)"
        Me.fieldP360MIX_SELLIN_venta_act_valores.FieldName = "sellin_vta_act_valores"
        Me.fieldP360MIX_SELLIN_venta_act_valores.GrandTotalCellFormat.FormatString = "c0"
        Me.fieldP360MIX_SELLIN_venta_act_valores.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_SELLIN_venta_act_valores.Name = "fieldP360MIX_SELLIN_venta_act_valores"
        Me.fieldP360MIX_SELLIN_venta_act_valores.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_SELLIN_venta_act_valores.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_SELLIN_venta_act_valores.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.fieldP360MIX_SELLIN_venta_act_valores.TotalCellFormat.FormatString = "c0"
        Me.fieldP360MIX_SELLIN_venta_act_valores.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_SELLIN_venta_act_valores.TotalValueFormat.FormatString = "c0"
        Me.fieldP360MIX_SELLIN_venta_act_valores.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_SELLIN_venta_act_valores.ValueFormat.FormatString = "c0"
        Me.fieldP360MIX_SELLIN_venta_act_valores.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        '
        'Calc_fieldP360MIX_SELLIN_crecimiento_valores
        '
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.Cell.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.Cell.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.Cell.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.CellGrandTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.CellTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.CellTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.CellTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.Header.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.Header.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.Header.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.Value.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.Value.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.Value.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.Value.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.ValueGrandTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.ValueTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.ValueTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Appearance.ValueTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.AreaIndex = 7
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Caption = "[SellIn] (+/-) ($)"
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.CellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        PivotGridCustomTotal17.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal17})
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.DisplayFolder = "KPIs - Medidas\SellIN\Valores ($)"
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.GrandTotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Name = "Calc_fieldP360MIX_SELLIN_crecimiento_valores"
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.ToolTips.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.TotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.TotalValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldP360MIX_SELLIN_plan_ant_unidades
        '
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.Cell.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.Cell.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.Cell.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.CellGrandTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.CellTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.Header.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.Header.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.Header.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.Value.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.Value.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.Value.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.ValueGrandTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.ValueTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.AreaIndex = 10
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Caption = "[SellIn] Plan (U) Ant"
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.CellFormat.FormatString = "n0"
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.DisplayFolder = "KPIs - Medidas\SellIN\Unidades (U)"
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.FieldName = "sellin_plan_ant_unidades"
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.GrandTotalCellFormat.FormatString = "n0"
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Name = "fieldP360MIX_SELLIN_plan_ant_unidades"
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.TotalCellFormat.FormatString = "n0"
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.TotalValueFormat.FormatString = "n0"
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.ValueFormat.FormatString = "n0"
        Me.fieldP360MIX_SELLIN_plan_ant_unidades.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        '
        'fieldP360MIX_SELLIN_venta_ant_unidades
        '
        Me.fieldP360MIX_SELLIN_venta_ant_unidades.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldP360MIX_SELLIN_venta_ant_unidades.Appearance.Cell.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_venta_ant_unidades.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_SELLIN_venta_ant_unidades.Appearance.Cell.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_venta_ant_unidades.Appearance.Cell.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_venta_ant_unidades.Appearance.CellGrandTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_venta_ant_unidades.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_SELLIN_venta_ant_unidades.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_venta_ant_unidades.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_venta_ant_unidades.Appearance.CellTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_venta_ant_unidades.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_SELLIN_venta_ant_unidades.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldP360MIX_SELLIN_venta_ant_unidades.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldP360MIX_SELLIN_venta_ant_unidades.Appearance.Header.BackColor = System.Drawing.SystemColors.HighlightText
        Me.fieldP360MIX_SELLIN_venta_ant_unidades.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_SELLIN_venta_ant_unidades.Appearance.Header.Options.UseBackColor = True
    End Sub

End Class
