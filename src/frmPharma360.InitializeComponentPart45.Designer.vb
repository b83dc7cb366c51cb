Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart45()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim SuperToolTip29 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem65 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem44 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipTitleItem66 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.fieldGeneracionPresupuesto_Valores.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_Valores.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_Valores.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.fieldGeneracionPresupuesto_Valores.TotalCellFormat.FormatString = "c0"
        Me.fieldGeneracionPresupuesto_Valores.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_Valores.TotalValueFormat.FormatString = "c0"
        Me.fieldGeneracionPresupuesto_Valores.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_Valores.ValueFormat.FormatString = "c0"
        Me.fieldGeneracionPresupuesto_Valores.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_Valores.Width = 112
        '
        'fieldGeneracionPresupuesto_presupuesto_costo_ventas
        '
        Me.fieldGeneracionPresupuesto_presupuesto_costo_ventas.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_presupuesto_costo_ventas.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldGeneracionPresupuesto_presupuesto_costo_ventas.AreaIndex = 2
        Me.fieldGeneracionPresupuesto_presupuesto_costo_ventas.Caption = "Presupuesto Costo Ventas MTD($)"
        Me.fieldGeneracionPresupuesto_presupuesto_costo_ventas.CellFormat.FormatString = "c0"
        Me.fieldGeneracionPresupuesto_presupuesto_costo_ventas.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_presupuesto_costo_ventas.DisplayFolder = "Medidas"
        Me.fieldGeneracionPresupuesto_presupuesto_costo_ventas.FieldName = "presupuesto_costo_ventas"
        Me.fieldGeneracionPresupuesto_presupuesto_costo_ventas.GrandTotalCellFormat.FormatString = "c0"
        Me.fieldGeneracionPresupuesto_presupuesto_costo_ventas.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_presupuesto_costo_ventas.Name = "fieldGeneracionPresupuesto_presupuesto_costo_ventas"
        Me.fieldGeneracionPresupuesto_presupuesto_costo_ventas.Options.AllowEdit = False
        Me.fieldGeneracionPresupuesto_presupuesto_costo_ventas.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_presupuesto_costo_ventas.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_presupuesto_costo_ventas.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.fieldGeneracionPresupuesto_presupuesto_costo_ventas.TotalCellFormat.FormatString = "c0"
        Me.fieldGeneracionPresupuesto_presupuesto_costo_ventas.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_presupuesto_costo_ventas.TotalValueFormat.FormatString = "c0"
        Me.fieldGeneracionPresupuesto_presupuesto_costo_ventas.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_presupuesto_costo_ventas.ValueFormat.FormatString = "c0"
        Me.fieldGeneracionPresupuesto_presupuesto_costo_ventas.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_presupuesto_costo_ventas.Width = 174
        '
        'fieldGeneracionPresupuesto_UnidadesPorcentaje
        '
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.Appearance.Cell.BackColor = System.Drawing.Color.Honeydew
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.Appearance.Cell.Options.UseBackColor = True
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.Appearance.CellTotal.ForeColor = System.Drawing.Color.Blue
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.Appearance.Header.ForeColor = System.Drawing.Color.Blue
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.Appearance.Header.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.Appearance.Value.BackColor = System.Drawing.Color.AliceBlue
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.Appearance.Value.Options.UseBackColor = True
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Blue
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Blue
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.AreaIndex = 16
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.Caption = "Validador(% U)"
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.CellFormat.FormatString = "p2"
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.DisplayFolder = "Medidas"
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.FieldName = "porcentaje_unidades"
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.GrandTotalCellFormat.FormatString = "p2"
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.Name = "fieldGeneracionPresupuesto_UnidadesPorcentaje"
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.Options.AllowEdit = False
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.TotalCellFormat.FormatString = "p2"
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.TotalValueFormat.FormatString = "p2"
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.ValueFormat.FormatString = "p2"
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_UnidadesPorcentaje.Width = 90
        '
        'fieldGeneracionPresupuesto_ValoresPorcentaje
        '
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.Appearance.CellTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.Appearance.Header.ForeColor = System.Drawing.Color.Navy
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.Appearance.Header.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.Appearance.Value.BackColor = System.Drawing.Color.Ivory
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.Appearance.Value.Options.UseBackColor = True
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.AreaIndex = 5
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.Caption = "Validador(% $)"
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.CellFormat.FormatString = "p2"
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.DisplayFolder = "Medidas"
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.FieldName = "porcentaje_valores"
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.GrandTotalCellFormat.FormatString = "p2"
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.Name = "fieldGeneracionPresupuesto_ValoresPorcentaje"
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.Options.AllowEdit = False
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.ToolTips.HeaderText = "Debe cuadrar al 100% en la perspectiva Item/Mes"
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.TotalCellFormat.FormatString = "p2"
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.TotalValueFormat.FormatString = "p2"
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.ValueFormat.FormatString = "p2"
        Me.fieldGeneracionPresupuesto_ValoresPorcentaje.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        '
        'fieldGeneracionPresupuesto_UnidadesAnt
        '
        Me.fieldGeneracionPresupuesto_UnidadesAnt.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.Cell.ForeColor = System.Drawing.Color.ForestGreen
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.Cell.Options.UseBackColor = True
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.Cell.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.CellTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.CellTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.Header.ForeColor = System.Drawing.Color.ForestGreen
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.Header.Options.UseBackColor = True
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.Header.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.Value.BackColor = System.Drawing.Color.AliceBlue
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.Value.ForeColor = System.Drawing.Color.ForestGreen
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.Value.Options.UseBackColor = True
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.Value.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.ValueTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.ValueTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldGeneracionPresupuesto_UnidadesAnt.AreaIndex = 3
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Caption = "Presupuesto MLY(U)"
        Me.fieldGeneracionPresupuesto_UnidadesAnt.CellFormat.FormatString = "n0"
        Me.fieldGeneracionPresupuesto_UnidadesAnt.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldGeneracionPresupuesto_UnidadesAnt.DisplayFolder = "Medidas"
        Me.fieldGeneracionPresupuesto_UnidadesAnt.FieldName = "unidades_anio_n_1"
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Name = "fieldGeneracionPresupuesto_UnidadesAnt"
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.fieldGeneracionPresupuesto_UnidadesAnt.Width = 112
        '
        'fieldGeneracionPresupuesto_Valoresant
        '
        Me.fieldGeneracionPresupuesto_Valoresant.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.Cell.ForeColor = System.Drawing.Color.ForestGreen
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.Cell.Options.UseBackColor = True
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.Cell.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.CellTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.CellTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.Header.ForeColor = System.Drawing.Color.ForestGreen
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.Header.Options.UseBackColor = True
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.Header.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.Value.BackColor = System.Drawing.Color.AliceBlue
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.Value.ForeColor = System.Drawing.Color.ForestGreen
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.Value.Options.UseBackColor = True
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.Value.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.ValueTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.ValueTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldGeneracionPresupuesto_Valoresant.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Valoresant.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldGeneracionPresupuesto_Valoresant.AreaIndex = 4
        Me.fieldGeneracionPresupuesto_Valoresant.Caption = "Presupuesto MLY($)"
        Me.fieldGeneracionPresupuesto_Valoresant.CellFormat.FormatString = "c0"
        Me.fieldGeneracionPresupuesto_Valoresant.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_Valoresant.DisplayFolder = "Medidas"
        Me.fieldGeneracionPresupuesto_Valoresant.FieldName = "valores_anio_n_1"
        Me.fieldGeneracionPresupuesto_Valoresant.GrandTotalCellFormat.FormatString = "c0"
        Me.fieldGeneracionPresupuesto_Valoresant.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_Valoresant.Name = "fieldGeneracionPresupuesto_Valoresant"
        Me.fieldGeneracionPresupuesto_Valoresant.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_Valoresant.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_Valoresant.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.fieldGeneracionPresupuesto_Valoresant.TotalCellFormat.FormatString = "c0"
        Me.fieldGeneracionPresupuesto_Valoresant.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_Valoresant.TotalValueFormat.FormatString = "c0"
        Me.fieldGeneracionPresupuesto_Valoresant.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_Valoresant.ValueFormat.FormatString = "c0"
        Me.fieldGeneracionPresupuesto_Valoresant.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_Valoresant.Width = 112
        '
        'fieldGeneracionPresupuesto_NUR
        '
        Me.fieldGeneracionPresupuesto_NUR.Appearance.CellTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldGeneracionPresupuesto_NUR.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_NUR.Appearance.Header.ForeColor = System.Drawing.Color.Navy
        Me.fieldGeneracionPresupuesto_NUR.Appearance.Header.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_NUR.Appearance.Value.ForeColor = System.Drawing.Color.Navy
        Me.fieldGeneracionPresupuesto_NUR.Appearance.Value.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_NUR.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldGeneracionPresupuesto_NUR.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_NUR.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldGeneracionPresupuesto_NUR.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_NUR.AreaIndex = 9
        Me.fieldGeneracionPresupuesto_NUR.Caption = "NUR($)"
        Me.fieldGeneracionPresupuesto_NUR.CellFormat.FormatString = "c2"
        Me.fieldGeneracionPresupuesto_NUR.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_NUR.DisplayFolder = "Medidas"
        Me.fieldGeneracionPresupuesto_NUR.FieldName = "nur"
        Me.fieldGeneracionPresupuesto_NUR.GrandTotalCellFormat.FormatString = "c2"
        Me.fieldGeneracionPresupuesto_NUR.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_NUR.Name = "fieldGeneracionPresupuesto_NUR"
        Me.fieldGeneracionPresupuesto_NUR.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_NUR.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_NUR.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.fieldGeneracionPresupuesto_NUR.TotalCellFormat.FormatString = "c2"
        Me.fieldGeneracionPresupuesto_NUR.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_NUR.TotalValueFormat.FormatString = "c2"
        Me.fieldGeneracionPresupuesto_NUR.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_NUR.ValueFormat.FormatString = "c2"
        Me.fieldGeneracionPresupuesto_NUR.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_NUR.Visible = False
        Me.fieldGeneracionPresupuesto_NUR.Width = 72
        '
        'tp_Incentivos
        '
        Me.tp_Incentivos.Controls.Add(Me.xtp_incentivos)
        Me.tp_Incentivos.ImageOptions.Image = CType(resources.GetObject("tp_Incentivos.ImageOptions.Image"), System.Drawing.Image)
        Me.tp_Incentivos.Name = "tp_Incentivos"
        Me.tp_Incentivos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tp_Incentivos.Size = New System.Drawing.Size(1636, 782)
        ToolTipTitleItem65.Text = "Resultados Incentivos"
        ToolTipItem44.LeftIndent = 6
        ToolTipItem44.Text = "Reportes Principales de Incentivos"
        ToolTipTitleItem66.LeftIndent = 6
        SuperToolTip29.Items.Add(ToolTipTitleItem65)
        SuperToolTip29.Items.Add(ToolTipItem44)
        SuperToolTip29.Items.Add(ToolTipTitleItem66)
        Me.tp_Incentivos.SuperTip = SuperToolTip29
        Me.tp_Incentivos.Text = "Comisiones "
        '
        'xtp_incentivos
        '
        Me.xtp_incentivos.AppearancePage.HeaderActive.BackColor = System.Drawing.Color.LavenderBlush
        Me.xtp_incentivos.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.Navy
        Me.xtp_incentivos.AppearancePage.HeaderActive.Options.UseBackColor = True
        Me.xtp_incentivos.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.xtp_incentivos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xtp_incentivos.Location = New System.Drawing.Point(0, 0)
        Me.xtp_incentivos.Name = "xtp_incentivos"
        Me.xtp_incentivos.RightToLeftLayout = DevExpress.Utils.DefaultBoolean.[False]
        Me.xtp_incentivos.SelectedTabPage = Me.xtp_ConfiguracionParametrosIncentivos
        Me.xtp_incentivos.Size = New System.Drawing.Size(1636, 782)
        Me.xtp_incentivos.TabIndex = 0
        Me.xtp_incentivos.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtp_ConfiguracionParametrosIncentivos, Me.xtp_RangosPagos})
        '
        'xtp_ConfiguracionParametrosIncentivos
        '
        Me.xtp_ConfiguracionParametrosIncentivos.Controls.Add(Me.SplitContainerControlConfigurarComisiones)
        Me.xtp_ConfiguracionParametrosIncentivos.Name = "xtp_ConfiguracionParametrosIncentivos"
        Me.xtp_ConfiguracionParametrosIncentivos.Size = New System.Drawing.Size(1628, 754)
        Me.xtp_ConfiguracionParametrosIncentivos.Text = "Configuración Parametros Incentivos"
        '
        'SplitContainerControlConfigurarComisiones
        '
        Me.SplitContainerControlConfigurarComisiones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlConfigurarComisiones.Horizontal = False
        Me.SplitContainerControlConfigurarComisiones.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlConfigurarComisiones.Name = "SplitContainerControlConfigurarComisiones"
        '
        'SplitContainerControlConfigurarComisiones.Panel1
        '
        Me.SplitContainerControlConfigurarComisiones.Panel1.Controls.Add(Me.SplitContainerControlConfigurarComisiones_A)
        Me.SplitContainerControlConfigurarComisiones.Panel1.Text = "Panel1"
        '
        'SplitContainerControlConfigurarComisiones.Panel2
        '
        Me.SplitContainerControlConfigurarComisiones.Panel2.Controls.Add(Me.XtraTabControlMetodosCalculoIncentivos)
        Me.SplitContainerControlConfigurarComisiones.Panel2.Text = "Panel2"
        Me.SplitContainerControlConfigurarComisiones.Size = New System.Drawing.Size(1628, 754)
        Me.SplitContainerControlConfigurarComisiones.SplitterPosition = 222
        Me.SplitContainerControlConfigurarComisiones.TabIndex = 86
        '
        'SplitContainerControlConfigurarComisiones_A
        '
        Me.SplitContainerControlConfigurarComisiones_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlConfigurarComisiones_A.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlConfigurarComisiones_A.Name = "SplitContainerControlConfigurarComisiones_A"
        '
        'SplitContainerControlConfigurarComisiones_A.Panel1
        '
        Me.SplitContainerControlConfigurarComisiones_A.Panel1.Controls.Add(Me.SplitContainerControlConfigurarComisionesA_1)
        Me.SplitContainerControlConfigurarComisiones_A.Panel1.Text = "Panel1"
        '
        'SplitContainerControlConfigurarComisiones_A.Panel2
        '
        Me.SplitContainerControlConfigurarComisiones_A.Panel2.Controls.Add(Me.SplitContainerControlConfigurarComisionesA_2)
        Me.SplitContainerControlConfigurarComisiones_A.Panel2.Text = "Panel2"
        Me.SplitContainerControlConfigurarComisiones_A.Size = New System.Drawing.Size(1628, 222)
        Me.SplitContainerControlConfigurarComisiones_A.SplitterPosition = 690
        Me.SplitContainerControlConfigurarComisiones_A.TabIndex = 87
        '
        'SplitContainerControlConfigurarComisionesA_1
        '
        Me.SplitContainerControlConfigurarComisionesA_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlConfigurarComisionesA_1.Horizontal = False
        Me.SplitContainerControlConfigurarComisionesA_1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlConfigurarComisionesA_1.Name = "SplitContainerControlConfigurarComisionesA_1"
        '
        'SplitContainerControlConfigurarComisionesA_1.Panel1
        '
        Me.SplitContainerControlConfigurarComisionesA_1.Panel1.Controls.Add(Me.LabelControl13)
        Me.SplitContainerControlConfigurarComisionesA_1.Panel1.Controls.Add(Me.PictureBox24)
        Me.SplitContainerControlConfigurarComisionesA_1.Panel1.Controls.Add(Me.btnrefrescaVersionPagos)
        Me.SplitContainerControlConfigurarComisionesA_1.Panel1.Controls.Add(Me.BindingNavigator8)
        Me.SplitContainerControlConfigurarComisionesA_1.Panel1.Text = "Panel1"
        '
        'SplitContainerControlConfigurarComisionesA_1.Panel2
        '
        Me.SplitContainerControlConfigurarComisionesA_1.Panel2.Controls.Add(Me.GridControl_VersionPagos)
        Me.SplitContainerControlConfigurarComisionesA_1.Panel2.Text = "Panel2"
        Me.SplitContainerControlConfigurarComisionesA_1.Size = New System.Drawing.Size(690, 222)
        Me.SplitContainerControlConfigurarComisionesA_1.SplitterPosition = 42
        Me.SplitContainerControlConfigurarComisionesA_1.TabIndex = 83
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.BackColor = System.Drawing.Color.GhostWhite
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl13.Appearance.Options.UseBackColor = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(364, 16)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(142, 13)
        Me.LabelControl13.TabIndex = 82
        Me.LabelControl13.Text = "VERSION PAGO COMISIONES"
        '
        'PictureBox24
        '
        Me.PictureBox24.Image = CType(resources.GetObject("PictureBox24.Image"), System.Drawing.Image)
        Me.PictureBox24.Location = New System.Drawing.Point(330, 7)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(30, 31)
        Me.PictureBox24.TabIndex = 79
        Me.PictureBox24.TabStop = False
        '
        'btnrefrescaVersionPagos
        '
        Me.btnrefrescaVersionPagos.Image = CType(resources.GetObject("btnrefrescaVersionPagos.Image"), System.Drawing.Image)
        Me.btnrefrescaVersionPagos.Location = New System.Drawing.Point(642, 2)
        Me.btnrefrescaVersionPagos.Name = "btnrefrescaVersionPagos"
        Me.btnrefrescaVersionPagos.Size = New System.Drawing.Size(46, 40)
        Me.btnrefrescaVersionPagos.TabIndex = 74
        Me.btnrefrescaVersionPagos.UseVisualStyleBackColor = True
        '
        'BindingNavigator8
        '
        Me.BindingNavigator8.AddNewItem = Me.ToolStripButton50
        Me.BindingNavigator8.BindingSource = Me.TVERSIONPAGOSBindingSource
        Me.BindingNavigator8.CountItem = Me.ToolStripLabel8
        Me.BindingNavigator8.DeleteItem = Me.ToolStripButton51
        Me.BindingNavigator8.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator8.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator8.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton56, Me.ToolStripButton52, Me.ToolStripButton53, Me.ToolStripSeparator22, Me.ToolStripTextBox8, Me.ToolStripLabel8, Me.ToolStripSeparator23, Me.ToolStripButton54, Me.ToolStripButton55, Me.ToolStripSeparator24, Me.ToolStripButton50, Me.ToolStripButton51, Me.btnGrabarVersionPagosIncentivos})
        Me.BindingNavigator8.Location = New System.Drawing.Point(6, 9)
        Me.BindingNavigator8.MoveFirstItem = Me.ToolStripButton52
        Me.BindingNavigator8.MoveLastItem = Me.ToolStripButton55
        Me.BindingNavigator8.MoveNextItem = Me.ToolStripButton54
        Me.BindingNavigator8.MovePreviousItem = Me.ToolStripButton53
        Me.BindingNavigator8.Name = "BindingNavigator8"
        Me.BindingNavigator8.PositionItem = Me.ToolStripTextBox8
        Me.BindingNavigator8.Size = New System.Drawing.Size(310, 27)
        Me.BindingNavigator8.TabIndex = 75
        Me.BindingNavigator8.Text = "BindingNavigator1"
        '
        'ToolStripButton50
        '
        Me.ToolStripButton50.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton50.Image = CType(resources.GetObject("ToolStripButton50.Image"), System.Drawing.Image)
        Me.ToolStripButton50.Name = "ToolStripButton50"
        Me.ToolStripButton50.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton50.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton50.Text = "Add new"
        '
        'TVERSIONPAGOSBindingSource
        '
        Me.TVERSIONPAGOSBindingSource.DataMember = "T_VERSION_PAGOS"
        Me.TVERSIONPAGOSBindingSource.DataSource = Me.DS_t_version_pagos_ADMIN
        '
        'DS_t_version_pagos_ADMIN
        '
        Me.DS_t_version_pagos_ADMIN.DataSetName = "DS_t_version_pagos_ADMIN"
        Me.DS_t_version_pagos_ADMIN.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel8
        '
        Me.ToolStripLabel8.Name = "ToolStripLabel8"
        Me.ToolStripLabel8.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel8.Text = "de {0}"
        Me.ToolStripLabel8.ToolTipText = "Total number of items"
        '
        'ToolStripButton51
        '
        Me.ToolStripButton51.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton51.Image = CType(resources.GetObject("ToolStripButton51.Image"), System.Drawing.Image)
        Me.ToolStripButton51.Name = "ToolStripButton51"
        Me.ToolStripButton51.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton51.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton51.Text = "Delete"
        '
        'ToolStripButton56
        '
        Me.ToolStripButton56.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton56.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton56.Name = "ToolStripButton56"
        Me.ToolStripButton56.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton56.Text = "ToolStripButton1"
        '
        'ToolStripButton52
        '
        Me.ToolStripButton52.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton52.Image = CType(resources.GetObject("ToolStripButton52.Image"), System.Drawing.Image)
        Me.ToolStripButton52.Name = "ToolStripButton52"
        Me.ToolStripButton52.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton52.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton52.Text = "Move first"
        '
        'ToolStripButton53
        '
        Me.ToolStripButton53.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton53.Image = CType(resources.GetObject("ToolStripButton53.Image"), System.Drawing.Image)
        Me.ToolStripButton53.Name = "ToolStripButton53"
        Me.ToolStripButton53.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton53.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton53.Text = "Move previous"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox8
        '
        Me.ToolStripTextBox8.AccessibleName = "Position"
        Me.ToolStripTextBox8.AutoSize = False
        Me.ToolStripTextBox8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox8.Name = "ToolStripTextBox8"
        Me.ToolStripTextBox8.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox8.Text = "0"
        Me.ToolStripTextBox8.ToolTipText = "Current position"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton54
        '
        Me.ToolStripButton54.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton54.Image = CType(resources.GetObject("ToolStripButton54.Image"), System.Drawing.Image)
        Me.ToolStripButton54.Name = "ToolStripButton54"
        Me.ToolStripButton54.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton54.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton54.Text = "Move next"
        '
        'ToolStripButton55
        '
        Me.ToolStripButton55.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton55.Image = CType(resources.GetObject("ToolStripButton55.Image"), System.Drawing.Image)
        Me.ToolStripButton55.Name = "ToolStripButton55"
        Me.ToolStripButton55.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton55.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton55.Text = "Move last"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(6, 27)
        '
        'btnGrabarVersionPagosIncentivos
        '
        Me.btnGrabarVersionPagosIncentivos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabarVersionPagosIncentivos.Image = CType(resources.GetObject("btnGrabarVersionPagosIncentivos.Image"), System.Drawing.Image)
        Me.btnGrabarVersionPagosIncentivos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabarVersionPagosIncentivos.Name = "btnGrabarVersionPagosIncentivos"
        Me.btnGrabarVersionPagosIncentivos.Size = New System.Drawing.Size(24, 24)
        Me.btnGrabarVersionPagosIncentivos.Text = "Grabar Información"
        '
        'GridControl_VersionPagos
        '
        Me.GridControl_VersionPagos.DataSource = Me.TVERSIONPAGOSBindingSource
        Me.GridControl_VersionPagos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl_VersionPagos.Location = New System.Drawing.Point(0, 0)
        Me.GridControl_VersionPagos.MainView = Me.GridView_VersionPagos
        Me.GridControl_VersionPagos.Name = "GridControl_VersionPagos"
        Me.GridControl_VersionPagos.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox20, Me.RepositoryItemPopupContainerEdit8, Me.RepositoryItemCheckedComboBoxEdit24, Me.RepositoryItemCheckedComboBoxEdit25, Me.RepositoryItemCheckedComboBoxEdit26, Me.RepositoryItemComboBox21, Me.RepositoryItemComboBox22, Me.RepositoryItemGridLookUpEdit2, Me.RepositoryItemGridLookUpEdit3, Me.RepositoryItemComboBox23, Me.RepositoryItemCheckedComboBoxEdit27, Me.RepositoryItemCheckedComboBoxEdit21, Me.RepositoryItemCheckedComboBoxEdit22, Me.RepositoryItemCheckedComboBoxEdit23})
        Me.GridControl_VersionPagos.Size = New System.Drawing.Size(690, 174)
        Me.GridControl_VersionPagos.TabIndex = 73
        Me.GridControl_VersionPagos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView_VersionPagos})
        '
        'GridView_VersionPagos
        '
        Me.GridView_VersionPagos.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView_VersionPagos.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView_VersionPagos.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView_VersionPagos.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView_VersionPagos.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView_VersionPagos.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView_VersionPagos.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView_VersionPagos.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView_VersionPagos.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.Empty.Options.UseBackColor = True
        Me.GridView_VersionPagos.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView_VersionPagos.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_VersionPagos.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_VersionPagos.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView_VersionPagos.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView_VersionPagos.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_VersionPagos.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_VersionPagos.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView_VersionPagos.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView_VersionPagos.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView_VersionPagos.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_VersionPagos.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_VersionPagos.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView_VersionPagos.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView_VersionPagos.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView_VersionPagos.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_VersionPagos.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView_VersionPagos.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView_VersionPagos.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_VersionPagos.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView_VersionPagos.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView_VersionPagos.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView_VersionPagos.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_VersionPagos.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView_VersionPagos.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView_VersionPagos.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView_VersionPagos.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView_VersionPagos.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView_VersionPagos.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView_VersionPagos.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView_VersionPagos.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView_VersionPagos.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_VersionPagos.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_VersionPagos.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView_VersionPagos.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView_VersionPagos.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView_VersionPagos.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView_VersionPagos.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView_VersionPagos.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView_VersionPagos.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_VersionPagos.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_VersionPagos.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView_VersionPagos.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView_VersionPagos.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView_VersionPagos.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView_VersionPagos.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView_VersionPagos.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView_VersionPagos.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView_VersionPagos.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView_VersionPagos.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView_VersionPagos.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_VersionPagos.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView_VersionPagos.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView_VersionPagos.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView_VersionPagos.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView_VersionPagos.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.Preview.Options.UseBackColor = True
        Me.GridView_VersionPagos.Appearance.Preview.Options.UseForeColor = True
        Me.GridView_VersionPagos.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView_VersionPagos.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView_VersionPagos.Appearance.Row.Options.UseBackColor = True
        Me.GridView_VersionPagos.Appearance.Row.Options.UseForeColor = True
        Me.GridView_VersionPagos.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView_VersionPagos.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_VersionPagos.Appearance.RowSeparator.Options.UseBackColor = True
    End Sub

End Class
