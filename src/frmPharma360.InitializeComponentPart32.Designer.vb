Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraSpreadsheet.Commands.Internal
Imports DevExpress.Dashboard
Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit.Mathml
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.DataAccess.Native
Imports DevExpress.XtraGauges.Core.Drawing
Imports DevExpress.Office
Imports DevExpress.XtraCharts.FinancialIndicators.Native
Imports DevExpress.PivotGrid
Imports DevExpress.XtraPivotGrid
Imports DevExpress.Utils
Imports DevExpress.Export.Xl
Imports CrystalDecisions.CrystalReports.Engine
Imports Seguridad
Imports CrystalDecisions.ReportSource
Imports DevExpress.XtraBars.Controls
Imports DevExpress.XtraRichEdit.Fields
Imports DevExpress.XtraCharts.Native
Imports DevExpress.XtraGrid.Columns
Imports PharmaKPI

Partial Public Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart32()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim percentOfTotalBinding1 As DevExpress.XtraPivotGrid.PercentOfTotalBinding = New DevExpress.XtraPivotGrid.PercentOfTotalBinding()
        Dim dataSourceColumnBinding1 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim percentOfTotalBinding2 As DevExpress.XtraPivotGrid.PercentOfTotalBinding = New DevExpress.XtraPivotGrid.PercentOfTotalBinding()
        Dim dataSourceColumnBinding2 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim pivotGridCustomTotal1 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim expressionDataBinding1 As DevExpress.XtraPivotGrid.ExpressionDataBinding = New DevExpress.XtraPivotGrid.ExpressionDataBinding()
        Dim pivotGridCustomTotal2 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim expressionDataBinding2 As DevExpress.XtraPivotGrid.ExpressionDataBinding = New DevExpress.XtraPivotGrid.ExpressionDataBinding()
        Dim pivotGridCustomTotal3 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim expressionDataBinding3 As DevExpress.XtraPivotGrid.ExpressionDataBinding = New DevExpress.XtraPivotGrid.ExpressionDataBinding()
        Dim pivotGridCustomTotal4 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim expressionDataBinding4 As DevExpress.XtraPivotGrid.ExpressionDataBinding = New DevExpress.XtraPivotGrid.ExpressionDataBinding()
        Dim percentOfTotalBinding3 As DevExpress.XtraPivotGrid.PercentOfTotalBinding = New DevExpress.XtraPivotGrid.PercentOfTotalBinding()
        Dim dataSourceColumnBinding3 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim percentOfTotalBinding4 As DevExpress.XtraPivotGrid.PercentOfTotalBinding = New DevExpress.XtraPivotGrid.PercentOfTotalBinding()
        Dim dataSourceColumnBinding4 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        CType(Me.auditVtas_calc_Peso_Valores_lab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.auditVtas_calc_Peso_Valores_mdo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.auditVtas_calc_Crecimiento_Unidades_lab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.auditVtas_calc_Crecimiento_Unidades_mdo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.auditVtas_calc_MarketShare_Unidades_ant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.auditVtas_calc_MarketShare_Unidades_act, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.auditVtas_calc_Peso_Unidades_lab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.auditVtas_calc_Peso_Unidades_mdo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtp_PresentacionesDDD.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.BindingNavigator18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator18.SuspendLayout()
        Me.SuspendLayout()
        '
        'auditVtas_calc_Peso_Valores_lab
        '
        Me.auditVtas_calc_Peso_Valores_lab.CellFormat.FormatString = "p2"
        Me.auditVtas_calc_Peso_Valores_lab.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        percentOfTotalBinding1.PartitioningCriteria = DevExpress.XtraPivotGrid.CalculationPartitioningCriteria.TopLevel
        dataSourceColumnBinding1.ColumnName = "ventas_lab_act"
        percentOfTotalBinding1.Source = dataSourceColumnBinding1
        Me.auditVtas_calc_Peso_Valores_lab.DataBinding = percentOfTotalBinding1
        Me.auditVtas_calc_Peso_Valores_lab.DisplayFolder = "Medidas\Peso"
        Me.auditVtas_calc_Peso_Valores_lab.GrandTotalCellFormat.FormatString = "p2"
        Me.auditVtas_calc_Peso_Valores_lab.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_calc_Peso_Valores_lab.Name = "auditVtas_calc_Peso_Valores_lab"
        Me.auditVtas_calc_Peso_Valores_lab.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_calc_Peso_Valores_lab.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.auditVtas_calc_Peso_Valores_lab.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.CheckedList
        Me.auditVtas_calc_Peso_Valores_lab.Options.ShowExpressionEditorMenu = True
        Me.auditVtas_calc_Peso_Valores_lab.Options.ShowUnboundExpressionMenu = True
        Me.auditVtas_calc_Peso_Valores_lab.ToolTips.HeaderText = "Peso relativo de ventas laboratorio en valores ($)."
        Me.auditVtas_calc_Peso_Valores_lab.ToolTips.ValueText = "Peso relativo de ventas laboratorio en valores ($)."
        Me.auditVtas_calc_Peso_Valores_lab.TotalCellFormat.FormatString = "p2"
        Me.auditVtas_calc_Peso_Valores_lab.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_calc_Peso_Valores_lab.TotalValueFormat.FormatString = "p2"
        Me.auditVtas_calc_Peso_Valores_lab.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_calc_Peso_Valores_lab.ValueFormat.FormatString = "p2"
        Me.auditVtas_calc_Peso_Valores_lab.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_calc_Peso_Valores_lab.Visible = False
        Me.auditVtas_calc_Peso_Valores_lab.Width = 85
        '
        'auditVtas_calc_Peso_Valores_mdo
        '
        Me.auditVtas_calc_Peso_Valores_mdo.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.Cell.BackColor = System.Drawing.Color.LavenderBlush
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.Cell.Options.UseBackColor = True
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.LavenderBlush
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.CellTotal.BackColor = System.Drawing.Color.LavenderBlush
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.CellTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.Header.BackColor = System.Drawing.Color.LavenderBlush
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.Header.Options.UseBackColor = True
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.Value.BackColor = System.Drawing.Color.LavenderBlush
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.Value.Options.UseBackColor = True
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.LavenderBlush
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.ValueTotal.BackColor = System.Drawing.Color.LavenderBlush
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.ValueTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Peso_Valores_mdo.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Peso_Valores_mdo.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.auditVtas_calc_Peso_Valores_mdo.AreaIndex = 9
        Me.auditVtas_calc_Peso_Valores_mdo.Caption = "↓Peso Mdo ($)"
        Me.auditVtas_calc_Peso_Valores_mdo.CellFormat.FormatString = "p2"
        Me.auditVtas_calc_Peso_Valores_mdo.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        percentOfTotalBinding2.PartitioningCriteria = DevExpress.XtraPivotGrid.CalculationPartitioningCriteria.TopLevel
        dataSourceColumnBinding2.ColumnName = "ventas_mdo_act"
        percentOfTotalBinding2.Source = dataSourceColumnBinding2
        Me.auditVtas_calc_Peso_Valores_mdo.DataBinding = percentOfTotalBinding2
        Me.auditVtas_calc_Peso_Valores_mdo.DisplayFolder = "Medidas\Peso"
        Me.auditVtas_calc_Peso_Valores_mdo.GrandTotalCellFormat.FormatString = "p2"
        Me.auditVtas_calc_Peso_Valores_mdo.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_calc_Peso_Valores_mdo.Name = "auditVtas_calc_Peso_Valores_mdo"
        Me.auditVtas_calc_Peso_Valores_mdo.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_calc_Peso_Valores_mdo.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.auditVtas_calc_Peso_Valores_mdo.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.CheckedList
        Me.auditVtas_calc_Peso_Valores_mdo.Options.ShowExpressionEditorMenu = True
        Me.auditVtas_calc_Peso_Valores_mdo.Options.ShowUnboundExpressionMenu = True
        Me.auditVtas_calc_Peso_Valores_mdo.ToolTips.HeaderText = "Peso relativo de ventas Mercado en valores ($)."
        Me.auditVtas_calc_Peso_Valores_mdo.ToolTips.ValueText = "Peso relativo de ventas Mercado en valores ($)."
        Me.auditVtas_calc_Peso_Valores_mdo.TotalCellFormat.FormatString = "p2"
        Me.auditVtas_calc_Peso_Valores_mdo.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_calc_Peso_Valores_mdo.TotalValueFormat.FormatString = "p2"
        Me.auditVtas_calc_Peso_Valores_mdo.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_calc_Peso_Valores_mdo.ValueFormat.FormatString = "p2"
        Me.auditVtas_calc_Peso_Valores_mdo.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_calc_Peso_Valores_mdo.Visible = False
        Me.auditVtas_calc_Peso_Valores_mdo.Width = 85
        '
        'auditVtas_calc_Crecimiento_Unidades_lab
        '
        Me.auditVtas_calc_Crecimiento_Unidades_lab.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.Cell.BackColor = System.Drawing.Color.OldLace
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.Cell.ForeColor = System.Drawing.Color.SaddleBrown
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.Cell.Options.UseBackColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.OldLace
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.SaddleBrown
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.CellTotal.BackColor = System.Drawing.Color.OldLace
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.CellTotal.ForeColor = System.Drawing.Color.SaddleBrown
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.CellTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.Header.BackColor = System.Drawing.Color.OldLace
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.Header.ForeColor = System.Drawing.Color.SaddleBrown
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.Header.Options.UseBackColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.Value.BackColor = System.Drawing.Color.OldLace
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.Value.ForeColor = System.Drawing.Color.SaddleBrown
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.Value.Options.UseBackColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.OldLace
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.SaddleBrown
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.ValueTotal.BackColor = System.Drawing.Color.OldLace
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.ValueTotal.ForeColor = System.Drawing.Color.SaddleBrown
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.ValueTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_lab.AreaIndex = 19
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Caption = "(+/-) (U) Lab"
        Me.auditVtas_calc_Crecimiento_Unidades_lab.CellFormat.FormatString = "p2"
        Me.auditVtas_calc_Crecimiento_Unidades_lab.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        pivotGridCustomTotal1.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.auditVtas_calc_Crecimiento_Unidades_lab.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {pivotGridCustomTotal1})
        expressionDataBinding1.Expression = "Iif(Sum([auditVtas_Unidades_lab_ant]) = 0, 0, Sum([auditVtas_Unidades_lab_act]) " &
    "/ Sum([auditVtas_Unidades_lab_ant]) - 1)"
        Me.auditVtas_calc_Crecimiento_Unidades_lab.DataBinding = expressionDataBinding1
        Me.auditVtas_calc_Crecimiento_Unidades_lab.DisplayFolder = "Medidas\Laboratorio"
        Me.auditVtas_calc_Crecimiento_Unidades_lab.GrandTotalCellFormat.FormatString = "p2"
        Me.auditVtas_calc_Crecimiento_Unidades_lab.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Name = "auditVtas_calc_Crecimiento_Unidades_lab"
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.CheckedList
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Options.ShowExpressionEditorMenu = True
        Me.auditVtas_calc_Crecimiento_Unidades_lab.Options.ShowUnboundExpressionMenu = True
        Me.auditVtas_calc_Crecimiento_Unidades_lab.ToolTips.HeaderText = "Crecimiento de ventas del Laboratorio en unidades (U)."
        Me.auditVtas_calc_Crecimiento_Unidades_lab.ToolTips.ValueFormat.FormatString = "p2"
        Me.auditVtas_calc_Crecimiento_Unidades_lab.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.auditVtas_calc_Crecimiento_Unidades_lab.ToolTips.ValueText = "Crecimiento de ventas del Laboratorio en unidades (U)."
        Me.auditVtas_calc_Crecimiento_Unidades_lab.TotalCellFormat.FormatString = "p2"
        Me.auditVtas_calc_Crecimiento_Unidades_lab.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.auditVtas_calc_Crecimiento_Unidades_lab.TotalValueFormat.FormatString = "p2"
        Me.auditVtas_calc_Crecimiento_Unidades_lab.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.auditVtas_calc_Crecimiento_Unidades_lab.ValueFormat.FormatString = "p2"
        Me.auditVtas_calc_Crecimiento_Unidades_lab.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'auditVtas_calc_Crecimiento_Unidades_mdo
        '
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.Cell.BackColor = System.Drawing.Color.Beige
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.Cell.ForeColor = System.Drawing.Color.MediumSlateBlue
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.Cell.Options.UseBackColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Beige
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.MediumSlateBlue
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.CellTotal.BackColor = System.Drawing.Color.Beige
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.CellTotal.ForeColor = System.Drawing.Color.MediumSlateBlue
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.CellTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.Header.BackColor = System.Drawing.Color.Beige
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.Header.ForeColor = System.Drawing.Color.MediumSlateBlue
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.Header.Options.UseBackColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.Value.BackColor = System.Drawing.Color.Beige
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.Value.ForeColor = System.Drawing.Color.MediumSlateBlue
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.Value.Options.UseBackColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Beige
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.MediumSlateBlue
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.ValueTotal.BackColor = System.Drawing.Color.Beige
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.ValueTotal.ForeColor = System.Drawing.Color.MediumSlateBlue
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.ValueTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.AreaIndex = 20
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Caption = "(+/-) (U) Mdo"
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.CellFormat.FormatString = "p2"
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        pivotGridCustomTotal2.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {pivotGridCustomTotal2})
        expressionDataBinding2.Expression = "Iif(Sum([auditVtas_Unidades_mdo_ant]) = 0, 0, Sum([auditVtas_Unidades_mdo_act]) " &
    "/ Sum([auditVtas_Unidades_mdo_ant]) - 1)"
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.DataBinding = expressionDataBinding2
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.DisplayFolder = "Medidas\Mercado"
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.GrandTotalCellFormat.FormatString = "p2"
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Name = "auditVtas_calc_Crecimiento_Unidades_mdo"
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.CheckedList
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Options.ShowExpressionEditorMenu = True
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.Options.ShowUnboundExpressionMenu = True
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.ToolTips.HeaderText = "Crecimiento de ventas del Mercado en valores (U)."
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.ToolTips.ValueFormat.FormatString = "p2"
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.ToolTips.ValueText = "Crecimiento de ventas del Mercado en valores (U)."
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.TotalCellFormat.FormatString = "p2"
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.TotalValueFormat.FormatString = "p2"
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.ValueFormat.FormatString = "p2"
        Me.auditVtas_calc_Crecimiento_Unidades_mdo.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'auditVtas_calc_MarketShare_Unidades_ant
        '
        Me.auditVtas_calc_MarketShare_Unidades_ant.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.Cell.BackColor = System.Drawing.Color.GhostWhite
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.Cell.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.Cell.Options.UseBackColor = True
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.CellTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.CellTotal.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.CellTotal.Options.UseBackColor = True
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.Header.BackColor = System.Drawing.Color.GhostWhite
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.Header.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.Header.Options.UseBackColor = True
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.Value.BackColor = System.Drawing.Color.GhostWhite
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.Value.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.Value.Options.UseBackColor = True
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.ValueTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.ValueTotal.Options.UseBackColor = True
        Me.auditVtas_calc_MarketShare_Unidades_ant.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_calc_MarketShare_Unidades_ant.AreaIndex = 21
        Me.auditVtas_calc_MarketShare_Unidades_ant.Caption = "(MS) (U) Ant"
        Me.auditVtas_calc_MarketShare_Unidades_ant.CellFormat.FormatString = "p2"
        Me.auditVtas_calc_MarketShare_Unidades_ant.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        pivotGridCustomTotal3.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.auditVtas_calc_MarketShare_Unidades_ant.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {pivotGridCustomTotal3})
        expressionDataBinding3.Expression = "Iif(Sum([auditVtas_Unidades_mdo_ant]) = 0, 0, Sum([auditVtas_Unidades_lab_ant]) " &
    "/ Sum([auditVtas_Unidades_mdo_ant]))"
        Me.auditVtas_calc_MarketShare_Unidades_ant.DataBinding = expressionDataBinding3
        Me.auditVtas_calc_MarketShare_Unidades_ant.DisplayFolder = "Medidas"
        Me.auditVtas_calc_MarketShare_Unidades_ant.GrandTotalCellFormat.FormatString = "p2"
        Me.auditVtas_calc_MarketShare_Unidades_ant.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.auditVtas_calc_MarketShare_Unidades_ant.Name = "auditVtas_calc_MarketShare_Unidades_ant"
        Me.auditVtas_calc_MarketShare_Unidades_ant.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_calc_MarketShare_Unidades_ant.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_calc_MarketShare_Unidades_ant.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.CheckedList
        Me.auditVtas_calc_MarketShare_Unidades_ant.Options.ShowExpressionEditorMenu = True
        Me.auditVtas_calc_MarketShare_Unidades_ant.Options.ShowUnboundExpressionMenu = True
        Me.auditVtas_calc_MarketShare_Unidades_ant.ToolTips.HeaderText = "Market Share de las ventas [Laboratorio / Mercado] (periodo anterior) en unidades" &
    " (U)."
        Me.auditVtas_calc_MarketShare_Unidades_ant.ToolTips.ValueFormat.FormatString = "p2"
        Me.auditVtas_calc_MarketShare_Unidades_ant.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.auditVtas_calc_MarketShare_Unidades_ant.ToolTips.ValueText = "Market Share de las ventas [Laboratorio / Mercado] (periodo anterior) en unidades" &
    " (U)."
        Me.auditVtas_calc_MarketShare_Unidades_ant.TotalCellFormat.FormatString = "p2"
        Me.auditVtas_calc_MarketShare_Unidades_ant.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.auditVtas_calc_MarketShare_Unidades_ant.TotalValueFormat.FormatString = "p2"
        Me.auditVtas_calc_MarketShare_Unidades_ant.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.auditVtas_calc_MarketShare_Unidades_ant.ValueFormat.FormatString = "p2"
        Me.auditVtas_calc_MarketShare_Unidades_ant.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'auditVtas_calc_MarketShare_Unidades_act
        '
        Me.auditVtas_calc_MarketShare_Unidades_act.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.Cell.ForeColor = System.Drawing.Color.ForestGreen
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.Cell.Options.UseBackColor = True
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.CellTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.CellTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.CellTotal.Options.UseBackColor = True
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.Header.ForeColor = System.Drawing.Color.ForestGreen
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.Header.Options.UseBackColor = True
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.Value.BackColor = System.Drawing.Color.AliceBlue
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.Value.ForeColor = System.Drawing.Color.ForestGreen
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.Value.Options.UseBackColor = True
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.ValueTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.ValueTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.ValueTotal.Options.UseBackColor = True
        Me.auditVtas_calc_MarketShare_Unidades_act.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_calc_MarketShare_Unidades_act.AreaIndex = 22
        Me.auditVtas_calc_MarketShare_Unidades_act.Caption = "(MS) (U) Act"
        Me.auditVtas_calc_MarketShare_Unidades_act.CellFormat.FormatString = "p2"
        Me.auditVtas_calc_MarketShare_Unidades_act.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        pivotGridCustomTotal4.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.auditVtas_calc_MarketShare_Unidades_act.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {pivotGridCustomTotal4})
        expressionDataBinding4.Expression = "Iif(Sum([auditVtas_Unidades_mdo_act]) = 0, 0, Sum([auditVtas_Unidades_lab_act]) " &
    "/ Sum([auditVtas_Unidades_mdo_act]))"
        Me.auditVtas_calc_MarketShare_Unidades_act.DataBinding = expressionDataBinding4
        Me.auditVtas_calc_MarketShare_Unidades_act.DisplayFolder = "Medidas"
        Me.auditVtas_calc_MarketShare_Unidades_act.GrandTotalCellFormat.FormatString = "p2"
        Me.auditVtas_calc_MarketShare_Unidades_act.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.auditVtas_calc_MarketShare_Unidades_act.Name = "auditVtas_calc_MarketShare_Unidades_act"
        Me.auditVtas_calc_MarketShare_Unidades_act.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_calc_MarketShare_Unidades_act.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_calc_MarketShare_Unidades_act.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.CheckedList
        Me.auditVtas_calc_MarketShare_Unidades_act.Options.ShowExpressionEditorMenu = True
        Me.auditVtas_calc_MarketShare_Unidades_act.Options.ShowUnboundExpressionMenu = True
        Me.auditVtas_calc_MarketShare_Unidades_act.ToolTips.HeaderText = "Market Share de las ventas [Laboratorio / Mercado] (periodo actual) en unidades (U" &
    ")."
        Me.auditVtas_calc_MarketShare_Unidades_act.ToolTips.ValueFormat.FormatString = "p2"
        Me.auditVtas_calc_MarketShare_Unidades_act.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.auditVtas_calc_MarketShare_Unidades_act.ToolTips.ValueText = "Market Share de las ventas [Laboratorio / Mercado] (periodo actual) en unidades (U" &
    ")."
        Me.auditVtas_calc_MarketShare_Unidades_act.TotalCellFormat.FormatString = "p2"
        Me.auditVtas_calc_MarketShare_Unidades_act.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.auditVtas_calc_MarketShare_Unidades_act.TotalValueFormat.FormatString = "p2"
        Me.auditVtas_calc_MarketShare_Unidades_act.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.auditVtas_calc_MarketShare_Unidades_act.ValueFormat.FormatString = "p2"
        Me.auditVtas_calc_MarketShare_Unidades_act.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'auditVtas_calc_Peso_Unidades_lab
        '
        Me.auditVtas_calc_Peso_Unidades_lab.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.Cell.BackColor = System.Drawing.Color.LavenderBlush
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.Cell.Options.UseBackColor = True
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.LavenderBlush
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.CellTotal.BackColor = System.Drawing.Color.LavenderBlush
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.CellTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.Header.BackColor = System.Drawing.Color.LavenderBlush
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.Header.Options.UseBackColor = True
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.Value.BackColor = System.Drawing.Color.LavenderBlush
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.Value.Options.UseBackColor = True
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.LavenderBlush
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.ValueTotal.BackColor = System.Drawing.Color.LavenderBlush
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.ValueTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Peso_Unidades_lab.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Peso_Unidades_lab.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.auditVtas_calc_Peso_Unidades_lab.AreaIndex = 9
        Me.auditVtas_calc_Peso_Unidades_lab.Caption = "↓Peso Lab (U)"
        Me.auditVtas_calc_Peso_Unidades_lab.CellFormat.FormatString = "p2"
        Me.auditVtas_calc_Peso_Unidades_lab.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        percentOfTotalBinding3.PartitioningCriteria = DevExpress.XtraPivotGrid.CalculationPartitioningCriteria.TopLevel
        dataSourceColumnBinding3.ColumnName = "unidades_lab_act"
        percentOfTotalBinding3.Source = dataSourceColumnBinding3
        Me.auditVtas_calc_Peso_Unidades_lab.DataBinding = percentOfTotalBinding3
        Me.auditVtas_calc_Peso_Unidades_lab.DisplayFolder = "Medidas\Peso"
        Me.auditVtas_calc_Peso_Unidades_lab.GrandTotalCellFormat.FormatString = "p2"
        Me.auditVtas_calc_Peso_Unidades_lab.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_calc_Peso_Unidades_lab.Name = "auditVtas_calc_Peso_Unidades_lab"
        Me.auditVtas_calc_Peso_Unidades_lab.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_calc_Peso_Unidades_lab.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.auditVtas_calc_Peso_Unidades_lab.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.CheckedList
        Me.auditVtas_calc_Peso_Unidades_lab.Options.ShowExpressionEditorMenu = True
        Me.auditVtas_calc_Peso_Unidades_lab.Options.ShowUnboundExpressionMenu = True
        Me.auditVtas_calc_Peso_Unidades_lab.ToolTips.HeaderText = "Peso relativo de ventas laboratorio en unidades (U)."
        Me.auditVtas_calc_Peso_Unidades_lab.ToolTips.ValueText = "Peso relativo de ventas laboratorio en unidades (U)."
        Me.auditVtas_calc_Peso_Unidades_lab.TotalCellFormat.FormatString = "p2"
        Me.auditVtas_calc_Peso_Unidades_lab.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_calc_Peso_Unidades_lab.TotalValueFormat.FormatString = "p2"
        Me.auditVtas_calc_Peso_Unidades_lab.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_calc_Peso_Unidades_lab.ValueFormat.FormatString = "p2"
        Me.auditVtas_calc_Peso_Unidades_lab.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_calc_Peso_Unidades_lab.Visible = False
        '
        'auditVtas_calc_Peso_Unidades_mdo
        '
        Me.auditVtas_calc_Peso_Unidades_mdo.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.Cell.BackColor = System.Drawing.Color.LavenderBlush
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.Cell.Options.UseBackColor = True
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.LavenderBlush
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.CellTotal.BackColor = System.Drawing.Color.LavenderBlush
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.CellTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.Header.BackColor = System.Drawing.Color.LavenderBlush
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.Header.Options.UseBackColor = True
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.Value.BackColor = System.Drawing.Color.LavenderBlush
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.Value.Options.UseBackColor = True
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.LavenderBlush
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.ValueTotal.BackColor = System.Drawing.Color.LavenderBlush
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.ValueTotal.Options.UseBackColor = True
        Me.auditVtas_calc_Peso_Unidades_mdo.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_calc_Peso_Unidades_mdo.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.auditVtas_calc_Peso_Unidades_mdo.AreaIndex = 9
        Me.auditVtas_calc_Peso_Unidades_mdo.Caption = "↓Peso Mdo (U)"
        Me.auditVtas_calc_Peso_Unidades_mdo.CellFormat.FormatString = "p2"
        Me.auditVtas_calc_Peso_Unidades_mdo.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        percentOfTotalBinding4.PartitioningCriteria = DevExpress.XtraPivotGrid.CalculationPartitioningCriteria.TopLevel
        dataSourceColumnBinding4.ColumnName = "unidades_mdo_act"
        percentOfTotalBinding4.Source = dataSourceColumnBinding4
        Me.auditVtas_calc_Peso_Unidades_mdo.DataBinding = percentOfTotalBinding4
        Me.auditVtas_calc_Peso_Unidades_mdo.DisplayFolder = "Medidas\Peso"
        Me.auditVtas_calc_Peso_Unidades_mdo.GrandTotalCellFormat.FormatString = "p2"
        Me.auditVtas_calc_Peso_Unidades_mdo.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_calc_Peso_Unidades_mdo.Name = "auditVtas_calc_Peso_Unidades_mdo"
        Me.auditVtas_calc_Peso_Unidades_mdo.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_calc_Peso_Unidades_mdo.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.auditVtas_calc_Peso_Unidades_mdo.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.CheckedList
        Me.auditVtas_calc_Peso_Unidades_mdo.Options.ShowExpressionEditorMenu = True
        Me.auditVtas_calc_Peso_Unidades_mdo.Options.ShowUnboundExpressionMenu = True
        Me.auditVtas_calc_Peso_Unidades_mdo.ToolTips.HeaderText = "Peso relativo de ventas Mercado en unidades (U)."
        Me.auditVtas_calc_Peso_Unidades_mdo.ToolTips.ValueText = "Peso relativo de ventas Mercado en unidades (U)."
        Me.auditVtas_calc_Peso_Unidades_mdo.TotalCellFormat.FormatString = "p2"
        Me.auditVtas_calc_Peso_Unidades_mdo.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_calc_Peso_Unidades_mdo.TotalValueFormat.FormatString = "p2"
        Me.auditVtas_calc_Peso_Unidades_mdo.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_calc_Peso_Unidades_mdo.ValueFormat.FormatString = "p2"
        Me.auditVtas_calc_Peso_Unidades_mdo.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_calc_Peso_Unidades_mdo.Visible = False
        '
        'xtp_PresentacionesDDD
        '
        Me.xtp_PresentacionesDDD.Controls.Add(Me.SplitContainerControl1)
        Me.xtp_PresentacionesDDD.Name = "xtp_PresentacionesDDD"
        Me.xtp_PresentacionesDDD.Size = New System.Drawing.Size(1624, 750)
        Me.xtp_PresentacionesDDD.Text = "Maestro Marcas (presentaciones) - Auditoría Mercado"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.btnRefrescarPresentacionesDDD)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.BindingNavigator18)
        Me.SplitContainerControl1.Panel1.MinSize = 33
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControl_PresentacionesDDD)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1624, 750)
        Me.SplitContainerControl1.SplitterPosition = 33
        Me.SplitContainerControl1.TabIndex = 83
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'btnRefrescarPresentacionesDDD
        '
        Me.btnRefrescarPresentacionesDDD.Image = CType(resources.GetObject("btnRefrescarPresentacionesDDD.Image"), System.Drawing.Image)
        Me.btnRefrescarPresentacionesDDD.Location = New System.Drawing.Point(370, 0)
        Me.btnRefrescarPresentacionesDDD.Name = "btnRefrescarPresentacionesDDD"
        Me.btnRefrescarPresentacionesDDD.Size = New System.Drawing.Size(37, 32)
        Me.btnRefrescarPresentacionesDDD.TabIndex = 82
        Me.btnRefrescarPresentacionesDDD.UseVisualStyleBackColor = True
        '
        'BindingNavigator18
        '
        Me.BindingNavigator18.AddNewItem = Me.ToolStripButton164
        Me.BindingNavigator18.BindingSource = Me.TPRESENTACIONBindingSource
        Me.BindingNavigator18.CountItem = Me.ToolStripLabel25
        Me.BindingNavigator18.DeleteItem = Me.ToolStripButton165
        Me.BindingNavigator18.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator18.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator18.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton166, Me.ToolStripButton167, Me.ToolStripSeparator73, Me.ToolStripTextBox25, Me.ToolStripLabel25, Me.ToolStripSeparator74, Me.ToolStripButton168, Me.ToolStripButton169, Me.ToolStripSeparator75, Me.ToolStripButton164, Me.ToolStripButton165, Me.ToolStripButton170, Me.btnGrabarPresentacionesDDD})
        Me.BindingNavigator18.Location = New System.Drawing.Point(0, 6)
        Me.BindingNavigator18.MoveFirstItem = Me.ToolStripButton166
        Me.BindingNavigator18.MoveLastItem = Me.ToolStripButton169
        Me.BindingNavigator18.MoveNextItem = Me.ToolStripButton168
        Me.BindingNavigator18.MovePreviousItem = Me.ToolStripButton167
        Me.BindingNavigator18.Name = "BindingNavigator18"
        Me.BindingNavigator18.PositionItem = Me.ToolStripTextBox25
        '
        'frmPharma360
        '
        CType(Me.auditVtas_calc_Peso_Valores_lab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.auditVtas_calc_Peso_Valores_mdo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.auditVtas_calc_Crecimiento_Unidades_lab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.auditVtas_calc_Crecimiento_Unidades_mdo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.auditVtas_calc_MarketShare_Unidades_ant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.auditVtas_calc_MarketShare_Unidades_act, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.auditVtas_calc_Peso_Unidades_lab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.auditVtas_calc_Peso_Unidades_mdo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtp_PresentacionesDDD.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        Me.SplitContainerControl1.Panel1.PerformLayout()
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.BindingNavigator18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator18.ResumeLayout(False)
        Me.BindingNavigator18.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
