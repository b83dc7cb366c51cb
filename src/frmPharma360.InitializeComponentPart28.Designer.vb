Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart28()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim DataSourceColumnBinding21 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding22 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding23 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding24 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim PivotGridFormatRule8 As DevExpress.XtraPivotGrid.PivotGridFormatRule = New DevExpress.XtraPivotGrid.PivotGridFormatRule()
        Dim FormatConditionRuleValue8 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim FormatRuleTotalTypeSettings8 As DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings = New DevExpress.XtraPivotGrid.FormatRuleTotalTypeSettings()
        Dim PivotGridGroup8 As DevExpress.XtraPivotGrid.PivotGridGroup = New DevExpress.XtraPivotGrid.PivotGridGroup()
        Me.field_Plan_NoDistrib_ClienteDistribuidor.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Maroon
        Me.field_Plan_NoDistrib_ClienteDistribuidor.Appearance.ValueTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_ClienteDistribuidor.AreaIndex = 4
        Me.field_Plan_NoDistrib_ClienteDistribuidor.Caption = "Cliente/Distribuidor"
        DataSourceColumnBinding21.ColumnName = "cliente_distribuidor"
        Me.field_Plan_NoDistrib_ClienteDistribuidor.DataBinding = DataSourceColumnBinding21
        Me.field_Plan_NoDistrib_ClienteDistribuidor.DisplayFolder = "Cliente"
        Me.field_Plan_NoDistrib_ClienteDistribuidor.Name = "field_Plan_NoDistrib_ClienteDistribuidor"
        Me.field_Plan_NoDistrib_ClienteDistribuidor.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_ClienteDistribuidor.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_ClienteDistribuidor.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.field_Plan_NoDistrib_ClienteDistribuidor.Width = 140
        '
        'field_Plan_NoDistrib_planunidades
        '
        Me.field_Plan_NoDistrib_planunidades.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_NoDistrib_planunidades.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_NoDistrib_planunidades.Appearance.Cell.ForeColor = System.Drawing.Color.ForestGreen
        Me.field_Plan_NoDistrib_planunidades.Appearance.Cell.Options.UseBackColor = True
        Me.field_Plan_NoDistrib_planunidades.Appearance.Cell.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_planunidades.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_NoDistrib_planunidades.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.field_Plan_NoDistrib_planunidades.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.field_Plan_NoDistrib_planunidades.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_planunidades.Appearance.CellTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_NoDistrib_planunidades.Appearance.CellTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.field_Plan_NoDistrib_planunidades.Appearance.CellTotal.Options.UseBackColor = True
        Me.field_Plan_NoDistrib_planunidades.Appearance.CellTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_planunidades.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_NoDistrib_planunidades.Appearance.Header.ForeColor = System.Drawing.Color.ForestGreen
        Me.field_Plan_NoDistrib_planunidades.Appearance.Header.Options.UseBackColor = True
        Me.field_Plan_NoDistrib_planunidades.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_planunidades.Appearance.Value.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_NoDistrib_planunidades.Appearance.Value.ForeColor = System.Drawing.Color.ForestGreen
        Me.field_Plan_NoDistrib_planunidades.Appearance.Value.Options.UseBackColor = True
        Me.field_Plan_NoDistrib_planunidades.Appearance.Value.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_planunidades.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_NoDistrib_planunidades.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.field_Plan_NoDistrib_planunidades.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.field_Plan_NoDistrib_planunidades.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_planunidades.Appearance.ValueTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_NoDistrib_planunidades.Appearance.ValueTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.field_Plan_NoDistrib_planunidades.Appearance.ValueTotal.Options.UseBackColor = True
        Me.field_Plan_NoDistrib_planunidades.Appearance.ValueTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_planunidades.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.field_Plan_NoDistrib_planunidades.AreaIndex = 0
        Me.field_Plan_NoDistrib_planunidades.Caption = "Plan (U)"
        Me.field_Plan_NoDistrib_planunidades.CellFormat.FormatString = "###,###,##"
        Me.field_Plan_NoDistrib_planunidades.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        DataSourceColumnBinding22.ColumnName = "unidades_plan"
        Me.field_Plan_NoDistrib_planunidades.DataBinding = DataSourceColumnBinding22
        Me.field_Plan_NoDistrib_planunidades.DisplayFolder = "Medidas"
        Me.field_Plan_NoDistrib_planunidades.Name = "field_Plan_NoDistrib_planunidades"
        Me.field_Plan_NoDistrib_planunidades.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_planunidades.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_planunidades.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.field_Plan_NoDistrib_planunidades.ToolTips.HeaderText = "Unidades planificadas para la venta."
        Me.field_Plan_NoDistrib_planunidades.ToolTips.ValueText = "Unidades planificadas para la venta."
        Me.field_Plan_NoDistrib_planunidades.Width = 70
        '
        'field_Plan_NoDistrib_planvalores
        '
        Me.field_Plan_NoDistrib_planvalores.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_NoDistrib_planvalores.Appearance.Cell.BackColor = System.Drawing.Color.GhostWhite
        Me.field_Plan_NoDistrib_planvalores.Appearance.Cell.ForeColor = System.Drawing.Color.SteelBlue
        Me.field_Plan_NoDistrib_planvalores.Appearance.Cell.Options.UseBackColor = True
        Me.field_Plan_NoDistrib_planvalores.Appearance.Cell.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_planvalores.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.field_Plan_NoDistrib_planvalores.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.SteelBlue
        Me.field_Plan_NoDistrib_planvalores.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.field_Plan_NoDistrib_planvalores.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_planvalores.Appearance.CellTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.field_Plan_NoDistrib_planvalores.Appearance.CellTotal.ForeColor = System.Drawing.Color.SteelBlue
        Me.field_Plan_NoDistrib_planvalores.Appearance.CellTotal.Options.UseBackColor = True
        Me.field_Plan_NoDistrib_planvalores.Appearance.CellTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_planvalores.Appearance.Header.BackColor = System.Drawing.Color.GhostWhite
        Me.field_Plan_NoDistrib_planvalores.Appearance.Header.ForeColor = System.Drawing.Color.SteelBlue
        Me.field_Plan_NoDistrib_planvalores.Appearance.Header.Options.UseBackColor = True
        Me.field_Plan_NoDistrib_planvalores.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_planvalores.Appearance.Value.BackColor = System.Drawing.Color.GhostWhite
        Me.field_Plan_NoDistrib_planvalores.Appearance.Value.ForeColor = System.Drawing.Color.SteelBlue
        Me.field_Plan_NoDistrib_planvalores.Appearance.Value.Options.UseBackColor = True
        Me.field_Plan_NoDistrib_planvalores.Appearance.Value.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_planvalores.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.field_Plan_NoDistrib_planvalores.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.SteelBlue
        Me.field_Plan_NoDistrib_planvalores.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.field_Plan_NoDistrib_planvalores.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_planvalores.Appearance.ValueTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.field_Plan_NoDistrib_planvalores.Appearance.ValueTotal.ForeColor = System.Drawing.Color.SteelBlue
        Me.field_Plan_NoDistrib_planvalores.Appearance.ValueTotal.Options.UseBackColor = True
        Me.field_Plan_NoDistrib_planvalores.Appearance.ValueTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_planvalores.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.field_Plan_NoDistrib_planvalores.AreaIndex = 1
        Me.field_Plan_NoDistrib_planvalores.Caption = "Plan ($)"
        Me.field_Plan_NoDistrib_planvalores.CellFormat.FormatString = "c2"
        Me.field_Plan_NoDistrib_planvalores.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        DataSourceColumnBinding23.ColumnName = "valor_plan"
        Me.field_Plan_NoDistrib_planvalores.DataBinding = DataSourceColumnBinding23
        Me.field_Plan_NoDistrib_planvalores.DisplayFolder = "Medidas"
        Me.field_Plan_NoDistrib_planvalores.Name = "field_Plan_NoDistrib_planvalores"
        Me.field_Plan_NoDistrib_planvalores.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_planvalores.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_planvalores.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.field_Plan_NoDistrib_planvalores.ToolTips.HeaderText = "Valor planificado ($) de ventas."
        Me.field_Plan_NoDistrib_planvalores.ToolTips.ValueText = "Valor planificado ($) de ventas."
        Me.field_Plan_NoDistrib_planvalores.Width = 70
        '
        'field_Plan_NoDistrib_presupuestoCostoVentas
        '
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.Appearance.Cell.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.Appearance.Cell.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.Appearance.CellTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.Appearance.Header.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.Appearance.Value.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.Appearance.Value.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.Appearance.ValueTotal.Options.UseForeColor = True
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.AreaIndex = 2
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.Caption = "Presupuesto costo ventas($)"
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.CellFormat.FormatString = "c2"
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        DataSourceColumnBinding24.ColumnName = "presupuesto_costo_ventas"
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.DataBinding = DataSourceColumnBinding24
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.DisplayFolder = "Medidas"
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.MinWidth = 16
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.Name = "field_Plan_NoDistrib_presupuestoCostoVentas"
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.ToolTips.HeaderText = "Valor planificado ($) Presupuesto costo de ventas."
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.ToolTips.ValueText = "Valor planificado ($) Presupuesto costo de ventas."
        Me.field_Plan_NoDistrib_presupuestoCostoVentas.Width = 143
        '
        'xtp_partHist_plan
        '
        Me.xtp_partHist_plan.AutoScroll = True
        Me.xtp_partHist_plan.Controls.Add(Me.SplitContainerControl9)
        Me.xtp_partHist_plan.Name = "xtp_partHist_plan"
        Me.xtp_partHist_plan.PageEnabled = False
        Me.xtp_partHist_plan.Size = New System.Drawing.Size(1624, 750)
        Me.xtp_partHist_plan.Text = "Análisis Presupuesto (SELLIN/SELLOUT)-Distribuido FFVV"
        '
        'SplitContainerControl9
        '
        Me.SplitContainerControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl9.Horizontal = False
        Me.SplitContainerControl9.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl9.Name = "SplitContainerControl9"
        '
        'SplitContainerControl9.Panel1
        '
        Me.SplitContainerControl9.Panel1.Controls.Add(Me.PanelControlPivotGridControl_Plan)
        Me.SplitContainerControl9.Panel1.MinSize = 55
        Me.SplitContainerControl9.Panel1.Text = "Panel1"
        '
        'SplitContainerControl9.Panel2
        '
        Me.SplitContainerControl9.Panel2.Controls.Add(Me.PivotGridControl_Plan)
        Me.SplitContainerControl9.Panel2.Text = "Panel2"
        Me.SplitContainerControl9.Size = New System.Drawing.Size(1624, 750)
        Me.SplitContainerControl9.SplitterPosition = 72
        Me.SplitContainerControl9.TabIndex = 114
        Me.SplitContainerControl9.Text = "SplitContainerControl9"
        '
        'PanelControlPivotGridControl_Plan
        '
        Me.PanelControlPivotGridControl_Plan.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControlPivotGridControl_Plan.Controls.Add(Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_PLAN)
        Me.PanelControlPivotGridControl_Plan.Controls.Add(Me.LabelControl24)
        Me.PanelControlPivotGridControl_Plan.Controls.Add(Me.btnRefrescarPlan)
        Me.PanelControlPivotGridControl_Plan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControlPivotGridControl_Plan.Location = New System.Drawing.Point(0, 0)
        Me.PanelControlPivotGridControl_Plan.Name = "PanelControlPivotGridControl_Plan"
        Me.PanelControlPivotGridControl_Plan.Padding = New System.Windows.Forms.Padding(4)
        Me.PanelControlPivotGridControl_Plan.Size = New System.Drawing.Size(1624, 72)
        Me.PanelControlPivotGridControl_Plan.TabIndex = 113
        '
        'UserControlRecuperaryGrabarPlantillaCubosInformacion_PLAN
        '
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_PLAN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_PLAN.Location = New System.Drawing.Point(624, 4)
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_PLAN.Margin = New System.Windows.Forms.Padding(4)
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_PLAN.Name = "UserControlRecuperaryGrabarPlantillaCubosInformacion_PLAN"
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_PLAN.Size = New System.Drawing.Size(752, 65)
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_PLAN.TabIndex = 111
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.BackColor = System.Drawing.Color.GhostWhite
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl24.Appearance.Options.UseBackColor = True
        Me.LabelControl24.Appearance.Options.UseForeColor = True
        Me.LabelControl24.Location = New System.Drawing.Point(7, 20)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(463, 26)
        Me.LabelControl24.TabIndex = 87
        Me.LabelControl24.Text = "Este análisis muestra la información del presupuesto de VENTA y ROTACION distribu" &
    "ida por FFVV " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " de los 3 meses posteriores a la ejecución del último " &
    "proceso de cálculo SELLIN/SELLOUT"
        '
        'btnRefrescarPlan
        '
        Me.btnRefrescarPlan.Image = CType(resources.GetObject("btnRefrescarPlan.Image"), System.Drawing.Image)
        Me.btnRefrescarPlan.Location = New System.Drawing.Point(478, 16)
        Me.btnRefrescarPlan.Name = "btnRefrescarPlan"
        Me.btnRefrescarPlan.Size = New System.Drawing.Size(35, 32)
        Me.btnRefrescarPlan.TabIndex = 53
        Me.btnRefrescarPlan.UseVisualStyleBackColor = True
        '
        'PivotGridControl_Plan
        '
        Me.PivotGridControl_Plan.DataSource = Me.VPLANSIGUIENTEMESBindingSource
        Me.PivotGridControl_Plan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PivotGridControl_Plan.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.field_Plan_ANIO, Me.field_Plan_MES, Me.field_Plan_DISTRIBUIDOR, Me.field_Plan_PROVINCIA, Me.field_Plan_DISTRITO, Me.field_Plan_Region, Me.field_Plan_POBLACION, Me.field_Plan_LINEA, Me.field_Plan_PRODUCTO, Me.field_Plan_SUPERVISOR, Me.field_Plan_REPRESENTANTE, Me.field_Plan_OrigenInformacion, Me.field_Plan_TipoVisita, Me.field_Plan_GrupoCliente, Me.field_Plan_CategoriaCliente, Me.field_Plan_PRESENTACION, Me.field_Plan_UNIDADES, Me.field_Plan_VALORES})
        '
        'Format0
        '
        PivotGridFormatRule8.Name = "Format0"
        FormatConditionRuleValue8.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        FormatConditionRuleValue8.Appearance.ForeColor = System.Drawing.Color.DodgerBlue
        FormatConditionRuleValue8.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue8.Appearance.Options.UseForeColor = True
        PivotGridFormatRule8.Rule = FormatConditionRuleValue8
        PivotGridFormatRule8.Settings = FormatRuleTotalTypeSettings8
        Me.PivotGridControl_Plan.FormatRules.Add(PivotGridFormatRule8)
        PivotGridGroup8.Caption = "FECHA"
        PivotGridGroup8.Fields.Add(Me.field_Plan_ANIO)
        PivotGridGroup8.Fields.Add(Me.field_Plan_MES)
        Me.PivotGridControl_Plan.Groups.AddRange(New DevExpress.XtraPivotGrid.PivotGridGroup() {PivotGridGroup8})
        Me.PivotGridControl_Plan.Location = New System.Drawing.Point(0, 0)
        Me.PivotGridControl_Plan.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.PivotGridControl_Plan.Name = "PivotGridControl_Plan"
        Me.PivotGridControl_Plan.OptionsBehavior.UseAsyncMode = True
        Me.PivotGridControl_Plan.OptionsCustomization.AllowFilter = False
        Me.PivotGridControl_Plan.OptionsData.DataProcessingEngine = DevExpress.XtraPivotGrid.PivotDataProcessingEngine.Optimized
        Me.PivotGridControl_Plan.Size = New System.Drawing.Size(1624, 672)
        Me.PivotGridControl_Plan.TabIndex = 17
        '
        'field_Plan_DISTRIBUIDOR
        '
        Me.field_Plan_DISTRIBUIDOR.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_DISTRIBUIDOR.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_DISTRIBUIDOR.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.field_Plan_DISTRIBUIDOR.Appearance.Cell.Options.UseBackColor = True
        Me.field_Plan_DISTRIBUIDOR.Appearance.Cell.Options.UseFont = True
        Me.field_Plan_DISTRIBUIDOR.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_DISTRIBUIDOR.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.field_Plan_DISTRIBUIDOR.Appearance.Header.Options.UseBackColor = True
        Me.field_Plan_DISTRIBUIDOR.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_DISTRIBUIDOR.AreaIndex = 8
        Me.field_Plan_DISTRIBUIDOR.Caption = "Cliente/Distribuidor"
        Me.field_Plan_DISTRIBUIDOR.FieldName = "cliente_distribuidor"
        Me.field_Plan_DISTRIBUIDOR.Name = "field_Plan_DISTRIBUIDOR"
        Me.field_Plan_DISTRIBUIDOR.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_DISTRIBUIDOR.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_DISTRIBUIDOR.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        '
        'field_Plan_PROVINCIA
        '
        Me.field_Plan_PROVINCIA.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_PROVINCIA.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_PROVINCIA.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.field_Plan_PROVINCIA.Appearance.Cell.Options.UseBackColor = True
        Me.field_Plan_PROVINCIA.Appearance.Cell.Options.UseFont = True
        Me.field_Plan_PROVINCIA.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_PROVINCIA.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.field_Plan_PROVINCIA.Appearance.Header.Options.UseBackColor = True
        Me.field_Plan_PROVINCIA.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_PROVINCIA.AreaIndex = 0
        Me.field_Plan_PROVINCIA.Caption = "Provincia"
        Me.field_Plan_PROVINCIA.DisplayFolder = "Regional"
        Me.field_Plan_PROVINCIA.FieldName = "provincia"
        Me.field_Plan_PROVINCIA.Name = "field_Plan_PROVINCIA"
        Me.field_Plan_PROVINCIA.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_PROVINCIA.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_PROVINCIA.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        '
        'field_Plan_DISTRITO
        '
        Me.field_Plan_DISTRITO.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_DISTRITO.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_DISTRITO.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.field_Plan_DISTRITO.Appearance.Cell.Options.UseBackColor = True
        Me.field_Plan_DISTRITO.Appearance.Cell.Options.UseFont = True
        Me.field_Plan_DISTRITO.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_DISTRITO.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.field_Plan_DISTRITO.Appearance.Header.Options.UseBackColor = True
        Me.field_Plan_DISTRITO.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_DISTRITO.AreaIndex = 1
        Me.field_Plan_DISTRITO.Caption = "Distrito"
        Me.field_Plan_DISTRITO.DisplayFolder = "Regional"
        Me.field_Plan_DISTRITO.FieldName = "distrito"
        Me.field_Plan_DISTRITO.Name = "field_Plan_DISTRITO"
        Me.field_Plan_DISTRITO.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_DISTRITO.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_DISTRITO.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        '
        'field_Plan_Region
        '
        Me.field_Plan_Region.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_Region.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_Region.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.field_Plan_Region.Appearance.Cell.Options.UseBackColor = True
        Me.field_Plan_Region.Appearance.Cell.Options.UseFont = True
        Me.field_Plan_Region.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_Region.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.field_Plan_Region.Appearance.Header.Options.UseBackColor = True
        Me.field_Plan_Region.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_Region.AreaIndex = 2
        Me.field_Plan_Region.Caption = "Región"
        Me.field_Plan_Region.DisplayFolder = "Regional"
        Me.field_Plan_Region.FieldName = "region"
        Me.field_Plan_Region.Name = "field_Plan_Region"
        Me.field_Plan_Region.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_Region.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_Region.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        '
        'field_Plan_POBLACION
        '
        Me.field_Plan_POBLACION.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_POBLACION.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_POBLACION.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.field_Plan_POBLACION.Appearance.Cell.Options.UseBackColor = True
        Me.field_Plan_POBLACION.Appearance.Cell.Options.UseFont = True
        Me.field_Plan_POBLACION.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_POBLACION.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.field_Plan_POBLACION.Appearance.Header.Options.UseBackColor = True
        Me.field_Plan_POBLACION.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_POBLACION.AreaIndex = 3
        Me.field_Plan_POBLACION.Caption = "Población"
        Me.field_Plan_POBLACION.DisplayFolder = "Regional"
        Me.field_Plan_POBLACION.FieldName = "poblacion"
        Me.field_Plan_POBLACION.Name = "field_Plan_POBLACION"
        Me.field_Plan_POBLACION.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_POBLACION.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_POBLACION.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        '
        'field_Plan_LINEA
        '
        Me.field_Plan_LINEA.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_LINEA.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_LINEA.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.field_Plan_LINEA.Appearance.Cell.Options.UseBackColor = True
        Me.field_Plan_LINEA.Appearance.Cell.Options.UseFont = True
        Me.field_Plan_LINEA.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_LINEA.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.field_Plan_LINEA.Appearance.Header.Options.UseBackColor = True
        Me.field_Plan_LINEA.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_LINEA.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.field_Plan_LINEA.AreaIndex = 2
        Me.field_Plan_LINEA.Caption = "Línea"
        Me.field_Plan_LINEA.DisplayFolder = "Línea"
        Me.field_Plan_LINEA.FieldName = "linea"
        Me.field_Plan_LINEA.Name = "field_Plan_LINEA"
        Me.field_Plan_LINEA.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_LINEA.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_LINEA.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.field_Plan_LINEA.Width = 280
        '
        'field_Plan_PRODUCTO
        '
        Me.field_Plan_PRODUCTO.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_PRODUCTO.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_PRODUCTO.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.field_Plan_PRODUCTO.Appearance.Cell.Options.UseBackColor = True
        Me.field_Plan_PRODUCTO.Appearance.Cell.Options.UseFont = True
        Me.field_Plan_PRODUCTO.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_PRODUCTO.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.field_Plan_PRODUCTO.Appearance.Header.Options.UseBackColor = True
        Me.field_Plan_PRODUCTO.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_PRODUCTO.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.field_Plan_PRODUCTO.AreaIndex = 3
        Me.field_Plan_PRODUCTO.Caption = "Producto"
        Me.field_Plan_PRODUCTO.DisplayFolder = "Línea"
        Me.field_Plan_PRODUCTO.FieldName = "producto"
        Me.field_Plan_PRODUCTO.Name = "field_Plan_PRODUCTO"
        Me.field_Plan_PRODUCTO.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_PRODUCTO.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_PRODUCTO.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.field_Plan_PRODUCTO.Width = 180
        '
        'field_Plan_SUPERVISOR
        '
        Me.field_Plan_SUPERVISOR.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_SUPERVISOR.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_SUPERVISOR.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.field_Plan_SUPERVISOR.Appearance.Cell.Options.UseBackColor = True
        Me.field_Plan_SUPERVISOR.Appearance.Cell.Options.UseFont = True
        Me.field_Plan_SUPERVISOR.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_SUPERVISOR.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.field_Plan_SUPERVISOR.Appearance.Header.Options.UseBackColor = True
        Me.field_Plan_SUPERVISOR.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_SUPERVISOR.AreaIndex = 4
        Me.field_Plan_SUPERVISOR.Caption = "Supervisor"
        Me.field_Plan_SUPERVISOR.DisplayFolder = "Fuerza de Ventas"
        Me.field_Plan_SUPERVISOR.FieldName = "supervisor"
        Me.field_Plan_SUPERVISOR.Name = "field_Plan_SUPERVISOR"
        Me.field_Plan_SUPERVISOR.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_SUPERVISOR.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_SUPERVISOR.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.field_Plan_SUPERVISOR.Width = 170
        '
        'field_Plan_REPRESENTANTE
        '
        Me.field_Plan_REPRESENTANTE.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_REPRESENTANTE.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_REPRESENTANTE.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.field_Plan_REPRESENTANTE.Appearance.Cell.Options.UseBackColor = True
        Me.field_Plan_REPRESENTANTE.Appearance.Cell.Options.UseFont = True
        Me.field_Plan_REPRESENTANTE.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_REPRESENTANTE.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.field_Plan_REPRESENTANTE.Appearance.Header.Options.UseBackColor = True
        Me.field_Plan_REPRESENTANTE.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_REPRESENTANTE.AreaIndex = 5
        Me.field_Plan_REPRESENTANTE.Caption = "Colaborador"
        Me.field_Plan_REPRESENTANTE.DisplayFolder = "Fuerza de Ventas"
        Me.field_Plan_REPRESENTANTE.FieldName = "colaborador"
        Me.field_Plan_REPRESENTANTE.Name = "field_Plan_REPRESENTANTE"
        Me.field_Plan_REPRESENTANTE.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_REPRESENTANTE.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_REPRESENTANTE.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.field_Plan_REPRESENTANTE.Width = 180
        '
        'field_Plan_OrigenInformacion
        '
        Me.field_Plan_OrigenInformacion.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_OrigenInformacion.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_OrigenInformacion.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.field_Plan_OrigenInformacion.Appearance.Cell.Options.UseBackColor = True
        Me.field_Plan_OrigenInformacion.Appearance.Cell.Options.UseFont = True
        Me.field_Plan_OrigenInformacion.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_OrigenInformacion.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.field_Plan_OrigenInformacion.Appearance.Header.Options.UseBackColor = True
        Me.field_Plan_OrigenInformacion.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_OrigenInformacion.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.field_Plan_OrigenInformacion.AreaIndex = 0
        Me.field_Plan_OrigenInformacion.Caption = "Ventas o Rotación"
        Me.field_Plan_OrigenInformacion.FieldName = "origen_informacion"
        Me.field_Plan_OrigenInformacion.Name = "field_Plan_OrigenInformacion"
        Me.field_Plan_OrigenInformacion.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_OrigenInformacion.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_OrigenInformacion.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        '
        'field_Plan_TipoVisita
        '
        Me.field_Plan_TipoVisita.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_TipoVisita.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_TipoVisita.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.field_Plan_TipoVisita.Appearance.Cell.Options.UseBackColor = True
        Me.field_Plan_TipoVisita.Appearance.Cell.Options.UseFont = True
        Me.field_Plan_TipoVisita.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_TipoVisita.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.field_Plan_TipoVisita.Appearance.Header.Options.UseBackColor = True
        Me.field_Plan_TipoVisita.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_TipoVisita.AreaIndex = 9
        Me.field_Plan_TipoVisita.Caption = "Tipo visita"
        Me.field_Plan_TipoVisita.DisplayFolder = "Fuerza de Ventas"
        Me.field_Plan_TipoVisita.FieldName = "tipo_visita"
        Me.field_Plan_TipoVisita.Name = "field_Plan_TipoVisita"
        Me.field_Plan_TipoVisita.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_TipoVisita.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_TipoVisita.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        '
        'field_Plan_GrupoCliente
        '
        Me.field_Plan_GrupoCliente.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_GrupoCliente.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_GrupoCliente.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.field_Plan_GrupoCliente.Appearance.Cell.Options.UseBackColor = True
        Me.field_Plan_GrupoCliente.Appearance.Cell.Options.UseFont = True
        Me.field_Plan_GrupoCliente.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_GrupoCliente.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.field_Plan_GrupoCliente.Appearance.Header.Options.UseBackColor = True
        Me.field_Plan_GrupoCliente.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_GrupoCliente.AreaIndex = 6
        Me.field_Plan_GrupoCliente.Caption = "Grupo cliente"
        Me.field_Plan_GrupoCliente.DisplayFolder = "Cliente"
        Me.field_Plan_GrupoCliente.FieldName = "grupo_cliente"
        Me.field_Plan_GrupoCliente.Name = "field_Plan_GrupoCliente"
        Me.field_Plan_GrupoCliente.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_GrupoCliente.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_GrupoCliente.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        '
        'field_Plan_CategoriaCliente
        '
        Me.field_Plan_CategoriaCliente.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_CategoriaCliente.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_CategoriaCliente.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.field_Plan_CategoriaCliente.Appearance.Cell.Options.UseBackColor = True
        Me.field_Plan_CategoriaCliente.Appearance.Cell.Options.UseFont = True
        Me.field_Plan_CategoriaCliente.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_CategoriaCliente.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.field_Plan_CategoriaCliente.Appearance.Header.Options.UseBackColor = True
        Me.field_Plan_CategoriaCliente.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_CategoriaCliente.AreaIndex = 7
        Me.field_Plan_CategoriaCliente.Caption = "Categoría cliente"
        Me.field_Plan_CategoriaCliente.DisplayFolder = "Cliente"
        Me.field_Plan_CategoriaCliente.FieldName = "categoria_cliente"
        Me.field_Plan_CategoriaCliente.Name = "field_Plan_CategoriaCliente"
        Me.field_Plan_CategoriaCliente.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_CategoriaCliente.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_CategoriaCliente.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        '
        'field_Plan_PRESENTACION
        '
        Me.field_Plan_PRESENTACION.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.field_Plan_PRESENTACION.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_PRESENTACION.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.field_Plan_PRESENTACION.Appearance.Cell.Options.UseBackColor = True
        Me.field_Plan_PRESENTACION.Appearance.Cell.Options.UseFont = True
        Me.field_Plan_PRESENTACION.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.field_Plan_PRESENTACION.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.field_Plan_PRESENTACION.Appearance.Header.Options.UseBackColor = True
        Me.field_Plan_PRESENTACION.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_PRESENTACION.AreaIndex = 10
        Me.field_Plan_PRESENTACION.Caption = "Item"
        Me.field_Plan_PRESENTACION.DisplayFolder = "Item"
        Me.field_Plan_PRESENTACION.FieldName = "presentacion"
        Me.field_Plan_PRESENTACION.Name = "field_Plan_PRESENTACION"
        Me.field_Plan_PRESENTACION.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_PRESENTACION.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_PRESENTACION.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        '
        'field_Plan_UNIDADES
        '
        Me.field_Plan_UNIDADES.Appearance.Cell.BackColor = System.Drawing.Color.GhostWhite
        Me.field_Plan_UNIDADES.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.field_Plan_UNIDADES.Appearance.Cell.ForeColor = System.Drawing.Color.ForestGreen
        Me.field_Plan_UNIDADES.Appearance.Cell.Options.UseBackColor = True
        Me.field_Plan_UNIDADES.Appearance.Cell.Options.UseFont = True
        Me.field_Plan_UNIDADES.Appearance.Cell.Options.UseForeColor = True
        Me.field_Plan_UNIDADES.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.field_Plan_UNIDADES.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.field_Plan_UNIDADES.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.field_Plan_UNIDADES.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.field_Plan_UNIDADES.Appearance.CellTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.field_Plan_UNIDADES.Appearance.CellTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.field_Plan_UNIDADES.Appearance.CellTotal.Options.UseBackColor = True
        Me.field_Plan_UNIDADES.Appearance.CellTotal.Options.UseForeColor = True
        Me.field_Plan_UNIDADES.Appearance.Header.BackColor = System.Drawing.Color.GhostWhite
        Me.field_Plan_UNIDADES.Appearance.Header.ForeColor = System.Drawing.Color.ForestGreen
        Me.field_Plan_UNIDADES.Appearance.Header.Options.UseBackColor = True
        Me.field_Plan_UNIDADES.Appearance.Header.Options.UseForeColor = True
        Me.field_Plan_UNIDADES.Appearance.Value.BackColor = System.Drawing.Color.GhostWhite
        Me.field_Plan_UNIDADES.Appearance.Value.ForeColor = System.Drawing.Color.ForestGreen
        Me.field_Plan_UNIDADES.Appearance.Value.Options.UseBackColor = True
        Me.field_Plan_UNIDADES.Appearance.Value.Options.UseForeColor = True
        Me.field_Plan_UNIDADES.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.field_Plan_UNIDADES.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.field_Plan_UNIDADES.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.field_Plan_UNIDADES.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.field_Plan_UNIDADES.Appearance.ValueTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.field_Plan_UNIDADES.Appearance.ValueTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.field_Plan_UNIDADES.Appearance.ValueTotal.Options.UseBackColor = True
        Me.field_Plan_UNIDADES.Appearance.ValueTotal.Options.UseForeColor = True
        Me.field_Plan_UNIDADES.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.field_Plan_UNIDADES.AreaIndex = 0
        Me.field_Plan_UNIDADES.Caption = "Plan (U)"
        Me.field_Plan_UNIDADES.CellFormat.FormatString = "n0"
        Me.field_Plan_UNIDADES.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.field_Plan_UNIDADES.DisplayFolder = "Medidas"
        Me.field_Plan_UNIDADES.FieldName = "unidades_plan"
        Me.field_Plan_UNIDADES.GrandTotalCellFormat.FormatString = "n0"
        Me.field_Plan_UNIDADES.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.field_Plan_UNIDADES.Name = "field_Plan_UNIDADES"
        Me.field_Plan_UNIDADES.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_UNIDADES.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.field_Plan_UNIDADES.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Excel
        Me.field_Plan_UNIDADES.ToolTips.ValueFormat.FormatString = "n0"
        Me.field_Plan_UNIDADES.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.field_Plan_UNIDADES.TotalCellFormat.FormatString = "n0"
        Me.field_Plan_UNIDADES.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.field_Plan_UNIDADES.TotalValueFormat.FormatString = "n0"
        Me.field_Plan_UNIDADES.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.field_Plan_UNIDADES.ValueFormat.FormatString = "n0"
        Me.field_Plan_UNIDADES.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
    End Sub

End Class
