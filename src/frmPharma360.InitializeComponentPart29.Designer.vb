Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart29()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem13 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipTitleItem14 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim PivotGridFormatRule1 As DevExpress.XtraPivotGrid.PivotGridFormatRule = New DevExpress.XtraPivotGrid.PivotGridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim FormatRuleTotalTypeSettings1 As DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings = New DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings()
        Dim PivotGridFormatRule2 As DevExpress.XtraPivotGrid.PivotGridFormatRule = New DevExpress.XtraPivotGrid.PivotGridFormatRule()
        Dim FormatConditionRuleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim FormatRuleTotalTypeSettings2 As DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings = New DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings()
        Dim DataSourceColumnBinding1 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding2 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding3 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding4 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding5 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding6 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding7 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding8 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding9 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Me.field_Plan_UNIDADES.Width = 70
        Me.field_Plan_VALORES.Appearance.Cell.BackColor = System.Drawing.Color.GhostWhite
        Me.field_Plan_VALORES.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.field_Plan_VALORES.Appearance.Cell.ForeColor = System.Drawing.Color.SteelBlue
        Me.field_Plan_VALORES.Appearance.Cell.Options.UseBackColor = True
        Me.field_Plan_VALORES.Appearance.Cell.Options.UseFont = True
        Me.field_Plan_VALORES.Appearance.Cell.Options.UseForeColor = True
        Me.field_Plan_VALORES.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.field_Plan_VALORES.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.SteelBlue
        Me.field_Plan_VALORES.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.field_Plan_VALORES.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.field_Plan_VALORES.Appearance.CellTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.field_Plan_VALORES.Appearance.CellTotal.ForeColor = System.Drawing.Color.SteelBlue
        Me.field_Plan_VALORES.Appearance.CellTotal.Options.UseBackColor = True
        Me.field_Plan_VALORES.Appearance.CellTotal.Options.UseForeColor = True
        Me.field_Plan_VALORES.Appearance.Header.BackColor = System.Drawing.Color.GhostWhite
        Me.field_Plan_VALORES.Appearance.Header.ForeColor = System.Drawing.Color.SteelBlue
        Me.field_Plan_VALORES.Appearance.Header.Options.UseBackColor = True
        Me.field_Plan_VALORES.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_VALORES.Appearance.Value.BackColor = System.Drawing.Color.GhostWhite
        Me.field_Plan_VALORES.Appearance.Value.ForeColor = System.Drawing.Color.SteelBlue
        Me.field_Plan_VALORES.Appearance.Value.Options.UseBackColor = True
        Me.field_Plan_VALORES.Appearance.Value.Options.UseForeColor = True
        Me.field_Plan_VALORES.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.field_Plan_VALORES.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.SteelBlue
        Me.field_Plan_VALORES.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.field_Plan_VALORES.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.field_Plan_VALORES.Appearance.ValueTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.field_Plan_VALORES.Appearance.ValueTotal.ForeColor = System.Drawing.Color.SteelBlue
        Me.field_Plan_VALORES.Appearance.ValueTotal.Options.UseBackColor = True
        Me.field_Plan_VALORES.Appearance.ValueTotal.Options.UseForeColor = True
        Me.field_Plan_VALORES.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.field_Plan_VALORES.AreaIndex = 1
        Me.field_Plan_VALORES.Caption = "Plan ($)"
        Me.field_Plan_VALORES.CellFormat.FormatString = "c0"
        Me.field_Plan_VALORES.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.field_Plan_VALORES.DisplayFolder = "Medidas"
        Me.field_Plan_VALORES.FieldName = "valor_plan"
        Me.field_Plan_VALORES.GrandTotalCellFormat.FormatString = "c0"
        Me.field_Plan_VALORES.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.field_Plan_VALORES.Name = "field_Plan_VALORES"
        Me.field_Plan_VALORES.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_VALORES.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_VALORES.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.field_Plan_VALORES.ToolTips.ValueFormat.FormatString = "c0"
        Me.field_Plan_VALORES.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.field_Plan_VALORES.TotalCellFormat.FormatString = "c0"
        Me.field_Plan_VALORES.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.field_Plan_VALORES.TotalValueFormat.FormatString = "c0"
        Me.field_Plan_VALORES.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.field_Plan_VALORES.ValueFormat.FormatString = "c0"
        Me.field_Plan_VALORES.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.field_Plan_VALORES.Width = 70
        '
        'tp_DDD
        '
        Me.tp_DDD.Controls.Add(Me.XtraTabControl_DDD)
        Me.tp_DDD.ImageOptions.Image = CType(resources.GetObject("tp_DDD.ImageOptions.Image"), System.Drawing.Image)
        Me.tp_DDD.Name = "tp_DDD"
        Me.tp_DDD.Size = New System.Drawing.Size(1636, 782)
        ToolTipTitleItem13.Text = "Información Mercado"
        ToolTipItem13.LeftIndent = 6
        ToolTipItem13.Text = "Información Análisis de segmentos Información Mercado de Ventas,  participación ," &
    " crecimiento e índice de evolución de los segmentos."
        ToolTipTitleItem14.LeftIndent = 6
        ToolTipTitleItem14.Text = "En esta sección se podrá ver información de Información Mercado de Ventas especif" &
    "icando varios parámetros de búsqueda   mostrando información por segmentos."
        SuperToolTip4.Items.Add(ToolTipTitleItem13)
        SuperToolTip4.Items.Add(ToolTipItem13)
        SuperToolTip4.Items.Add(ToolTipTitleItem14)
        Me.tp_DDD.SuperTip = SuperToolTip4
        Me.tp_DDD.Text = "Mercado"
        '
        'XtraTabControl_DDD
        '
        Me.XtraTabControl_DDD.AppearancePage.HeaderActive.BackColor = System.Drawing.Color.LavenderBlush
        Me.XtraTabControl_DDD.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.Navy
        Me.XtraTabControl_DDD.AppearancePage.HeaderActive.Options.UseBackColor = True
        Me.XtraTabControl_DDD.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.XtraTabControl_DDD.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.XtraTabControl_DDD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl_DDD.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl_DDD.Name = "XtraTabControl_DDD"
        Me.XtraTabControl_DDD.SelectedTabPage = Me.xtp_analisisSegmentosDDD
        Me.XtraTabControl_DDD.Size = New System.Drawing.Size(1636, 782)
        Me.XtraTabControl_DDD.TabIndex = 2
        Me.XtraTabControl_DDD.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtp_analisisSegmentosDDD, Me.xtp_PresentacionesDDD, Me.xtp_PresentacionesxSegmentoDDD})
        '
        'xtp_analisisSegmentosDDD
        '
        Me.xtp_analisisSegmentosDDD.AutoScroll = True
        Me.xtp_analisisSegmentosDDD.Controls.Add(Me.SplitContainerControl_MercadoVentas)
        Me.xtp_analisisSegmentosDDD.Name = "xtp_analisisSegmentosDDD"
        Me.xtp_analisisSegmentosDDD.PageEnabled = False
        Me.xtp_analisisSegmentosDDD.Size = New System.Drawing.Size(1624, 750)
        Me.xtp_analisisSegmentosDDD.Text = "Análisis Información Mercado de Ventas"
        '
        'SplitContainerControl_MercadoVentas
        '
        Me.SplitContainerControl_MercadoVentas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl_MercadoVentas.Horizontal = False
        Me.SplitContainerControl_MercadoVentas.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl_MercadoVentas.Name = "SplitContainerControl_MercadoVentas"
        '
        'SplitContainerControl_MercadoVentas.Panel1
        '
        Me.SplitContainerControl_MercadoVentas.Panel1.Controls.Add(Me.PanelControlPivotGridControl_AuditoriaMercadoFACT)
        Me.SplitContainerControl_MercadoVentas.Panel1.MinSize = 55
        Me.SplitContainerControl_MercadoVentas.Panel1.Text = "Panel1"
        '
        'SplitContainerControl_MercadoVentas.Panel2
        '
        Me.SplitContainerControl_MercadoVentas.Panel2.Controls.Add(Me.PivotGridControl_AuditoriaMercadoFACT)
        Me.SplitContainerControl_MercadoVentas.Panel2.Text = "Panel2"
        Me.SplitContainerControl_MercadoVentas.Size = New System.Drawing.Size(1624, 750)
        Me.SplitContainerControl_MercadoVentas.SplitterPosition = 69
        Me.SplitContainerControl_MercadoVentas.TabIndex = 116
        Me.SplitContainerControl_MercadoVentas.Text = "SplitContainerControl10"
        '
        'PanelControlPivotGridControl_AuditoriaMercadoFACT
        '
        Me.PanelControlPivotGridControl_AuditoriaMercadoFACT.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControlPivotGridControl_AuditoriaMercadoFACT.Controls.Add(Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_DDD)
        Me.PanelControlPivotGridControl_AuditoriaMercadoFACT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControlPivotGridControl_AuditoriaMercadoFACT.Location = New System.Drawing.Point(0, 0)
        Me.PanelControlPivotGridControl_AuditoriaMercadoFACT.Name = "PanelControlPivotGridControl_AuditoriaMercadoFACT"
        Me.PanelControlPivotGridControl_AuditoriaMercadoFACT.Padding = New System.Windows.Forms.Padding(4)
        Me.PanelControlPivotGridControl_AuditoriaMercadoFACT.Size = New System.Drawing.Size(1624, 69)
        Me.PanelControlPivotGridControl_AuditoriaMercadoFACT.TabIndex = 115
        '
        'UserControlRecuperaryGrabarPlantillaCubosInformacion_DDD
        '
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_DDD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_DDD.Location = New System.Drawing.Point(627, 1)
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_DDD.Margin = New System.Windows.Forms.Padding(4)
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_DDD.Name = "UserControlRecuperaryGrabarPlantillaCubosInformacion_DDD"
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_DDD.Size = New System.Drawing.Size(752, 65)
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_DDD.TabIndex = 111
        '
        'PivotGridControl_AuditoriaMercadoFACT
        '
        Me.PivotGridControl_AuditoriaMercadoFACT.Appearance.HeaderArea.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.PivotGridControl_AuditoriaMercadoFACT.Appearance.HeaderArea.BackColor2 = System.Drawing.Color.LightBlue
        Me.PivotGridControl_AuditoriaMercadoFACT.Appearance.HeaderArea.Options.UseBackColor = True
        Me.PivotGridControl_AuditoriaMercadoFACT.DataSource = Me.SP_GetFactAuditVTABindingSource
        Me.PivotGridControl_AuditoriaMercadoFACT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PivotGridControl_AuditoriaMercadoFACT.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.auditVtas_anio, Me.auditVtas_mes, Me.auditVtas_colaborador, Me.auditVtas_supervisor, Me.auditVtas_linea, Me.auditVtas_TipoLaboratorio, Me.auditVtas_Producto, Me.auditVtas_Presentacion, Me.auditVtas_segmento, Me.auditVtas_Core, Me.auditVtas_Tipovisita, Me.auditVtas_Distrito, Me.auditVtas_region, Me.auditVtas_provincia, Me.auditVtas_ciudad, Me.auditVtas_Poblacion, Me.auditVtas_brick, Me.auditVtas_laboratorio, Me.auditVtas_Valores_lab_ant, Me.auditVtas_Valores_lab_act, Me.auditVtas_Valores_mdo_ant, Me.auditVtas_Valores_mdo_act, Me.auditVtas_Unidades_lab_ant, Me.auditVtas_Unidades_lab_act, Me.auditVtas_Unidades_mdo_ant, Me.auditVtas_Unidades_mdo_act, Me.auditVtas_calc_Crecimiento_Valores_lab, Me.auditVtas_calc_Crecimiento_Valores_mdo, Me.auditVtas_calc_MarketShare_Valores_ant, Me.auditVtas_calc_MarketShare_Valores_act, Me.auditVtas_calc_Peso_Valores_lab, Me.auditVtas_calc_Peso_Valores_mdo, Me.auditVtas_calc_Valores_IE, Me.auditVtas_calc_Crecimiento_Unidades_lab, Me.auditVtas_calc_Crecimiento_Unidades_mdo, Me.auditVtas_calc_MarketShare_Unidades_ant, Me.auditVtas_calc_MarketShare_Unidades_act, Me.auditVtas_calc_Peso_Unidades_lab, Me.auditVtas_calc_Peso_Unidades_mdo, Me.auditVtas_calc_Unidades_IE})
        PivotGridFormatRule1.Measure = Me.auditVtas_calc_Valores_IE
        PivotGridFormatRule1.Name = "IndiceEvolucionBueno_IEValoresMDO"
        FormatConditionRuleExpression1.AllowAnimation = DevExpress.Utils.DefaultBoolean.[True]
        FormatConditionRuleExpression1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleExpression1.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        FormatConditionRuleExpression1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleExpression1.Appearance.Options.UseFont = True
        FormatConditionRuleExpression1.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression1.Expression = "[auditVtas_calc_Valores_IE] >= 100"
        PivotGridFormatRule1.Rule = FormatConditionRuleExpression1
        PivotGridFormatRule1.Settings = FormatRuleTotalTypeSettings1
        PivotGridFormatRule2.Measure = Me.auditVtas_calc_Unidades_IE
        PivotGridFormatRule2.Name = "IndiceEvolucionBueno_IEUnidadesMDO"
        FormatConditionRuleExpression2.AllowAnimation = DevExpress.Utils.DefaultBoolean.[True]
        FormatConditionRuleExpression2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleExpression2.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        FormatConditionRuleExpression2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleExpression2.Appearance.Options.UseFont = True
        FormatConditionRuleExpression2.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression2.Expression = "[auditVtas_calc_Unidades_IE] >= 100"
        PivotGridFormatRule2.Rule = FormatConditionRuleExpression2
        PivotGridFormatRule2.Settings = FormatRuleTotalTypeSettings2
        Me.PivotGridControl_AuditoriaMercadoFACT.FormatRules.Add(PivotGridFormatRule1)
        Me.PivotGridControl_AuditoriaMercadoFACT.FormatRules.Add(PivotGridFormatRule2)
        Me.PivotGridControl_AuditoriaMercadoFACT.Location = New System.Drawing.Point(0, 0)
        Me.PivotGridControl_AuditoriaMercadoFACT.Name = "PivotGridControl_AuditoriaMercadoFACT"
        Me.PivotGridControl_AuditoriaMercadoFACT.OptionsBehavior.UseAsyncMode = True
        Me.PivotGridControl_AuditoriaMercadoFACT.OptionsCustomization.AllowFilter = False
        Me.PivotGridControl_AuditoriaMercadoFACT.OptionsData.DataProcessingEngine = DevExpress.XtraPivotGrid.PivotDataProcessingEngine.Optimized
        Me.PivotGridControl_AuditoriaMercadoFACT.Size = New System.Drawing.Size(1624, 675)
        Me.PivotGridControl_AuditoriaMercadoFACT.TabIndex = 53
        '
        'SP_GetFactAuditVTABindingSource
        '
        Me.SP_GetFactAuditVTABindingSource.DataMember = "SP_GetFactAuditVTA"
        Me.SP_GetFactAuditVTABindingSource.DataSource = Me.DS_SP_GetFactAuditVTA
        '
        'DS_SP_GetFactAuditVTA
        '
        Me.DS_SP_GetFactAuditVTA.DataSetName = "DS_SP_GetFactAuditVTA"
        Me.DS_SP_GetFactAuditVTA.EnforceConstraints = False
        Me.DS_SP_GetFactAuditVTA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'auditVtas_anio
        '
        Me.auditVtas_anio.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_anio.Appearance.Cell.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_anio.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_anio.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_anio.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_anio.Appearance.CellTotal.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_anio.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_anio.Appearance.Header.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_anio.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_anio.Appearance.Value.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_anio.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_anio.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_anio.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_anio.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_anio.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_anio.AreaIndex = 0
        Me.auditVtas_anio.Caption = "Año"
        Me.auditVtas_anio.CellFormat.FormatString = "yyyy"
        Me.auditVtas_anio.CellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        DataSourceColumnBinding1.ColumnName = "fecha_ord"
        DataSourceColumnBinding1.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateYear
        Me.auditVtas_anio.DataBinding = DataSourceColumnBinding1
        Me.auditVtas_anio.DisplayFolder = "Fecha"
        Me.auditVtas_anio.GrandTotalCellFormat.FormatString = "yyyy"
        Me.auditVtas_anio.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.auditVtas_anio.Name = "auditVtas_anio"
        Me.auditVtas_anio.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_anio.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_anio.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_anio.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.auditVtas_anio.SortBySummaryInfo.CustomTotalSummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        Me.auditVtas_anio.SortBySummaryInfo.Field = Me.auditVtas_Valores_mdo_act
        Me.auditVtas_anio.SortBySummaryInfo.FieldName = "ventas_mdo_act"
        Me.auditVtas_anio.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.auditVtas_anio.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.auditVtas_anio.ToolTips.HeaderText = "Año del periodo de análisis."
        Me.auditVtas_anio.ToolTips.ValueText = "Año del periodo de análisis."
        Me.auditVtas_anio.TotalCellFormat.FormatString = "yyyy"
        Me.auditVtas_anio.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.auditVtas_anio.TotalValueFormat.FormatString = "0"
        Me.auditVtas_anio.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.auditVtas_anio.ValueFormat.FormatString = "0"
        Me.auditVtas_anio.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.auditVtas_anio.Width = 70
        '
        'auditVtas_Valores_mdo_act
        '
        Me.auditVtas_Valores_mdo_act.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_Valores_mdo_act.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.auditVtas_Valores_mdo_act.Appearance.Cell.ForeColor = System.Drawing.Color.ForestGreen
        Me.auditVtas_Valores_mdo_act.Appearance.Cell.Options.UseBackColor = True
        Me.auditVtas_Valores_mdo_act.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_Valores_mdo_act.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.auditVtas_Valores_mdo_act.Appearance.CellGrandTotal.BorderColor = System.Drawing.Color.ForestGreen
        Me.auditVtas_Valores_mdo_act.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.auditVtas_Valores_mdo_act.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.auditVtas_Valores_mdo_act.Appearance.CellGrandTotal.Options.UseBorderColor = True
        Me.auditVtas_Valores_mdo_act.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_Valores_mdo_act.Appearance.CellTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.auditVtas_Valores_mdo_act.Appearance.CellTotal.BorderColor = System.Drawing.Color.ForestGreen
        Me.auditVtas_Valores_mdo_act.Appearance.CellTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.auditVtas_Valores_mdo_act.Appearance.CellTotal.Options.UseBackColor = True
        Me.auditVtas_Valores_mdo_act.Appearance.CellTotal.Options.UseBorderColor = True
        Me.auditVtas_Valores_mdo_act.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_Valores_mdo_act.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.auditVtas_Valores_mdo_act.Appearance.Header.ForeColor = System.Drawing.Color.ForestGreen
        Me.auditVtas_Valores_mdo_act.Appearance.Header.Options.UseBackColor = True
        Me.auditVtas_Valores_mdo_act.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_Valores_mdo_act.Appearance.Value.BackColor = System.Drawing.Color.AliceBlue
        Me.auditVtas_Valores_mdo_act.Appearance.Value.ForeColor = System.Drawing.Color.ForestGreen
        Me.auditVtas_Valores_mdo_act.Appearance.Value.Options.UseBackColor = True
        Me.auditVtas_Valores_mdo_act.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_Valores_mdo_act.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.auditVtas_Valores_mdo_act.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.auditVtas_Valores_mdo_act.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.auditVtas_Valores_mdo_act.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_Valores_mdo_act.Appearance.ValueTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.auditVtas_Valores_mdo_act.Appearance.ValueTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.auditVtas_Valores_mdo_act.Appearance.ValueTotal.Options.UseBackColor = True
        Me.auditVtas_Valores_mdo_act.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_Valores_mdo_act.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.auditVtas_Valores_mdo_act.AreaIndex = 4
        Me.auditVtas_Valores_mdo_act.Caption = "($)MDO Act"
        Me.auditVtas_Valores_mdo_act.CellFormat.FormatString = "c0"
        Me.auditVtas_Valores_mdo_act.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        DataSourceColumnBinding2.ColumnName = "ventas_mdo_act"
        Me.auditVtas_Valores_mdo_act.DataBinding = DataSourceColumnBinding2
        Me.auditVtas_Valores_mdo_act.DisplayFolder = "Medidas\Mercado"
        Me.auditVtas_Valores_mdo_act.GrandTotalCellFormat.FormatString = "c0"
        Me.auditVtas_Valores_mdo_act.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_Valores_mdo_act.Name = "auditVtas_Valores_mdo_act"
        Me.auditVtas_Valores_mdo_act.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_Valores_mdo_act.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_Valores_mdo_act.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.auditVtas_Valores_mdo_act.ToolTips.HeaderText = "Ventas ($) reportadas por la auditoría para el Mercado (periodo actual)."
        Me.auditVtas_Valores_mdo_act.ToolTips.ValueFormat.FormatString = "c0"
        Me.auditVtas_Valores_mdo_act.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_Valores_mdo_act.ToolTips.ValueText = "Ventas ($) reportadas por la auditoría para el Mercado (periodo actual)."
        Me.auditVtas_Valores_mdo_act.TotalCellFormat.FormatString = "c0"
        Me.auditVtas_Valores_mdo_act.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_Valores_mdo_act.TotalValueFormat.FormatString = "c0"
        Me.auditVtas_Valores_mdo_act.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_Valores_mdo_act.ValueFormat.FormatString = "c0"
        Me.auditVtas_Valores_mdo_act.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_Valores_mdo_act.Width = 90
        '
        'auditVtas_mes
        '
        Me.auditVtas_mes.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_mes.Appearance.Cell.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_mes.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_mes.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_mes.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_mes.Appearance.CellTotal.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_mes.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_mes.Appearance.Header.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_mes.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_mes.Appearance.Value.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_mes.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_mes.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_mes.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_mes.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_mes.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_mes.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.auditVtas_mes.AreaIndex = 0
        Me.auditVtas_mes.Caption = "Mes"
        Me.auditVtas_mes.CellFormat.FormatString = "MMMM yyyy"
        Me.auditVtas_mes.CellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        DataSourceColumnBinding3.ColumnName = "fecha_ord"
        Me.auditVtas_mes.DataBinding = DataSourceColumnBinding3
        Me.auditVtas_mes.DisplayFolder = "Fecha"
        Me.auditVtas_mes.GrandTotalCellFormat.FormatString = "MMMM yyyy"
        Me.auditVtas_mes.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.auditVtas_mes.Name = "auditVtas_mes"
        Me.auditVtas_mes.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_mes.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_mes.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[False]
        Me.auditVtas_mes.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.auditVtas_mes.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.auditVtas_mes.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.auditVtas_mes.ToolTips.HeaderText = "Mes del periodo de análisis."
        Me.auditVtas_mes.ToolTips.ValueText = "Mes del periodo de análisis."
        Me.auditVtas_mes.TotalCellFormat.FormatString = "MMMM yyyy"
        Me.auditVtas_mes.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.auditVtas_mes.TotalValueFormat.FormatString = "MMMM yyyy"
        Me.auditVtas_mes.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.auditVtas_mes.ValueFormat.FormatString = "MMMM yyyy"
        Me.auditVtas_mes.ValueFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.auditVtas_mes.Width = 70
        '
        'auditVtas_colaborador
        '
        Me.auditVtas_colaborador.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_colaborador.Appearance.Cell.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.auditVtas_colaborador.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_colaborador.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.auditVtas_colaborador.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_colaborador.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.auditVtas_colaborador.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_colaborador.Appearance.Header.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.auditVtas_colaborador.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_colaborador.Appearance.Value.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.auditVtas_colaborador.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_colaborador.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.auditVtas_colaborador.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_colaborador.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.auditVtas_colaborador.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_colaborador.AreaIndex = 4
        Me.auditVtas_colaborador.Caption = "Colaborador"
        DataSourceColumnBinding4.ColumnName = "colaborador"
        Me.auditVtas_colaborador.DataBinding = DataSourceColumnBinding4
        Me.auditVtas_colaborador.DisplayFolder = "Fuerza de ventas"
        Me.auditVtas_colaborador.Name = "auditVtas_colaborador"
        Me.auditVtas_colaborador.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_colaborador.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_colaborador.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_colaborador.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.auditVtas_colaborador.SortBySummaryInfo.CustomTotalSummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        Me.auditVtas_colaborador.SortBySummaryInfo.Field = Me.auditVtas_Valores_mdo_act
        Me.auditVtas_colaborador.SortBySummaryInfo.FieldName = "ventas_mdo_act"
        Me.auditVtas_colaborador.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.auditVtas_colaborador.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.auditVtas_colaborador.ToolTips.HeaderText = "Representante de fuerza de venta o colaborador asociado a lo(s) Bricks en la que " &
    "se genera la venta."
        Me.auditVtas_colaborador.ToolTips.ValueText = "Representante de fuerza de venta o colaborador asociado a lo(s) Bricks en la que " &
    "se genera la venta."
        Me.auditVtas_colaborador.Width = 140
        '
        'auditVtas_supervisor
        '
        Me.auditVtas_supervisor.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_supervisor.Appearance.Cell.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.auditVtas_supervisor.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_supervisor.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.auditVtas_supervisor.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_supervisor.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.auditVtas_supervisor.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_supervisor.Appearance.Header.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.auditVtas_supervisor.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_supervisor.Appearance.Value.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.auditVtas_supervisor.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_supervisor.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.auditVtas_supervisor.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_supervisor.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.auditVtas_supervisor.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_supervisor.AreaIndex = 3
        Me.auditVtas_supervisor.Caption = "Supervisor"
        DataSourceColumnBinding5.ColumnName = "supervisor"
        Me.auditVtas_supervisor.DataBinding = DataSourceColumnBinding5
        Me.auditVtas_supervisor.DisplayFolder = "Fuerza de ventas"
        Me.auditVtas_supervisor.Name = "auditVtas_supervisor"
        Me.auditVtas_supervisor.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_supervisor.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_supervisor.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_supervisor.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.auditVtas_supervisor.SortBySummaryInfo.CustomTotalSummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        Me.auditVtas_supervisor.SortBySummaryInfo.Field = Me.auditVtas_Valores_mdo_act
        Me.auditVtas_supervisor.SortBySummaryInfo.FieldName = "ventas_mdo_act"
        Me.auditVtas_supervisor.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.auditVtas_supervisor.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.auditVtas_supervisor.ToolTips.HeaderText = "Supervisor del representante de venta."
        Me.auditVtas_supervisor.ToolTips.ValueText = "Supervisor del representante de venta."
        '
        'auditVtas_linea
        '
        Me.auditVtas_linea.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_linea.Appearance.Cell.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_linea.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_linea.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_linea.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_linea.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_linea.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_linea.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_linea.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_linea.Appearance.Value.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_linea.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_linea.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_linea.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_linea.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_linea.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_linea.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.auditVtas_linea.AreaIndex = 0
        Me.auditVtas_linea.Caption = "Línea"
        DataSourceColumnBinding6.ColumnName = "linea"
        Me.auditVtas_linea.DataBinding = DataSourceColumnBinding6
        Me.auditVtas_linea.DisplayFolder = "Línea - Segmento competitivo"
        Me.auditVtas_linea.Name = "auditVtas_linea"
        Me.auditVtas_linea.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_linea.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_linea.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_linea.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.auditVtas_linea.SortBySummaryInfo.CustomTotalSummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        Me.auditVtas_linea.SortBySummaryInfo.Field = Me.auditVtas_Valores_mdo_act
        Me.auditVtas_linea.SortBySummaryInfo.FieldName = "ventas_mdo_act"
        Me.auditVtas_linea.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.auditVtas_linea.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.auditVtas_linea.ToolTips.HeaderText = "Línea de producto."
        Me.auditVtas_linea.ToolTips.ValueText = "Línea de producto."
        Me.auditVtas_linea.Width = 120
        '
        'auditVtas_TipoLaboratorio
        '
        Me.auditVtas_TipoLaboratorio.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_TipoLaboratorio.Appearance.Cell.ForeColor = System.Drawing.Color.DarkRed
        Me.auditVtas_TipoLaboratorio.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_TipoLaboratorio.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.auditVtas_TipoLaboratorio.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_TipoLaboratorio.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.auditVtas_TipoLaboratorio.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_TipoLaboratorio.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.auditVtas_TipoLaboratorio.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_TipoLaboratorio.Appearance.Value.ForeColor = System.Drawing.Color.DarkRed
        Me.auditVtas_TipoLaboratorio.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_TipoLaboratorio.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.auditVtas_TipoLaboratorio.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_TipoLaboratorio.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.auditVtas_TipoLaboratorio.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_TipoLaboratorio.AreaIndex = 1
        Me.auditVtas_TipoLaboratorio.Caption = "Tipo Laboratorio"
        DataSourceColumnBinding7.ColumnName = "tipo_laboratorio"
        Me.auditVtas_TipoLaboratorio.DataBinding = DataSourceColumnBinding7
        Me.auditVtas_TipoLaboratorio.DisplayFolder = "Laboratorio"
        Me.auditVtas_TipoLaboratorio.Name = "auditVtas_TipoLaboratorio"
        Me.auditVtas_TipoLaboratorio.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_TipoLaboratorio.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_TipoLaboratorio.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_TipoLaboratorio.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.auditVtas_TipoLaboratorio.SortBySummaryInfo.CustomTotalSummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        Me.auditVtas_TipoLaboratorio.SortBySummaryInfo.Field = Me.auditVtas_Valores_mdo_act
        Me.auditVtas_TipoLaboratorio.SortBySummaryInfo.FieldName = "ventas_mdo_act"
        Me.auditVtas_TipoLaboratorio.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.auditVtas_TipoLaboratorio.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.auditVtas_TipoLaboratorio.ToolTips.HeaderText = "Tipo de laboratorio, propio o competencia."
        Me.auditVtas_TipoLaboratorio.ToolTips.ValueText = "Tipo de laboratorio, propio o competencia."
        '
        'auditVtas_Producto
        '
        Me.auditVtas_Producto.Appearance.Cell.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_Producto.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_Producto.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_Producto.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_Producto.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_Producto.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_Producto.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_Producto.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_Producto.Appearance.Value.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_Producto.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_Producto.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_Producto.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_Producto.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_Producto.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_Producto.AreaIndex = 5
        Me.auditVtas_Producto.Caption = "Producto"
        DataSourceColumnBinding8.ColumnName = "producto"
        Me.auditVtas_Producto.DataBinding = DataSourceColumnBinding8
        Me.auditVtas_Producto.DisplayFolder = "Línea - Segmento competitivo"
        Me.auditVtas_Producto.Name = "auditVtas_Producto"
        Me.auditVtas_Producto.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_Producto.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_Producto.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_Producto.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.auditVtas_Producto.SortBySummaryInfo.CustomTotalSummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        Me.auditVtas_Producto.SortBySummaryInfo.Field = Me.auditVtas_Valores_mdo_act
        Me.auditVtas_Producto.SortBySummaryInfo.FieldName = "ventas_mdo_act"
        Me.auditVtas_Producto.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.auditVtas_Producto.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.auditVtas_Producto.ToolTips.HeaderText = "Familia de producto o segmento terapéutico."
        Me.auditVtas_Producto.ToolTips.ValueText = "Familia de producto o segmento terapéutico."
        Me.auditVtas_Producto.Width = 120
        '
        'auditVtas_Presentacion
        '
        Me.auditVtas_Presentacion.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_Presentacion.Appearance.Cell.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_Presentacion.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_Presentacion.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_Presentacion.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_Presentacion.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_Presentacion.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_Presentacion.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_Presentacion.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_Presentacion.Appearance.Value.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_Presentacion.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_Presentacion.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_Presentacion.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_Presentacion.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_Presentacion.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_Presentacion.AreaIndex = 7
        Me.auditVtas_Presentacion.Caption = "Presentación"
        DataSourceColumnBinding9.ColumnName = "presentacion"
        Me.auditVtas_Presentacion.DataBinding = DataSourceColumnBinding9
        Me.auditVtas_Presentacion.DisplayFolder = "Item"
        Me.auditVtas_Presentacion.Name = "auditVtas_Presentacion"
        Me.auditVtas_Presentacion.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_Presentacion.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_Presentacion.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
    End Sub

End Class
