Partial Class frmPharma360Mix
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim PivotGridCustomTotal1 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim PivotGridCustomTotal2 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim PivotGridCustomTotal3 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim PivotGridCustomTotal4 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim PivotGridCustomTotal5 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Me.Calc_fieldP360MIX_RX_IE_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Calc_fieldP360MIX_VTA_IE_valores = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Calc_fieldP360MIX_VTA_IE_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridControlP360MIX = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.SP_GetFactP360MIXBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_SP_GetFactP360MIX = New Pharma360.DS_SP_GetFactP360MIX()
        Me.fieldFuente = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_VTA_mdo_act_valores = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldAnio = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_FechaOrdMes = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_Laboratorio = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_Supervisor = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_Colaborador = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_Linea = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_Segmento = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_Producto = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_Region = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_RX_lab_ant_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_RX_lab_act_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_RX_mdo_ant_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_RX_mdo_act_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Calc_fieldP360MIX_RX_MS_act_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_VTA_lab_ant_valores = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_VTA_lab_act_valores = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_VTA_mdo_ant_valores = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Calc_fieldP360MIX_VTA_CrecLab_valores = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Calc_fieldP360MIX_VTA_CrecMdo_valores = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Calc_fieldP360MIX_VTA_MS_ant_valores = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Calc_fieldP360MIX_VTA_MS_act_valores = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_VTA_lab_ant_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_VTA_lab_act_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_VTA_mdo_ant_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_VTA_mdo_act_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Calc_fieldP360MIX_VTA_CrecLab_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Calc_fieldP360MIX_VTA_CrecMdo_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Calc_fieldP360MIX_VTA_MS_ant_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Calc_fieldP360MIX_VTA_MS_act_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_SELLIN_plan_ant_valores = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_SELLIN_venta_ant_valores = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_SELLIN_plan_act_valores = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_SELLIN_venta_act_valores = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_SELLIN_plan_ant_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_SELLIN_venta_ant_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Calc_fieldP360MIX_SELLIN_Cump_ant_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_SELLIN_plan_act_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_SELLIN_venta_act_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Calc_fieldP360MIX_SELLIN_crecimiento_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_SELLOUT_plan_ant_valores = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_SELLOUT_venta_ant_valores = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Calc_fieldP360MIX_SELLOUT_Cump_ant_valores = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_SELLOUT_plan_act_valores = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_SELLOUT_venta_act_valores = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Calc_fieldP360MIX_SELLOUT_crecimiento_valores = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_SELLOUT_plan_ant_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_SELLOUT_venta_ant_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Calc_fieldP360MIX_SELLOUT_Cump_ant_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_SELLOUT_plan_act_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldP360MIX_SELLOUT_venta_act_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Calc_fieldP360MIX_SELLOUT_crecimiento_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PanelControlPivotGridControlP360MIX = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.chk_Rotacion_unidades = New DevExpress.XtraEditors.CheckEdit()
        Me.chk_Ventas_unidades = New DevExpress.XtraEditors.CheckEdit()
        Me.chk_MercadoVentas_unidades = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckButton4 = New DevExpress.XtraEditors.CheckButton()
        Me.chk_MercadoVentas_valores = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckButton3 = New DevExpress.XtraEditors.CheckButton()
        Me.chk_Ventas_valores = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.chk_Prescripciones = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckButton2 = New DevExpress.XtraEditors.CheckButton()
        Me.chk_Rotacion_valores = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.rgAnalisisRapidoPharmaMIX = New DevExpress.XtraEditors.RadioGroup()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.PivotGridField1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.prn_ImpresionInformes = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLinkPivotGridPharma360MIX = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.SP_GetFactP360MIXTableAdapter = New Pharma360.DS_SP_GetFactP360MIXTableAdapters.SP_GetFactP360MIXTableAdapter()
        Me.SplitContainerControlP360MIX = New DevExpress.XtraEditors.SplitContainerControl()
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_P360MIX = New Pharma360.UserControlRecuperaryGrabarPlantillaCubosInformacion()
        CType(Me.PivotGridControlP360MIX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SP_GetFactP360MIXBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_SP_GetFactP360MIX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControlPivotGridControlP360MIX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControlPivotGridControlP360MIX.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.chk_Rotacion_unidades.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_Ventas_unidades.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_MercadoVentas_unidades.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_MercadoVentas_valores.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_Ventas_valores.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_Prescripciones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_Rotacion_valores.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgAnalisisRapidoPharmaMIX.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prn_ImpresionInformes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlP360MIX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlP360MIX.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlP360MIX.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlP360MIX.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlP360MIX.Panel2.SuspendLayout()
        Me.SplitContainerControlP360MIX.SuspendLayout()
        Me.SuspendLayout()
        '
        'Calc_fieldP360MIX_RX_IE_unidades
        '
        Me.Calc_fieldP360MIX_RX_IE_unidades.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.Cell.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.Cell.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.Cell.Options.UseFont = True
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.CellGrandTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.CellGrandTotal.Options.UseFont = True
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.CellTotal.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.CellTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.CellTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.CellTotal.Options.UseFont = True
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.Header.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.Header.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.Value.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.Value.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.Value.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.Value.Options.UseFont = True
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.Value.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.ValueGrandTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.ValueGrandTotal.Options.UseFont = True
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.ValueTotal.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.ValueTotal.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.ValueTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.ValueTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.ValueTotal.Options.UseBorderColor = True
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.ValueTotal.Options.UseFont = True
        Me.Calc_fieldP360MIX_RX_IE_unidades.Appearance.ValueTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_IE_unidades.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.Calc_fieldP360MIX_RX_IE_unidades.AreaIndex = 12
        Me.Calc_fieldP360MIX_RX_IE_unidades.Caption = "[RX] IE"
        Me.Calc_fieldP360MIX_RX_IE_unidades.CellFormat.FormatString = "n2"
        Me.Calc_fieldP360MIX_RX_IE_unidades.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        PivotGridCustomTotal1.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_RX_IE_unidades.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal1})
        Me.Calc_fieldP360MIX_RX_IE_unidades.DisplayFolder = "KPIs - Medidas\Auditoría de prescripciones"
        Me.Calc_fieldP360MIX_RX_IE_unidades.GrandTotalCellFormat.FormatString = "n2"
        Me.Calc_fieldP360MIX_RX_IE_unidades.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_RX_IE_unidades.Name = "Calc_fieldP360MIX_RX_IE_unidades"
        Me.Calc_fieldP360MIX_RX_IE_unidades.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_RX_IE_unidades.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_RX_IE_unidades.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.Calc_fieldP360MIX_RX_IE_unidades.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_RX_IE_unidades.ToolTips.ValueFormat.FormatString = "n2"
        Me.Calc_fieldP360MIX_RX_IE_unidades.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_RX_IE_unidades.TotalCellFormat.FormatString = "n2"
        Me.Calc_fieldP360MIX_RX_IE_unidades.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_RX_IE_unidades.TotalValueFormat.FormatString = "n2"
        Me.Calc_fieldP360MIX_RX_IE_unidades.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_RX_IE_unidades.ValueFormat.FormatString = "n2"
        Me.Calc_fieldP360MIX_RX_IE_unidades.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'Calc_fieldP360MIX_VTA_IE_valores
        '
        Me.Calc_fieldP360MIX_VTA_IE_valores.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.Cell.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.Cell.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.Cell.Options.UseFont = True
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.CellGrandTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.CellGrandTotal.Options.UseFont = True
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.CellTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.CellTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.CellTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.CellTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.CellTotal.Options.UseFont = True
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.Header.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.Header.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.Value.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.Value.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.Value.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.Value.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.Value.Options.UseFont = True
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.Value.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.ValueGrandTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.ValueGrandTotal.Options.UseFont = True
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.ValueTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.ValueTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.ValueTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.ValueTotal.Options.UseFont = True
        Me.Calc_fieldP360MIX_VTA_IE_valores.Appearance.ValueTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_IE_valores.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.Calc_fieldP360MIX_VTA_IE_valores.AreaIndex = 3
        Me.Calc_fieldP360MIX_VTA_IE_valores.Caption = "[VTA] IE ($)"
        Me.Calc_fieldP360MIX_VTA_IE_valores.CellFormat.FormatString = "n2"
        Me.Calc_fieldP360MIX_VTA_IE_valores.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        PivotGridCustomTotal2.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_VTA_IE_valores.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal2})
        Me.Calc_fieldP360MIX_VTA_IE_valores.DisplayFolder = "KPIs - Medidas\Auditoría de ventas\Valores ($)"
        Me.Calc_fieldP360MIX_VTA_IE_valores.GrandTotalCellFormat.FormatString = "n2"
        Me.Calc_fieldP360MIX_VTA_IE_valores.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_VTA_IE_valores.Name = "Calc_fieldP360MIX_VTA_IE_valores"
        Me.Calc_fieldP360MIX_VTA_IE_valores.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_VTA_IE_valores.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_VTA_IE_valores.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.Calc_fieldP360MIX_VTA_IE_valores.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_VTA_IE_valores.ToolTips.ValueFormat.FormatString = "n2"
        Me.Calc_fieldP360MIX_VTA_IE_valores.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_VTA_IE_valores.TotalCellFormat.FormatString = "n2"
        Me.Calc_fieldP360MIX_VTA_IE_valores.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_VTA_IE_valores.TotalValueFormat.FormatString = "n2"
        Me.Calc_fieldP360MIX_VTA_IE_valores.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_VTA_IE_valores.ValueFormat.FormatString = "n2"
        Me.Calc_fieldP360MIX_VTA_IE_valores.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'Calc_fieldP360MIX_VTA_IE_unidades
        '
        Me.Calc_fieldP360MIX_VTA_IE_unidades.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.Cell.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.Cell.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.Cell.Options.UseBorderColor = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.Cell.Options.UseFont = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.CellGrandTotal.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.CellGrandTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.CellGrandTotal.Options.UseBorderColor = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.CellGrandTotal.Options.UseFont = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.CellTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.CellTotal.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.CellTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.CellTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.CellTotal.Options.UseBorderColor = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.CellTotal.Options.UseFont = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.Header.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.Header.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.Header.Options.UseBorderColor = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.Value.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.Value.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.Value.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.Value.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.Value.Options.UseBorderColor = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.Value.Options.UseFont = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.Value.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.ValueGrandTotal.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.ValueGrandTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.ValueGrandTotal.Options.UseBorderColor = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.ValueGrandTotal.Options.UseFont = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.ValueTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.ValueTotal.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.ValueTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.ValueTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.ValueTotal.Options.UseBorderColor = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.ValueTotal.Options.UseFont = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Appearance.ValueTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_VTA_IE_unidades.AreaIndex = 47
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Caption = "[VTA] IE (U) "
        Me.Calc_fieldP360MIX_VTA_IE_unidades.CellFormat.FormatString = "n2"
        Me.Calc_fieldP360MIX_VTA_IE_unidades.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        PivotGridCustomTotal3.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_VTA_IE_unidades.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal3})
        Me.Calc_fieldP360MIX_VTA_IE_unidades.DisplayFolder = "KPIs - Medidas\Auditoría de ventas\Unidades (U)"
        Me.Calc_fieldP360MIX_VTA_IE_unidades.GrandTotalCellFormat.FormatString = "n2"
        Me.Calc_fieldP360MIX_VTA_IE_unidades.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Name = "Calc_fieldP360MIX_VTA_IE_unidades"
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_VTA_IE_unidades.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.Calc_fieldP360MIX_VTA_IE_unidades.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_VTA_IE_unidades.ToolTips.ValueFormat.FormatString = "n2"
        Me.Calc_fieldP360MIX_VTA_IE_unidades.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_VTA_IE_unidades.TotalCellFormat.FormatString = "n2"
        Me.Calc_fieldP360MIX_VTA_IE_unidades.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_VTA_IE_unidades.TotalValueFormat.FormatString = "n2"
        Me.Calc_fieldP360MIX_VTA_IE_unidades.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_VTA_IE_unidades.ValueFormat.FormatString = "n2"
        Me.Calc_fieldP360MIX_VTA_IE_unidades.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'Calc_fieldP360MIX_SELLIN_Cump_act_valores
        '
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.Cell.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.Cell.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.Cell.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.CellGrandTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.CellTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.CellTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.CellTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.Header.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.Header.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.Header.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.Value.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.Value.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.Value.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.Value.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.ValueGrandTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.ValueTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.ValueTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Appearance.ValueTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.AreaIndex = 6
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Caption = "[SellIn] %Cump ($) Act"
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.CellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        PivotGridCustomTotal4.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal4})
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.DisplayFolder = "KPIs - Medidas\SellIN\Valores ($)"
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.GrandTotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Name = "Calc_fieldP360MIX_SELLIN_Cump_act_valores"
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.ToolTips.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.TotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.TotalValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        '
        'Calc_fieldP360MIX_SELLIN_Cump_act_unidades
        '
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.Cell.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.Cell.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.CellGrandTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.CellTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.CellTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.Header.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.Header.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.Value.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.Value.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.Value.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.ValueGrandTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.ValueTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.ValueTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Appearance.ValueTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.AreaIndex = 15
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Caption = "[SellIn] %Cump (U) Act"
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.CellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        PivotGridCustomTotal5.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal5})
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.DisplayFolder = "KPIs - Medidas\SellIN\Unidades (U)"
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.GrandTotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Name = "Calc_fieldP360MIX_SELLIN_Cump_act_unidades"
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.ToolTips.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.TotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.TotalValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        '
        'Calc_fieldP360MIX_SELLOUT_Cump_act_valores
        '
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.Cell.BackColor = System.Drawing.Color.LavenderBlush
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.Cell.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.Cell.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.LavenderBlush
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.CellTotal.BackColor = System.Drawing.Color.LavenderBlush
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.CellTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.CellTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.Header.BackColor = System.Drawing.Color.LavenderBlush
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.Header.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.Header.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.Value.BackColor = System.Drawing.Color.LavenderBlush
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.Value.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.Value.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.Value.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.LavenderBlush
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.ValueTotal.BackColor = System.Drawing.Color.LavenderBlush
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.ValueTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Appearance.ValueTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.AreaIndex = 22
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Caption = "[SellOut] %Cump ($) Act"
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.CellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub

End Class
