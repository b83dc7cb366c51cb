Partial Public Class XtraReport_Gerencial

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.fieldGeneracionPresupuesto_Linea_mesROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldproducto_mesROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldplanytd_mesROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldplanmes_mesROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldventaytd_mesROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldventames_mesROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCump_mesROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCumpMes_mesROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrPivotGrid_rotacionRegion = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldANIO_regROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldMES_regROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldREGION_regROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldGeneracionPresupuesto_Linea_regROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldPRODUCTO_regROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldVALORPLAN_regROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldVALORPLAN_Mes_regROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldVALORVENTANETO_regROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldVALORVENTANETO_MES_regROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCump_regROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCump_regROT_mes = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrPivotGrid_RotacionLinea = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldANIO_linROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldMES_linROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldREGION_linROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldGeneracionPresupuesto_Linea_linROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldPRODUCTO_linROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldPLAN_linROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldPLANMES_linROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldVENTA_linROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldVENTAMES_linROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMP_linROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMPMES_linROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrChart_TOP5VentavsRotacionProductos = New DevExpress.XtraReports.UI.XRChart()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.GroupHeaderVentaRotacionxRegion = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeaderVentaDirectayRotacionxFecha = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeaderTOP5ProductosVentavsPlan = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeaderTOP5ProductosVentavsSellOut = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrChart_graficaVentasTOP15ProductosSellIn = New DevExpress.XtraReports.UI.XRChart()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.p_fechaCorteReporte = New DevExpress.XtraReports.Parameters.Parameter()
        Me.p_periodo = New DevExpress.XtraReports.Parameters.Parameter()
        Me.DS_SP_GetFactReporteSELLOUTPeriodos1 = New DS_SP_GetFactReporteSELLOUTPeriodos()
        Me.SP_GetFactReporteSELLOUTPeriodosTableAdapter = New DS_SP_GetFactReporteSELLOUTPeriodosTableAdapters.SP_GetFactReporteSELLOUTPeriodosTableAdapter()
        Me.fieldtiposerie5 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldtiposerie7 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldtiposerie6 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldtiposerie4 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrRichText6 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText29 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText7 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText3 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText31 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText2 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText22 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText35 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText34 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText14 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText47 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText36 = New DevExpress.XtraReports.UI.XRRichText()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrRichText26 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText25 = New DevExpress.XtraReports.UI.XRRichText()
        Me.GroupHeaderCabeceraResultadosDashboardSellIN = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrRichTextColorTipoRotacion = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextColorTipoVentasAnterior = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText18 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextColorTipoVentas = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText19 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextColorTipoPresupuesto = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText37 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText10 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabelFechaCorteReporte = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRichText1 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextEtiquetasRegiones = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextEtiquetasLineas = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrPictureLogoEmpresaImplementacion = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrRichText_DescripcionReporte = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrPictureLogoGalteria = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrRichTextTituloReporte = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrPictureBox_crec_mat = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel_crec_mat = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelInfo8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox_crec_mes = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel_crec_mes = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelInfo4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelInfo7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelInfo3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelInfo6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelInfo5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelInfo2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelInfo1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_cump_mat = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox_cump_mat = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel_plan_mat = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_venta_mat = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox_venta_mat = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrPictureBox_plan_mat = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLine7 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrPictureBox_plan_mes = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrPictureBox_venta_mes = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel_venta_mes = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_plan_mes = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox_cump_mes = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel_cump_mes = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine9 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine8 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine6 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine10 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbinforeporte2 = New DevExpress.XtraReports.UI.XRRichText()
        Me.lbinforeporte1 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRichText8 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextTrademarkGalteria = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrLine20 = New DevExpress.XtraReports.UI.XRLine()
        Me.GroupHeaderGraficoSellOUTCumplimiento_Valores = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeaderGraficoSellINCumplimiento_Valores = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrChart_VentaDirectaMes_lineal_Valores = New DevExpress.XtraReports.UI.XRChart()
        Me.XrChart_SellOutMes_lineal_Valores = New DevExpress.XtraReports.UI.XRChart()
        Me.GroupHeaderVentaDirectayRotacionxProducto = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeaderVentaRotacionxLinea = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeaderTop15Productos = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrRichText17 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText24 = New DevExpress.XtraReports.UI.XRRichText()
        Me.GroupHeaderCabeceraResultadosDashboardSellOUT = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine11 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine12 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine13 = New DevExpress.XtraReports.UI.XRLine()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.SP_GetFactReporteSELLINPeriodosTableAdapter = New Pharma360.DS_SP_GetFactReporteSELLINPeriodosTableAdapters.SP_GetFactReporteSELLINPeriodosTableAdapter()
        Me.DS_SP_GetFactReporteSELLINPeriodos = New Pharma360.DS_SP_GetFactReporteSELLINPeriodos()
        Me.XrPivotGrid_VentaDirectaRegion = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldREGION_regVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldVALORPLAN_regVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldVALORVENTANETO_regVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCump_regVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldVALORVENTANETO_MES_regVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldVALORPLAN_Mes_regVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCump_regVTA_mes = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrControlStyle1 = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.XrControlStyle2 = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.XrPivotGrid_VentaDirectaLinea = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldGeneracionPresupuesto_Linea_linVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldPLAN_linVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldPLANMES_linVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldVENTA_linVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldVENTAMES_linVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMP_linVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMPMES_linVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrChart_TOP5VentavsPlanProductos = New DevExpress.XtraReports.UI.XRChart()
        Me.XrPivotGrid_VentaDirectaMes = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldfechaord_mesVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldPLAN_mesVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldPLANMES_mesVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldVENTA_mesVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldVENTAMES_mesVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMP_mesVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMPmes_mesVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrPivotGrid_RotacionProducto = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldAnio_prodROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldMes_prodROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldRegion_prodROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldGeneracionPresupuesto_Linea_prodROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldProducto_prodROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldPlan_prodROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldPlanMes_prodROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldVenta_prodROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldVentaMES_prodROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMP_prodROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMPMES_prodROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrPivotGrid_VentaDirectaProducto = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldproducto_prodVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldPlanYtd_prodVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldPlanMes_prodVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldVentaYtd_prodVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldVentaMes_prodVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCump_prodVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCumpMES_prodVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrPivotGrid_RotacionMes = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldfechaord_mesROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldanio_mesROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldmes_mesROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldregion_mesROT = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrLine14 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine15 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine16 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine17 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel_cump_mes_SellOut = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel_plan_mes_SellOut = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_venta_mes_SellOut = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox2 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrPictureBox3 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLine18 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrPictureBox4 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrPictureBox5 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel_venta_mat_SellOut = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_plan_mat_SellOut = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox6 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel_cump_mat_SellOut = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_crec_mes_SellOut = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox7 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_crec_mat_SellOut = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox8 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLine19 = New DevExpress.XtraReports.UI.XRLine()
        Me.GroupHeaderCabeceraSellOUT = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeaderCabeceraSellIN = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine21 = New DevExpress.XtraReports.UI.XRLine()
        CType(Me.XrChart_TOP5VentavsRotacionProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_graficaVentasTOP15ProductosSellIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_VentaDirectaMes_lineal_Valores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_SellOutMes_lineal_Valores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_TOP5VentavsPlanProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrRichText6, Me.XrRichText29, Me.XrRichText7, Me.XrRichText3, Me.XrRichText31, Me.XrRichText2, Me.XrRichText22, Me.XrRichText35, Me.XrRichText34, Me.XrRichText14, Me.XrRichText47, Me.XrRichText36, Me.XrRichText26, Me.XrRichText25, Me.XrRichTextColorTipoRotacion, Me.XrRichTextColorTipoVentasAnterior, Me.XrRichText18, Me.XrRichTextColorTipoVentas, Me.XrRichText19, Me.XrRichTextColorTipoPresupuesto, Me.XrRichText37, Me.XrRichText10, Me.XrLine2, Me.XrLine1, Me.XrLabelFechaCorteReporte, Me.XrRichText1, Me.XrRichTextEtiquetasRegiones, Me.XrRichTextEtiquetasLineas, Me.XrPictureLogoEmpresaImplementacion, Me.XrRichText_DescripcionReporte, Me.XrPictureLogoGalteria, Me.XrRichTextTituloReporte, Me.XrPictureBox_crec_mat, Me.XrLabel_crec_mat, Me.XrLabelInfo8, Me.XrPictureBox_crec_mes, Me.XrLabel_crec_mes, Me.XrLabelInfo4, Me.XrLabelInfo7, Me.XrLabelInfo3, Me.XrLabelInfo6, Me.XrLabelInfo5, Me.XrLabelInfo2, Me.XrLabelInfo1, Me.XrLabel_cump_mat, Me.XrPictureBox_cump_mat, Me.XrLine7, Me.XrPictureBox_cump_mes, Me.XrLabel_cump_mes, Me.XrLine4, Me.XrLine9, Me.XrLine8, Me.XrLine3, Me.XrLine6, Me.XrLine5, Me.XrLine10, Me.XrLabel2, Me.XrLabel1, Me.XrLabel3, Me.XrRichText8, Me.XrRichTextTrademarkGalteria, Me.XrLine20, Me.XrRichText17, Me.XrRichText24, Me.XrLabel4, Me.XrLine11, Me.XrLine12, Me.XrLine13, Me.XrLine14, Me.XrLine15, Me.XrLine16, Me.XrLine17, Me.XrPictureBox1, Me.XrPictureBox2, Me.XrPictureBox3, Me.XrLine18, Me.XrPictureBox4, Me.XrPictureBox5, Me.XrPictureBox6, Me.XrLabel11, Me.XrLabel12, Me.XrLabel13, Me.XrLabel14, Me.XrLabel15, Me.XrLabel16, Me.XrLabel17, Me.XrPictureBox7, Me.XrLabel19, Me.XrPictureBox8, Me.XrLine19, Me.XrLabel6, Me.XrLabel5, Me.XrLine21})
        '
        'XrRichText6
        '
        Me.XrRichText6.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrRichText6.Name = "XrRichText6"
        Me.XrRichText6.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText29
        '
        Me.XrRichText29.LocationFloat = New System.Drawing.PointF(0!, 25!)
        Me.XrRichText29.Name = "XrRichText29"
        Me.XrRichText29.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText7
        '
        Me.XrRichText7.LocationFloat = New System.Drawing.PointF(0!, 50!)
        Me.XrRichText7.Name = "XrRichText7"
        Me.XrRichText7.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText3
        '
        Me.XrRichText3.LocationFloat = New System.Drawing.PointF(0!, 75!)
        Me.XrRichText3.Name = "XrRichText3"
        Me.XrRichText3.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText31
        '
        Me.XrRichText31.LocationFloat = New System.Drawing.PointF(0!, 100!)
        Me.XrRichText31.Name = "XrRichText31"
        Me.XrRichText31.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText2
        '
        Me.XrRichText2.LocationFloat = New System.Drawing.PointF(0!, 125!)
        Me.XrRichText2.Name = "XrRichText2"
        Me.XrRichText2.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText22
        '
        Me.XrRichText22.LocationFloat = New System.Drawing.PointF(0!, 150!)
        Me.XrRichText22.Name = "XrRichText22"
        Me.XrRichText22.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText35
        '
        Me.XrRichText35.LocationFloat = New System.Drawing.PointF(0!, 175!)
        Me.XrRichText35.Name = "XrRichText35"
        Me.XrRichText35.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText34
        '
        Me.XrRichText34.LocationFloat = New System.Drawing.PointF(0!, 200!)
        Me.XrRichText34.Name = "XrRichText34"
        Me.XrRichText34.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText14
        '
        Me.XrRichText14.LocationFloat = New System.Drawing.PointF(0!, 225!)
        Me.XrRichText14.Name = "XrRichText14"
        Me.XrRichText14.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText47
        '
        Me.XrRichText47.LocationFloat = New System.Drawing.PointF(0!, 250!)
        Me.XrRichText47.Name = "XrRichText47"
        Me.XrRichText47.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText36
        '
        Me.XrRichText36.LocationFloat = New System.Drawing.PointF(0!, 275!)
        Me.XrRichText36.Name = "XrRichText36"
        Me.XrRichText36.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText26
        '
        Me.XrRichText26.LocationFloat = New System.Drawing.PointF(0!, 300!)
        Me.XrRichText26.Name = "XrRichText26"
        Me.XrRichText26.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText25
        '
        Me.XrRichText25.LocationFloat = New System.Drawing.PointF(0!, 325!)
        Me.XrRichText25.Name = "XrRichText25"
        Me.XrRichText25.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextColorTipoRotacion
        '
        Me.XrRichTextColorTipoRotacion.LocationFloat = New System.Drawing.PointF(0!, 350!)
        Me.XrRichTextColorTipoRotacion.Name = "XrRichTextColorTipoRotacion"
        Me.XrRichTextColorTipoRotacion.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextColorTipoVentasAnterior
        '
        Me.XrRichTextColorTipoVentasAnterior.LocationFloat = New System.Drawing.PointF(0!, 375!)
        Me.XrRichTextColorTipoVentasAnterior.Name = "XrRichTextColorTipoVentasAnterior"
        Me.XrRichTextColorTipoVentasAnterior.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText18
        '
        Me.XrRichText18.LocationFloat = New System.Drawing.PointF(0!, 400!)
        Me.XrRichText18.Name = "XrRichText18"
        Me.XrRichText18.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextColorTipoVentas
        '
        Me.XrRichTextColorTipoVentas.LocationFloat = New System.Drawing.PointF(0!, 425!)
        Me.XrRichTextColorTipoVentas.Name = "XrRichTextColorTipoVentas"
        Me.XrRichTextColorTipoVentas.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText19
        '
        Me.XrRichText19.LocationFloat = New System.Drawing.PointF(0!, 450!)
        Me.XrRichText19.Name = "XrRichText19"
        Me.XrRichText19.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextColorTipoPresupuesto
        '
        Me.XrRichTextColorTipoPresupuesto.LocationFloat = New System.Drawing.PointF(0!, 475!)
        Me.XrRichTextColorTipoPresupuesto.Name = "XrRichTextColorTipoPresupuesto"
        Me.XrRichTextColorTipoPresupuesto.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText37
        '
        Me.XrRichText37.LocationFloat = New System.Drawing.PointF(0!, 500!)
        Me.XrRichText37.Name = "XrRichText37"
        Me.XrRichText37.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText10
        '
        Me.XrRichText10.LocationFloat = New System.Drawing.PointF(0!, 525!)
        Me.XrRichText10.Name = "XrRichText10"
        Me.XrRichText10.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New System.Drawing.PointF(0!, 550!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New System.Drawing.PointF(0!, 556!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLabelFechaCorteReporte
        '
        Me.XrLabelFechaCorteReporte.LocationFloat = New System.Drawing.PointF(0!, 562!)
        Me.XrLabelFechaCorteReporte.Name = "XrLabelFechaCorteReporte"
        Me.XrLabelFechaCorteReporte.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText1
        '
        Me.XrRichText1.LocationFloat = New System.Drawing.PointF(0!, 587!)
        Me.XrRichText1.Name = "XrRichText1"
        Me.XrRichText1.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextEtiquetasRegiones
        '
        Me.XrRichTextEtiquetasRegiones.LocationFloat = New System.Drawing.PointF(0!, 612!)
        Me.XrRichTextEtiquetasRegiones.Name = "XrRichTextEtiquetasRegiones"
        Me.XrRichTextEtiquetasRegiones.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextEtiquetasLineas
        '
        Me.XrRichTextEtiquetasLineas.LocationFloat = New System.Drawing.PointF(0!, 637!)
        Me.XrRichTextEtiquetasLineas.Name = "XrRichTextEtiquetasLineas"
        Me.XrRichTextEtiquetasLineas.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureLogoEmpresaImplementacion
        '
        Me.XrPictureLogoEmpresaImplementacion.LocationFloat = New System.Drawing.PointF(0!, 662!)
        Me.XrPictureLogoEmpresaImplementacion.Name = "XrPictureLogoEmpresaImplementacion"
        Me.XrPictureLogoEmpresaImplementacion.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrRichText_DescripcionReporte
        '
        Me.XrRichText_DescripcionReporte.LocationFloat = New System.Drawing.PointF(0!, 724!)
        Me.XrRichText_DescripcionReporte.Name = "XrRichText_DescripcionReporte"
        Me.XrRichText_DescripcionReporte.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureLogoGalteria
        '
        Me.XrPictureLogoGalteria.LocationFloat = New System.Drawing.PointF(0!, 749!)
        Me.XrPictureLogoGalteria.Name = "XrPictureLogoGalteria"
        Me.XrPictureLogoGalteria.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrRichTextTituloReporte
        '
        Me.XrRichTextTituloReporte.LocationFloat = New System.Drawing.PointF(0!, 811!)
        Me.XrRichTextTituloReporte.Name = "XrRichTextTituloReporte"
        Me.XrRichTextTituloReporte.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox_crec_mat
        '
        Me.XrPictureBox_crec_mat.LocationFloat = New System.Drawing.PointF(0!, 836!)
        Me.XrPictureBox_crec_mat.Name = "XrPictureBox_crec_mat"
        Me.XrPictureBox_crec_mat.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLabel_crec_mat
        '
        Me.XrLabel_crec_mat.LocationFloat = New System.Drawing.PointF(0!, 898!)
        Me.XrLabel_crec_mat.Name = "XrLabel_crec_mat"
        Me.XrLabel_crec_mat.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo8
        '
        Me.XrLabelInfo8.LocationFloat = New System.Drawing.PointF(0!, 923!)
        Me.XrLabelInfo8.Name = "XrLabelInfo8"
        Me.XrLabelInfo8.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox_crec_mes
        '
        Me.XrPictureBox_crec_mes.LocationFloat = New System.Drawing.PointF(0!, 948!)
        Me.XrPictureBox_crec_mes.Name = "XrPictureBox_crec_mes"
        Me.XrPictureBox_crec_mes.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLabel_crec_mes
        '
        Me.XrLabel_crec_mes.LocationFloat = New System.Drawing.PointF(0!, 1010!)
        Me.XrLabel_crec_mes.Name = "XrLabel_crec_mes"
        Me.XrLabel_crec_mes.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo4
        '
        Me.XrLabelInfo4.LocationFloat = New System.Drawing.PointF(0!, 1035!)
        Me.XrLabelInfo4.Name = "XrLabelInfo4"
        Me.XrLabelInfo4.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo7
        '
        Me.XrLabelInfo7.LocationFloat = New System.Drawing.PointF(0!, 1060!)
        Me.XrLabelInfo7.Name = "XrLabelInfo7"
        Me.XrLabelInfo7.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo3
        '
        Me.XrLabelInfo3.LocationFloat = New System.Drawing.PointF(0!, 1085!)
        Me.XrLabelInfo3.Name = "XrLabelInfo3"
        Me.XrLabelInfo3.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo6
        '
        Me.XrLabelInfo6.LocationFloat = New System.Drawing.PointF(0!, 1110!)
        Me.XrLabelInfo6.Name = "XrLabelInfo6"
        Me.XrLabelInfo6.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo5
        '
        Me.XrLabelInfo5.LocationFloat = New System.Drawing.PointF(0!, 1135!)
        Me.XrLabelInfo5.Name = "XrLabelInfo5"
        Me.XrLabelInfo5.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo2
        '
        Me.XrLabelInfo2.LocationFloat = New System.Drawing.PointF(0!, 1160!)
        Me.XrLabelInfo2.Name = "XrLabelInfo2"
        Me.XrLabelInfo2.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo1
        '
        Me.XrLabelInfo1.LocationFloat = New System.Drawing.PointF(0!, 1185!)
        Me.XrLabelInfo1.Name = "XrLabelInfo1"
        Me.XrLabelInfo1.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_cump_mat
        '
        Me.XrLabel_cump_mat.LocationFloat = New System.Drawing.PointF(0!, 1210!)
        Me.XrLabel_cump_mat.Name = "XrLabel_cump_mat"
        Me.XrLabel_cump_mat.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox_cump_mat
        '
        Me.XrPictureBox_cump_mat.LocationFloat = New System.Drawing.PointF(0!, 1235!)
        Me.XrPictureBox_cump_mat.Name = "XrPictureBox_cump_mat"
        Me.XrPictureBox_cump_mat.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLine7
        '
        Me.XrLine7.LocationFloat = New System.Drawing.PointF(0!, 1297!)
        Me.XrLine7.Name = "XrLine7"
        Me.XrLine7.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrPictureBox_cump_mes
        '
        Me.XrPictureBox_cump_mes.LocationFloat = New System.Drawing.PointF(0!, 1303!)
        Me.XrPictureBox_cump_mes.Name = "XrPictureBox_cump_mes"
        Me.XrPictureBox_cump_mes.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLabel_cump_mes
        '
        Me.XrLabel_cump_mes.LocationFloat = New System.Drawing.PointF(0!, 1365!)
        Me.XrLabel_cump_mes.Name = "XrLabel_cump_mes"
        Me.XrLabel_cump_mes.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLine4
        '
        Me.XrLine4.LocationFloat = New System.Drawing.PointF(0!, 1390!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine9
        '
        Me.XrLine9.LocationFloat = New System.Drawing.PointF(0!, 1396!)
        Me.XrLine9.Name = "XrLine9"
        Me.XrLine9.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine8
        '
        Me.XrLine8.LocationFloat = New System.Drawing.PointF(0!, 1402!)
        Me.XrLine8.Name = "XrLine8"
        Me.XrLine8.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine3
        '
        Me.XrLine3.LocationFloat = New System.Drawing.PointF(0!, 1408!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine6
        '
        Me.XrLine6.LocationFloat = New System.Drawing.PointF(0!, 1414!)
        Me.XrLine6.Name = "XrLine6"
        Me.XrLine6.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine5
        '
        Me.XrLine5.LocationFloat = New System.Drawing.PointF(0!, 1420!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine10
        '
        Me.XrLine10.LocationFloat = New System.Drawing.PointF(0!, 1426!)
        Me.XrLine10.Name = "XrLine10"
        Me.XrLine10.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLabel2
        '
        Me.XrLabel2.LocationFloat = New System.Drawing.PointF(0!, 1432!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel1
        '
        Me.XrLabel1.LocationFloat = New System.Drawing.PointF(0!, 1457!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel3
        '
        Me.XrLabel3.LocationFloat = New System.Drawing.PointF(0!, 1482!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText8
        '
        Me.XrRichText8.LocationFloat = New System.Drawing.PointF(0!, 1507!)
        Me.XrRichText8.Name = "XrRichText8"
        Me.XrRichText8.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextTrademarkGalteria
        '
        Me.XrRichTextTrademarkGalteria.LocationFloat = New System.Drawing.PointF(0!, 1532!)
        Me.XrRichTextTrademarkGalteria.Name = "XrRichTextTrademarkGalteria"
        Me.XrRichTextTrademarkGalteria.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLine20
        '
        Me.XrLine20.LocationFloat = New System.Drawing.PointF(0!, 1557!)
        Me.XrLine20.Name = "XrLine20"
        Me.XrLine20.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrRichText17
        '
        Me.XrRichText17.LocationFloat = New System.Drawing.PointF(0!, 1563!)
        Me.XrRichText17.Name = "XrRichText17"
        Me.XrRichText17.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText24
        '
        Me.XrRichText24.LocationFloat = New System.Drawing.PointF(0!, 1588!)
        Me.XrRichText24.Name = "XrRichText24"
        Me.XrRichText24.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel4
        '
        Me.XrLabel4.LocationFloat = New System.Drawing.PointF(0!, 1613!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLine11
        '
        Me.XrLine11.LocationFloat = New System.Drawing.PointF(0!, 1638!)
        Me.XrLine11.Name = "XrLine11"
        Me.XrLine11.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine12
        '
        Me.XrLine12.LocationFloat = New System.Drawing.PointF(0!, 1644!)
        Me.XrLine12.Name = "XrLine12"
        Me.XrLine12.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine13
        '
        Me.XrLine13.LocationFloat = New System.Drawing.PointF(0!, 1650!)
        Me.XrLine13.Name = "XrLine13"
        Me.XrLine13.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine14
        '
        Me.XrLine14.LocationFloat = New System.Drawing.PointF(0!, 1656!)
        Me.XrLine14.Name = "XrLine14"
        Me.XrLine14.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine15
        '
        Me.XrLine15.LocationFloat = New System.Drawing.PointF(0!, 1662!)
        Me.XrLine15.Name = "XrLine15"
        Me.XrLine15.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine16
        '
        Me.XrLine16.LocationFloat = New System.Drawing.PointF(0!, 1668!)
        Me.XrLine16.Name = "XrLine16"
        Me.XrLine16.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine17
        '
        Me.XrLine17.LocationFloat = New System.Drawing.PointF(0!, 1674!)
        Me.XrLine17.Name = "XrLine17"
        Me.XrLine17.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.LocationFloat = New System.Drawing.PointF(0!, 1680!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrPictureBox2
        '
        Me.XrPictureBox2.LocationFloat = New System.Drawing.PointF(0!, 1742!)
        Me.XrPictureBox2.Name = "XrPictureBox2"
        Me.XrPictureBox2.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrPictureBox3
        '
        Me.XrPictureBox3.LocationFloat = New System.Drawing.PointF(0!, 1804!)
        Me.XrPictureBox3.Name = "XrPictureBox3"
        Me.XrPictureBox3.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLine18
        '
        Me.XrLine18.LocationFloat = New System.Drawing.PointF(0!, 1866!)
        Me.XrLine18.Name = "XrLine18"
        Me.XrLine18.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrPictureBox4
        '
        Me.XrPictureBox4.LocationFloat = New System.Drawing.PointF(0!, 1872!)
        Me.XrPictureBox4.Name = "XrPictureBox4"
        Me.XrPictureBox4.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrPictureBox5
        '
        Me.XrPictureBox5.LocationFloat = New System.Drawing.PointF(0!, 1934!)
        Me.XrPictureBox5.Name = "XrPictureBox5"
        Me.XrPictureBox5.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrPictureBox6
        '
        Me.XrPictureBox6.LocationFloat = New System.Drawing.PointF(0!, 1996!)
        Me.XrPictureBox6.Name = "XrPictureBox6"
        Me.XrPictureBox6.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLabel11
        '
        Me.XrLabel11.LocationFloat = New System.Drawing.PointF(0!, 2058!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel12
        '
        Me.XrLabel12.LocationFloat = New System.Drawing.PointF(0!, 2083!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel13
        '
        Me.XrLabel13.LocationFloat = New System.Drawing.PointF(0!, 2108!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel14
        '
        Me.XrLabel14.LocationFloat = New System.Drawing.PointF(0!, 2133!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel15
        '
        Me.XrLabel15.LocationFloat = New System.Drawing.PointF(0!, 2158!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel16
        '
        Me.XrLabel16.LocationFloat = New System.Drawing.PointF(0!, 2183!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel17
        '
        Me.XrLabel17.LocationFloat = New System.Drawing.PointF(0!, 2208!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox7
        '
        Me.XrPictureBox7.LocationFloat = New System.Drawing.PointF(0!, 2233!)
        Me.XrPictureBox7.Name = "XrPictureBox7"
        Me.XrPictureBox7.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLabel19
        '
        Me.XrLabel19.LocationFloat = New System.Drawing.PointF(0!, 2295!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox8
        '
        Me.XrPictureBox8.LocationFloat = New System.Drawing.PointF(0!, 2320!)
        Me.XrPictureBox8.Name = "XrPictureBox8"
        Me.XrPictureBox8.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLine19
        '
        Me.XrLine19.LocationFloat = New System.Drawing.PointF(0!, 2382!)
        Me.XrLine19.Name = "XrLine19"
        Me.XrLine19.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLabel6
        '
        Me.XrLabel6.LocationFloat = New System.Drawing.PointF(0!, 2388!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel5
        '
        Me.XrLabel5.LocationFloat = New System.Drawing.PointF(0!, 2413!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLine21
        '
        Me.XrLine21.LocationFloat = New System.Drawing.PointF(0!, 2438!)
        Me.XrLine21.Name = "XrLine21"
        Me.XrLine21.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'ReportHeader
        '
        Me.ReportHeader.HeightF = 2444!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'GroupHeaderVentaRotacionxRegion
        '
        Me.GroupHeaderVentaRotacionxRegion.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid_rotacionRegion, Me.XrPivotGrid_VentaDirectaRegion, Me.XrPictureBox_venta_mat})
        '
        'XrPivotGrid_rotacionRegion
        '
        Me.XrPivotGrid_rotacionRegion.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldGeneracionPresupuesto_Linea_mesROT, Me.fieldANIO_regROT, Me.fieldMES_regROT, Me.fieldREGION_regROT, Me.fieldGeneracionPresupuesto_Linea_regROT, Me.fieldPRODUCTO_regROT, Me.fieldVALORPLAN_regROT, Me.fieldVALORPLAN_Mes_regROT, Me.fieldVALORVENTANETO_regROT, Me.fieldVALORVENTANETO_MES_regROT, Me.calcCump_regROT, Me.calcCump_regROT_mes})
        Me.XrPivotGrid_rotacionRegion.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGrid_rotacionRegion.Name = "XrPivotGrid_rotacionRegion"
        Me.XrPivotGrid_rotacionRegion.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldGeneracionPresupuesto_Linea_mesROT
        '
        Me.fieldGeneracionPresupuesto_Linea_mesROT.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldGeneracionPresupuesto_Linea_mesROT.AreaIndex = 0
        Me.fieldGeneracionPresupuesto_Linea_mesROT.Caption = "GeneracionPresupuesto_Linea_mesROT"
        Me.fieldGeneracionPresupuesto_Linea_mesROT.FieldName = "linea"
        Me.fieldGeneracionPresupuesto_Linea_mesROT.Name = "fieldGeneracionPresupuesto_Linea_mesROT"
        '
        'fieldANIO_regROT
        '
        Me.fieldANIO_regROT.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldANIO_regROT.AreaIndex = 0
        Me.fieldANIO_regROT.Caption = "ANIO_regROT"
        Me.fieldANIO_regROT.FieldName = "anio"
        Me.fieldANIO_regROT.Name = "fieldANIO_regROT"
        '
        'fieldMES_regROT
        '
        Me.fieldMES_regROT.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldMES_regROT.AreaIndex = 1
        Me.fieldMES_regROT.Caption = "MES_regROT"
        Me.fieldMES_regROT.FieldName = "mes"
        Me.fieldMES_regROT.Name = "fieldMES_regROT"
        '
        'fieldREGION_regROT
        '
        Me.fieldREGION_regROT.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldREGION_regROT.AreaIndex = 1
        Me.fieldREGION_regROT.Caption = "REGION_regROT"
        Me.fieldREGION_regROT.FieldName = "region"
        Me.fieldREGION_regROT.Name = "fieldREGION_regROT"
        '
        'fieldGeneracionPresupuesto_Linea_regROT
        '
        Me.fieldGeneracionPresupuesto_Linea_regROT.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldGeneracionPresupuesto_Linea_regROT.AreaIndex = 2
        Me.fieldGeneracionPresupuesto_Linea_regROT.Caption = "GeneracionPresupuesto_Linea_regROT"
        Me.fieldGeneracionPresupuesto_Linea_regROT.FieldName = "linea"
        Me.fieldGeneracionPresupuesto_Linea_regROT.Name = "fieldGeneracionPresupuesto_Linea_regROT"
        '
        'fieldPRODUCTO_regROT
        '
        Me.fieldPRODUCTO_regROT.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldPRODUCTO_regROT.AreaIndex = 3
        Me.fieldPRODUCTO_regROT.Caption = "PRODUCTO_regROT"
        Me.fieldPRODUCTO_regROT.FieldName = "producto"
        Me.fieldPRODUCTO_regROT.Name = "fieldPRODUCTO_regROT"
        '
        'fieldVALORPLAN_regROT
        '
        Me.fieldVALORPLAN_regROT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldVALORPLAN_regROT.AreaIndex = 0
        Me.fieldVALORPLAN_regROT.Caption = "VALORPLAN_regROT"
        Me.fieldVALORPLAN_regROT.FieldName = "valor_plan"
        Me.fieldVALORPLAN_regROT.Name = "fieldVALORPLAN_regROT"
        '
        'fieldVALORPLAN_Mes_regROT
        '
        Me.fieldVALORPLAN_Mes_regROT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldVALORPLAN_Mes_regROT.AreaIndex = 1
        Me.fieldVALORPLAN_Mes_regROT.Caption = "VALORPLAN_Mes_regROT"
        Me.fieldVALORPLAN_Mes_regROT.FieldName = "valor_plan_mtd"
        Me.fieldVALORPLAN_Mes_regROT.Name = "fieldVALORPLAN_Mes_regROT"
        '
        'fieldVALORVENTANETO_regROT
        '
        Me.fieldVALORVENTANETO_regROT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldVALORVENTANETO_regROT.AreaIndex = 2
        Me.fieldVALORVENTANETO_regROT.Caption = "VALORVENTANETO_regROT"
        Me.fieldVALORVENTANETO_regROT.FieldName = "valor_venta_neto"
        Me.fieldVALORVENTANETO_regROT.Name = "fieldVALORVENTANETO_regROT"
        '
        'fieldVALORVENTANETO_MES_regROT
        '
        Me.fieldVALORVENTANETO_MES_regROT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldVALORVENTANETO_MES_regROT.AreaIndex = 3
        Me.fieldVALORVENTANETO_MES_regROT.Caption = "VALORVENTANETO_MES_regROT"
        Me.fieldVALORVENTANETO_MES_regROT.FieldName = "valor_venta_mtd"
        Me.fieldVALORVENTANETO_MES_regROT.Name = "fieldVALORVENTANETO_MES_regROT"
        '
        'calcCump_regROT
        '
        Me.calcCump_regROT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCump_regROT.AreaIndex = 4
        Me.calcCump_regROT.Caption = "Cump_regROT"
        Me.calcCump_regROT.FieldName = "valor_venta_neto"
        Me.calcCump_regROT.Name = "calcCump_regROT"
        Me.calcCump_regROT.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcCump_regROT_mes
        '
        Me.calcCump_regROT_mes.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCump_regROT_mes.AreaIndex = 5
        Me.calcCump_regROT_mes.Caption = "Cump_regROT_mes"
        Me.calcCump_regROT_mes.FieldName = "valor_venta_mtd"
        Me.calcCump_regROT_mes.Name = "calcCump_regROT_mes"
        Me.calcCump_regROT_mes.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'XrPivotGrid_VentaDirectaRegion
        '
        Me.XrPivotGrid_VentaDirectaRegion.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldREGION_regVTA, Me.fieldVALORPLAN_regVTA, Me.fieldVALORVENTANETO_regVTA, Me.calcCump_regVTA, Me.fieldVALORVENTANETO_MES_regVTA, Me.fieldVALORPLAN_Mes_regVTA, Me.calcCump_regVTA_mes})
        Me.XrPivotGrid_VentaDirectaRegion.LocationFloat = New System.Drawing.PointF(0!, 182!)
        Me.XrPivotGrid_VentaDirectaRegion.Name = "XrPivotGrid_VentaDirectaRegion"
        Me.XrPivotGrid_VentaDirectaRegion.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldREGION_regVTA
        '
        Me.fieldREGION_regVTA.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldREGION_regVTA.AreaIndex = 0
        Me.fieldREGION_regVTA.Caption = "REGION_regVTA"
        Me.fieldREGION_regVTA.FieldName = "region"
        Me.fieldREGION_regVTA.Name = "fieldREGION_regVTA"
        '
        'fieldVALORPLAN_regVTA
        '
        Me.fieldVALORPLAN_regVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldVALORPLAN_regVTA.AreaIndex = 0
        Me.fieldVALORPLAN_regVTA.Caption = "VALORPLAN_regVTA"
        Me.fieldVALORPLAN_regVTA.FieldName = "valor_plan"
        Me.fieldVALORPLAN_regVTA.Name = "fieldVALORPLAN_regVTA"
        '
        'fieldVALORVENTANETO_regVTA
        '
        Me.fieldVALORVENTANETO_regVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldVALORVENTANETO_regVTA.AreaIndex = 1
        Me.fieldVALORVENTANETO_regVTA.Caption = "VALORVENTANETO_regVTA"
        Me.fieldVALORVENTANETO_regVTA.FieldName = "valor_venta_neto"
        Me.fieldVALORVENTANETO_regVTA.Name = "fieldVALORVENTANETO_regVTA"
        '
        'calcCump_regVTA
        '
        Me.calcCump_regVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCump_regVTA.AreaIndex = 2
        Me.calcCump_regVTA.Caption = "Cump_regVTA"
        Me.calcCump_regVTA.FieldName = "valor_venta_neto"
        Me.calcCump_regVTA.Name = "calcCump_regVTA"
        Me.calcCump_regVTA.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'fieldVALORVENTANETO_MES_regVTA
        '
        Me.fieldVALORVENTANETO_MES_regVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldVALORVENTANETO_MES_regVTA.AreaIndex = 3
        Me.fieldVALORVENTANETO_MES_regVTA.Caption = "VALORVENTANETO_MES_regVTA"
        Me.fieldVALORVENTANETO_MES_regVTA.FieldName = "valor_venta_neto_mtd"
        Me.fieldVALORVENTANETO_MES_regVTA.Name = "fieldVALORVENTANETO_MES_regVTA"
        '
        'fieldVALORPLAN_Mes_regVTA
        '
        Me.fieldVALORPLAN_Mes_regVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldVALORPLAN_Mes_regVTA.AreaIndex = 4
        Me.fieldVALORPLAN_Mes_regVTA.Caption = "VALORPLAN_Mes_regVTA"
        Me.fieldVALORPLAN_Mes_regVTA.FieldName = "valor_plan_mtd"
        Me.fieldVALORPLAN_Mes_regVTA.Name = "fieldVALORPLAN_Mes_regVTA"
        '
        'calcCump_regVTA_mes
        '
        Me.calcCump_regVTA_mes.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCump_regVTA_mes.AreaIndex = 5
        Me.calcCump_regVTA_mes.Caption = "Cump_regVTA_mes"
        Me.calcCump_regVTA_mes.FieldName = "valor_venta_neto_mtd"
        Me.calcCump_regVTA_mes.Name = "calcCump_regVTA_mes"
        Me.calcCump_regVTA_mes.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'XrPictureBox_venta_mat
        '
        Me.XrPictureBox_venta_mat.LocationFloat = New System.Drawing.PointF(0!, 364!)
        Me.XrPictureBox_venta_mat.Name = "XrPictureBox_venta_mat"
        Me.XrPictureBox_venta_mat.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'GroupHeaderVentaRotacionxRegion
        '
        Me.GroupHeaderVentaRotacionxRegion.HeightF = 426!
        Me.GroupHeaderVentaRotacionxRegion.Name = "GroupHeaderVentaRotacionxRegion"
        '
        'GroupHeaderVentaDirectayRotacionxFecha
        '
        Me.GroupHeaderVentaDirectayRotacionxFecha.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid_RotacionMes, Me.XrLabel_venta_mat, Me.XrLabel_venta_mes})
        '
        'XrPivotGrid_RotacionMes
        '
        Me.XrPivotGrid_RotacionMes.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldproducto_mesROT, Me.fieldplanytd_mesROT, Me.fieldplanmes_mesROT, Me.fieldventaytd_mesROT, Me.fieldventames_mesROT, Me.calcCump_mesROT, Me.calcCumpMes_mesROT, Me.fieldfechaord_mesROT, Me.fieldanio_mesROT, Me.fieldmes_mesROT, Me.fieldregion_mesROT})
        Me.XrPivotGrid_RotacionMes.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGrid_RotacionMes.Name = "XrPivotGrid_RotacionMes"
        Me.XrPivotGrid_RotacionMes.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldproducto_mesROT
        '
        Me.fieldproducto_mesROT.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldproducto_mesROT.AreaIndex = 0
        Me.fieldproducto_mesROT.Caption = "producto_mesROT"
        Me.fieldproducto_mesROT.FieldName = "producto"
        Me.fieldproducto_mesROT.Name = "fieldproducto_mesROT"
        '
        'fieldplanytd_mesROT
        '
        Me.fieldplanytd_mesROT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldplanytd_mesROT.AreaIndex = 0
        Me.fieldplanytd_mesROT.Caption = "planytd_mesROT"
        Me.fieldplanytd_mesROT.FieldName = "valor_plan_mtd"
        Me.fieldplanytd_mesROT.Name = "fieldplanytd_mesROT"
        '
        'fieldplanmes_mesROT
        '
        Me.fieldplanmes_mesROT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldplanmes_mesROT.AreaIndex = 1
        Me.fieldplanmes_mesROT.Caption = "planmes_mesROT"
        Me.fieldplanmes_mesROT.FieldName = "valor_plan_mtd"
        Me.fieldplanmes_mesROT.Name = "fieldplanmes_mesROT"
        '
        'fieldventaytd_mesROT
        '
        Me.fieldventaytd_mesROT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldventaytd_mesROT.AreaIndex = 2
        Me.fieldventaytd_mesROT.Caption = "ventaytd_mesROT"
        Me.fieldventaytd_mesROT.FieldName = "valor_venta_mtd"
        Me.fieldventaytd_mesROT.Name = "fieldventaytd_mesROT"
        '
        'fieldventames_mesROT
        '
        Me.fieldventames_mesROT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldventames_mesROT.AreaIndex = 3
        Me.fieldventames_mesROT.Caption = "ventames_mesROT"
        Me.fieldventames_mesROT.FieldName = "valor_venta_mtd"
        Me.fieldventames_mesROT.Name = "fieldventames_mesROT"
        '
        'calcCump_mesROT
        '
        Me.calcCump_mesROT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCump_mesROT.AreaIndex = 4
        Me.calcCump_mesROT.Caption = "Cump_mesROT"
        Me.calcCump_mesROT.FieldName = "valor_venta_mtd"
        Me.calcCump_mesROT.Name = "calcCump_mesROT"
        Me.calcCump_mesROT.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcCumpMes_mesROT
        '
        Me.calcCumpMes_mesROT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCumpMes_mesROT.AreaIndex = 5
        Me.calcCumpMes_mesROT.Caption = "CumpMes_mesROT"
        Me.calcCumpMes_mesROT.FieldName = "valor_venta_mtd"
        Me.calcCumpMes_mesROT.Name = "calcCumpMes_mesROT"
        Me.calcCumpMes_mesROT.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'fieldfechaord_mesROT
        '
        Me.fieldfechaord_mesROT.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldfechaord_mesROT.AreaIndex = 0
        Me.fieldfechaord_mesROT.Caption = "fechaord_mesROT"
        Me.fieldfechaord_mesROT.FieldName = "fecha_ord"
        Me.fieldfechaord_mesROT.Name = "fieldfechaord_mesROT"
        '
        'fieldanio_mesROT
        '
        Me.fieldanio_mesROT.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldanio_mesROT.AreaIndex = 1
        Me.fieldanio_mesROT.Caption = "anio_mesROT"
        Me.fieldanio_mesROT.FieldName = "anio"
        Me.fieldanio_mesROT.Name = "fieldanio_mesROT"
        '
        'fieldmes_mesROT
        '
        Me.fieldmes_mesROT.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldmes_mesROT.AreaIndex = 2
        Me.fieldmes_mesROT.Caption = "mes_mesROT"
        Me.fieldmes_mesROT.FieldName = "mes"
        Me.fieldmes_mesROT.Name = "fieldmes_mesROT"
        '
        'fieldregion_mesROT
        '
        Me.fieldregion_mesROT.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldregion_mesROT.AreaIndex = 1
        Me.fieldregion_mesROT.Caption = "region_mesROT"
        Me.fieldregion_mesROT.FieldName = "region"
        Me.fieldregion_mesROT.Name = "fieldregion_mesROT"
        '
        'XrLabel_venta_mat
        '
        Me.XrLabel_venta_mat.LocationFloat = New System.Drawing.PointF(0!, 182!)
        Me.XrLabel_venta_mat.Name = "XrLabel_venta_mat"
        Me.XrLabel_venta_mat.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_venta_mes
        '
        Me.XrLabel_venta_mes.LocationFloat = New System.Drawing.PointF(0!, 207!)
        Me.XrLabel_venta_mes.Name = "XrLabel_venta_mes"
        Me.XrLabel_venta_mes.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'GroupHeaderVentaDirectayRotacionxFecha
        '
        Me.GroupHeaderVentaDirectayRotacionxFecha.HeightF = 232!
        Me.GroupHeaderVentaDirectayRotacionxFecha.Name = "GroupHeaderVentaDirectayRotacionxFecha"
        '
        'GroupHeaderTOP5ProductosVentavsPlan
        '
        Me.GroupHeaderTOP5ProductosVentavsPlan.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrChart_TOP5VentavsRotacionProductos, Me.XrChart_TOP5VentavsPlanProductos, Me.XrLabel_plan_mat, Me.XrPictureBox_plan_mat, Me.XrPictureBox_plan_mes, Me.XrLabel_plan_mes})
        '
        'XrChart_TOP5VentavsRotacionProductos
        '
        Dim XrChart_TOP5VentavsRotacionProductos_SerieTipo_Venta As New DevExpress.XtraCharts.Series("SerieTipo_Venta", DevExpress.XtraCharts.ViewType.Bar)
        XrChart_TOP5VentavsRotacionProductos_SerieTipo_Venta.ArgumentDataMember = "fecha_ord"
        XrChart_TOP5VentavsRotacionProductos_SerieTipo_Venta.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_TOP5VentavsRotacionProductos.Series.Add(XrChart_TOP5VentavsRotacionProductos_SerieTipo_Venta)
        Dim XrChart_TOP5VentavsRotacionProductos_SerieTipo_rotacion As New DevExpress.XtraCharts.Series("SerieTipo_rotacion", DevExpress.XtraCharts.ViewType.Bar)
        XrChart_TOP5VentavsRotacionProductos_SerieTipo_rotacion.ArgumentDataMember = "fecha_ord"
        XrChart_TOP5VentavsRotacionProductos_SerieTipo_rotacion.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_TOP5VentavsRotacionProductos.Series.Add(XrChart_TOP5VentavsRotacionProductos_SerieTipo_rotacion)
        Me.XrChart_TOP5VentavsRotacionProductos.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrChart_TOP5VentavsRotacionProductos.Name = "XrChart_TOP5VentavsRotacionProductos"
        Me.XrChart_TOP5VentavsRotacionProductos.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'XrChart_TOP5VentavsPlanProductos
        '
        Dim XrChart_TOP5VentavsPlanProductos_SerieTipo_Plan As New DevExpress.XtraCharts.Series("SerieTipo_Plan", DevExpress.XtraCharts.ViewType.Bar)
        XrChart_TOP5VentavsPlanProductos_SerieTipo_Plan.ArgumentDataMember = "fecha_ord"
        XrChart_TOP5VentavsPlanProductos_SerieTipo_Plan.ValueDataMembersSerializable = "valor_plan"
        Me.XrChart_TOP5VentavsPlanProductos.Series.Add(XrChart_TOP5VentavsPlanProductos_SerieTipo_Plan)
        Dim XrChart_TOP5VentavsPlanProductos_SerieTipo_Venta As New DevExpress.XtraCharts.Series("SerieTipo_Venta", DevExpress.XtraCharts.ViewType.Bar)
        XrChart_TOP5VentavsPlanProductos_SerieTipo_Venta.ArgumentDataMember = "fecha_ord"
        XrChart_TOP5VentavsPlanProductos_SerieTipo_Venta.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_TOP5VentavsPlanProductos.Series.Add(XrChart_TOP5VentavsPlanProductos_SerieTipo_Venta)
        Dim XrChart_TOP5VentavsPlanProductos_SerieTipo_VentaAnterior As New DevExpress.XtraCharts.Series("SerieTipo_VentaAnterior", DevExpress.XtraCharts.ViewType.Bar)
        XrChart_TOP5VentavsPlanProductos_SerieTipo_VentaAnterior.ArgumentDataMember = "fecha_ord"
        XrChart_TOP5VentavsPlanProductos_SerieTipo_VentaAnterior.ValueDataMembersSerializable = "valor_venta_neto_anterior"
        Me.XrChart_TOP5VentavsPlanProductos.Series.Add(XrChart_TOP5VentavsPlanProductos_SerieTipo_VentaAnterior)
        Me.XrChart_TOP5VentavsPlanProductos.LocationFloat = New System.Drawing.PointF(0!, 262!)
        Me.XrChart_TOP5VentavsPlanProductos.Name = "XrChart_TOP5VentavsPlanProductos"
        Me.XrChart_TOP5VentavsPlanProductos.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'XrLabel_plan_mat
        '
        Me.XrLabel_plan_mat.LocationFloat = New System.Drawing.PointF(0!, 524!)
        Me.XrLabel_plan_mat.Name = "XrLabel_plan_mat"
        Me.XrLabel_plan_mat.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox_plan_mat
        '
        Me.XrPictureBox_plan_mat.LocationFloat = New System.Drawing.PointF(0!, 549!)
        Me.XrPictureBox_plan_mat.Name = "XrPictureBox_plan_mat"
        Me.XrPictureBox_plan_mat.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrPictureBox_plan_mes
        '
        Me.XrPictureBox_plan_mes.LocationFloat = New System.Drawing.PointF(0!, 611!)
        Me.XrPictureBox_plan_mes.Name = "XrPictureBox_plan_mes"
        Me.XrPictureBox_plan_mes.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLabel_plan_mes
        '
        Me.XrLabel_plan_mes.LocationFloat = New System.Drawing.PointF(0!, 673!)
        Me.XrLabel_plan_mes.Name = "XrLabel_plan_mes"
        Me.XrLabel_plan_mes.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'GroupHeaderTOP5ProductosVentavsPlan
        '
        Me.GroupHeaderTOP5ProductosVentavsPlan.HeightF = 698!
        Me.GroupHeaderTOP5ProductosVentavsPlan.Name = "GroupHeaderTOP5ProductosVentavsPlan"
        '
        'GroupHeaderTOP5ProductosVentavsSellOut
        '
        Me.GroupHeaderTOP5ProductosVentavsSellOut.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrChart_SellOutMes_lineal_Valores, Me.XrLabel_venta_mes_SellOut, Me.XrLabel_cump_mat_SellOut})
        '
        'XrChart_SellOutMes_lineal_Valores
        '
        Dim XrChart_SellOutMes_lineal_Valores_Plan As New DevExpress.XtraCharts.Series("Plan($)", DevExpress.XtraCharts.ViewType.Line)
        XrChart_SellOutMes_lineal_Valores_Plan.ArgumentDataMember = "fecha_ord"
        XrChart_SellOutMes_lineal_Valores_Plan.ValueDataMembersSerializable = "valor_plan"
        Me.XrChart_SellOutMes_lineal_Valores.Series.Add(XrChart_SellOutMes_lineal_Valores_Plan)
        Dim XrChart_SellOutMes_lineal_Valores_Rotación As New DevExpress.XtraCharts.Series("Rotación($)", DevExpress.XtraCharts.ViewType.Line)
        XrChart_SellOutMes_lineal_Valores_Rotación.ArgumentDataMember = "fecha_ord"
        XrChart_SellOutMes_lineal_Valores_Rotación.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_SellOutMes_lineal_Valores.Series.Add(XrChart_SellOutMes_lineal_Valores_Rotación)
        Dim XrChart_SellOutMes_lineal_Valores_RotaciónAnt As New DevExpress.XtraCharts.Series("Rotación($) Ant", DevExpress.XtraCharts.ViewType.Line)
        XrChart_SellOutMes_lineal_Valores_RotaciónAnt.ArgumentDataMember = "fecha_ord"
        XrChart_SellOutMes_lineal_Valores_RotaciónAnt.ValueDataMembersSerializable = "valor_venta_neto_anterior"
        Me.XrChart_SellOutMes_lineal_Valores.Series.Add(XrChart_SellOutMes_lineal_Valores_RotaciónAnt)
        Dim XrChart_SellOutMes_lineal_Valores_Cump As New DevExpress.XtraCharts.Series("Cump($)", DevExpress.XtraCharts.ViewType.Line)
        XrChart_SellOutMes_lineal_Valores_Cump.ArgumentDataMember = "fecha_ord"
        XrChart_SellOutMes_lineal_Valores_Cump.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_SellOutMes_lineal_Valores.Series.Add(XrChart_SellOutMes_lineal_Valores_Cump)
        Me.XrChart_SellOutMes_lineal_Valores.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrChart_SellOutMes_lineal_Valores.Name = "XrChart_SellOutMes_lineal_Valores"
        Me.XrChart_SellOutMes_lineal_Valores.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'XrLabel_venta_mes_SellOut
        '
        Me.XrLabel_venta_mes_SellOut.LocationFloat = New System.Drawing.PointF(0!, 262!)
        Me.XrLabel_venta_mes_SellOut.Name = "XrLabel_venta_mes_SellOut"
        Me.XrLabel_venta_mes_SellOut.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_cump_mat_SellOut
        '
        Me.XrLabel_cump_mat_SellOut.LocationFloat = New System.Drawing.PointF(0!, 287!)
        Me.XrLabel_cump_mat_SellOut.Name = "XrLabel_cump_mat_SellOut"
        Me.XrLabel_cump_mat_SellOut.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'GroupHeaderTOP5ProductosVentavsSellOut
        '
        Me.GroupHeaderTOP5ProductosVentavsSellOut.HeightF = 312!
        Me.GroupHeaderTOP5ProductosVentavsSellOut.Name = "GroupHeaderTOP5ProductosVentavsSellOut"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lbinforeporte2, Me.lbinforeporte1})
        '
        'lbinforeporte2
        '
        Me.lbinforeporte2.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.lbinforeporte2.Name = "lbinforeporte2"
        Me.lbinforeporte2.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'lbinforeporte1
        '
        Me.lbinforeporte1.LocationFloat = New System.Drawing.PointF(0!, 25!)
        Me.lbinforeporte1.Name = "lbinforeporte1"
        Me.lbinforeporte1.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'PageFooter
        '
        Me.PageFooter.HeightF = 50!
        Me.PageFooter.Name = "PageFooter"
        '
        'PageHeader
        '
        '
        'PageHeader
        '
        Me.PageHeader.HeightF = 30!
        Me.PageHeader.Name = "PageHeader"
        '
        'GroupHeaderCabeceraResultadosDashboardSellIN
        '
        '
        'GroupHeaderCabeceraResultadosDashboardSellIN
        '
        Me.GroupHeaderCabeceraResultadosDashboardSellIN.HeightF = 30!
        Me.GroupHeaderCabeceraResultadosDashboardSellIN.Name = "GroupHeaderCabeceraResultadosDashboardSellIN"
        '
        'GroupHeaderGraficoSellOUTCumplimiento_Valores
        '
        Me.GroupHeaderGraficoSellOUTCumplimiento_Valores.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrChart_VentaDirectaMes_lineal_Valores})
        '
        'XrChart_VentaDirectaMes_lineal_Valores
        '
        Dim XrChart_VentaDirectaMes_lineal_Valores_Plan As New DevExpress.XtraCharts.Series("Plan($)", DevExpress.XtraCharts.ViewType.Line)
        XrChart_VentaDirectaMes_lineal_Valores_Plan.ArgumentDataMember = "fecha_ord"
        XrChart_VentaDirectaMes_lineal_Valores_Plan.ValueDataMembersSerializable = "valor_plan"
        Me.XrChart_VentaDirectaMes_lineal_Valores.Series.Add(XrChart_VentaDirectaMes_lineal_Valores_Plan)
        Dim XrChart_VentaDirectaMes_lineal_Valores_Real As New DevExpress.XtraCharts.Series("Real($)", DevExpress.XtraCharts.ViewType.Line)
        XrChart_VentaDirectaMes_lineal_Valores_Real.ArgumentDataMember = "fecha_ord"
        XrChart_VentaDirectaMes_lineal_Valores_Real.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_VentaDirectaMes_lineal_Valores.Series.Add(XrChart_VentaDirectaMes_lineal_Valores_Real)
        Dim XrChart_VentaDirectaMes_lineal_Valores_RealAnt As New DevExpress.XtraCharts.Series("Real($) Ant", DevExpress.XtraCharts.ViewType.Line)
        XrChart_VentaDirectaMes_lineal_Valores_RealAnt.ArgumentDataMember = "fecha_ord"
        XrChart_VentaDirectaMes_lineal_Valores_RealAnt.ValueDataMembersSerializable = "valor_venta_neto_anterior"
        Me.XrChart_VentaDirectaMes_lineal_Valores.Series.Add(XrChart_VentaDirectaMes_lineal_Valores_RealAnt)
        Dim XrChart_VentaDirectaMes_lineal_Valores_Cump As New DevExpress.XtraCharts.Series("Cump($)", DevExpress.XtraCharts.ViewType.Line)
        XrChart_VentaDirectaMes_lineal_Valores_Cump.ArgumentDataMember = "fecha_ord"
        XrChart_VentaDirectaMes_lineal_Valores_Cump.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_VentaDirectaMes_lineal_Valores.Series.Add(XrChart_VentaDirectaMes_lineal_Valores_Cump)
        Me.XrChart_VentaDirectaMes_lineal_Valores.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrChart_VentaDirectaMes_lineal_Valores.Name = "XrChart_VentaDirectaMes_lineal_Valores"
        Me.XrChart_VentaDirectaMes_lineal_Valores.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'GroupHeaderGraficoSellOUTCumplimiento_Valores
        '
        Me.GroupHeaderGraficoSellOUTCumplimiento_Valores.HeightF = 262!
        Me.GroupHeaderGraficoSellOUTCumplimiento_Valores.Name = "GroupHeaderGraficoSellOUTCumplimiento_Valores"
        '
        'GroupHeaderGraficoSellINCumplimiento_Valores
        '
        '
        'GroupHeaderGraficoSellINCumplimiento_Valores
        '
        Me.GroupHeaderGraficoSellINCumplimiento_Valores.HeightF = 30!
        Me.GroupHeaderGraficoSellINCumplimiento_Valores.Name = "GroupHeaderGraficoSellINCumplimiento_Valores"
        '
        'GroupHeaderVentaDirectayRotacionxProducto
        '
        Me.GroupHeaderVentaDirectayRotacionxProducto.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid_VentaDirectaMes, Me.XrPivotGrid_RotacionProducto, Me.XrPivotGrid_VentaDirectaProducto})
        '
        'XrPivotGrid_VentaDirectaMes
        '
        Me.XrPivotGrid_VentaDirectaMes.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldfechaord_mesVTA, Me.fieldPLAN_mesVTA, Me.fieldPLANMES_mesVTA, Me.fieldVENTA_mesVTA, Me.fieldVENTAMES_mesVTA, Me.calcCUMP_mesVTA, Me.calcCUMPmes_mesVTA})
        Me.XrPivotGrid_VentaDirectaMes.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGrid_VentaDirectaMes.Name = "XrPivotGrid_VentaDirectaMes"
        Me.XrPivotGrid_VentaDirectaMes.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldfechaord_mesVTA
        '
        Me.fieldfechaord_mesVTA.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldfechaord_mesVTA.AreaIndex = 0
        Me.fieldfechaord_mesVTA.Caption = "fechaord_mesVTA"
        Me.fieldfechaord_mesVTA.FieldName = "fecha_ord"
        Me.fieldfechaord_mesVTA.Name = "fieldfechaord_mesVTA"
        '
        'fieldPLAN_mesVTA
        '
        Me.fieldPLAN_mesVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldPLAN_mesVTA.AreaIndex = 0
        Me.fieldPLAN_mesVTA.Caption = "PLAN_mesVTA"
        Me.fieldPLAN_mesVTA.FieldName = "valor_plan_mtd"
        Me.fieldPLAN_mesVTA.Name = "fieldPLAN_mesVTA"
        '
        'fieldPLANMES_mesVTA
        '
        Me.fieldPLANMES_mesVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldPLANMES_mesVTA.AreaIndex = 1
        Me.fieldPLANMES_mesVTA.Caption = "PLANMES_mesVTA"
        Me.fieldPLANMES_mesVTA.FieldName = "valor_plan_mtd"
        Me.fieldPLANMES_mesVTA.Name = "fieldPLANMES_mesVTA"
        '
        'fieldVENTA_mesVTA
        '
        Me.fieldVENTA_mesVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldVENTA_mesVTA.AreaIndex = 2
        Me.fieldVENTA_mesVTA.Caption = "VENTA_mesVTA"
        Me.fieldVENTA_mesVTA.FieldName = "valor_venta_neto_mtd"
        Me.fieldVENTA_mesVTA.Name = "fieldVENTA_mesVTA"
        '
        'fieldVENTAMES_mesVTA
        '
        Me.fieldVENTAMES_mesVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldVENTAMES_mesVTA.AreaIndex = 3
        Me.fieldVENTAMES_mesVTA.Caption = "VENTAMES_mesVTA"
        Me.fieldVENTAMES_mesVTA.FieldName = "valor_venta_neto_mtd"
        Me.fieldVENTAMES_mesVTA.Name = "fieldVENTAMES_mesVTA"
        '
        'calcCUMP_mesVTA
        '
        Me.calcCUMP_mesVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMP_mesVTA.AreaIndex = 4
        Me.calcCUMP_mesVTA.Caption = "CUMP_mesVTA"
        Me.calcCUMP_mesVTA.FieldName = "valor_venta_neto_mtd"
        Me.calcCUMP_mesVTA.Name = "calcCUMP_mesVTA"
        Me.calcCUMP_mesVTA.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcCUMPmes_mesVTA
        '
        Me.calcCUMPmes_mesVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMPmes_mesVTA.AreaIndex = 5
        Me.calcCUMPmes_mesVTA.Caption = "CUMPmes_mesVTA"
        Me.calcCUMPmes_mesVTA.FieldName = "valor_venta_neto_mtd"
        Me.calcCUMPmes_mesVTA.Name = "calcCUMPmes_mesVTA"
        Me.calcCUMPmes_mesVTA.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'XrPivotGrid_RotacionProducto
        '
        Me.XrPivotGrid_RotacionProducto.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldAnio_prodROT, Me.fieldMes_prodROT, Me.fieldRegion_prodROT, Me.fieldGeneracionPresupuesto_Linea_prodROT, Me.fieldProducto_prodROT, Me.fieldPlan_prodROT, Me.fieldPlanMes_prodROT, Me.fieldVenta_prodROT, Me.fieldVentaMES_prodROT, Me.calcCUMP_prodROT, Me.calcCUMPMES_prodROT})
        Me.XrPivotGrid_RotacionProducto.LocationFloat = New System.Drawing.PointF(0!, 182!)
        Me.XrPivotGrid_RotacionProducto.Name = "XrPivotGrid_RotacionProducto"
        Me.XrPivotGrid_RotacionProducto.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldAnio_prodROT
        '
        Me.fieldAnio_prodROT.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldAnio_prodROT.AreaIndex = 0
        Me.fieldAnio_prodROT.Caption = "Anio_prodROT"
        Me.fieldAnio_prodROT.FieldName = "anio"
        Me.fieldAnio_prodROT.Name = "fieldAnio_prodROT"
        '
        'fieldMes_prodROT
        '
        Me.fieldMes_prodROT.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldMes_prodROT.AreaIndex = 1
        Me.fieldMes_prodROT.Caption = "Mes_prodROT"
        Me.fieldMes_prodROT.FieldName = "mes"
        Me.fieldMes_prodROT.Name = "fieldMes_prodROT"
        '
        'fieldRegion_prodROT
        '
        Me.fieldRegion_prodROT.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldRegion_prodROT.AreaIndex = 0
        Me.fieldRegion_prodROT.Caption = "Region_prodROT"
        Me.fieldRegion_prodROT.FieldName = "region"
        Me.fieldRegion_prodROT.Name = "fieldRegion_prodROT"
        '
        'fieldGeneracionPresupuesto_Linea_prodROT
        '
        Me.fieldGeneracionPresupuesto_Linea_prodROT.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldGeneracionPresupuesto_Linea_prodROT.AreaIndex = 1
        Me.fieldGeneracionPresupuesto_Linea_prodROT.Caption = "GeneracionPresupuesto_Linea_prodROT"
        Me.fieldGeneracionPresupuesto_Linea_prodROT.FieldName = "linea"
        Me.fieldGeneracionPresupuesto_Linea_prodROT.Name = "fieldGeneracionPresupuesto_Linea_prodROT"
        '
        'fieldProducto_prodROT
        '
        Me.fieldProducto_prodROT.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldProducto_prodROT.AreaIndex = 2
        Me.fieldProducto_prodROT.Caption = "Producto_prodROT"
        Me.fieldProducto_prodROT.FieldName = "producto"
        Me.fieldProducto_prodROT.Name = "fieldProducto_prodROT"
        '
        'fieldPlan_prodROT
        '
        Me.fieldPlan_prodROT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldPlan_prodROT.AreaIndex = 0
        Me.fieldPlan_prodROT.Caption = "Plan_prodROT"
        Me.fieldPlan_prodROT.FieldName = "valor_plan"
        Me.fieldPlan_prodROT.Name = "fieldPlan_prodROT"
        '
        'fieldPlanMes_prodROT
        '
        Me.fieldPlanMes_prodROT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldPlanMes_prodROT.AreaIndex = 1
        Me.fieldPlanMes_prodROT.Caption = "PlanMes_prodROT"
        Me.fieldPlanMes_prodROT.FieldName = "valor_plan_mtd"
        Me.fieldPlanMes_prodROT.Name = "fieldPlanMes_prodROT"
        '
        'fieldVenta_prodROT
        '
        Me.fieldVenta_prodROT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldVenta_prodROT.AreaIndex = 2
        Me.fieldVenta_prodROT.Caption = "Venta_prodROT"
        Me.fieldVenta_prodROT.FieldName = "valor_venta_neto"
        Me.fieldVenta_prodROT.Name = "fieldVenta_prodROT"
        '
        'fieldVentaMES_prodROT
        '
        Me.fieldVentaMES_prodROT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldVentaMES_prodROT.AreaIndex = 3
        Me.fieldVentaMES_prodROT.Caption = "VentaMES_prodROT"
        Me.fieldVentaMES_prodROT.FieldName = "valor_venta_mtd"
        Me.fieldVentaMES_prodROT.Name = "fieldVentaMES_prodROT"
        '
        'calcCUMP_prodROT
        '
        Me.calcCUMP_prodROT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMP_prodROT.AreaIndex = 4
        Me.calcCUMP_prodROT.Caption = "CUMP_prodROT"
        Me.calcCUMP_prodROT.FieldName = "valor_venta_neto"
        Me.calcCUMP_prodROT.Name = "calcCUMP_prodROT"
        Me.calcCUMP_prodROT.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcCUMPMES_prodROT
        '
        Me.calcCUMPMES_prodROT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMPMES_prodROT.AreaIndex = 5
        Me.calcCUMPMES_prodROT.Caption = "CUMPMES_prodROT"
        Me.calcCUMPMES_prodROT.FieldName = "valor_venta_mtd"
        Me.calcCUMPMES_prodROT.Name = "calcCUMPMES_prodROT"
        Me.calcCUMPMES_prodROT.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'XrPivotGrid_VentaDirectaProducto
        '
        Me.XrPivotGrid_VentaDirectaProducto.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldproducto_prodVTA, Me.fieldPlanYtd_prodVTA, Me.fieldPlanMes_prodVTA, Me.fieldVentaYtd_prodVTA, Me.fieldVentaMes_prodVTA, Me.calcCump_prodVTA, Me.calcCumpMES_prodVTA})
        Me.XrPivotGrid_VentaDirectaProducto.LocationFloat = New System.Drawing.PointF(0!, 364!)
        Me.XrPivotGrid_VentaDirectaProducto.Name = "XrPivotGrid_VentaDirectaProducto"
        Me.XrPivotGrid_VentaDirectaProducto.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldproducto_prodVTA
        '
        Me.fieldproducto_prodVTA.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldproducto_prodVTA.AreaIndex = 0
        Me.fieldproducto_prodVTA.Caption = "producto_prodVTA"
        Me.fieldproducto_prodVTA.FieldName = "producto"
        Me.fieldproducto_prodVTA.Name = "fieldproducto_prodVTA"
        '
        'fieldPlanYtd_prodVTA
        '
        Me.fieldPlanYtd_prodVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldPlanYtd_prodVTA.AreaIndex = 0
        Me.fieldPlanYtd_prodVTA.Caption = "PlanYtd_prodVTA"
        Me.fieldPlanYtd_prodVTA.FieldName = "valor_plan"
        Me.fieldPlanYtd_prodVTA.Name = "fieldPlanYtd_prodVTA"
        '
        'fieldPlanMes_prodVTA
        '
        Me.fieldPlanMes_prodVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldPlanMes_prodVTA.AreaIndex = 1
        Me.fieldPlanMes_prodVTA.Caption = "PlanMes_prodVTA"
        Me.fieldPlanMes_prodVTA.FieldName = "valor_plan_mtd"
        Me.fieldPlanMes_prodVTA.Name = "fieldPlanMes_prodVTA"
        '
        'fieldVentaYtd_prodVTA
        '
        Me.fieldVentaYtd_prodVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldVentaYtd_prodVTA.AreaIndex = 2
        Me.fieldVentaYtd_prodVTA.Caption = "VentaYtd_prodVTA"
        Me.fieldVentaYtd_prodVTA.FieldName = "valor_venta_neto"
        Me.fieldVentaYtd_prodVTA.Name = "fieldVentaYtd_prodVTA"
        '
        'fieldVentaMes_prodVTA
        '
        Me.fieldVentaMes_prodVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldVentaMes_prodVTA.AreaIndex = 3
        Me.fieldVentaMes_prodVTA.Caption = "VentaMes_prodVTA"
        Me.fieldVentaMes_prodVTA.FieldName = "valor_venta_neto_mtd"
        Me.fieldVentaMes_prodVTA.Name = "fieldVentaMes_prodVTA"
        '
        'calcCump_prodVTA
        '
        Me.calcCump_prodVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCump_prodVTA.AreaIndex = 4
        Me.calcCump_prodVTA.Caption = "Cump_prodVTA"
        Me.calcCump_prodVTA.FieldName = "valor_venta_neto"
        Me.calcCump_prodVTA.Name = "calcCump_prodVTA"
        Me.calcCump_prodVTA.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcCumpMES_prodVTA
        '
        Me.calcCumpMES_prodVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCumpMES_prodVTA.AreaIndex = 5
        Me.calcCumpMES_prodVTA.Caption = "CumpMES_prodVTA"
        Me.calcCumpMES_prodVTA.FieldName = "valor_venta_neto_mtd"
        Me.calcCumpMES_prodVTA.Name = "calcCumpMES_prodVTA"
        Me.calcCumpMES_prodVTA.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'GroupHeaderVentaDirectayRotacionxProducto
        '
        Me.GroupHeaderVentaDirectayRotacionxProducto.HeightF = 546!
        Me.GroupHeaderVentaDirectayRotacionxProducto.Name = "GroupHeaderVentaDirectayRotacionxProducto"
        '
        'GroupHeaderVentaRotacionxLinea
        '
        Me.GroupHeaderVentaRotacionxLinea.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid_RotacionLinea, Me.XrPivotGrid_VentaDirectaLinea, Me.XrPictureBox_venta_mes})
        '
        'XrPivotGrid_RotacionLinea
        '
        Me.XrPivotGrid_RotacionLinea.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldANIO_linROT, Me.fieldMES_linROT, Me.fieldREGION_linROT, Me.fieldGeneracionPresupuesto_Linea_linROT, Me.fieldPRODUCTO_linROT, Me.fieldPLAN_linROT, Me.fieldPLANMES_linROT, Me.fieldVENTA_linROT, Me.fieldVENTAMES_linROT, Me.calcCUMP_linROT, Me.calcCUMPMES_linROT, Me.fieldtiposerie5, Me.fieldtiposerie7, Me.fieldtiposerie6, Me.fieldtiposerie4})
        Me.XrPivotGrid_RotacionLinea.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGrid_RotacionLinea.Name = "XrPivotGrid_RotacionLinea"
        Me.XrPivotGrid_RotacionLinea.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldANIO_linROT
        '
        Me.fieldANIO_linROT.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldANIO_linROT.AreaIndex = 0
        Me.fieldANIO_linROT.Caption = "ANIO_linROT"
        Me.fieldANIO_linROT.FieldName = "anio"
        Me.fieldANIO_linROT.Name = "fieldANIO_linROT"
        '
        'fieldMES_linROT
        '
        Me.fieldMES_linROT.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldMES_linROT.AreaIndex = 1
        Me.fieldMES_linROT.Caption = "MES_linROT"
        Me.fieldMES_linROT.FieldName = "mes"
        Me.fieldMES_linROT.Name = "fieldMES_linROT"
        '
        'fieldREGION_linROT
        '
        Me.fieldREGION_linROT.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldREGION_linROT.AreaIndex = 0
        Me.fieldREGION_linROT.Caption = "REGION_linROT"
        Me.fieldREGION_linROT.FieldName = "region"
        Me.fieldREGION_linROT.Name = "fieldREGION_linROT"
        '
        'fieldGeneracionPresupuesto_Linea_linROT
        '
        Me.fieldGeneracionPresupuesto_Linea_linROT.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldGeneracionPresupuesto_Linea_linROT.AreaIndex = 1
        Me.fieldGeneracionPresupuesto_Linea_linROT.Caption = "GeneracionPresupuesto_Linea_linROT"
        Me.fieldGeneracionPresupuesto_Linea_linROT.FieldName = "linea"
        Me.fieldGeneracionPresupuesto_Linea_linROT.Name = "fieldGeneracionPresupuesto_Linea_linROT"
        '
        'fieldPRODUCTO_linROT
        '
        Me.fieldPRODUCTO_linROT.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldPRODUCTO_linROT.AreaIndex = 2
        Me.fieldPRODUCTO_linROT.Caption = "PRODUCTO_linROT"
        Me.fieldPRODUCTO_linROT.FieldName = "producto"
        Me.fieldPRODUCTO_linROT.Name = "fieldPRODUCTO_linROT"
        '
        'fieldPLAN_linROT
        '
        Me.fieldPLAN_linROT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldPLAN_linROT.AreaIndex = 0
        Me.fieldPLAN_linROT.Caption = "PLAN_linROT"
        Me.fieldPLAN_linROT.FieldName = "valor_plan"
        Me.fieldPLAN_linROT.Name = "fieldPLAN_linROT"
        '
        'fieldPLANMES_linROT
        '
        Me.fieldPLANMES_linROT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldPLANMES_linROT.AreaIndex = 1
        Me.fieldPLANMES_linROT.Caption = "PLANMES_linROT"
        Me.fieldPLANMES_linROT.FieldName = "valor_plan_mtd"
        Me.fieldPLANMES_linROT.Name = "fieldPLANMES_linROT"
        '
        'fieldVENTA_linROT
        '
        Me.fieldVENTA_linROT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldVENTA_linROT.AreaIndex = 2
        Me.fieldVENTA_linROT.Caption = "VENTA_linROT"
        Me.fieldVENTA_linROT.FieldName = "valor_venta_neto"
        Me.fieldVENTA_linROT.Name = "fieldVENTA_linROT"
        '
        'fieldVENTAMES_linROT
        '
        Me.fieldVENTAMES_linROT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldVENTAMES_linROT.AreaIndex = 3
        Me.fieldVENTAMES_linROT.Caption = "VENTAMES_linROT"
        Me.fieldVENTAMES_linROT.FieldName = "valor_venta_mtd"
        Me.fieldVENTAMES_linROT.Name = "fieldVENTAMES_linROT"
        '
        'calcCUMP_linROT
        '
        Me.calcCUMP_linROT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMP_linROT.AreaIndex = 4
        Me.calcCUMP_linROT.Caption = "CUMP_linROT"
        Me.calcCUMP_linROT.FieldName = "valor_venta_neto"
        Me.calcCUMP_linROT.Name = "calcCUMP_linROT"
        Me.calcCUMP_linROT.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcCUMPMES_linROT
        '
        Me.calcCUMPMES_linROT.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMPMES_linROT.AreaIndex = 5
        Me.calcCUMPMES_linROT.Caption = "CUMPMES_linROT"
        Me.calcCUMPMES_linROT.FieldName = "valor_venta_mtd"
        Me.calcCUMPMES_linROT.Name = "calcCUMPMES_linROT"
        Me.calcCUMPMES_linROT.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'fieldtiposerie5
        '
        Me.fieldtiposerie5.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldtiposerie5.AreaIndex = 2
        Me.fieldtiposerie5.Caption = "tiposerie5"
        Me.fieldtiposerie5.FieldName = "periodo"
        Me.fieldtiposerie5.Name = "fieldtiposerie5"
        '
        'fieldtiposerie7
        '
        Me.fieldtiposerie7.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldtiposerie7.AreaIndex = 3
        Me.fieldtiposerie7.Caption = "tiposerie7"
        Me.fieldtiposerie7.FieldName = "periodo"
        Me.fieldtiposerie7.Name = "fieldtiposerie7"
        '
        'fieldtiposerie6
        '
        Me.fieldtiposerie6.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldtiposerie6.AreaIndex = 4
        Me.fieldtiposerie6.Caption = "tiposerie6"
        Me.fieldtiposerie6.FieldName = "periodo"
        Me.fieldtiposerie6.Name = "fieldtiposerie6"
        '
        'fieldtiposerie4
        '
        Me.fieldtiposerie4.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldtiposerie4.AreaIndex = 5
        Me.fieldtiposerie4.Caption = "tiposerie4"
        Me.fieldtiposerie4.FieldName = "periodo"
        Me.fieldtiposerie4.Name = "fieldtiposerie4"
        '
        'XrPivotGrid_VentaDirectaLinea
        '
        Me.XrPivotGrid_VentaDirectaLinea.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldGeneracionPresupuesto_Linea_linVTA, Me.fieldPLAN_linVTA, Me.fieldPLANMES_linVTA, Me.fieldVENTA_linVTA, Me.fieldVENTAMES_linVTA, Me.calcCUMP_linVTA, Me.calcCUMPMES_linVTA})
        Me.XrPivotGrid_VentaDirectaLinea.LocationFloat = New System.Drawing.PointF(0!, 182!)
        Me.XrPivotGrid_VentaDirectaLinea.Name = "XrPivotGrid_VentaDirectaLinea"
        Me.XrPivotGrid_VentaDirectaLinea.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldGeneracionPresupuesto_Linea_linVTA
        '
        Me.fieldGeneracionPresupuesto_Linea_linVTA.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldGeneracionPresupuesto_Linea_linVTA.AreaIndex = 0
        Me.fieldGeneracionPresupuesto_Linea_linVTA.Caption = "GeneracionPresupuesto_Linea_linVTA"
        Me.fieldGeneracionPresupuesto_Linea_linVTA.FieldName = "linea"
        Me.fieldGeneracionPresupuesto_Linea_linVTA.Name = "fieldGeneracionPresupuesto_Linea_linVTA"
        '
        'fieldPLAN_linVTA
        '
        Me.fieldPLAN_linVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldPLAN_linVTA.AreaIndex = 0
        Me.fieldPLAN_linVTA.Caption = "PLAN_linVTA"
        Me.fieldPLAN_linVTA.FieldName = "valor_plan"
        Me.fieldPLAN_linVTA.Name = "fieldPLAN_linVTA"
        '
        'fieldPLANMES_linVTA
        '
        Me.fieldPLANMES_linVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldPLANMES_linVTA.AreaIndex = 1
        Me.fieldPLANMES_linVTA.Caption = "PLANMES_linVTA"
        Me.fieldPLANMES_linVTA.FieldName = "valor_plan_mtd"
        Me.fieldPLANMES_linVTA.Name = "fieldPLANMES_linVTA"
        '
        'fieldVENTA_linVTA
        '
        Me.fieldVENTA_linVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldVENTA_linVTA.AreaIndex = 2
        Me.fieldVENTA_linVTA.Caption = "VENTA_linVTA"
        Me.fieldVENTA_linVTA.FieldName = "valor_venta_neto"
        Me.fieldVENTA_linVTA.Name = "fieldVENTA_linVTA"
        '
        'fieldVENTAMES_linVTA
        '
        Me.fieldVENTAMES_linVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldVENTAMES_linVTA.AreaIndex = 3
        Me.fieldVENTAMES_linVTA.Caption = "VENTAMES_linVTA"
        Me.fieldVENTAMES_linVTA.FieldName = "valor_venta_neto_mtd"
        Me.fieldVENTAMES_linVTA.Name = "fieldVENTAMES_linVTA"
        '
        'calcCUMP_linVTA
        '
        Me.calcCUMP_linVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMP_linVTA.AreaIndex = 4
        Me.calcCUMP_linVTA.Caption = "CUMP_linVTA"
        Me.calcCUMP_linVTA.FieldName = "valor_venta_neto"
        Me.calcCUMP_linVTA.Name = "calcCUMP_linVTA"
        Me.calcCUMP_linVTA.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcCUMPMES_linVTA
        '
        Me.calcCUMPMES_linVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMPMES_linVTA.AreaIndex = 5
        Me.calcCUMPMES_linVTA.Caption = "CUMPMES_linVTA"
        Me.calcCUMPMES_linVTA.FieldName = "valor_venta_neto_mtd"
        Me.calcCUMPMES_linVTA.Name = "calcCUMPMES_linVTA"
        Me.calcCUMPMES_linVTA.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'XrPictureBox_venta_mes
        '
        Me.XrPictureBox_venta_mes.LocationFloat = New System.Drawing.PointF(0!, 364!)
        Me.XrPictureBox_venta_mes.Name = "XrPictureBox_venta_mes"
        Me.XrPictureBox_venta_mes.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'GroupHeaderVentaRotacionxLinea
        '
        Me.GroupHeaderVentaRotacionxLinea.HeightF = 426!
        Me.GroupHeaderVentaRotacionxLinea.Name = "GroupHeaderVentaRotacionxLinea"
        '
        'GroupHeaderTop15Productos
        '
        '
        'GroupHeaderTop15Productos
        '
        Me.GroupHeaderTop15Productos.HeightF = 30!
        Me.GroupHeaderTop15Productos.Name = "GroupHeaderTop15Productos"
        '
        'GroupHeaderCabeceraResultadosDashboardSellOUT
        '
        Me.GroupHeaderCabeceraResultadosDashboardSellOUT.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel_plan_mes_SellOut, Me.XrLabel_plan_mat_SellOut, Me.XrLabel_crec_mat_SellOut})
        '
        'XrLabel_plan_mes_SellOut
        '
        Me.XrLabel_plan_mes_SellOut.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrLabel_plan_mes_SellOut.Name = "XrLabel_plan_mes_SellOut"
        Me.XrLabel_plan_mes_SellOut.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_plan_mat_SellOut
        '
        Me.XrLabel_plan_mat_SellOut.LocationFloat = New System.Drawing.PointF(0!, 25!)
        Me.XrLabel_plan_mat_SellOut.Name = "XrLabel_plan_mat_SellOut"
        Me.XrLabel_plan_mat_SellOut.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_crec_mat_SellOut
        '
        Me.XrLabel_crec_mat_SellOut.LocationFloat = New System.Drawing.PointF(0!, 50!)
        Me.XrLabel_crec_mat_SellOut.Name = "XrLabel_crec_mat_SellOut"
        Me.XrLabel_crec_mat_SellOut.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'GroupHeaderCabeceraResultadosDashboardSellOUT
        '
        Me.GroupHeaderCabeceraResultadosDashboardSellOUT.HeightF = 75!
        Me.GroupHeaderCabeceraResultadosDashboardSellOUT.Name = "GroupHeaderCabeceraResultadosDashboardSellOUT"
        '
        'Detail
        '
        '
        'Detail
        '
        Me.Detail.HeightF = 30!
        Me.Detail.Name = "Detail"
        '
        'TopMargin
        '
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 30!
        Me.TopMargin.Name = "TopMargin"
        '
        'BottomMargin
        '
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 30!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'GroupHeaderCabeceraSellOUT
        '
        Me.GroupHeaderCabeceraSellOUT.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel_cump_mes_SellOut, Me.XrLabel_venta_mat_SellOut, Me.XrLabel_crec_mes_SellOut})
        '
        'XrLabel_cump_mes_SellOut
        '
        Me.XrLabel_cump_mes_SellOut.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrLabel_cump_mes_SellOut.Name = "XrLabel_cump_mes_SellOut"
        Me.XrLabel_cump_mes_SellOut.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_venta_mat_SellOut
        '
        Me.XrLabel_venta_mat_SellOut.LocationFloat = New System.Drawing.PointF(0!, 25!)
        Me.XrLabel_venta_mat_SellOut.Name = "XrLabel_venta_mat_SellOut"
        Me.XrLabel_venta_mat_SellOut.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_crec_mes_SellOut
        '
        Me.XrLabel_crec_mes_SellOut.LocationFloat = New System.Drawing.PointF(0!, 50!)
        Me.XrLabel_crec_mes_SellOut.Name = "XrLabel_crec_mes_SellOut"
        Me.XrLabel_crec_mes_SellOut.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'GroupHeaderCabeceraSellOUT
        '
        Me.GroupHeaderCabeceraSellOUT.HeightF = 75!
        Me.GroupHeaderCabeceraSellOUT.Name = "GroupHeaderCabeceraSellOUT"
        '
        'GroupHeaderCabeceraSellIN
        '
        Me.GroupHeaderCabeceraSellIN.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrChart_graficaVentasTOP15ProductosSellIn})
        '
        'XrChart_graficaVentasTOP15ProductosSellIn
        '
        Dim XrChart_graficaVentasTOP15ProductosSellIn_Plan As New DevExpress.XtraCharts.Series("Plan($)", DevExpress.XtraCharts.ViewType.Bar)
        XrChart_graficaVentasTOP15ProductosSellIn_Plan.ArgumentDataMember = "fecha_ord"
        XrChart_graficaVentasTOP15ProductosSellIn_Plan.ValueDataMembersSerializable = "valor_plan"
        Me.XrChart_graficaVentasTOP15ProductosSellIn.Series.Add(XrChart_graficaVentasTOP15ProductosSellIn_Plan)
        Dim XrChart_graficaVentasTOP15ProductosSellIn_Real As New DevExpress.XtraCharts.Series("Real($)", DevExpress.XtraCharts.ViewType.Bar)
        XrChart_graficaVentasTOP15ProductosSellIn_Real.ArgumentDataMember = "fecha_ord"
        XrChart_graficaVentasTOP15ProductosSellIn_Real.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_graficaVentasTOP15ProductosSellIn.Series.Add(XrChart_graficaVentasTOP15ProductosSellIn_Real)
        Dim XrChart_graficaVentasTOP15ProductosSellIn_RealAnt As New DevExpress.XtraCharts.Series("Real($) Ant", DevExpress.XtraCharts.ViewType.Bar)
        XrChart_graficaVentasTOP15ProductosSellIn_RealAnt.ArgumentDataMember = "fecha_ord"
        XrChart_graficaVentasTOP15ProductosSellIn_RealAnt.ValueDataMembersSerializable = "valor_venta_neto_anterior"
        Me.XrChart_graficaVentasTOP15ProductosSellIn.Series.Add(XrChart_graficaVentasTOP15ProductosSellIn_RealAnt)
        Me.XrChart_graficaVentasTOP15ProductosSellIn.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrChart_graficaVentasTOP15ProductosSellIn.Name = "XrChart_graficaVentasTOP15ProductosSellIn"
        Me.XrChart_graficaVentasTOP15ProductosSellIn.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'GroupHeaderCabeceraSellIN
        '
        Me.GroupHeaderCabeceraSellIN.HeightF = 262!
        Me.GroupHeaderCabeceraSellIN.Name = "GroupHeaderCabeceraSellIN"
        '
        'p_fechaCorteReporte
        '
        Me.p_fechaCorteReporte.Description = "fechaCorteReporte"
        Me.p_fechaCorteReporte.Name = "p_fechaCorteReporte"
        Me.p_fechaCorteReporte.Type = GetType(Date)
        Me.p_fechaCorteReporte.Visible = False
        '
        'p_periodo
        '
        Me.p_periodo.Description = "periodo"
        Me.p_periodo.Name = "p_periodo"
        Me.p_periodo.Visible = False
        '
        'DS_SP_GetFactReporteSELLOUTPeriodos1
        '
        Me.DS_SP_GetFactReporteSELLOUTPeriodos1.DataSetName = "DS_SP_GetFactReporteSELLOUTPeriodos"
        Me.DS_SP_GetFactReporteSELLOUTPeriodos1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SP_GetFactReporteSELLOUTPeriodosTableAdapter
        '
        Me.SP_GetFactReporteSELLOUTPeriodosTableAdapter.ClearBeforeFill = True
        '
        'SP_GetFactReporteSELLINPeriodosTableAdapter
        '
        Me.SP_GetFactReporteSELLINPeriodosTableAdapter.ClearBeforeFill = True
        '
        'DS_SP_GetFactReporteSELLINPeriodos
        '
        Me.DS_SP_GetFactReporteSELLINPeriodos.DataSetName = "DS_SP_GetFactReporteSELLINPeriodos"
        Me.DS_SP_GetFactReporteSELLINPeriodos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'XrControlStyle1
        '
        Me.XrControlStyle1.Name = "XrControlStyle1"
        '
        'XrControlStyle2
        '
        Me.XrControlStyle2.Name = "XrControlStyle2"
        '
        'XtraReport_Gerencial
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.ReportHeader, Me.GroupHeaderVentaRotacionxRegion, Me.GroupHeaderVentaDirectayRotacionxFecha, Me.GroupHeaderTOP5ProductosVentavsPlan, Me.GroupHeaderTOP5ProductosVentavsSellOut, Me.PageFooter, Me.PageHeader, Me.GroupHeaderCabeceraResultadosDashboardSellIN, Me.GroupHeaderGraficoSellOUTCumplimiento_Valores, Me.GroupHeaderGraficoSellINCumplimiento_Valores, Me.GroupHeaderVentaDirectayRotacionxProducto, Me.GroupHeaderVentaRotacionxLinea, Me.GroupHeaderTop15Productos, Me.GroupHeaderCabeceraResultadosDashboardSellOUT, Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GroupHeaderCabeceraSellOUT, Me.GroupHeaderCabeceraSellIN})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.p_fechaCorteReporte, Me.p_periodo})
        Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.XrControlStyle1, Me.XrControlStyle2})
        Me.Version = "23.2"
        CType(Me.XrChart_TOP5VentavsRotacionProductos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_graficaVentasTOP15ProductosSellIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_VentaDirectaMes_lineal_Valores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_SellOutMes_lineal_Valores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_TOP5VentavsPlanProductos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
