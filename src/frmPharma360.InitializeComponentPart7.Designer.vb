Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim ExpressionBinding19 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim ExpressionBinding20 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim PivotGridCustomTotal4 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim ExpressionBinding21 As DevExpress.XtraPivotGrid.ExpressionDataBinding = New DevExpress.XtraPivotGrid.ExpressionDataBinding()
        Dim ExpressionBinding22 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim ExpressionBinding23 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim ExpressionBinding24 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim PivotGridCustomTotal5 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim ExpressionBinding25 As DevExpress.XtraPivotGrid.ExpressionDataBinding = New DevExpress.XtraPivotGrid.ExpressionDataBinding()
        CType(Me.DS_SecurityRightAssign, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator15.SuspendLayout()
        CType(Me.SecurityGroupAssignsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_SecurityGroupAssigns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl_Seguridad_Usuarios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView_SeguridadUsuarios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl_Seguridad_OpcionesxGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView_Seguridad_OpcionesxGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBox_GrupoSeguridad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit_MoludoSeguridadP360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VappSecurityRightBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_v_app_SecurityRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupContainerEdit19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator14.SuspendLayout()
        CType(Me.GridControl_Seguridad_Grupos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView_Seguridad_Grupos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl_Seguridad_UsuariosxGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView_Seguridad_UsuariosxGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPFICHEROMEDICOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_APP_FICHERO_MEDICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPOBLACIONBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Regiones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VINTERFASECOLABORADORES_ACTIVOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VPanelFuerzaVentasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_PanelFuerzaVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VRESUMENRANKINGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_RESUMEN_RANKING, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_T_EJECUCIONES_RX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSVAPPBRICKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_APP_BRICK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VLINEASBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbLineasDSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEJECUCIONESRXBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEJECUCIONESDDDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_T_EJECUCIONES_DDD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTVTASROTACIONPLANBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_fechasPlanCargado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VFECHASDIARIOVENTASBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_FECHAS_DIARIOVENTAS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Group2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPPLANVENTASYROTACIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SecurityRightBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_SecurityRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTIPOCOLABORADORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_T_TIPOCOLABORADOR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TITEMSBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_ItemsSinHistoriaDistribucion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TSEGMENTOSBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DStpoblacionADMINBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPOBLACIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_VALORACIONES_MEDICASBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPPRESCRIPCIONESRESUMIDOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_prescr_resumenPagos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPPRESCRIPCIONESBASEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPPARTICIPACIONREPSBRICKSSEGMENTOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPPARTICIPACIONREPSSEGMENTOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPPRESCRIPCIONESBASEBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DSappprescripcionesresumidoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSappprescripcionesresumidoBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbLineasDSBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PoblacionDistinctDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VINTERFASEPOBLACIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prn_ImpresionInformes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintableComponentLink_PivotGridControl_RotacionTemp.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintableComponentLink_PivotGridControl_RotacionFACT.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintableComponentLink_PivotGridControl_VentasFACT.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintableComponentLink_PivotGridControl_Plan.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintableComponentLink_PivotGridControl_AuditoriaMercadoFACT.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintableComponentLink_PivotGridControl_AuditoriaPrescripcionesFACT.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_Ajuste.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosPreliminares.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintableComponentLink_PivotGridControl_PlanNoDistribuido.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintableComponentLink_GridControl_Items.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintableComponentLink_GridControl_ClientesDistribuidores.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintableComponentLinkGridControl_FicheroPanelMedico.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DefaultBarAndDockingController1.Controller, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplicationMenu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fieldFactVentas_PLAN_ANT
        '
        Me.fieldFactVentas_PLAN_ANT.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactVentas_PLAN_ANT.Appearance.Cell.BackColor = System.Drawing.Color.MintCream
        Me.fieldFactVentas_PLAN_ANT.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_PLAN_ANT.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_PLAN_ANT.Appearance.Cell.Options.UseBackColor = True
        Me.fieldFactVentas_PLAN_ANT.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_PLAN_ANT.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_PLAN_ANT.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.MintCream
        Me.fieldFactVentas_PLAN_ANT.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_PLAN_ANT.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldFactVentas_PLAN_ANT.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_PLAN_ANT.Appearance.CellTotal.BackColor = System.Drawing.Color.MintCream
        Me.fieldFactVentas_PLAN_ANT.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_PLAN_ANT.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldFactVentas_PLAN_ANT.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_PLAN_ANT.Appearance.Header.ForeColor = System.Drawing.Color.RosyBrown
        Me.fieldFactVentas_PLAN_ANT.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_PLAN_ANT.Appearance.Value.BackColor = System.Drawing.Color.MintCream
        Me.fieldFactVentas_PLAN_ANT.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_PLAN_ANT.Appearance.Value.Options.UseBackColor = True
        Me.fieldFactVentas_PLAN_ANT.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_PLAN_ANT.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.MintCream
        Me.fieldFactVentas_PLAN_ANT.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_PLAN_ANT.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldFactVentas_PLAN_ANT.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_PLAN_ANT.Appearance.ValueTotal.BackColor = System.Drawing.Color.MintCream
        Me.fieldFactVentas_PLAN_ANT.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_PLAN_ANT.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldFactVentas_PLAN_ANT.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_PLAN_ANT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldFactVentas_PLAN_ANT.AreaIndex = 0
        Me.fieldFactVentas_PLAN_ANT.Caption = "Plan Ant ($)"
        Me.fieldFactVentas_PLAN_ANT.CellFormat.FormatString = "c0"
        Me.fieldFactVentas_PLAN_ANT.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        ExpressionBinding19.ColumnName = "valor_plan_ant"
        Me.fieldFactVentas_PLAN_ANT.DataBinding = ExpressionBinding19
        Me.fieldFactVentas_PLAN_ANT.DisplayFolder = "Medidas\Dolares"
        Me.fieldFactVentas_PLAN_ANT.GrandTotalCellFormat.FormatString = "c0"
        Me.fieldFactVentas_PLAN_ANT.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_PLAN_ANT.Name = "fieldFactVentas_PLAN_ANT"
        Me.fieldFactVentas_PLAN_ANT.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_PLAN_ANT.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_PLAN_ANT.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.CheckedList
        Me.fieldFactVentas_PLAN_ANT.ToolTips.HeaderText = "Valor planificado ($) de ventas (periodo anterior)."
        Me.fieldFactVentas_PLAN_ANT.ToolTips.ValueFormat.FormatString = "c2"
        Me.fieldFactVentas_PLAN_ANT.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_PLAN_ANT.ToolTips.ValueText = "Valor planificado ($) de ventas (periodo anterior)."
        Me.fieldFactVentas_PLAN_ANT.TotalCellFormat.FormatString = "c0"
        Me.fieldFactVentas_PLAN_ANT.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_PLAN_ANT.TotalValueFormat.FormatString = "c0"
        Me.fieldFactVentas_PLAN_ANT.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_PLAN_ANT.ValueFormat.FormatString = "c0"
        Me.fieldFactVentas_PLAN_ANT.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_PLAN_ANT.Width = 79
        '
        'fieldFactVentas_VENTA_ANT
        '
        Me.fieldFactVentas_VENTA_ANT.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactVentas_VENTA_ANT.Appearance.Cell.BackColor = System.Drawing.Color.MintCream
        Me.fieldFactVentas_VENTA_ANT.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_VENTA_ANT.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_VENTA_ANT.Appearance.Cell.Options.UseBackColor = True
        Me.fieldFactVentas_VENTA_ANT.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_VENTA_ANT.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_VENTA_ANT.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.MintCream
        Me.fieldFactVentas_VENTA_ANT.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_VENTA_ANT.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldFactVentas_VENTA_ANT.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_VENTA_ANT.Appearance.CellTotal.BackColor = System.Drawing.Color.MintCream
        Me.fieldFactVentas_VENTA_ANT.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_VENTA_ANT.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldFactVentas_VENTA_ANT.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_VENTA_ANT.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_VENTA_ANT.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_VENTA_ANT.Appearance.Value.BackColor = System.Drawing.Color.MintCream
        Me.fieldFactVentas_VENTA_ANT.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_VENTA_ANT.Appearance.Value.Options.UseBackColor = True
        Me.fieldFactVentas_VENTA_ANT.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_VENTA_ANT.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.MintCream
        Me.fieldFactVentas_VENTA_ANT.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_VENTA_ANT.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldFactVentas_VENTA_ANT.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_VENTA_ANT.Appearance.ValueTotal.BackColor = System.Drawing.Color.MintCream
        Me.fieldFactVentas_VENTA_ANT.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_VENTA_ANT.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldFactVentas_VENTA_ANT.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_VENTA_ANT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldFactVentas_VENTA_ANT.AreaIndex = 1
        Me.fieldFactVentas_VENTA_ANT.Caption = "Venta Ant ($)"
        Me.fieldFactVentas_VENTA_ANT.CellFormat.FormatString = "c0"
        Me.fieldFactVentas_VENTA_ANT.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        ExpressionBinding20.ColumnName = "valor_venta_neto_ant"
        Me.fieldFactVentas_VENTA_ANT.DataBinding = ExpressionBinding20
        Me.fieldFactVentas_VENTA_ANT.DisplayFolder = "Medidas\Dolares"
        Me.fieldFactVentas_VENTA_ANT.GrandTotalCellFormat.FormatString = "c0"
        Me.fieldFactVentas_VENTA_ANT.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_VENTA_ANT.Name = "fieldFactVentas_VENTA_ANT"
        Me.fieldFactVentas_VENTA_ANT.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_VENTA_ANT.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_VENTA_ANT.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.CheckedList
        Me.fieldFactVentas_VENTA_ANT.ToolTips.HeaderText = "Venta neta ($) = venta bruta - descuentos (periodo anterior)."
        Me.fieldFactVentas_VENTA_ANT.ToolTips.ValueFormat.FormatString = "c2"
        Me.fieldFactVentas_VENTA_ANT.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_VENTA_ANT.ToolTips.ValueText = "Venta neta ($) = venta bruta - descuentos (periodo anterior)."
        Me.fieldFactVentas_VENTA_ANT.TotalCellFormat.FormatString = "c0"
        Me.fieldFactVentas_VENTA_ANT.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_VENTA_ANT.TotalValueFormat.FormatString = "c0"
        Me.fieldFactVentas_VENTA_ANT.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_VENTA_ANT.ValueFormat.FormatString = "c0"
        Me.fieldFactVentas_VENTA_ANT.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_VENTA_ANT.Width = 88
        '
        'Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT
        '
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.Cell.BackColor = System.Drawing.Color.MintCream
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.Cell.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.Cell.Options.UseFont = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.MintCream
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.CellTotal.BackColor = System.Drawing.Color.MintCream
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.CellTotal.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.Value.BackColor = System.Drawing.Color.MintCream
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.Value.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.Value.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.MintCream
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.ValueTotal.BackColor = System.Drawing.Color.MintCream
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.ValueTotal.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Appearance.ValueTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.AreaIndex = 2
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Caption = "%C Ant ($)"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.CellFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        PivotGridCustomTotal4.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal4})
        ExpressionBinding21.Expression = "ToDecimal(Iif(Sum([fieldFactVentas_PLAN_ANT]) = 0, 0, Sum([fieldFactVentas_VENTA_" &
    "ANT]) / Sum([fieldFactVentas_PLAN_ANT])))"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.DataBinding = ExpressionBinding21
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.DisplayFolder = "Medidas\Dolares"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.GrandTotalCellFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Name = "Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.CheckedList
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Options.ShowExpressionEditorMenu = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Options.ShowUnboundExpressionMenu = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.ToolTips.HeaderText = "Porcentaje de cumplimiento de la venta en valores (periodo anterior)."
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.ToolTips.ValueText = "Porcentaje de cumplimiento de la venta en valores (periodo anterior)."
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.TotalCellFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.TotalValueFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.ValueFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT.Width = 75
        '
        'fieldFactVentas_PLAN
        '
        Me.fieldFactVentas_PLAN.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactVentas_PLAN.Appearance.Cell.BackColor = System.Drawing.Color.GhostWhite
        Me.fieldFactVentas_PLAN.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_PLAN.Appearance.Cell.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactVentas_PLAN.Appearance.Cell.Options.UseBackColor = True
        Me.fieldFactVentas_PLAN.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_PLAN.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_PLAN.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.fieldFactVentas_PLAN.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactVentas_PLAN.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldFactVentas_PLAN.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_PLAN.Appearance.CellTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.fieldFactVentas_PLAN.Appearance.CellTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactVentas_PLAN.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldFactVentas_PLAN.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_PLAN.Appearance.Header.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactVentas_PLAN.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_PLAN.Appearance.Value.BackColor = System.Drawing.Color.GhostWhite
        Me.fieldFactVentas_PLAN.Appearance.Value.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactVentas_PLAN.Appearance.Value.Options.UseBackColor = True
        Me.fieldFactVentas_PLAN.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_PLAN.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.fieldFactVentas_PLAN.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactVentas_PLAN.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldFactVentas_PLAN.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_PLAN.Appearance.ValueTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.fieldFactVentas_PLAN.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactVentas_PLAN.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldFactVentas_PLAN.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_PLAN.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldFactVentas_PLAN.AreaIndex = 3
        Me.fieldFactVentas_PLAN.Caption = "Plan ($)"
        Me.fieldFactVentas_PLAN.CellFormat.FormatString = "c0"
        Me.fieldFactVentas_PLAN.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        ExpressionBinding22.ColumnName = "valor_plan"
        Me.fieldFactVentas_PLAN.DataBinding = ExpressionBinding22
        Me.fieldFactVentas_PLAN.DisplayFolder = "Medidas\Dolares"
        Me.fieldFactVentas_PLAN.GrandTotalCellFormat.FormatString = "c0"
        Me.fieldFactVentas_PLAN.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_PLAN.Name = "fieldFactVentas_PLAN"
        Me.fieldFactVentas_PLAN.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_PLAN.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_PLAN.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.CheckedList
        Me.fieldFactVentas_PLAN.ToolTips.HeaderText = "Valor planificado ($) de ventas."
        Me.fieldFactVentas_PLAN.ToolTips.ValueFormat.FormatString = "c2"
        Me.fieldFactVentas_PLAN.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_PLAN.ToolTips.ValueText = "Valor planificado ($) de ventas."
        Me.fieldFactVentas_PLAN.TotalCellFormat.FormatString = "c0"
        Me.fieldFactVentas_PLAN.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_PLAN.TotalValueFormat.FormatString = "c0"
        Me.fieldFactVentas_PLAN.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_PLAN.ValueFormat.FormatString = "c0"
        Me.fieldFactVentas_PLAN.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_PLAN.Width = 56
        '
        'fieldFactVentas_VENTA
        '
        Me.fieldFactVentas_VENTA.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactVentas_VENTA.Appearance.Cell.BackColor = System.Drawing.Color.GhostWhite
        Me.fieldFactVentas_VENTA.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_VENTA.Appearance.Cell.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactVentas_VENTA.Appearance.Cell.Options.UseBackColor = True
        Me.fieldFactVentas_VENTA.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_VENTA.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_VENTA.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.fieldFactVentas_VENTA.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactVentas_VENTA.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldFactVentas_VENTA.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_VENTA.Appearance.CellTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.fieldFactVentas_VENTA.Appearance.CellTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactVentas_VENTA.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldFactVentas_VENTA.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_VENTA.Appearance.Header.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactVentas_VENTA.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_VENTA.Appearance.Value.BackColor = System.Drawing.Color.GhostWhite
        Me.fieldFactVentas_VENTA.Appearance.Value.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactVentas_VENTA.Appearance.Value.Options.UseBackColor = True
        Me.fieldFactVentas_VENTA.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_VENTA.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.fieldFactVentas_VENTA.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactVentas_VENTA.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldFactVentas_VENTA.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_VENTA.Appearance.ValueTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.fieldFactVentas_VENTA.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldFactVentas_VENTA.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldFactVentas_VENTA.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_VENTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldFactVentas_VENTA.AreaIndex = 4
        Me.fieldFactVentas_VENTA.Caption = "Venta ($)"
        Me.fieldFactVentas_VENTA.CellFormat.FormatString = "c0"
        Me.fieldFactVentas_VENTA.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        ExpressionBinding23.ColumnName = "valor_venta_neto"
        Me.fieldFactVentas_VENTA.DataBinding = ExpressionBinding23
        Me.fieldFactVentas_VENTA.DisplayFolder = "Medidas\Dolares"
        Me.fieldFactVentas_VENTA.GrandTotalCellFormat.FormatString = "c0"
        Me.fieldFactVentas_VENTA.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_VENTA.Name = "fieldFactVentas_VENTA"
        Me.fieldFactVentas_VENTA.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_VENTA.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_VENTA.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_VENTA.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.CheckedList
        Me.fieldFactVentas_VENTA.SortBySummaryInfo.Field = Me.fieldFactVentas_LINEA
        Me.fieldFactVentas_VENTA.SortBySummaryInfo.FieldName = "linea"
        Me.fieldFactVentas_VENTA.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldFactVentas_VENTA.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.fieldFactVentas_VENTA.ToolTips.HeaderText = "Venta neta ($) = venta bruta - descuentos."
        Me.fieldFactVentas_VENTA.ToolTips.ValueFormat.FormatString = "c2"
        Me.fieldFactVentas_VENTA.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_VENTA.ToolTips.ValueText = "Venta neta ($) = venta bruta - descuentos."
        Me.fieldFactVentas_VENTA.TotalCellFormat.FormatString = "c0"
        Me.fieldFactVentas_VENTA.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_VENTA.TotalValueFormat.FormatString = "c0"
        Me.fieldFactVentas_VENTA.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_VENTA.ValueFormat.FormatString = "c0"
        Me.fieldFactVentas_VENTA.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldFactVentas_VENTA.Width = 65
        '
        'fieldFactVentas_LINEA
        '
        Me.fieldFactVentas_LINEA.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactVentas_LINEA.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_LINEA.Appearance.Cell.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_LINEA.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_LINEA.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_LINEA.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_LINEA.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_LINEA.Appearance.CellTotal.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_LINEA.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_LINEA.Appearance.Header.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_LINEA.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_LINEA.Appearance.Value.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_LINEA.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_LINEA.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_LINEA.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_LINEA.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_LINEA.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_LINEA.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldFactVentas_LINEA.AreaIndex = 0
        Me.fieldFactVentas_LINEA.Caption = "Línea"
        ExpressionBinding24.ColumnName = "linea"
        Me.fieldFactVentas_LINEA.DataBinding = ExpressionBinding24
        Me.fieldFactVentas_LINEA.DisplayFolder = "Línea - Segmento competitivo"
        Me.fieldFactVentas_LINEA.Name = "fieldFactVentas_LINEA"
        Me.fieldFactVentas_LINEA.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_LINEA.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_LINEA.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_LINEA.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.CheckedList
        Me.fieldFactVentas_LINEA.SortBySummaryInfo.CustomTotalSummaryType = New System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType)(DevExpress.Data.PivotGrid.PivotSummaryType.Sum)
        Me.fieldFactVentas_LINEA.SortBySummaryInfo.Field = Me.fieldFactVentas_VENTA
        Me.fieldFactVentas_LINEA.SortBySummaryInfo.FieldName = "valor_venta_neto"
        Me.fieldFactVentas_LINEA.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldFactVentas_LINEA.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.fieldFactVentas_LINEA.ToolTips.HeaderText = "Línea de producto."
        Me.fieldFactVentas_LINEA.ToolTips.ValueText = "Línea de producto."
        '
        'Calc_fieldFactVentas_CUMPLIMIENTOVALORES
        '
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.Cell.BackColor = System.Drawing.Color.GhostWhite
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.Cell.ForeColor = System.Drawing.Color.Navy
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.Cell.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.Cell.Options.UseFont = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.CellTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.CellTotal.ForeColor = System.Drawing.Color.Navy
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.CellTotal.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.Header.ForeColor = System.Drawing.Color.Navy
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.Value.BackColor = System.Drawing.Color.GhostWhite
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.Value.ForeColor = System.Drawing.Color.Navy
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.Value.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.Value.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.ValueTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Navy
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.ValueTotal.Options.UseBackColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Appearance.ValueTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.AreaIndex = 5
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Caption = "%C ($)"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.CellFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        PivotGridCustomTotal5.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        PivotGridCustomTotal5.Tag = "1"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal5})
        ExpressionBinding25.Expression = "ToDecimal(Iif(Sum([fieldFactVentas_PLAN]) = 0, 0, Sum([fieldFactVentas_VENTA]) / " &
    "Sum([fieldFactVentas_PLAN])))"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.DataBinding = ExpressionBinding25
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.DisplayFolder = "Medidas\Dolares"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.GrandTotalCellFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Name = "Calc_fieldFactVentas_CUMPLIMIENTOVALORES"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.CheckedList
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Options.ShowExpressionEditorMenu = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Options.ShowUnboundExpressionMenu = True
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.ToolTips.HeaderText = "Porcentaje de cumplimiento de la venta en valores."
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.ToolTips.ValueText = "Porcentaje de cumplimiento de la venta en valores."
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.TotalCellFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.TotalValueFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.ValueFormat.FormatString = "p2"
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES.Width = 52
        '
        'Calc_fieldFactVentas_KPIVALORES
        '
        Me.Calc_fieldFactVentas_KPIVALORES.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.Calc_fieldFactVentas_KPIVALORES.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calc_fieldFactVentas_KPIVALORES.Appearance.Cell.ForeColor = System.Drawing.Color.Navy
        Me.Calc_fieldFactVentas_KPIVALORES.Appearance.Cell.Options.UseFont = True
        Me.Calc_fieldFactVentas_KPIVALORES.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_KPIVALORES.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.Calc_fieldFactVentas_KPIVALORES.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_KPIVALORES.Appearance.CellTotal.ForeColor = System.Drawing.Color.Navy
        Me.Calc_fieldFactVentas_KPIVALORES.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_KPIVALORES.Appearance.Header.ForeColor = System.Drawing.Color.Navy
        Me.Calc_fieldFactVentas_KPIVALORES.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_KPIVALORES.Appearance.Value.ForeColor = System.Drawing.Color.Navy
        Me.Calc_fieldFactVentas_KPIVALORES.Appearance.Value.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_KPIVALORES.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.Calc_fieldFactVentas_KPIVALORES.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_KPIVALORES.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Navy
        Me.Calc_fieldFactVentas_KPIVALORES.Appearance.ValueTotal.Options.UseForeColor = True
        Me.Calc_fieldFactVentas_KPIVALORES.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.Calc_fieldFactVentas_KPIVALORES.AreaIndex = 6
        Me.Calc_fieldFactVentas_KPIVALORES.Caption = "KPI($)"
    End Sub
End Class
