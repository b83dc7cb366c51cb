Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart23()
        Dim ExpressionDataBinding27 As DevExpress.XtraPivotGrid.ExpressionDataBinding = New DevExpress.XtraPivotGrid.ExpressionDataBinding()
        Dim DataSourceColumnBinding19 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim ExpressionDataBinding28 As DevExpress.XtraPivotGrid.ExpressionDataBinding = New DevExpress.XtraPivotGrid.ExpressionDataBinding()
        Dim ExpressionDataBinding29 As DevExpress.XtraPivotGrid.ExpressionDataBinding = New DevExpress.XtraPivotGrid.ExpressionDataBinding()
        Dim DataSourceColumnBinding20 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject15 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim PivotGridGroup3 As DevExpress.XtraPivotGrid.PivotGridGroup = New DevExpress.XtraPivotGrid.PivotGridGroup()
        Dim PivotGridGroup4 As DevExpress.XtraPivotGrid.PivotGridGroup = New DevExpress.XtraPivotGrid.PivotGridGroup()
        Dim PivotGridGroup5 As DevExpress.XtraPivotGrid.PivotGridGroup = New DevExpress.XtraPivotGrid.PivotGridGroup()
        Dim PivotGridGroup6 As DevExpress.XtraPivotGrid.PivotGridGroup = New DevExpress.XtraPivotGrid.PivotGridGroup()
        Dim DataSourceColumnBinding21 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding22 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding23 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        CType(ExpressionDataBinding27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Calc_fieldFactVentas_PorcMargenCosto1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fieldFactVentas_CostoVentaMetodo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(DataSourceColumnBinding19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fieldFactVentas_CostoVentaMetodo2.Appearance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Calc_fieldFactVentas_MargenCosto2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Calc_fieldFactVentas_MargenCosto2.Appearance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(ExpressionDataBinding28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Calc_fieldFactVentas_PorcMargenCosto2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(ExpressionDataBinding29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fieldFactVentas_PresupuestoCostoVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fieldFactVentas_PresupuestoCostoVentas.Appearance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(DataSourceColumnBinding20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtp_partHist_rot.SuspendLayout()
        CType(Me.SplitContainerControlSELLOUT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlSELLOUT.Panel1.SuspendLayout()
        Me.SplitContainerControlSELLOUT.SuspendLayout()
        CType(Me.PanelControlPivotGridControl_RotacionFACT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControlPivotGridControl_RotacionFACT.SuspendLayout()
        CType(Me.rgReportFACTRotacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PivotGridControl_RotacionFACT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SP_GetFactSELLOUTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_SP_GetFactSELLOUT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fieldFactRotacion_CodPresentacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fieldFactRotacion_CodPresentacion.Appearance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(DataSourceColumnBinding21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fieldFactRotacion_CodDistribuidor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fieldFactRotacion_CodDistribuidor.Appearance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(DataSourceColumnBinding22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fieldFactRotacion_LINEA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fieldFactRotacion_LINEA.Appearance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(DataSourceColumnBinding23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Calc_fieldFactVentas_PorcMargenCosto1
        '
        ExpressionDataBinding27.Expression = "Iif(Sum([valor_venta_neto]) = 0, 0, (Sum([valor_venta_neto]) - Sum([costo_venta_" &
    "metodo1_act])) / Sum([valor_venta_neto]))"
        Me.Calc_fieldFactVentas_PorcMargenCosto1.DataBinding = ExpressionDataBinding27
        Me.Calc_fieldFactVentas_PorcMargenCosto1.DisplayFolder = "Medidas\Costos y Margen\Metodo costeo 1"
        Me.Calc_fieldFactVentas_PorcMargenCosto1.GrandTotalCellFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_PorcMargenCosto1.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactVentas_PorcMargenCosto1.MinWidth = 16
        Me.Calc_fieldFactVentas_PorcMargenCosto1.Name = "Calc_fieldFactVentas_PorcMargenCosto1"
        Me.Calc_fieldFactVentas_PorcMargenCosto1.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldFactVentas_PorcMargenCosto1.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldFactVentas_PorcMargenCosto1.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.Calc_fieldFactVentas_PorcMargenCosto1.Options.ShowExpressionEditorMenu = True
        Me.Calc_fieldFactVentas_PorcMargenCosto1.Options.ShowUnboundExpressionMenu = True
        Me.Calc_fieldFactVentas_PorcMargenCosto1.ToolTips.HeaderText = "% Margen costo ventas [   Costo ventas M1($) / Venta neta($)   ]"
        Me.Calc_fieldFactVentas_PorcMargenCosto1.ToolTips.ValueFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_PorcMargenCosto1.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactVentas_PorcMargenCosto1.ToolTips.ValueText = "% Margen costo ventas [   Costo ventas M1($) / Venta neta($)   ]"
        Me.Calc_fieldFactVentas_PorcMargenCosto1.TotalCellFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_PorcMargenCosto1.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactVentas_PorcMargenCosto1.TotalValueFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_PorcMargenCosto1.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactVentas_PorcMargenCosto1.ValueFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_PorcMargenCosto1.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactVentas_PorcMargenCosto1.Visible = False
        Me.Calc_fieldFactVentas_PorcMargenCosto1.Width = 80
        '
        'fieldFactVentas_CostoVentaMetodo2
        '
        Me.fieldFactVentas_CostoVentaMetodo2.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.Cell.BackColor = System.Drawing.Color.Ivory
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.Cell.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.Cell.Options.UseBackColor = True
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.CellTotal.BackColor = System.Drawing.Color.Ivory
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.CellTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.Header.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.Header.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.Header.Options.UseBackColor = True
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.Value.BackColor = System.Drawing.Color.Ivory
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.Value.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.Value.Options.UseBackColor = True
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.ValueTotal.BackColor = System.Drawing.Color.Ivory
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldFactVentas_CostoVentaMetodo2.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_CostoVentaMetodo2.AreaIndex = 33
        Me.fieldFactVentas_CostoVentaMetodo2.Caption = "Costo ventas M2($)"
        Me.fieldFactVentas_CostoVentaMetodo2.CellFormat.FormatString = "c0"
        Me.fieldFactVentas_CostoVentaMetodo2.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        DataSourceColumnBinding19.ColumnName = "costo_venta_metodo2_act"
        Me.fieldFactVentas_CostoVentaMetodo2.DataBinding = DataSourceColumnBinding19
        Me.fieldFactVentas_CostoVentaMetodo2.DisplayFolder = "Medidas\Costos y Margen\Metodo costeo 2"
        Me.fieldFactVentas_CostoVentaMetodo2.GrandTotalCellFormat.FormatString = "c0"
        Me.fieldFactVentas_CostoVentaMetodo2.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_CostoVentaMetodo2.Name = "fieldFactVentas_CostoVentaMetodo2"
        Me.fieldFactVentas_CostoVentaMetodo2.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_CostoVentaMetodo2.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_CostoVentaMetodo2.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.fieldFactVentas_CostoVentaMetodo2.ToolTips.HeaderText = "Costo de ventas ($)  Metodo 2"
        Me.fieldFactVentas_CostoVentaMetodo2.ToolTips.ValueFormat.FormatString = "c2"
        Me.fieldFactVentas_CostoVentaMetodo2.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_CostoVentaMetodo2.ToolTips.ValueText = "Costo de ventas ($)  Metodo 2."
        Me.fieldFactVentas_CostoVentaMetodo2.TotalCellFormat.FormatString = "c0"
        Me.fieldFactVentas_CostoVentaMetodo2.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_CostoVentaMetodo2.TotalValueFormat.FormatString = "c0"
        Me.fieldFactVentas_CostoVentaMetodo2.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_CostoVentaMetodo2.ValueFormat.FormatString = "c0"
        Me.fieldFactVentas_CostoVentaMetodo2.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_CostoVentaMetodo2.Width = 88
        '
        'Calc_fieldFactVentas_MargenCosto2
        '
        Me.Calc_fieldFactVentas_MargenCosto2.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.Cell.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.Cell.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.Cell.Options.UseFont = True
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.CellTotal.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.CellTotal.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.Value.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.Value.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.Value.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.ValueTotal.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.ValueTotal.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_MargenCosto2.Appearance.ValueTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_MargenCosto2.Caption = "Margen costo ventas M2($)"
        Me.Calc_fieldFactVentas_MargenCosto2.CellFormat.FormatString = "c0"
        Me.Calc_fieldFactVentas_MargenCosto2.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        ExpressionDataBinding28.Expression = "Sum([valor_venta_neto]) - Sum([costo_venta_metodo2_act])"
        Me.Calc_fieldFactVentas_MargenCosto2.DataBinding = ExpressionDataBinding28
        Me.Calc_fieldFactVentas_MargenCosto2.DisplayFolder = "Medidas\Costos y Margen\Metodo costeo 2"
        Me.Calc_fieldFactVentas_MargenCosto2.GrandTotalCellFormat.FormatString = "c0"
        Me.Calc_fieldFactVentas_MargenCosto2.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldFactVentas_MargenCosto2.MinWidth = 16
        Me.Calc_fieldFactVentas_MargenCosto2.Name = "Calc_fieldFactVentas_MargenCosto2"
        Me.Calc_fieldFactVentas_MargenCosto2.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldFactVentas_MargenCosto2.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldFactVentas_MargenCosto2.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.Calc_fieldFactVentas_MargenCosto2.Options.ShowExpressionEditorMenu = True
        Me.Calc_fieldFactVentas_MargenCosto2.Options.ShowUnboundExpressionMenu = True
        Me.Calc_fieldFactVentas_MargenCosto2.ToolTips.HeaderText = "Margen costo ventas [  Venta neta($)  -   Costo ventas M2($)   ]"
        Me.Calc_fieldFactVentas_MargenCosto2.ToolTips.ValueFormat.FormatString = "c2"
        Me.Calc_fieldFactVentas_MargenCosto2.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldFactVentas_MargenCosto2.ToolTips.ValueText = "Margen costo ventas [  Venta neta($)  -   Costo ventas M2($)   ]"
        Me.Calc_fieldFactVentas_MargenCosto2.TotalCellFormat.FormatString = "c0"
        Me.Calc_fieldFactVentas_MargenCosto2.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldFactVentas_MargenCosto2.TotalValueFormat.FormatString = "c0"
        Me.Calc_fieldFactVentas_MargenCosto2.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldFactVentas_MargenCosto2.ValueFormat.FormatString = "c0"
        Me.Calc_fieldFactVentas_MargenCosto2.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldFactVentas_MargenCosto2.Visible = False
        Me.Calc_fieldFactVentas_MargenCosto2.Width = 80
        '
        'Calc_fieldFactVentas_PorcMargenCosto2
        '
        Me.Calc_fieldFactVentas_PorcMargenCosto2.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.Cell.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.Cell.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.Cell.Options.UseFont = True
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.CellTotal.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.CellTotal.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.Value.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.Value.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.Value.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.ValueTotal.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.ValueTotal.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance.ValueTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Caption = "Margen costo ventas M2(%)"
        Me.Calc_fieldFactVentas_PorcMargenCosto2.CellFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_PorcMargenCosto2.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        ExpressionDataBinding29.Expression = "Iif(Sum([valor_venta_neto]) = 0, 0, (Sum([valor_venta_neto]) - Sum([costo_venta_m" &
    "etodo2_act])) / Sum([valor_venta_neto]))"
        Me.Calc_fieldFactVentas_PorcMargenCosto2.DataBinding = ExpressionDataBinding29
        Me.Calc_fieldFactVentas_PorcMargenCosto2.DisplayFolder = "Medidas\Costos y Margen\Metodo costeo 2"
        Me.Calc_fieldFactVentas_PorcMargenCosto2.GrandTotalCellFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_PorcMargenCosto2.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactVentas_PorcMargenCosto2.MinWidth = 16
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Name = "Calc_fieldFactVentas_PorcMargenCosto2"
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Options.ShowExpressionEditorMenu = True
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Options.ShowUnboundExpressionMenu = True
        Me.Calc_fieldFactVentas_PorcMargenCosto2.ToolTips.HeaderText = "% Margen costo ventas [   Costo ventas M2($) / Venta neta($)   ]"
        Me.Calc_fieldFactVentas_PorcMargenCosto2.ToolTips.ValueFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_PorcMargenCosto2.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactVentas_PorcMargenCosto2.ToolTips.ValueText = "% Margen costo ventas [   Costo ventas M2($) / Venta neta($)   ]"
        Me.Calc_fieldFactVentas_PorcMargenCosto2.TotalCellFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_PorcMargenCosto2.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactVentas_PorcMargenCosto2.TotalValueFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_PorcMargenCosto2.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactVentas_PorcMargenCosto2.ValueFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_PorcMargenCosto2.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Visible = False
        Me.Calc_fieldFactVentas_PorcMargenCosto2.Width = 80
        '
        'fieldFactVentas_PresupuestoCostoVentas
        '
        Me.fieldFactVentas_PresupuestoCostoVentas.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactVentas_PresupuestoCostoVentas.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_PresupuestoCostoVentas.Appearance.Cell.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.fieldFactVentas_PresupuestoCostoVentas.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_PresupuestoCostoVentas.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_PresupuestoCostoVentas.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.fieldFactVentas_PresupuestoCostoVentas.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_PresupuestoCostoVentas.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.fieldFactVentas_PresupuestoCostoVentas.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_PresupuestoCostoVentas.Appearance.Header.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.fieldFactVentas_PresupuestoCostoVentas.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_PresupuestoCostoVentas.Appearance.Value.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.fieldFactVentas_PresupuestoCostoVentas.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_PresupuestoCostoVentas.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.fieldFactVentas_PresupuestoCostoVentas.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_PresupuestoCostoVentas.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.fieldFactVentas_PresupuestoCostoVentas.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_PresupuestoCostoVentas.AreaIndex = 31
        Me.fieldFactVentas_PresupuestoCostoVentas.Caption = "Presupuesto costo ventas($)"
        Me.fieldFactVentas_PresupuestoCostoVentas.CellFormat.FormatString = "c0"
        Me.fieldFactVentas_PresupuestoCostoVentas.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        DataSourceColumnBinding20.ColumnName = "presupuesto_costo_ventas_act"
        Me.fieldFactVentas_PresupuestoCostoVentas.DataBinding = DataSourceColumnBinding20
        Me.fieldFactVentas_PresupuestoCostoVentas.DisplayFolder = "Medidas\Costos y Margen\"
        Me.fieldFactVentas_PresupuestoCostoVentas.GrandTotalCellFormat.FormatString = "c0"
        Me.fieldFactVentas_PresupuestoCostoVentas.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_PresupuestoCostoVentas.MinWidth = 16
        Me.fieldFactVentas_PresupuestoCostoVentas.Name = "fieldFactVentas_PresupuestoCostoVentas"
        Me.fieldFactVentas_PresupuestoCostoVentas.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_PresupuestoCostoVentas.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_PresupuestoCostoVentas.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.fieldFactVentas_PresupuestoCostoVentas.ToolTips.HeaderText = "Presupuesto Costo de ventas ($)"
        Me.fieldFactVentas_PresupuestoCostoVentas.ToolTips.ValueFormat.FormatString = "c2"
        Me.fieldFactVentas_PresupuestoCostoVentas.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_PresupuestoCostoVentas.ToolTips.ValueText = "Presupuesto Costo de ventas ($)"
        Me.fieldFactVentas_PresupuestoCostoVentas.TotalCellFormat.FormatString = "c0"
        Me.fieldFactVentas_PresupuestoCostoVentas.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_PresupuestoCostoVentas.TotalValueFormat.FormatString = "c0"
        Me.fieldFactVentas_PresupuestoCostoVentas.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_PresupuestoCostoVentas.ValueFormat.FormatString = "c0"
        Me.fieldFactVentas_PresupuestoCostoVentas.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_PresupuestoCostoVentas.Width = 88
        '
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.DisplayFormat.FormatString = "p2"
        Me.RepositoryItemProgressBar1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        SerializableAppearanceObject13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        SerializableAppearanceObject13.Options.UseBackColor = True
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "bbbb", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemButtonEdit1.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        '
        'xtp_partHist_rot
        '
        Me.xtp_partHist_rot.AutoScroll = True
        Me.xtp_partHist_rot.Controls.Add(Me.SplitContainerControlSELLOUT)
        Me.xtp_partHist_rot.Name = "xtp_partHist_rot"
        Me.xtp_partHist_rot.PageEnabled = False
        Me.xtp_partHist_rot.Size = New System.Drawing.Size(1624, 750)
        Me.xtp_partHist_rot.Text = "Análisis Rotación(SellOut) Histórica"
        '
        'SplitContainerControlSELLOUT
        '
        Me.SplitContainerControlSELLOUT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlSELLOUT.Horizontal = False
        Me.SplitContainerControlSELLOUT.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlSELLOUT.Name = "SplitContainerControlSELLOUT"
        '
        'SplitContainerControlSELLOUT.Panel1
        '
        Me.SplitContainerControlSELLOUT.Panel1.Controls.Add(Me.PanelControlPivotGridControl_RotacionFACT)
        Me.SplitContainerControlSELLOUT.Panel1.MinSize = 60
        Me.SplitContainerControlSELLOUT.Panel1.Text = "Panel1"
        '
        'SplitContainerControlSELLOUT.Panel2
        '
        Me.SplitContainerControlSELLOUT.Panel2.Controls.Add(Me.PivotGridControl_RotacionFACT)
        Me.SplitContainerControlSELLOUT.Panel2.Text = "Panel2"
        Me.SplitContainerControlSELLOUT.Size = New System.Drawing.Size(1624, 750)
        Me.SplitContainerControlSELLOUT.SplitterPosition = 70
        Me.SplitContainerControlSELLOUT.TabIndex = 19
        Me.SplitContainerControlSELLOUT.Text = "SplitContainerControl2"
        '
        'PanelControlPivotGridControl_RotacionFACT
        '
        Me.PanelControlPivotGridControl_RotacionFACT.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControlPivotGridControl_RotacionFACT.Controls.Add(Me.UserControlRecuperaryGrabarPlantillaCubosINFORMACION_ROTACIONFAC)
        Me.PanelControlPivotGridControl_RotacionFACT.Controls.Add(Me.LabelControl4)
        Me.PanelControlPivotGridControl_RotacionFACT.Controls.Add(Me.rgReportFACTRotacion)
        Me.PanelControlPivotGridControl_RotacionFACT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControlPivotGridControl_RotacionFACT.Location = New System.Drawing.Point(0, 0)
        Me.PanelControlPivotGridControl_RotacionFACT.Name = "PanelControlPivotGridControl_RotacionFACT"
        Me.PanelControlPivotGridControl_RotacionFACT.Padding = New System.Windows.Forms.Padding(4)
        Me.PanelControlPivotGridControl_RotacionFACT.Size = New System.Drawing.Size(1624, 70)
        Me.PanelControlPivotGridControl_RotacionFACT.TabIndex = 18
        '
        'UserControlRecuperaryGrabarPlantillaCubosINFORMACION_ROTACIONFAC
        '
        Me.UserControlRecuperaryGrabarPlantillaCubosINFORMACION_ROTACIONFAC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UserControlRecuperaryGrabarPlantillaCubosINFORMACION_ROTACIONFAC.Location = New System.Drawing.Point(620, 2)
        Me.UserControlRecuperaryGrabarPlantillaCubosINFORMACION_ROTACIONFAC.Margin = New System.Windows.Forms.Padding(4)
        Me.UserControlRecuperaryGrabarPlantillaCubosINFORMACION_ROTACIONFAC.Name = "UserControlRecuperaryGrabarPlantillaCubosINFORMACION_ROTACIONFAC"
        Me.UserControlRecuperaryGrabarPlantillaCubosINFORMACION_ROTACIONFAC.Size = New System.Drawing.Size(752, 65)
        Me.UserControlRecuperaryGrabarPlantillaCubosINFORMACION_ROTACIONFAC.TabIndex = 110
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(3, 28)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Análisis rápido:"
        '
        'rgReportFACTRotacion
        '
        Me.rgReportFACTRotacion.EditValue = CType(4, Short)
        Me.rgReportFACTRotacion.Location = New System.Drawing.Point(77, 10)
        Me.rgReportFACTRotacion.Name = "rgReportFACTRotacion"
        Me.rgReportFACTRotacion.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgReportFACTRotacion.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.rgReportFACTRotacion.Properties.Appearance.Options.UseBackColor = True
        Me.rgReportFACTRotacion.Properties.Appearance.Options.UseForeColor = True
        Me.rgReportFACTRotacion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.rgReportFACTRotacion.Properties.Columns = 3
        Me.rgReportFACTRotacion.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Línea"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Distrito"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Representante"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Supervisor"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Short), "Línea/Segmentos"), New DevExpress.XtraEditors.Controls.RadioGroupItem(5, "Análisis General")})
        Me.rgReportFACTRotacion.Size = New System.Drawing.Size(458, 48)
        Me.rgReportFACTRotacion.TabIndex = 1
        '
        'PivotGridControl_RotacionFACT
        '
        Me.PivotGridControl_RotacionFACT.Appearance.HeaderArea.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.PivotGridControl_RotacionFACT.Appearance.HeaderArea.BackColor2 = System.Drawing.Color.LightBlue
        Me.PivotGridControl_RotacionFACT.Appearance.HeaderArea.Options.UseBackColor = True
        Me.PivotGridControl_RotacionFACT.DataSource = Me.SP_GetFactSELLOUTBindingSource
        Me.PivotGridControl_RotacionFACT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PivotGridControl_RotacionFACT.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fieldFactRotacion_ANO, Me.fieldFactRotacion_ANIOFISCAL, Me.fieldFactRotacion_QUARTER, Me.fieldFactRotacion_MES, Me.fieldFactRotacion_CodPresentacion, Me.fieldFactRotacion_CodDistribuidor, Me.fieldFactRotacion_LINEA, Me.fieldFactRotacion_PRODUCTO, Me.fieldFactRotacion_PRESENTACION, Me.fieldFactRotacion_PAIS, Me.fieldFactRotacion_REGION, Me.fieldFactRotacion_PROVINCIA, Me.fieldFactRotacion_CIUDAD, Me.fieldFactRotacion_POBLACION, Me.fieldFactRotacion_LINEAQUEAPOYA, Me.fieldFactRotacion_SEGMENTOQUEAPOYA, Me.fieldFactRotacion_Corporacion, Me.fieldFactRotacion_Distribuidor, Me.fieldFactRotacion_Cadena, Me.fieldFactRotacion_GRUPODistribuidor, Me.fieldFactRotacion_CATEGORIADistribuidor, Me.fieldFactRotacion_CodCanal, Me.fieldFactRotacion_Canal, Me.fieldFactRotacion_GrupoCadenaCanal, Me.fieldFactRotacion_GrupoCanal, Me.fieldFactRotacion_CategoriaCanal, Me.fieldFactRotacion_REPRESENTANTE, Me.fieldFactRotacion_SUPERVISOR, Me.fieldFactRotacion_TIPOGIRA, Me.fieldFactRotacion_MARCA_ITEM, Me.fieldFactRotacion_TIPO_ITEM, Me.fieldFactRotacion_CATEGORIA_ITEM, Me.fieldFactRotacion_VERSION_ITEM, Me.fieldFactRotacion_FAMILIA1_ITEM, Me.fieldFactRotacion_FAMILIA2_ITEM, Me.fieldFactRotacion_FAMILIA3_ITEM, Me.fieldFactRotacion_EANCODE_ITEM, Me.fieldFactRotacion_UPCCODE_ITEM, Me.fieldFactRotacion_PLAN, Me.fieldFactRotacion_VENTA, Me.fieldFactRotacion_PLAN_ANT, Me.fieldFactRotacion_VENTA_ANT, Me.fieldFactRotacion_UNIDADESVTA, Me.fieldFactRotacion_UNIDADESVTABONIFICADAS, Me.fieldFactRotacion_UNIDADESPLAN, Me.fieldFactRotacion_ROTACION_MetricaVertPlanUnidades, Me.fieldFactRotacion_ROTACION_MetricaVertPlanValores, Me.fieldFactRotacion_ROTACION_MetricaVertValores, Me.fieldFactRotacion_ROTACION_MetricaVertUnidades, Me.Calc_fieldFactRotacion_CUMPLIMIENTOUNIDADES, Me.Calc_fieldFactRotacion_CRECIMIENTO, Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT, Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES, Me.Calc_fieldFactRotacion_KPIVALORES, Me.fieldFactRotacion_UNIDADESSTOCK, Me.fieldFactRotacion_VALORESSTOCK, Me.Calc_fieldFactRotacion_DiasInventario})
        PivotGridGroup3.Caption = "Rotacion periodo anterior($)"
        PivotGridGroup3.Fields.Add(Me.fieldFactRotacion_PLAN_ANT)
        PivotGridGroup3.Fields.Add(Me.fieldFactRotacion_VENTA_ANT)
        PivotGridGroup3.Fields.Add(Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES_ANT)
        PivotGridGroup4.Caption = "Rotacion periodo actual($)"
        PivotGridGroup4.Fields.Add(Me.fieldFactRotacion_PLAN)
        PivotGridGroup4.Fields.Add(Me.fieldFactRotacion_VENTA)
        PivotGridGroup4.Fields.Add(Me.Calc_fieldFactRotacion_CUMPLIMIENTOVALORES)
        PivotGridGroup4.Fields.Add(Me.Calc_fieldFactRotacion_KPIVALORES)
        PivotGridGroup4.Fields.Add(Me.Calc_fieldFactRotacion_CRECIMIENTO)
        PivotGridGroup5.Caption = "Rotacion periodo actual(U)"
        PivotGridGroup5.Fields.Add(Me.fieldFactRotacion_UNIDADESPLAN)
        PivotGridGroup5.Fields.Add(Me.fieldFactRotacion_UNIDADESVTA)
        PivotGridGroup5.Fields.Add(Me.Calc_fieldFactRotacion_CUMPLIMIENTOUNIDADES)
        PivotGridGroup6.Caption = "Stocks y Dias Inventario"
        PivotGridGroup6.Fields.Add(Me.fieldFactRotacion_UNIDADESSTOCK)
        PivotGridGroup6.Fields.Add(Me.fieldFactRotacion_VALORESSTOCK)
        PivotGridGroup6.Fields.Add(Me.Calc_fieldFactRotacion_DiasInventario)
        Me.PivotGridControl_RotacionFACT.Groups.AddRange(New DevExpress.XtraPivotGrid.PivotGridGroup() {PivotGridGroup3, PivotGridGroup4, PivotGridGroup5, PivotGridGroup6})
        Me.PivotGridControl_RotacionFACT.Location = New System.Drawing.Point(0, 0)
        Me.PivotGridControl_RotacionFACT.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.PivotGridControl_RotacionFACT.Name = "PivotGridControl_RotacionFACT"
        Me.PivotGridControl_RotacionFACT.OptionsBehavior.UseAsyncMode = True
        Me.PivotGridControl_RotacionFACT.OptionsCustomization.AllowFilterInCustomizationForm = True
        Me.PivotGridControl_RotacionFACT.OptionsCustomization.AllowSortInCustomizationForm = True
        Me.PivotGridControl_RotacionFACT.OptionsCustomization.CustomizationFormSearchBoxVisible = True
        Me.PivotGridControl_RotacionFACT.OptionsCustomization.CustomizationFormStyle = DevExpress.XtraPivotGrid.Customization.CustomizationFormStyle.Excel2007
        Me.PivotGridControl_RotacionFACT.OptionsCustomization.FilterPanelVisible = DevExpress.XtraPivotGrid.FilterPanelVisible.Auto
        Me.PivotGridControl_RotacionFACT.OptionsData.DataProcessingEngine = DevExpress.XtraPivotGrid.PivotDataProcessingEngine.Optimized
        Me.PivotGridControl_RotacionFACT.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemProgressBar1})
        Me.PivotGridControl_RotacionFACT.Size = New System.Drawing.Size(1624, 674)
        Me.PivotGridControl_RotacionFACT.TabIndex = 18
        '
        'SP_GetFactSELLOUTBindingSource
        '
        Me.SP_GetFactSELLOUTBindingSource.DataMember = "SP_GetFactSELLOUT"
        Me.SP_GetFactSELLOUTBindingSource.DataSource = Me.DS_SP_GetFactSELLOUT
        '
        'DS_SP_GetFactSELLOUT
        '
        Me.DS_SP_GetFactSELLOUT.DataSetName = "DS_SP_GetFactSELLOUT"
        Me.DS_SP_GetFactSELLOUT.EnforceConstraints = False
        Me.DS_SP_GetFactSELLOUT.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'fieldFactRotacion_CodPresentacion
        '
        Me.fieldFactRotacion_CodPresentacion.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactRotacion_CodPresentacion.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactRotacion_CodPresentacion.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactRotacion_CodPresentacion.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_CodPresentacion.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactRotacion_CodPresentacion.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_CodPresentacion.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactRotacion_CodPresentacion.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactRotacion_CodPresentacion.Appearance.Header.Options.UseFont = True
        Me.fieldFactRotacion_CodPresentacion.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactRotacion_CodPresentacion.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactRotacion_CodPresentacion.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactRotacion_CodPresentacion.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_CodPresentacion.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactRotacion_CodPresentacion.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_CodPresentacion.AreaIndex = 11
        Me.fieldFactRotacion_CodPresentacion.Caption = "Cod Item"
        DataSourceColumnBinding21.ColumnName = "item_id"
        Me.fieldFactRotacion_CodPresentacion.DataBinding = DataSourceColumnBinding21
        Me.fieldFactRotacion_CodPresentacion.DisplayFolder = "Item\Códigos"
        Me.fieldFactRotacion_CodPresentacion.Name = "fieldFactRotacion_CodPresentacion"
        Me.fieldFactRotacion_CodPresentacion.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactRotacion_CodPresentacion.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactRotacion_CodPresentacion.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.fieldFactRotacion_CodPresentacion.SortBySummaryInfo.CustomTotalSummaryType = New System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType)(DevExpress.Data.PivotGrid.PivotSummaryType.Sum)
        Me.fieldFactRotacion_CodPresentacion.SortBySummaryInfo.Field = Me.fieldFactRotacion_VENTA
        Me.fieldFactRotacion_CodPresentacion.SortBySummaryInfo.FieldName = "venta_valores"
        Me.fieldFactRotacion_CodPresentacion.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldFactRotacion_CodPresentacion.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.fieldFactRotacion_CodPresentacion.Visible = False
        '
        'fieldFactRotacion_CodDistribuidor
        '
        Me.fieldFactRotacion_CodDistribuidor.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactRotacion_CodDistribuidor.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.fieldFactRotacion_CodDistribuidor.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactRotacion_CodDistribuidor.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.LavenderBlush
        Me.fieldFactRotacion_CodDistribuidor.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.fieldFactRotacion_CodDistribuidor.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldFactRotacion_CodDistribuidor.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_CodDistribuidor.Appearance.CellTotal.BackColor = System.Drawing.Color.LavenderBlush
        Me.fieldFactRotacion_CodDistribuidor.Appearance.CellTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.fieldFactRotacion_CodDistribuidor.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldFactRotacion_CodDistribuidor.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_CodDistribuidor.Appearance.Header.BackColor = System.Drawing.Color.LavenderBlush
        Me.fieldFactRotacion_CodDistribuidor.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactRotacion_CodDistribuidor.Appearance.Header.ForeColor = System.Drawing.Color.ForestGreen
        Me.fieldFactRotacion_CodDistribuidor.Appearance.Header.Options.UseBackColor = True
        Me.fieldFactRotacion_CodDistribuidor.Appearance.Header.Options.UseFont = True
        Me.fieldFactRotacion_CodDistribuidor.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactRotacion_CodDistribuidor.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactRotacion_CodDistribuidor.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.LavenderBlush
        Me.fieldFactRotacion_CodDistribuidor.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.fieldFactRotacion_CodDistribuidor.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldFactRotacion_CodDistribuidor.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_CodDistribuidor.Appearance.ValueTotal.BackColor = System.Drawing.Color.LavenderBlush
        Me.fieldFactRotacion_CodDistribuidor.Appearance.ValueTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.fieldFactRotacion_CodDistribuidor.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldFactRotacion_CodDistribuidor.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_CodDistribuidor.AreaIndex = 2
        Me.fieldFactRotacion_CodDistribuidor.Caption = "Cod Distribuidor"
        DataSourceColumnBinding22.ColumnName = "cod_clidistrib"
        Me.fieldFactRotacion_CodDistribuidor.DataBinding = DataSourceColumnBinding22
        Me.fieldFactRotacion_CodDistribuidor.DisplayFolder = "Distribuidor"
        Me.fieldFactRotacion_CodDistribuidor.Name = "fieldFactRotacion_CodDistribuidor"
        Me.fieldFactRotacion_CodDistribuidor.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactRotacion_CodDistribuidor.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactRotacion_CodDistribuidor.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.fieldFactRotacion_CodDistribuidor.SortBySummaryInfo.CustomTotalSummaryType = New System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType)(DevExpress.Data.PivotGrid.PivotSummaryType.Sum)
        Me.fieldFactRotacion_CodDistribuidor.SortBySummaryInfo.Field = Me.fieldFactRotacion_VENTA
        Me.fieldFactRotacion_CodDistribuidor.SortBySummaryInfo.FieldName = "venta_valores"
        Me.fieldFactRotacion_CodDistribuidor.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldFactRotacion_CodDistribuidor.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.fieldFactRotacion_CodDistribuidor.Visible = False
        '
        'fieldFactRotacion_LINEA
        '
        Me.fieldFactRotacion_LINEA.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactRotacion_LINEA.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactRotacion_LINEA.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactRotacion_LINEA.Appearance.CellGrandTotal.Options.UseFont = True
        Me.fieldFactRotacion_LINEA.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_LINEA.Appearance.CellTotal.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactRotacion_LINEA.Appearance.CellTotal.Options.UseFont = True
        Me.fieldFactRotacion_LINEA.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_LINEA.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactRotacion_LINEA.Appearance.Header.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactRotacion_LINEA.Appearance.Header.Options.UseFont = True
        Me.fieldFactRotacion_LINEA.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactRotacion_LINEA.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactRotacion_LINEA.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactRotacion_LINEA.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_LINEA.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactRotacion_LINEA.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_LINEA.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldFactRotacion_LINEA.AreaIndex = 2
        Me.fieldFactRotacion_LINEA.Caption = "Línea"
        DataSourceColumnBinding23.ColumnName = "linea"
        Me.fieldFactRotacion_LINEA.DataBinding = DataSourceColumnBinding23
        Me.fieldFactRotacion_LINEA.DisplayFolder = "Línea - Segmento competitivo"
        Me.fieldFactRotacion_LINEA.Name = "fieldFactRotacion_LINEA"
        Me.fieldFactRotacion_LINEA.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactRotacion_LINEA.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactRotacion_LINEA.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        '
        'frmPharma360
        '
        Me.ClientSize = New System.Drawing.Size(1624, 941)
        Me.Name = "frmPharma360"
        CType(ExpressionDataBinding27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Calc_fieldFactVentas_PorcMargenCosto1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fieldFactVentas_CostoVentaMetodo2.Appearance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fieldFactVentas_CostoVentaMetodo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DataSourceColumnBinding19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Calc_fieldFactVentas_MargenCosto2.Appearance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Calc_fieldFactVentas_MargenCosto2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ExpressionDataBinding28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Calc_fieldFactVentas_PorcMargenCosto2.Appearance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Calc_fieldFactVentas_PorcMargenCosto2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ExpressionDataBinding29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fieldFactVentas_PresupuestoCostoVentas.Appearance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fieldFactVentas_PresupuestoCostoVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DataSourceColumnBinding20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtp_partHist_rot.ResumeLayout(False)
        Me.SplitContainerControlSELLOUT.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControlSELLOUT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlSELLOUT.ResumeLayout(False)
        CType(Me.PanelControlPivotGridControl_RotacionFACT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControlPivotGridControl_RotacionFACT.ResumeLayout(False)
        CType(Me.rgReportFACTRotacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PivotGridControl_RotacionFACT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SP_GetFactSELLOUTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_SP_GetFactSELLOUT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fieldFactRotacion_CodPresentacion.Appearance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fieldFactRotacion_CodPresentacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DataSourceColumnBinding21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fieldFactRotacion_CodDistribuidor.Appearance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fieldFactRotacion_CodDistribuidor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DataSourceColumnBinding22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fieldFactRotacion_LINEA.Appearance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fieldFactRotacion_LINEA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DataSourceColumnBinding23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
