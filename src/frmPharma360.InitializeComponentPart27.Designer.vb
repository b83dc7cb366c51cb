Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart27()
        Dim PercentOfTotalBinding722 As DevExpress.XtraPivotGrid.PercentOfTotalBinding = New DevExpress.XtraPivotGrid.PercentOfTotalBinding()
        Dim DataSourceColumnBinding710 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim PercentOfTotalBinding723 As DevExpress.XtraPivotGrid.PercentOfTotalBinding = New DevExpress.XtraPivotGrid.PercentOfTotalBinding()
        Dim DataSourceColumnBinding711 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding712 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding713 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding714 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding715 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding716 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding717 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding718 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding719 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding720 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding721 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding722 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding723 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding724 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding725 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()


        '
        'fieldFactRotacion_ROTACION_MetricaVertValores
        '
        Me.fieldFactRotacion_ROTACION_MetricaVertValores.Caption = "↓Peso Venta ($)"
        Me.fieldFactRotacion_ROTACION_MetricaVertValores.CellFormat.FormatString = "p2"
        Me.fieldFactRotacion_ROTACION_MetricaVertValores.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        PercentOfTotalBinding722.PartitioningCriteria = CType(4, DevExpress.XtraPivotGrid.CalculationPartitioningCriteria)
        DataSourceColumnBinding710.ColumnName = "venta_valores"
        PercentOfTotalBinding722.Source = DataSourceColumnBinding710
        Me.fieldFactRotacion_ROTACION_MetricaVertValores.DataBinding = PercentOfTotalBinding722
        Me.fieldFactRotacion_ROTACION_MetricaVertValores.DisplayFolder = "Medidas\Pesos"
        Me.fieldFactRotacion_ROTACION_MetricaVertValores.GrandTotalCellFormat.FormatString = "p2"
        Me.fieldFactRotacion_ROTACION_MetricaVertValores.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_ROTACION_MetricaVertValores.Name = "fieldFactRotacion_ROTACION_MetricaVertValores"
        Me.fieldFactRotacion_ROTACION_MetricaVertValores.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactRotacion_ROTACION_MetricaVertValores.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.fieldFactRotacion_ROTACION_MetricaVertValores.Options.FieldFilterPopupMode = CType(1, DevExpress.XtraPivotGrid.FieldFilterPopupMode)
        Me.fieldFactRotacion_ROTACION_MetricaVertValores.ToolTips.HeaderText = "Peso ponderado o vertical de venta en valores."
        Me.fieldFactRotacion_ROTACION_MetricaVertValores.ToolTips.ValueText = "Peso ponderado o vertical de venta en valores."
        Me.fieldFactRotacion_ROTACION_MetricaVertValores.TotalCellFormat.FormatString = "p2"
        Me.fieldFactRotacion_ROTACION_MetricaVertValores.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_ROTACION_MetricaVertValores.TotalValueFormat.FormatString = "p2"
        Me.fieldFactRotacion_ROTACION_MetricaVertValores.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_ROTACION_MetricaVertValores.ValueFormat.FormatString = "p2"
        Me.fieldFactRotacion_ROTACION_MetricaVertValores.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_ROTACION_MetricaVertValores.Visible = False
        Me.fieldFactRotacion_ROTACION_MetricaVertValores.Width = 92
        '
        'fieldFactRotacion_ROTACION_MetricaVertUnidades
        '
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.Cell.BackColor = System.Drawing.Color.Beige
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.Cell.BackColor2 = System.Drawing.Color.Honeydew
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.Cell.ForeColor = System.Drawing.Color.Olive
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.Cell.Options.UseBackColor = True
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.Cell.Options.UseFont = True
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Beige
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.CellGrandTotal.BackColor2 = System.Drawing.Color.Honeydew
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Olive
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.CellGrandTotal.Options.UseFont = True
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.CellTotal.BackColor = System.Drawing.Color.Beige
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.CellTotal.BackColor2 = System.Drawing.Color.Honeydew
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.CellTotal.ForeColor = System.Drawing.Color.Olive
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.CellTotal.Options.UseFont = True
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.Header.BackColor = System.Drawing.Color.Beige
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.Header.BackColor2 = System.Drawing.Color.Honeydew
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.Header.FontStyleDelta = System.Drawing.FontStyle.Italic
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.Header.ForeColor = System.Drawing.Color.Olive
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.Header.Options.UseBackColor = True
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.Header.Options.UseFont = True
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.Value.BackColor = System.Drawing.Color.Beige
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.Value.BackColor2 = System.Drawing.Color.Honeydew
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.Value.ForeColor = System.Drawing.Color.Olive
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.Value.Options.UseBackColor = True
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Beige
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.ValueGrandTotal.BackColor2 = System.Drawing.Color.Honeydew
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Olive
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.ValueTotal.BackColor = System.Drawing.Color.Beige
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.ValueTotal.BackColor2 = System.Drawing.Color.Honeydew
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Olive
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.AreaIndex = 11
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Caption = "↓Peso Venta (U)"
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.CellFormat.FormatString = "p2"
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        PercentOfTotalBinding723.PartitioningCriteria = CType(4, DevExpress.XtraPivotGrid.CalculationPartitioningCriteria)
        DataSourceColumnBinding711.ColumnName = "unidades_reales"
        PercentOfTotalBinding723.Source = DataSourceColumnBinding711
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.DataBinding = PercentOfTotalBinding723
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.DisplayFolder = "Medidas\Pesos"
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.GrandTotalCellFormat.FormatString = "p2"
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Name = "fieldFactRotacion_ROTACION_MetricaVertUnidades"
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Options.FieldFilterPopupMode = CType(1, DevExpress.XtraPivotGrid.FieldFilterPopupMode)
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.ToolTips.HeaderText = "Peso ponderado o vertical de venta en unidades."
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.ToolTips.ValueText = "Peso ponderado o vertical de venta en unidades."
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.TotalCellFormat.FormatString = "p2"
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.TotalValueFormat.FormatString = "p2"
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.ValueFormat.FormatString = "p2"
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Visible = False
        Me.fieldFactRotacion_ROTACION_MetricaVertUnidades.Width = 93
        '
        'xtp_partPlanVentasRotacion
        '
        Me.xtp_partPlanVentasRotacion.AutoScroll = True
        Me.xtp_partPlanVentasRotacion.Controls.Add(Me.SplitContainerControl8)
        Me.xtp_partPlanVentasRotacion.Name = "xtp_partPlanVentasRotacion"
        Me.xtp_partPlanVentasRotacion.PageEnabled = False
        Me.xtp_partPlanVentasRotacion.Size = New System.Drawing.Size(1624, 750)
        Me.xtp_partPlanVentasRotacion.Text = "Análisis Presupuesto (SELLIN/SELLOUT)"
        '
        'SplitContainerControl8
        '
        Me.SplitContainerControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl8.Horizontal = False
        Me.SplitContainerControl8.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl8.Name = "SplitContainerControl8"
        '
        'SplitContainerControl8.Panel1
        '
        Me.SplitContainerControl8.Panel1.Controls.Add(Me.PanelControlPivotGridControl_PlanNoDistribuido)
        Me.SplitContainerControl8.Panel1.MinSize = 55
        Me.SplitContainerControl8.Panel1.Text = "Panel1"
        '
        'SplitContainerControl8.Panel2
        '
        Me.SplitContainerControl8.Panel2.Controls.Add(Me.PivotGridControl_PlanVentasRotacion)
        Me.SplitContainerControl8.Panel2.Text = "Panel2"
        Me.SplitContainerControl8.Size = New System.Drawing.Size(1624, 750)
        Me.SplitContainerControl8.SplitterPosition = 69
        Me.SplitContainerControl8.TabIndex = 115
        Me.SplitContainerControl8.Text = "SplitContainerControl8"
        '
        'PanelControlPivotGridControl_PlanNoDistribuido
        '
        Me.PanelControlPivotGridControl_PlanNoDistribuido.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControlPivotGridControl_PlanNoDistribuido.Controls.Add(Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_PLANNoDistrib)
        Me.PanelControlPivotGridControl_PlanNoDistribuido.Controls.Add(Me.LabelControl26)
        Me.PanelControlPivotGridControl_PlanNoDistribuido.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControlPivotGridControl_PlanNoDistribuido.Location = New System.Drawing.Point(0, 0)
        Me.PanelControlPivotGridControl_PlanNoDistribuido.Name = "PanelControlPivotGridControl_PlanNoDistribuido"
        Me.PanelControlPivotGridControl_PlanNoDistribuido.Padding = New System.Windows.Forms.Padding(4)
        Me.PanelControlPivotGridControl_PlanNoDistribuido.Size = New System.Drawing.Size(1624, 69)
        Me.PanelControlPivotGridControl_PlanNoDistribuido.TabIndex = 114
        '
        'UserControlRecuperaryGrabarPlantillaCubosInformacion_PLANNoDistrib
        '
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_PLANNoDistrib.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_PLANNoDistrib.Location = New System.Drawing.Point(627, 1)
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_PLANNoDistrib.Margin = New System.Windows.Forms.Padding(4)
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_PLANNoDistrib.Name = "UserControlRecuperaryGrabarPlantillaCubosInformacion_PLANNoDistrib"
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_PLANNoDistrib.Size = New System.Drawing.Size(752, 65)
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_PLANNoDistrib.TabIndex = 111
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.BackColor = System.Drawing.Color.GhostWhite
        Me.LabelControl26.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl26.Appearance.Options.UseBackColor = True
        Me.LabelControl26.Appearance.Options.UseForeColor = True
        Me.LabelControl26.Location = New System.Drawing.Point(7, 20)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(490, 13)
        Me.LabelControl26.TabIndex = 87
        Me.LabelControl26.Text = "Este cubo muestra la información del presupuesto de ROTACION y de VENTA DIRECTA d" &
    "e la compañia"
        '
        'PivotGridControl_PlanVentasRotacion
        '
        Me.PivotGridControl_PlanVentasRotacion.DataSource = Me.SP_GetFactPresupuestoSELLINySELLOUTBindingSource
        Me.PivotGridControl_PlanVentasRotacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PivotGridControl_PlanVentasRotacion.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.field_Plan_NoDistrib_anio, Me.field_Plan_NoDistrib_mes, Me.field_Plan_NoDistrib_linea, Me.field_Plan_NoDistrib_producto, Me.field_Plan_NoDistrib_distrito, Me.field_Plan_NoDistrib_versionPlan, Me.field_Plan_NoDistrib_codItem, Me.field_Plan_NoDistrib_item, Me.field_Plan_NoDistrib_region, Me.field_Plan_NoDistrib_provincia, Me.field_Plan_NoDistrib_ciudad, Me.field_Plan_NoDistrib_codpobl, Me.field_Plan_NoDistrib_poblacion, Me.field_Plan_NoDistrib_ClienteDistribuidor, Me.field_Plan_NoDistrib_planunidades, Me.field_Plan_NoDistrib_planvalores, Me.field_Plan_NoDistrib_presupuestoCostoVentas})
        Me.PivotGridControl_PlanVentasRotacion.Location = New System.Drawing.Point(0, 0)
        Me.PivotGridControl_PlanVentasRotacion.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.PivotGridControl_PlanVentasRotacion.Name = "PivotGridControl_PlanVentasRotacion"
        Me.PivotGridControl_PlanVentasRotacion.OptionsBehavior.UseAsyncMode = True
        Me.PivotGridControl_PlanVentasRotacion.OptionsCustomization.AllowFilter = False
        Me.PivotGridControl_PlanVentasRotacion.OptionsData.DataProcessingEngine = DevExpress.XtraPivotGrid.PivotDataProcessingEngine.Optimized
        Me.PivotGridControl_PlanVentasRotacion.Size = New System.Drawing.Size(1624, 675)
        Me.PivotGridControl_PlanVentasRotacion.TabIndex = 18
        '
        'SP_GetFactPresupuestoSELLINySELLOUTBindingSource
        '
        Me.SP_GetFactPresupuestoSELLINySELLOUTBindingSource.DataMember = "SP_GetFactPresupuestoSELLINySELLOUT"
        Me.SP_GetFactPresupuestoSELLINySELLOUTBindingSource.DataSource = Me.DS_SP_GetFactPresupuestoSELLINySELLOUT
        '
        'DS_SP_GetFactPresupuestoSELLINySELLOUT
        '
        Me.DS_SP_GetFactPresupuestoSELLINySELLOUT.DataSetName = "DS_SP_GetFactPresupuestoSELLINySELLOUT"
        Me.DS_SP_GetFactPresupuestoSELLINySELLOUT.EnforceConstraints = False
        Me.DS_SP_GetFactPresupuestoSELLINySELLOUT.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'field_Plan_NoDistrib_anio
        '
        Me.field_Plan_NoDistrib_anio.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_NoDistrib_anio.Appearance.Cell.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_anio.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_anio.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_anio.Appearance.CellTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_anio.Appearance.CellTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_anio.Appearance.Header.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_anio.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_anio.Appearance.Value.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_anio.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_anio.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_anio.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_anio.Appearance.ValueTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_anio.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.field_Plan_NoDistrib_anio.AreaIndex = 0
        Me.field_Plan_NoDistrib_anio.Caption = "Año"
        DataSourceColumnBinding712.ColumnName = "anio"
        Me.field_Plan_NoDistrib_anio.DataBinding = DataSourceColumnBinding712
        Me.field_Plan_NoDistrib_anio.DisplayFolder = "Fecha"
        Me.field_Plan_NoDistrib_anio.Name = "field_Plan_NoDistrib_anio"
        Me.field_Plan_NoDistrib_anio.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_anio.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_anio.Options.FieldFilterPopupMode = CType(1, DevExpress.XtraPivotGrid.FieldFilterPopupMode)
        Me.field_Plan_NoDistrib_anio.Width = 80
        '
        'field_Plan_NoDistrib_mes
        '
        Me.field_Plan_NoDistrib_mes.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_NoDistrib_mes.Appearance.Cell.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_mes.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_mes.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_mes.Appearance.CellTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_mes.Appearance.CellTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_mes.Appearance.Header.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_mes.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_mes.Appearance.Value.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_mes.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_mes.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_mes.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_mes.Appearance.ValueTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_mes.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.field_Plan_NoDistrib_mes.AreaIndex = 1
        Me.field_Plan_NoDistrib_mes.Caption = "Mes"
        Me.field_Plan_NoDistrib_mes.CellFormat.FormatString = "MMMM"
        Me.field_Plan_NoDistrib_mes.CellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        DataSourceColumnBinding713.ColumnName = "fecha_ord"
        Me.field_Plan_NoDistrib_mes.DataBinding = DataSourceColumnBinding713
        Me.field_Plan_NoDistrib_mes.DisplayFolder = "Fecha"
        Me.field_Plan_NoDistrib_mes.GrandTotalCellFormat.FormatString = "MMMM"
        Me.field_Plan_NoDistrib_mes.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.field_Plan_NoDistrib_mes.Name = "field_Plan_NoDistrib_mes"
        Me.field_Plan_NoDistrib_mes.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_mes.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_mes.Options.FieldFilterPopupMode = CType(1, DevExpress.XtraPivotGrid.FieldFilterPopupMode)
        Me.field_Plan_NoDistrib_mes.TotalCellFormat.FormatString = "MMMM"
        Me.field_Plan_NoDistrib_mes.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.field_Plan_NoDistrib_mes.TotalValueFormat.FormatString = "MMMM"
        Me.field_Plan_NoDistrib_mes.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.field_Plan_NoDistrib_mes.ValueFormat.FormatString = "MMMM"
        Me.field_Plan_NoDistrib_mes.ValueFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.field_Plan_NoDistrib_mes.Width = 80
        '
        'field_Plan_NoDistrib_linea
        '
        Me.field_Plan_NoDistrib_linea.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_NoDistrib_linea.Appearance.Cell.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_linea.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_linea.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_linea.Appearance.CellTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_linea.Appearance.CellTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_linea.Appearance.Header.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_linea.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_linea.Appearance.Value.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_linea.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_linea.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_linea.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_linea.Appearance.ValueTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_linea.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.field_Plan_NoDistrib_linea.AreaIndex = 2
        Me.field_Plan_NoDistrib_linea.Caption = "Línea"
        DataSourceColumnBinding714.ColumnName = "linea"
        Me.field_Plan_NoDistrib_linea.DataBinding = DataSourceColumnBinding714
        Me.field_Plan_NoDistrib_linea.DisplayFolder = "Línea"
        Me.field_Plan_NoDistrib_linea.Name = "field_Plan_NoDistrib_linea"
        Me.field_Plan_NoDistrib_linea.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_linea.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_linea.Options.FieldFilterPopupMode = CType(1, DevExpress.XtraPivotGrid.FieldFilterPopupMode)
        Me.field_Plan_NoDistrib_linea.Width = 280
        '
        'field_Plan_NoDistrib_producto
        '
        Me.field_Plan_NoDistrib_producto.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_NoDistrib_producto.Appearance.Cell.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_producto.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_producto.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_producto.Appearance.CellTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_producto.Appearance.CellTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_producto.Appearance.Header.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_producto.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_producto.Appearance.Value.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_producto.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_producto.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_producto.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_producto.Appearance.ValueTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_producto.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.field_Plan_NoDistrib_producto.AreaIndex = 3
        Me.field_Plan_NoDistrib_producto.Caption = "Producto"
        DataSourceColumnBinding715.ColumnName = "producto"
        Me.field_Plan_NoDistrib_producto.DataBinding = DataSourceColumnBinding715
        Me.field_Plan_NoDistrib_producto.DisplayFolder = "Línea"
        Me.field_Plan_NoDistrib_producto.Name = "field_Plan_NoDistrib_producto"
        Me.field_Plan_NoDistrib_producto.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_producto.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_producto.Options.FieldFilterPopupMode = CType(1, DevExpress.XtraPivotGrid.FieldFilterPopupMode)
        Me.field_Plan_NoDistrib_producto.Width = 180
        '
        'field_Plan_NoDistrib_distrito
        '
        Me.field_Plan_NoDistrib_distrito.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_NoDistrib_distrito.Appearance.Cell.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_distrito.Appearance.Cell.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_distrito.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_distrito.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_distrito.Appearance.CellTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_distrito.Appearance.CellTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_distrito.Appearance.Header.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_distrito.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_distrito.Appearance.Value.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_distrito.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_distrito.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_distrito.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_distrito.Appearance.ValueTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_distrito.AreaIndex = 1
        Me.field_Plan_NoDistrib_distrito.Caption = "Distrito"
        DataSourceColumnBinding716.ColumnName = "distrito"
        Me.field_Plan_NoDistrib_distrito.DataBinding = DataSourceColumnBinding716
        Me.field_Plan_NoDistrib_distrito.DisplayFolder = "Regional"
        Me.field_Plan_NoDistrib_distrito.Name = "field_Plan_NoDistrib_distrito"
        Me.field_Plan_NoDistrib_distrito.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_distrito.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_distrito.Options.FieldFilterPopupMode = CType(1, DevExpress.XtraPivotGrid.FieldFilterPopupMode)
        '
        'field_Plan_NoDistrib_versionPlan
        '
        Me.field_Plan_NoDistrib_versionPlan.Appearance.Cell.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_versionPlan.Appearance.Cell.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_versionPlan.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_versionPlan.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_versionPlan.Appearance.CellTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_versionPlan.Appearance.CellTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_versionPlan.Appearance.Header.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_versionPlan.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_versionPlan.Appearance.Value.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_versionPlan.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_versionPlan.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_versionPlan.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_versionPlan.Appearance.ValueTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_versionPlan.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.field_Plan_NoDistrib_versionPlan.AreaIndex = 0
        Me.field_Plan_NoDistrib_versionPlan.Caption = "Versión Plan"
        DataSourceColumnBinding717.ColumnName = "origen_informacion"
        Me.field_Plan_NoDistrib_versionPlan.DataBinding = DataSourceColumnBinding717
        Me.field_Plan_NoDistrib_versionPlan.Name = "field_Plan_NoDistrib_versionPlan"
        Me.field_Plan_NoDistrib_versionPlan.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_versionPlan.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_versionPlan.Options.FieldFilterPopupMode = CType(1, DevExpress.XtraPivotGrid.FieldFilterPopupMode)
        '
        'field_Plan_NoDistrib_codItem
        '
        Me.field_Plan_NoDistrib_codItem.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_NoDistrib_codItem.Appearance.Cell.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_codItem.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_codItem.Appearance.CellTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_codItem.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_codItem.Appearance.Value.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_codItem.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_codItem.Appearance.ValueTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_codItem.AreaIndex = 0
        Me.field_Plan_NoDistrib_codItem.Caption = "Cod Item"
        DataSourceColumnBinding718.ColumnName = "item_id"
        Me.field_Plan_NoDistrib_codItem.DataBinding = DataSourceColumnBinding718
        Me.field_Plan_NoDistrib_codItem.DisplayFolder = "Item"
        Me.field_Plan_NoDistrib_codItem.Name = "field_Plan_NoDistrib_codItem"
        Me.field_Plan_NoDistrib_codItem.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_codItem.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_codItem.Options.FieldFilterPopupMode = CType(1, DevExpress.XtraPivotGrid.FieldFilterPopupMode)
        Me.field_Plan_NoDistrib_codItem.Visible = False
        '
        'field_Plan_NoDistrib_item
        '
        Me.field_Plan_NoDistrib_item.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_NoDistrib_item.Appearance.Cell.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_item.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_item.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_item.Appearance.CellTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_item.Appearance.CellTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_item.Appearance.Header.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_item.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_item.Appearance.Value.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_item.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_item.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_item.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_item.Appearance.ValueTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_item.AreaIndex = 5
        Me.field_Plan_NoDistrib_item.Caption = "Item"
        DataSourceColumnBinding719.ColumnName = "item"
        Me.field_Plan_NoDistrib_item.DataBinding = DataSourceColumnBinding719
        Me.field_Plan_NoDistrib_item.DisplayFolder = "Item"
        Me.field_Plan_NoDistrib_item.Name = "field_Plan_NoDistrib_item"
        Me.field_Plan_NoDistrib_item.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_item.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_item.Options.FieldFilterPopupMode = CType(1, DevExpress.XtraPivotGrid.FieldFilterPopupMode)
        Me.field_Plan_NoDistrib_item.Width = 140
        '
        'field_Plan_NoDistrib_region
        '
        Me.field_Plan_NoDistrib_region.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_NoDistrib_region.Appearance.Cell.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_region.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_region.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_region.Appearance.CellTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_region.Appearance.CellTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_region.Appearance.Header.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_region.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_region.Appearance.Value.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_region.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_region.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_region.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_region.Appearance.ValueTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_region.AreaIndex = 2
        Me.field_Plan_NoDistrib_region.Caption = "Región"
        DataSourceColumnBinding720.ColumnName = "region"
        Me.field_Plan_NoDistrib_region.DataBinding = DataSourceColumnBinding720
        Me.field_Plan_NoDistrib_region.DisplayFolder = "Regional"
        Me.field_Plan_NoDistrib_region.Name = "field_Plan_NoDistrib_region"
        Me.field_Plan_NoDistrib_region.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_region.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_region.Options.FieldFilterPopupMode = CType(1, DevExpress.XtraPivotGrid.FieldFilterPopupMode)
        '
        'field_Plan_NoDistrib_provincia
        '
        Me.field_Plan_NoDistrib_provincia.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_NoDistrib_provincia.Appearance.Cell.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_provincia.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_provincia.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_provincia.Appearance.CellTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_provincia.Appearance.CellTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_provincia.Appearance.Header.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_provincia.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_provincia.Appearance.Value.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_provincia.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_provincia.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_provincia.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_provincia.Appearance.ValueTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_provincia.AreaIndex = 0
        Me.field_Plan_NoDistrib_provincia.Caption = "Provincia"
        DataSourceColumnBinding721.ColumnName = "provincia"
        Me.field_Plan_NoDistrib_provincia.DataBinding = DataSourceColumnBinding721
        Me.field_Plan_NoDistrib_provincia.DisplayFolder = "Regional"
        Me.field_Plan_NoDistrib_provincia.Name = "field_Plan_NoDistrib_provincia"
        Me.field_Plan_NoDistrib_provincia.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_provincia.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_provincia.Options.FieldFilterPopupMode = CType(1, DevExpress.XtraPivotGrid.FieldFilterPopupMode)
        '
        'field_Plan_NoDistrib_ciudad
        '
        Me.field_Plan_NoDistrib_ciudad.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_NoDistrib_ciudad.Appearance.Cell.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_ciudad.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_ciudad.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_ciudad.Appearance.CellTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_ciudad.Appearance.CellTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_ciudad.Appearance.Header.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_ciudad.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_ciudad.Appearance.Value.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_ciudad.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_ciudad.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_ciudad.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_ciudad.Appearance.ValueTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_ciudad.AreaIndex = 3
        Me.field_Plan_NoDistrib_ciudad.Caption = "Ciudad"
        DataSourceColumnBinding722.ColumnName = "ciudad"
        Me.field_Plan_NoDistrib_ciudad.DataBinding = DataSourceColumnBinding722
        Me.field_Plan_NoDistrib_ciudad.DisplayFolder = "Regional"
        Me.field_Plan_NoDistrib_ciudad.Name = "field_Plan_NoDistrib_ciudad"
        Me.field_Plan_NoDistrib_ciudad.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_ciudad.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_ciudad.Options.FieldFilterPopupMode = CType(1, DevExpress.XtraPivotGrid.FieldFilterPopupMode)
        '
        'field_Plan_NoDistrib_codpobl
        '
        Me.field_Plan_NoDistrib_codpobl.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_NoDistrib_codpobl.Appearance.Cell.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_codpobl.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_codpobl.Appearance.CellTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_codpobl.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_codpobl.Appearance.Value.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_codpobl.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_codpobl.Appearance.ValueTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_codpobl.AreaIndex = 0
        Me.field_Plan_NoDistrib_codpobl.Caption = "Cod Pob"
        DataSourceColumnBinding723.ColumnName = "pobl_cod"
        Me.field_Plan_NoDistrib_codpobl.DataBinding = DataSourceColumnBinding723
        Me.field_Plan_NoDistrib_codpobl.DisplayFolder = "Regional"
        Me.field_Plan_NoDistrib_codpobl.Name = "field_Plan_NoDistrib_codpobl"
        Me.field_Plan_NoDistrib_codpobl.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_codpobl.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_codpobl.Options.FieldFilterPopupMode = CType(1, DevExpress.XtraPivotGrid.FieldFilterPopupMode)
        Me.field_Plan_NoDistrib_codpobl.Visible = False
        '
        'field_Plan_NoDistrib_poblacion
        '
        Me.field_Plan_NoDistrib_poblacion.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_NoDistrib_poblacion.Appearance.Cell.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_poblacion.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_poblacion.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_poblacion.Appearance.CellTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_poblacion.Appearance.CellTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_poblacion.Appearance.Header.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_poblacion.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_poblacion.Appearance.Value.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_poblacion.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_poblacion.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_poblacion.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_poblacion.Appearance.ValueTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_poblacion.AreaIndex = 6
        Me.field_Plan_NoDistrib_poblacion.Caption = "Población"
        DataSourceColumnBinding724.ColumnName = "poblacion"
        Me.field_Plan_NoDistrib_poblacion.DataBinding = DataSourceColumnBinding724
        Me.field_Plan_NoDistrib_poblacion.DisplayFolder = "Regional"
        Me.field_Plan_NoDistrib_poblacion.Name = "field_Plan_NoDistrib_poblacion"
        Me.field_Plan_NoDistrib_poblacion.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_poblacion.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_poblacion.Options.FieldFilterPopupMode = CType(1, DevExpress.XtraPivotGrid.FieldFilterPopupMode)
        '
        'field_Plan_NoDistrib_ClienteDistribuidor
        '
        Me.field_Plan_NoDistrib_ClienteDistribuidor.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_NoDistrib_ClienteDistribuidor.Appearance.Cell.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_ClienteDistribuidor.Appearance.Cell.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_ClienteDistribuidor.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_ClienteDistribuidor.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_ClienteDistribuidor.Appearance.CellTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_ClienteDistribuidor.Appearance.CellTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_ClienteDistribuidor.Appearance.Header.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_ClienteDistribuidor.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_ClienteDistribuidor.Appearance.Value.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_ClienteDistribuidor.Appearance.Value.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_ClienteDistribuidor.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_ClienteDistribuidor.Appearance.ValueGrandTotal.Options.UseForeColor = True

    End Sub

End Class
