Partial Public Class XtraReport_Cyritia2

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.fieldregion_P03 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldregion_P02 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldregion_P01 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrPivotGrid_VentaDirecta_MESxMarca_P07 = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldvalorventanetoanterior_P07 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorplan_P07 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventaneto_P07 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMPVTA_P07 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCRECVTA_P07 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrPivotGrid_VentaDirecta_YTDxMarca_P06 = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldvalorventanetoanterior_P06 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorplan_P06 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventaneto_P06 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMPVTA_P06 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCRECVTA_P06 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrPivotGrid_VentaDirecta_MATxMarca_P05 = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldvalorventanetoanterior_P05 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorplan_P05 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventaneto_P05 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMPVTA_P05 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCRECVTA_P05 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldproducto_P07 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldproducto_P06 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldproducto_P05 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrRichText11 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText10 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText5 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrPivotGrid_VentaDirecta_fecha_P04 = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldfecha_P04 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventanetoanterior_P04 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorplan_P04 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventaneto_P04 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMPVTA_P04 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCRECVTA_P04 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrPivotGrid_VentaDirecta_CumplimientosSIERRA_P08 = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldproducto_P08 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcMAT_P08 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcYTD_P08 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcMESANT_P08 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcMESACT_P08 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrPivotGrid_VentaDirecta_CumplimientosAUSTRO_P10 = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldproducto_P10 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcMAT_P10 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcYTD_P10 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcMESANT_P10 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcMESACT_P10 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrPivotGrid_VentaDirecta_CumplimientosCOSTA_P09 = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldproducto_P09 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcMAT_P09 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcYTD_P09 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcMESANT_P09 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcMESACT_P09 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrRichText14 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText9 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText7 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText16 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText12 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText15 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText13 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrChart_VentaDirecta_CumplimientosSIERRA = New DevExpress.XtraReports.UI.XRChart()
        Me.XrChart_VentaDirecta_CumplimientosAUSTRO = New DevExpress.XtraReports.UI.XRChart()
        Me.XrChart_VentaDirecta_CumplimientosCOSTA = New DevExpress.XtraReports.UI.XRChart()
        Me.fieldvalorplanAnt_P04 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMPVTA_ANT_P04 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrRichText18 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText8 = New DevExpress.XtraReports.UI.XRRichText()
        Me.GroupHeaderCabeceraResultadosDashboardSellIN_Valores = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.DpiAwareImageCollection1 = New DevExpress.Utils.DPIAwareImageCollection(Me.components)
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrRichText1 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText37 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextColorTipoPresupuesto = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText19 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextColorTipoVentas = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText4 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextColorTipoVentasAnterior = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextColorTipoRotacion = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextTituloReporte = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrPictureLogoGalteria = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrRichText_DescripcionReporte = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrPictureLogoEmpresaImplementacion = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrRichTextEtiquetasLineas = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextEtiquetasRegiones = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText6 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrLabelFechaCorteReporte = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.lbinforeporte2 = New DevExpress.XtraReports.UI.XRRichText()
        Me.lbinforeporte1 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRichText20 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextTrademarkGalteria = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrLine20 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine10 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine6 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine7 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine8 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine9 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine11 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel_cump_mes = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox_cump_mes = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel_plan_mes = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_venta_mes = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox_venta_mes = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrPictureBox_plan_mes = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLine12 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrPictureBox_plan_mat = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrPictureBox_venta_mat = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel_venta_mat = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_plan_mat = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox_cump_mat = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel_cump_mat = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelInfo1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelInfo2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelInfo5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelInfo6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelInfo3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelInfo7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelInfo4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_crec_mes = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox_crec_mes = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabelInfo8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_crec_mat = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox_crec_mat = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrRichText25 = New DevExpress.XtraReports.UI.XRRichText()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.SP_GetFactReporteSELLINPeriodosTableAdapter = New DS_SP_GetFactReporteSELLINPeriodosTableAdapters.SP_GetFactReporteSELLINPeriodosTableAdapter()
        Me.DS_SP_GetFactReporteSELLINPeriodos = New DS_SP_GetFactReporteSELLINPeriodos()
        Me.XrControlStyle1 = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.XrControlStyle2 = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.XrChart_VentaDirectaMes_lineal = New DevExpress.XtraReports.UI.XRChart()
        Me.fieldfechaord_mesVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldanio_mesVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldmes_mesVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldregion_mesVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldGeneracionPresupuesto_Linea_mesVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldproducto_mesVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldPLAN_mesVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldPLANMES_mesVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldVENTA_mesVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldVENTAMES_mesVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMP_mesVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMPmes_mesVTA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.GroupHeaderMensualMAT = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeaderMultiperiodosxProducto = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeaderCumplimientoxRegion = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.RegionesxProducto = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.fieldtiposerie3 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.p_fechaCorteReporte = New DevExpress.XtraReports.Parameters.Parameter()
        Me.p_periodo = New DevExpress.XtraReports.Parameters.Parameter()
        Me.DS_SP_GetFactReporteSELLOUTPeriodos1 = New DS_SP_GetFactReporteSELLOUTPeriodos()
        Me.SP_GetFactReporteSELLOUTPeriodosTableAdapter = New DS_SP_GetFactReporteSELLOUTPeriodosTableAdapters.SP_GetFactReporteSELLOUTPeriodosTableAdapter()
        Me.XrPivotGrid_VentaDirecta_YTD_P02 = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.calcCUMPVTA_P02 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCRECVTA_P02 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrPivotGrid_VentaDirecta_MES_P03 = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldvalorventanetoanterior_P03 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorplan_P03 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventaneto_P03 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMPVTA_P03 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCRECVTA_P03 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventanetoanterior_P02 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorplan_P02 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventaneto_P02 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrPivotGrid_VentaDirecta_MAT_P01 = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldvalorventanetoanterior_P01 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorplan_P01 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventaneto_P01 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMPVTA_P01 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCRECVTA_P01 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrRichText29 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText3 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText2 = New DevExpress.XtraReports.UI.XRRichText()
        Me.SP_GetFactSELLOUTReporteGraficoTableAdapter = New DS_SP_GetFactSELLOUTReporteGraficoTableAdapters.SP_GetFactSELLOUTReporteGraficoTableAdapter()
        Me.SP_GetFactSELLOUTReporteStandardTableAdapter = New DS_SP_GetFactSELLOUTReporteStandardTableAdapters.SP_GetFactSELLOUTReporteStandardTableAdapter()
        Me.SP_GetFactAuditRXReporteStandardTableAdapter = New DS_SP_GetFactAuditRXReporteStandardTableAdapters.SP_GetFactAuditRXReporteStandardTableAdapter()
        Me.SP_GetFactAuditVTAReporteStandardTableAdapter = New DS_SP_GetFactAuditVTAReporteStandardTableAdapters.SP_GetFactAuditVTAReporteStandardTableAdapter()
        Me.SP_GetFactAuditVTAReporteGraficoTableAdapter = New DS_SP_GetFactAuditVTAReporteGraficoTableAdapters.SP_GetFactAuditVTAReporteGraficoTableAdapter()
        Me.SP_GetFactAuditRXReporteGraficoTableAdapter = New DS_SP_GetFactAuditRXReporteGraficoTableAdapters.SP_GetFactAuditRXReporteGraficoTableAdapter()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrRichText22 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText21 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText23 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText24 = New DevExpress.XtraReports.UI.XRRichText()
        Me.GroupHeaderMultiperiodosxRegion = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeaderGraficoCumplimiento_Valores = New DevExpress.XtraReports.UI.GroupHeaderBand()
        CType(Me.XrChart_VentaDirecta_CumplimientosSIERRA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_VentaDirecta_CumplimientosAUSTRO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_VentaDirecta_CumplimientosCOSTA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_VentaDirectaMes_lineal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'GroupHeaderCabeceraResultadosDashboardSellIN_Valores
        '
        Me.GroupHeaderCabeceraResultadosDashboardSellIN_Valores.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid_VentaDirecta_MESxMarca_P07, Me.XrPivotGrid_VentaDirecta_YTD_P02})
        '
        'XrPivotGrid_VentaDirecta_MESxMarca_P07
        '
        Me.XrPivotGrid_VentaDirecta_MESxMarca_P07.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldvalorventanetoanterior_P07, Me.fieldvalorplan_P07, Me.fieldvalorventaneto_P07, Me.calcCUMPVTA_P07, Me.calcCRECVTA_P07, Me.fieldproducto_P07})
        Me.XrPivotGrid_VentaDirecta_MESxMarca_P07.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGrid_VentaDirecta_MESxMarca_P07.Name = "XrPivotGrid_VentaDirecta_MESxMarca_P07"
        Me.XrPivotGrid_VentaDirecta_MESxMarca_P07.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldvalorventanetoanterior_P07
        '
        Me.fieldvalorventanetoanterior_P07.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoanterior_P07.AreaIndex = 0
        Me.fieldvalorventanetoanterior_P07.Caption = "valorventanetoanterior_P07"
        Me.fieldvalorventanetoanterior_P07.FieldName = "valor_venta_neto_mtd_anterior"
        Me.fieldvalorventanetoanterior_P07.Name = "fieldvalorventanetoanterior_P07"
        '
        'fieldvalorplan_P07
        '
        Me.fieldvalorplan_P07.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorplan_P07.AreaIndex = 1
        Me.fieldvalorplan_P07.Caption = "valorplan_P07"
        Me.fieldvalorplan_P07.FieldName = "valor_plan_mtd"
        Me.fieldvalorplan_P07.Name = "fieldvalorplan_P07"
        '
        'fieldvalorventaneto_P07
        '
        Me.fieldvalorventaneto_P07.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventaneto_P07.AreaIndex = 2
        Me.fieldvalorventaneto_P07.Caption = "valorventaneto_P07"
        Me.fieldvalorventaneto_P07.FieldName = "valor_venta_neto_mtd"
        Me.fieldvalorventaneto_P07.Name = "fieldvalorventaneto_P07"
        '
        'calcCUMPVTA_P07
        '
        Me.calcCUMPVTA_P07.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMPVTA_P07.AreaIndex = 3
        Me.calcCUMPVTA_P07.Caption = "CUMPVTA_P07"
        Me.calcCUMPVTA_P07.FieldName = "valor_venta_neto"
        Me.calcCUMPVTA_P07.Name = "calcCUMPVTA_P07"
        Me.calcCUMPVTA_P07.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcCRECVTA_P07
        '
        Me.calcCRECVTA_P07.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCRECVTA_P07.AreaIndex = 4
        Me.calcCRECVTA_P07.Caption = "CRECVTA_P07"
        Me.calcCRECVTA_P07.FieldName = "valor_venta_neto"
        Me.calcCRECVTA_P07.Name = "calcCRECVTA_P07"
        Me.calcCRECVTA_P07.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'fieldproducto_P07
        '
        Me.fieldproducto_P07.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldproducto_P07.AreaIndex = 0
        Me.fieldproducto_P07.Caption = "producto_P07"
        Me.fieldproducto_P07.FieldName = "producto"
        Me.fieldproducto_P07.Name = "fieldproducto_P07"
        '
        'XrPivotGrid_VentaDirecta_YTD_P02
        '
        Me.XrPivotGrid_VentaDirecta_YTD_P02.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldregion_P02, Me.calcCUMPVTA_P02, Me.calcCRECVTA_P02, Me.fieldvalorventanetoanterior_P02, Me.fieldvalorplan_P02, Me.fieldvalorventaneto_P02})
        Me.XrPivotGrid_VentaDirecta_YTD_P02.LocationFloat = New System.Drawing.PointF(0!, 182!)
        Me.XrPivotGrid_VentaDirecta_YTD_P02.Name = "XrPivotGrid_VentaDirecta_YTD_P02"
        Me.XrPivotGrid_VentaDirecta_YTD_P02.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldregion_P02
        '
        Me.fieldregion_P02.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldregion_P02.AreaIndex = 0
        Me.fieldregion_P02.Caption = "region_P02"
        Me.fieldregion_P02.FieldName = "region"
        Me.fieldregion_P02.Name = "fieldregion_P02"
        '
        'calcCUMPVTA_P02
        '
        Me.calcCUMPVTA_P02.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMPVTA_P02.AreaIndex = 0
        Me.calcCUMPVTA_P02.Caption = "CUMPVTA_P02"
        Me.calcCUMPVTA_P02.FieldName = "valor_venta_neto"
        Me.calcCUMPVTA_P02.Name = "calcCUMPVTA_P02"
        Me.calcCUMPVTA_P02.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcCRECVTA_P02
        '
        Me.calcCRECVTA_P02.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCRECVTA_P02.AreaIndex = 1
        Me.calcCRECVTA_P02.Caption = "CRECVTA_P02"
        Me.calcCRECVTA_P02.FieldName = "valor_venta_neto"
        Me.calcCRECVTA_P02.Name = "calcCRECVTA_P02"
        Me.calcCRECVTA_P02.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'fieldvalorventanetoanterior_P02
        '
        Me.fieldvalorventanetoanterior_P02.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoanterior_P02.AreaIndex = 2
        Me.fieldvalorventanetoanterior_P02.Caption = "valorventanetoanterior_P02"
        Me.fieldvalorventanetoanterior_P02.FieldName = "valor_venta_neto_anterior"
        Me.fieldvalorventanetoanterior_P02.Name = "fieldvalorventanetoanterior_P02"
        '
        'fieldvalorplan_P02
        '
        Me.fieldvalorplan_P02.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorplan_P02.AreaIndex = 3
        Me.fieldvalorplan_P02.Caption = "valorplan_P02"
        Me.fieldvalorplan_P02.FieldName = "valor_plan"
        Me.fieldvalorplan_P02.Name = "fieldvalorplan_P02"
        '
        'fieldvalorventaneto_P02
        '
        Me.fieldvalorventaneto_P02.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventaneto_P02.AreaIndex = 4
        Me.fieldvalorventaneto_P02.Caption = "valorventaneto_P02"
        Me.fieldvalorventaneto_P02.FieldName = "valor_venta_neto"
        Me.fieldvalorventaneto_P02.Name = "fieldvalorventaneto_P02"
        '
        'GroupHeaderCabeceraResultadosDashboardSellIN_Valores
        '
        Me.GroupHeaderCabeceraResultadosDashboardSellIN_Valores.HeightF = 364!
        Me.GroupHeaderCabeceraResultadosDashboardSellIN_Valores.Name = "GroupHeaderCabeceraResultadosDashboardSellIN_Valores"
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
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrRichText11, Me.XrRichText10, Me.XrRichText5, Me.XrRichText14, Me.XrRichText9, Me.XrRichText7, Me.XrRichText16, Me.XrRichText12, Me.XrRichText15, Me.XrRichText13, Me.XrRichText18, Me.XrRichText8, Me.XrLine1, Me.XrRichText1, Me.XrRichText37, Me.XrRichTextColorTipoPresupuesto, Me.XrRichText19, Me.XrRichTextColorTipoVentas, Me.XrRichText4, Me.XrRichTextColorTipoVentasAnterior, Me.XrRichTextColorTipoRotacion, Me.XrRichTextTituloReporte, Me.XrPictureLogoGalteria, Me.XrRichText_DescripcionReporte, Me.XrPictureLogoEmpresaImplementacion, Me.XrRichTextEtiquetasLineas, Me.XrRichTextEtiquetasRegiones, Me.XrRichText6, Me.XrLabelFechaCorteReporte, Me.XrLine3, Me.XrLine4, Me.XrLabel1, Me.XrLabel3, Me.XrRichText20, Me.XrRichTextTrademarkGalteria, Me.XrLine20, Me.XrLabel2, Me.XrLine10, Me.XrLine5, Me.XrLine6, Me.XrLine7, Me.XrLine8, Me.XrLine9, Me.XrLine11, Me.XrLabel_cump_mes, Me.XrPictureBox_cump_mes, Me.XrLabel_plan_mes, Me.XrLabel_venta_mes, Me.XrPictureBox_venta_mes, Me.XrPictureBox_plan_mes, Me.XrLine12, Me.XrLabelInfo1, Me.XrLabelInfo2, Me.XrLabelInfo5, Me.XrLabelInfo6, Me.XrLabelInfo3, Me.XrLabelInfo7, Me.XrLabelInfo4, Me.XrLabel_crec_mes, Me.XrPictureBox_crec_mes, Me.XrLabelInfo8, Me.XrRichText25, Me.XrLine2, Me.XrRichText29, Me.XrRichText3, Me.XrRichText2, Me.XrRichText22, Me.XrRichText21, Me.XrRichText23, Me.XrRichText24})
        '
        'XrRichText11
        '
        Me.XrRichText11.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrRichText11.Name = "XrRichText11"
        Me.XrRichText11.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText10
        '
        Me.XrRichText10.LocationFloat = New System.Drawing.PointF(0!, 25!)
        Me.XrRichText10.Name = "XrRichText10"
        Me.XrRichText10.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText5
        '
        Me.XrRichText5.LocationFloat = New System.Drawing.PointF(0!, 50!)
        Me.XrRichText5.Name = "XrRichText5"
        Me.XrRichText5.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText14
        '
        Me.XrRichText14.LocationFloat = New System.Drawing.PointF(0!, 75!)
        Me.XrRichText14.Name = "XrRichText14"
        Me.XrRichText14.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText9
        '
        Me.XrRichText9.LocationFloat = New System.Drawing.PointF(0!, 100!)
        Me.XrRichText9.Name = "XrRichText9"
        Me.XrRichText9.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText7
        '
        Me.XrRichText7.LocationFloat = New System.Drawing.PointF(0!, 125!)
        Me.XrRichText7.Name = "XrRichText7"
        Me.XrRichText7.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText16
        '
        Me.XrRichText16.LocationFloat = New System.Drawing.PointF(0!, 150!)
        Me.XrRichText16.Name = "XrRichText16"
        Me.XrRichText16.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText12
        '
        Me.XrRichText12.LocationFloat = New System.Drawing.PointF(0!, 175!)
        Me.XrRichText12.Name = "XrRichText12"
        Me.XrRichText12.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText15
        '
        Me.XrRichText15.LocationFloat = New System.Drawing.PointF(0!, 200!)
        Me.XrRichText15.Name = "XrRichText15"
        Me.XrRichText15.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText13
        '
        Me.XrRichText13.LocationFloat = New System.Drawing.PointF(0!, 225!)
        Me.XrRichText13.Name = "XrRichText13"
        Me.XrRichText13.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText18
        '
        Me.XrRichText18.LocationFloat = New System.Drawing.PointF(0!, 250!)
        Me.XrRichText18.Name = "XrRichText18"
        Me.XrRichText18.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText8
        '
        Me.XrRichText8.LocationFloat = New System.Drawing.PointF(0!, 275!)
        Me.XrRichText8.Name = "XrRichText8"
        Me.XrRichText8.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New System.Drawing.PointF(0!, 300!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrRichText1
        '
        Me.XrRichText1.LocationFloat = New System.Drawing.PointF(0!, 306!)
        Me.XrRichText1.Name = "XrRichText1"
        Me.XrRichText1.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText37
        '
        Me.XrRichText37.LocationFloat = New System.Drawing.PointF(0!, 331!)
        Me.XrRichText37.Name = "XrRichText37"
        Me.XrRichText37.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextColorTipoPresupuesto
        '
        Me.XrRichTextColorTipoPresupuesto.LocationFloat = New System.Drawing.PointF(0!, 356!)
        Me.XrRichTextColorTipoPresupuesto.Name = "XrRichTextColorTipoPresupuesto"
        Me.XrRichTextColorTipoPresupuesto.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText19
        '
        Me.XrRichText19.LocationFloat = New System.Drawing.PointF(0!, 381!)
        Me.XrRichText19.Name = "XrRichText19"
        Me.XrRichText19.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextColorTipoVentas
        '
        Me.XrRichTextColorTipoVentas.LocationFloat = New System.Drawing.PointF(0!, 406!)
        Me.XrRichTextColorTipoVentas.Name = "XrRichTextColorTipoVentas"
        Me.XrRichTextColorTipoVentas.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText4
        '
        Me.XrRichText4.LocationFloat = New System.Drawing.PointF(0!, 431!)
        Me.XrRichText4.Name = "XrRichText4"
        Me.XrRichText4.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextColorTipoVentasAnterior
        '
        Me.XrRichTextColorTipoVentasAnterior.LocationFloat = New System.Drawing.PointF(0!, 456!)
        Me.XrRichTextColorTipoVentasAnterior.Name = "XrRichTextColorTipoVentasAnterior"
        Me.XrRichTextColorTipoVentasAnterior.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextColorTipoRotacion
        '
        Me.XrRichTextColorTipoRotacion.LocationFloat = New System.Drawing.PointF(0!, 481!)
        Me.XrRichTextColorTipoRotacion.Name = "XrRichTextColorTipoRotacion"
        Me.XrRichTextColorTipoRotacion.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextTituloReporte
        '
        Me.XrRichTextTituloReporte.LocationFloat = New System.Drawing.PointF(0!, 506!)
        Me.XrRichTextTituloReporte.Name = "XrRichTextTituloReporte"
        Me.XrRichTextTituloReporte.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureLogoGalteria
        '
        Me.XrPictureLogoGalteria.LocationFloat = New System.Drawing.PointF(0!, 531!)
        Me.XrPictureLogoGalteria.Name = "XrPictureLogoGalteria"
        Me.XrPictureLogoGalteria.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrRichText_DescripcionReporte
        '
        Me.XrRichText_DescripcionReporte.LocationFloat = New System.Drawing.PointF(0!, 593!)
        Me.XrRichText_DescripcionReporte.Name = "XrRichText_DescripcionReporte"
        Me.XrRichText_DescripcionReporte.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureLogoEmpresaImplementacion
        '
        Me.XrPictureLogoEmpresaImplementacion.LocationFloat = New System.Drawing.PointF(0!, 618!)
        Me.XrPictureLogoEmpresaImplementacion.Name = "XrPictureLogoEmpresaImplementacion"
        Me.XrPictureLogoEmpresaImplementacion.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrRichTextEtiquetasLineas
        '
        Me.XrRichTextEtiquetasLineas.LocationFloat = New System.Drawing.PointF(0!, 680!)
        Me.XrRichTextEtiquetasLineas.Name = "XrRichTextEtiquetasLineas"
        Me.XrRichTextEtiquetasLineas.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextEtiquetasRegiones
        '
        Me.XrRichTextEtiquetasRegiones.LocationFloat = New System.Drawing.PointF(0!, 705!)
        Me.XrRichTextEtiquetasRegiones.Name = "XrRichTextEtiquetasRegiones"
        Me.XrRichTextEtiquetasRegiones.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText6
        '
        Me.XrRichText6.LocationFloat = New System.Drawing.PointF(0!, 730!)
        Me.XrRichText6.Name = "XrRichText6"
        Me.XrRichText6.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelFechaCorteReporte
        '
        Me.XrLabelFechaCorteReporte.LocationFloat = New System.Drawing.PointF(0!, 755!)
        Me.XrLabelFechaCorteReporte.Name = "XrLabelFechaCorteReporte"
        Me.XrLabelFechaCorteReporte.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLine3
        '
        Me.XrLine3.LocationFloat = New System.Drawing.PointF(0!, 780!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine4
        '
        Me.XrLine4.LocationFloat = New System.Drawing.PointF(0!, 786!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLabel1
        '
        Me.XrLabel1.LocationFloat = New System.Drawing.PointF(0!, 792!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel3
        '
        Me.XrLabel3.LocationFloat = New System.Drawing.PointF(0!, 817!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText20
        '
        Me.XrRichText20.LocationFloat = New System.Drawing.PointF(0!, 842!)
        Me.XrRichText20.Name = "XrRichText20"
        Me.XrRichText20.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextTrademarkGalteria
        '
        Me.XrRichTextTrademarkGalteria.LocationFloat = New System.Drawing.PointF(0!, 867!)
        Me.XrRichTextTrademarkGalteria.Name = "XrRichTextTrademarkGalteria"
        Me.XrRichTextTrademarkGalteria.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLine20
        '
        Me.XrLine20.LocationFloat = New System.Drawing.PointF(0!, 892!)
        Me.XrLine20.Name = "XrLine20"
        Me.XrLine20.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLabel2
        '
        Me.XrLabel2.LocationFloat = New System.Drawing.PointF(0!, 898!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLine10
        '
        Me.XrLine10.LocationFloat = New System.Drawing.PointF(0!, 923!)
        Me.XrLine10.Name = "XrLine10"
        Me.XrLine10.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine5
        '
        Me.XrLine5.LocationFloat = New System.Drawing.PointF(0!, 929!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine6
        '
        Me.XrLine6.LocationFloat = New System.Drawing.PointF(0!, 935!)
        Me.XrLine6.Name = "XrLine6"
        Me.XrLine6.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine7
        '
        Me.XrLine7.LocationFloat = New System.Drawing.PointF(0!, 941!)
        Me.XrLine7.Name = "XrLine7"
        Me.XrLine7.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine8
        '
        Me.XrLine8.LocationFloat = New System.Drawing.PointF(0!, 947!)
        Me.XrLine8.Name = "XrLine8"
        Me.XrLine8.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine9
        '
        Me.XrLine9.LocationFloat = New System.Drawing.PointF(0!, 953!)
        Me.XrLine9.Name = "XrLine9"
        Me.XrLine9.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine11
        '
        Me.XrLine11.LocationFloat = New System.Drawing.PointF(0!, 959!)
        Me.XrLine11.Name = "XrLine11"
        Me.XrLine11.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLabel_cump_mes
        '
        Me.XrLabel_cump_mes.LocationFloat = New System.Drawing.PointF(0!, 965!)
        Me.XrLabel_cump_mes.Name = "XrLabel_cump_mes"
        Me.XrLabel_cump_mes.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox_cump_mes
        '
        Me.XrPictureBox_cump_mes.LocationFloat = New System.Drawing.PointF(0!, 990!)
        Me.XrPictureBox_cump_mes.Name = "XrPictureBox_cump_mes"
        Me.XrPictureBox_cump_mes.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLabel_plan_mes
        '
        Me.XrLabel_plan_mes.LocationFloat = New System.Drawing.PointF(0!, 1052!)
        Me.XrLabel_plan_mes.Name = "XrLabel_plan_mes"
        Me.XrLabel_plan_mes.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_venta_mes
        '
        Me.XrLabel_venta_mes.LocationFloat = New System.Drawing.PointF(0!, 1077!)
        Me.XrLabel_venta_mes.Name = "XrLabel_venta_mes"
        Me.XrLabel_venta_mes.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox_venta_mes
        '
        Me.XrPictureBox_venta_mes.LocationFloat = New System.Drawing.PointF(0!, 1102!)
        Me.XrPictureBox_venta_mes.Name = "XrPictureBox_venta_mes"
        Me.XrPictureBox_venta_mes.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrPictureBox_plan_mes
        '
        Me.XrPictureBox_plan_mes.LocationFloat = New System.Drawing.PointF(0!, 1164!)
        Me.XrPictureBox_plan_mes.Name = "XrPictureBox_plan_mes"
        Me.XrPictureBox_plan_mes.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLine12
        '
        Me.XrLine12.LocationFloat = New System.Drawing.PointF(0!, 1226!)
        Me.XrLine12.Name = "XrLine12"
        Me.XrLine12.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLabelInfo1
        '
        Me.XrLabelInfo1.LocationFloat = New System.Drawing.PointF(0!, 1232!)
        Me.XrLabelInfo1.Name = "XrLabelInfo1"
        Me.XrLabelInfo1.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo2
        '
        Me.XrLabelInfo2.LocationFloat = New System.Drawing.PointF(0!, 1257!)
        Me.XrLabelInfo2.Name = "XrLabelInfo2"
        Me.XrLabelInfo2.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo5
        '
        Me.XrLabelInfo5.LocationFloat = New System.Drawing.PointF(0!, 1282!)
        Me.XrLabelInfo5.Name = "XrLabelInfo5"
        Me.XrLabelInfo5.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo6
        '
        Me.XrLabelInfo6.LocationFloat = New System.Drawing.PointF(0!, 1307!)
        Me.XrLabelInfo6.Name = "XrLabelInfo6"
        Me.XrLabelInfo6.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo3
        '
        Me.XrLabelInfo3.LocationFloat = New System.Drawing.PointF(0!, 1332!)
        Me.XrLabelInfo3.Name = "XrLabelInfo3"
        Me.XrLabelInfo3.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo7
        '
        Me.XrLabelInfo7.LocationFloat = New System.Drawing.PointF(0!, 1357!)
        Me.XrLabelInfo7.Name = "XrLabelInfo7"
        Me.XrLabelInfo7.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo4
        '
        Me.XrLabelInfo4.LocationFloat = New System.Drawing.PointF(0!, 1382!)
        Me.XrLabelInfo4.Name = "XrLabelInfo4"
        Me.XrLabelInfo4.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_crec_mes
        '
        Me.XrLabel_crec_mes.LocationFloat = New System.Drawing.PointF(0!, 1407!)
        Me.XrLabel_crec_mes.Name = "XrLabel_crec_mes"
        Me.XrLabel_crec_mes.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox_crec_mes
        '
        Me.XrPictureBox_crec_mes.LocationFloat = New System.Drawing.PointF(0!, 1432!)
        Me.XrPictureBox_crec_mes.Name = "XrPictureBox_crec_mes"
        Me.XrPictureBox_crec_mes.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLabelInfo8
        '
        Me.XrLabelInfo8.LocationFloat = New System.Drawing.PointF(0!, 1494!)
        Me.XrLabelInfo8.Name = "XrLabelInfo8"
        Me.XrLabelInfo8.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText25
        '
        Me.XrRichText25.LocationFloat = New System.Drawing.PointF(0!, 1519!)
        Me.XrRichText25.Name = "XrRichText25"
        Me.XrRichText25.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New System.Drawing.PointF(0!, 1544!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrRichText29
        '
        Me.XrRichText29.LocationFloat = New System.Drawing.PointF(0!, 1550!)
        Me.XrRichText29.Name = "XrRichText29"
        Me.XrRichText29.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText3
        '
        Me.XrRichText3.LocationFloat = New System.Drawing.PointF(0!, 1575!)
        Me.XrRichText3.Name = "XrRichText3"
        Me.XrRichText3.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText2
        '
        Me.XrRichText2.LocationFloat = New System.Drawing.PointF(0!, 1600!)
        Me.XrRichText2.Name = "XrRichText2"
        Me.XrRichText2.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText22
        '
        Me.XrRichText22.LocationFloat = New System.Drawing.PointF(0!, 1625!)
        Me.XrRichText22.Name = "XrRichText22"
        Me.XrRichText22.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText21
        '
        Me.XrRichText21.LocationFloat = New System.Drawing.PointF(0!, 1650!)
        Me.XrRichText21.Name = "XrRichText21"
        Me.XrRichText21.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText23
        '
        Me.XrRichText23.LocationFloat = New System.Drawing.PointF(0!, 1675!)
        Me.XrRichText23.Name = "XrRichText23"
        Me.XrRichText23.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText24
        '
        Me.XrRichText24.LocationFloat = New System.Drawing.PointF(0!, 1700!)
        Me.XrRichText24.Name = "XrRichText24"
        Me.XrRichText24.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'ReportHeader
        '
        Me.ReportHeader.HeightF = 1725!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'GroupHeaderMensualMAT
        '
        Me.GroupHeaderMensualMAT.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid_VentaDirecta_YTDxMarca_P06, Me.XrPivotGrid_VentaDirecta_MES_P03, Me.XrPivotGrid_VentaDirecta_MAT_P01, Me.XrPictureBox_plan_mat, Me.XrPictureBox_venta_mat, Me.XrLabel_venta_mat, Me.XrLabel_plan_mat, Me.XrPictureBox_cump_mat, Me.XrLabel_cump_mat, Me.XrLabel_crec_mat, Me.XrPictureBox_crec_mat})
        '
        'XrPivotGrid_VentaDirecta_YTDxMarca_P06
        '
        Me.XrPivotGrid_VentaDirecta_YTDxMarca_P06.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldvalorventanetoanterior_P06, Me.fieldvalorplan_P06, Me.fieldvalorventaneto_P06, Me.calcCUMPVTA_P06, Me.calcCRECVTA_P06, Me.fieldproducto_P06})
        Me.XrPivotGrid_VentaDirecta_YTDxMarca_P06.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGrid_VentaDirecta_YTDxMarca_P06.Name = "XrPivotGrid_VentaDirecta_YTDxMarca_P06"
        Me.XrPivotGrid_VentaDirecta_YTDxMarca_P06.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldvalorventanetoanterior_P06
        '
        Me.fieldvalorventanetoanterior_P06.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoanterior_P06.AreaIndex = 0
        Me.fieldvalorventanetoanterior_P06.Caption = "valorventanetoanterior_P06"
        Me.fieldvalorventanetoanterior_P06.FieldName = "valor_venta_neto_anterior"
        Me.fieldvalorventanetoanterior_P06.Name = "fieldvalorventanetoanterior_P06"
        '
        'fieldvalorplan_P06
        '
        Me.fieldvalorplan_P06.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorplan_P06.AreaIndex = 1
        Me.fieldvalorplan_P06.Caption = "valorplan_P06"
        Me.fieldvalorplan_P06.FieldName = "valor_plan"
        Me.fieldvalorplan_P06.Name = "fieldvalorplan_P06"
        '
        'fieldvalorventaneto_P06
        '
        Me.fieldvalorventaneto_P06.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventaneto_P06.AreaIndex = 2
        Me.fieldvalorventaneto_P06.Caption = "valorventaneto_P06"
        Me.fieldvalorventaneto_P06.FieldName = "valor_venta_neto"
        Me.fieldvalorventaneto_P06.Name = "fieldvalorventaneto_P06"
        '
        'calcCUMPVTA_P06
        '
        Me.calcCUMPVTA_P06.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMPVTA_P06.AreaIndex = 3
        Me.calcCUMPVTA_P06.Caption = "CUMPVTA_P06"
        Me.calcCUMPVTA_P06.FieldName = "valor_venta_neto"
        Me.calcCUMPVTA_P06.Name = "calcCUMPVTA_P06"
        Me.calcCUMPVTA_P06.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcCRECVTA_P06
        '
        Me.calcCRECVTA_P06.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCRECVTA_P06.AreaIndex = 4
        Me.calcCRECVTA_P06.Caption = "CRECVTA_P06"
        Me.calcCRECVTA_P06.FieldName = "valor_venta_neto"
        Me.calcCRECVTA_P06.Name = "calcCRECVTA_P06"
        Me.calcCRECVTA_P06.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'fieldproducto_P06
        '
        Me.fieldproducto_P06.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldproducto_P06.AreaIndex = 0
        Me.fieldproducto_P06.Caption = "producto_P06"
        Me.fieldproducto_P06.FieldName = "producto"
        Me.fieldproducto_P06.Name = "fieldproducto_P06"
        '
        'XrPivotGrid_VentaDirecta_MES_P03
        '
        Me.XrPivotGrid_VentaDirecta_MES_P03.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldregion_P03, Me.fieldfechaord_mesVTA, Me.fieldanio_mesVTA, Me.fieldmes_mesVTA, Me.fieldregion_mesVTA, Me.fieldGeneracionPresupuesto_Linea_mesVTA, Me.fieldproducto_mesVTA, Me.fieldPLAN_mesVTA, Me.fieldPLANMES_mesVTA, Me.fieldVENTA_mesVTA, Me.fieldVENTAMES_mesVTA, Me.calcCUMP_mesVTA, Me.calcCUMPmes_mesVTA, Me.fieldvalorventanetoanterior_P03, Me.fieldvalorplan_P03, Me.fieldvalorventaneto_P03, Me.calcCUMPVTA_P03, Me.calcCRECVTA_P03})
        Me.XrPivotGrid_VentaDirecta_MES_P03.LocationFloat = New System.Drawing.PointF(0!, 182!)
        Me.XrPivotGrid_VentaDirecta_MES_P03.Name = "XrPivotGrid_VentaDirecta_MES_P03"
        Me.XrPivotGrid_VentaDirecta_MES_P03.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldregion_P03
        '
        Me.fieldregion_P03.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldregion_P03.AreaIndex = 0
        Me.fieldregion_P03.Caption = "region_P03"
        Me.fieldregion_P03.FieldName = "region"
        Me.fieldregion_P03.Name = "fieldregion_P03"
        '
        'fieldfechaord_mesVTA
        '
        Me.fieldfechaord_mesVTA.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldfechaord_mesVTA.AreaIndex = 0
        Me.fieldfechaord_mesVTA.Caption = "fechaord_mesVTA"
        Me.fieldfechaord_mesVTA.FieldName = "fecha_ord"
        Me.fieldfechaord_mesVTA.Name = "fieldfechaord_mesVTA"
        '
        'fieldanio_mesVTA
        '
        Me.fieldanio_mesVTA.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldanio_mesVTA.AreaIndex = 1
        Me.fieldanio_mesVTA.Caption = "anio_mesVTA"
        Me.fieldanio_mesVTA.FieldName = "anio"
        Me.fieldanio_mesVTA.Name = "fieldanio_mesVTA"
        '
        'fieldmes_mesVTA
        '
        Me.fieldmes_mesVTA.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldmes_mesVTA.AreaIndex = 2
        Me.fieldmes_mesVTA.Caption = "mes_mesVTA"
        Me.fieldmes_mesVTA.FieldName = "mes"
        Me.fieldmes_mesVTA.Name = "fieldmes_mesVTA"
        '
        'fieldregion_mesVTA
        '
        Me.fieldregion_mesVTA.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldregion_mesVTA.AreaIndex = 1
        Me.fieldregion_mesVTA.Caption = "region_mesVTA"
        Me.fieldregion_mesVTA.FieldName = "region"
        Me.fieldregion_mesVTA.Name = "fieldregion_mesVTA"
        '
        'fieldGeneracionPresupuesto_Linea_mesVTA
        '
        Me.fieldGeneracionPresupuesto_Linea_mesVTA.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldGeneracionPresupuesto_Linea_mesVTA.AreaIndex = 2
        Me.fieldGeneracionPresupuesto_Linea_mesVTA.Caption = "GeneracionPresupuesto_Linea_mesVTA"
        Me.fieldGeneracionPresupuesto_Linea_mesVTA.FieldName = "linea"
        Me.fieldGeneracionPresupuesto_Linea_mesVTA.Name = "fieldGeneracionPresupuesto_Linea_mesVTA"
        '
        'fieldproducto_mesVTA
        '
        Me.fieldproducto_mesVTA.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldproducto_mesVTA.AreaIndex = 3
        Me.fieldproducto_mesVTA.Caption = "producto_mesVTA"
        Me.fieldproducto_mesVTA.FieldName = "producto"
        Me.fieldproducto_mesVTA.Name = "fieldproducto_mesVTA"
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
        'fieldvalorventanetoanterior_P03
        '
        Me.fieldvalorventanetoanterior_P03.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoanterior_P03.AreaIndex = 6
        Me.fieldvalorventanetoanterior_P03.Caption = "valorventanetoanterior_P03"
        Me.fieldvalorventanetoanterior_P03.FieldName = "valor_venta_neto_mtd_anterior"
        Me.fieldvalorventanetoanterior_P03.Name = "fieldvalorventanetoanterior_P03"
        '
        'fieldvalorplan_P03
        '
        Me.fieldvalorplan_P03.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorplan_P03.AreaIndex = 7
        Me.fieldvalorplan_P03.Caption = "valorplan_P03"
        Me.fieldvalorplan_P03.FieldName = "valor_plan_mtd"
        Me.fieldvalorplan_P03.Name = "fieldvalorplan_P03"
        '
        'fieldvalorventaneto_P03
        '
        Me.fieldvalorventaneto_P03.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventaneto_P03.AreaIndex = 8
        Me.fieldvalorventaneto_P03.Caption = "valorventaneto_P03"
        Me.fieldvalorventaneto_P03.FieldName = "valor_venta_neto_mtd"
        Me.fieldvalorventaneto_P03.Name = "fieldvalorventaneto_P03"
        '
        'calcCUMPVTA_P03
        '
        Me.calcCUMPVTA_P03.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMPVTA_P03.AreaIndex = 9
        Me.calcCUMPVTA_P03.Caption = "CUMPVTA_P03"
        Me.calcCUMPVTA_P03.FieldName = "valor_venta_neto"
        Me.calcCUMPVTA_P03.Name = "calcCUMPVTA_P03"
        Me.calcCUMPVTA_P03.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcCRECVTA_P03
        '
        Me.calcCRECVTA_P03.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCRECVTA_P03.AreaIndex = 10
        Me.calcCRECVTA_P03.Caption = "CRECVTA_P03"
        Me.calcCRECVTA_P03.FieldName = "valor_venta_neto"
        Me.calcCRECVTA_P03.Name = "calcCRECVTA_P03"
        Me.calcCRECVTA_P03.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'XrPivotGrid_VentaDirecta_MAT_P01
        '
        Me.XrPivotGrid_VentaDirecta_MAT_P01.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldregion_P01, Me.fieldvalorventanetoanterior_P01, Me.fieldvalorplan_P01, Me.fieldvalorventaneto_P01, Me.calcCUMPVTA_P01, Me.calcCRECVTA_P01})
        Me.XrPivotGrid_VentaDirecta_MAT_P01.LocationFloat = New System.Drawing.PointF(0!, 364!)
        Me.XrPivotGrid_VentaDirecta_MAT_P01.Name = "XrPivotGrid_VentaDirecta_MAT_P01"
        Me.XrPivotGrid_VentaDirecta_MAT_P01.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldregion_P01
        '
        Me.fieldregion_P01.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldregion_P01.AreaIndex = 0
        Me.fieldregion_P01.Caption = "region_P01"
        Me.fieldregion_P01.FieldName = "region"
        Me.fieldregion_P01.Name = "fieldregion_P01"
        '
        'fieldvalorventanetoanterior_P01
        '
        Me.fieldvalorventanetoanterior_P01.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoanterior_P01.AreaIndex = 0
        Me.fieldvalorventanetoanterior_P01.Caption = "valorventanetoanterior_P01"
        Me.fieldvalorventanetoanterior_P01.FieldName = "valor_venta_neto_anterior"
        Me.fieldvalorventanetoanterior_P01.Name = "fieldvalorventanetoanterior_P01"
        '
        'fieldvalorplan_P01
        '
        Me.fieldvalorplan_P01.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorplan_P01.AreaIndex = 1
        Me.fieldvalorplan_P01.Caption = "valorplan_P01"
        Me.fieldvalorplan_P01.FieldName = "valor_plan"
        Me.fieldvalorplan_P01.Name = "fieldvalorplan_P01"
        '
        'fieldvalorventaneto_P01
        '
        Me.fieldvalorventaneto_P01.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventaneto_P01.AreaIndex = 2
        Me.fieldvalorventaneto_P01.Caption = "valorventaneto_P01"
        Me.fieldvalorventaneto_P01.FieldName = "valor_venta_neto"
        Me.fieldvalorventaneto_P01.Name = "fieldvalorventaneto_P01"
        '
        'calcCUMPVTA_P01
        '
        Me.calcCUMPVTA_P01.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMPVTA_P01.AreaIndex = 3
        Me.calcCUMPVTA_P01.Caption = "CUMPVTA_P01"
        Me.calcCUMPVTA_P01.FieldName = "valor_venta_neto"
        Me.calcCUMPVTA_P01.Name = "calcCUMPVTA_P01"
        Me.calcCUMPVTA_P01.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcCRECVTA_P01
        '
        Me.calcCRECVTA_P01.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCRECVTA_P01.AreaIndex = 4
        Me.calcCRECVTA_P01.Caption = "CRECVTA_P01"
        Me.calcCRECVTA_P01.FieldName = "valor_venta_neto"
        Me.calcCRECVTA_P01.Name = "calcCRECVTA_P01"
        Me.calcCRECVTA_P01.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'XrPictureBox_plan_mat
        '
        Me.XrPictureBox_plan_mat.LocationFloat = New System.Drawing.PointF(0!, 546!)
        Me.XrPictureBox_plan_mat.Name = "XrPictureBox_plan_mat"
        Me.XrPictureBox_plan_mat.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrPictureBox_venta_mat
        '
        Me.XrPictureBox_venta_mat.LocationFloat = New System.Drawing.PointF(0!, 608!)
        Me.XrPictureBox_venta_mat.Name = "XrPictureBox_venta_mat"
        Me.XrPictureBox_venta_mat.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLabel_venta_mat
        '
        Me.XrLabel_venta_mat.LocationFloat = New System.Drawing.PointF(0!, 670!)
        Me.XrLabel_venta_mat.Name = "XrLabel_venta_mat"
        Me.XrLabel_venta_mat.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_plan_mat
        '
        Me.XrLabel_plan_mat.LocationFloat = New System.Drawing.PointF(0!, 695!)
        Me.XrLabel_plan_mat.Name = "XrLabel_plan_mat"
        Me.XrLabel_plan_mat.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox_cump_mat
        '
        Me.XrPictureBox_cump_mat.LocationFloat = New System.Drawing.PointF(0!, 720!)
        Me.XrPictureBox_cump_mat.Name = "XrPictureBox_cump_mat"
        Me.XrPictureBox_cump_mat.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLabel_cump_mat
        '
        Me.XrLabel_cump_mat.LocationFloat = New System.Drawing.PointF(0!, 782!)
        Me.XrLabel_cump_mat.Name = "XrLabel_cump_mat"
        Me.XrLabel_cump_mat.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_crec_mat
        '
        Me.XrLabel_crec_mat.LocationFloat = New System.Drawing.PointF(0!, 807!)
        Me.XrLabel_crec_mat.Name = "XrLabel_crec_mat"
        Me.XrLabel_crec_mat.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox_crec_mat
        '
        Me.XrPictureBox_crec_mat.LocationFloat = New System.Drawing.PointF(0!, 832!)
        Me.XrPictureBox_crec_mat.Name = "XrPictureBox_crec_mat"
        Me.XrPictureBox_crec_mat.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'GroupHeaderMensualMAT
        '
        Me.GroupHeaderMensualMAT.HeightF = 894!
        Me.GroupHeaderMensualMAT.Name = "GroupHeaderMensualMAT"
        '
        'GroupHeaderMultiperiodosxProducto
        '
        Me.GroupHeaderMultiperiodosxProducto.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid_VentaDirecta_MATxMarca_P05, Me.XrChart_VentaDirecta_CumplimientosSIERRA})
        '
        'XrPivotGrid_VentaDirecta_MATxMarca_P05
        '
        Me.XrPivotGrid_VentaDirecta_MATxMarca_P05.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldvalorventanetoanterior_P05, Me.fieldvalorplan_P05, Me.fieldvalorventaneto_P05, Me.calcCUMPVTA_P05, Me.calcCRECVTA_P05, Me.fieldproducto_P05})
        Me.XrPivotGrid_VentaDirecta_MATxMarca_P05.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGrid_VentaDirecta_MATxMarca_P05.Name = "XrPivotGrid_VentaDirecta_MATxMarca_P05"
        Me.XrPivotGrid_VentaDirecta_MATxMarca_P05.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldvalorventanetoanterior_P05
        '
        Me.fieldvalorventanetoanterior_P05.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoanterior_P05.AreaIndex = 0
        Me.fieldvalorventanetoanterior_P05.Caption = "valorventanetoanterior_P05"
        Me.fieldvalorventanetoanterior_P05.FieldName = "valor_venta_neto_anterior"
        Me.fieldvalorventanetoanterior_P05.Name = "fieldvalorventanetoanterior_P05"
        '
        'fieldvalorplan_P05
        '
        Me.fieldvalorplan_P05.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorplan_P05.AreaIndex = 1
        Me.fieldvalorplan_P05.Caption = "valorplan_P05"
        Me.fieldvalorplan_P05.FieldName = "valor_plan"
        Me.fieldvalorplan_P05.Name = "fieldvalorplan_P05"
        '
        'fieldvalorventaneto_P05
        '
        Me.fieldvalorventaneto_P05.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventaneto_P05.AreaIndex = 2
        Me.fieldvalorventaneto_P05.Caption = "valorventaneto_P05"
        Me.fieldvalorventaneto_P05.FieldName = "valor_venta_neto"
        Me.fieldvalorventaneto_P05.Name = "fieldvalorventaneto_P05"
        '
        'calcCUMPVTA_P05
        '
        Me.calcCUMPVTA_P05.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMPVTA_P05.AreaIndex = 3
        Me.calcCUMPVTA_P05.Caption = "CUMPVTA_P05"
        Me.calcCUMPVTA_P05.FieldName = "valor_venta_neto"
        Me.calcCUMPVTA_P05.Name = "calcCUMPVTA_P05"
        Me.calcCUMPVTA_P05.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcCRECVTA_P05
        '
        Me.calcCRECVTA_P05.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCRECVTA_P05.AreaIndex = 4
        Me.calcCRECVTA_P05.Caption = "CRECVTA_P05"
        Me.calcCRECVTA_P05.FieldName = "valor_venta_neto"
        Me.calcCRECVTA_P05.Name = "calcCRECVTA_P05"
        Me.calcCRECVTA_P05.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'fieldproducto_P05
        '
        Me.fieldproducto_P05.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldproducto_P05.AreaIndex = 0
        Me.fieldproducto_P05.Caption = "producto_P05"
        Me.fieldproducto_P05.FieldName = "producto"
        Me.fieldproducto_P05.Name = "fieldproducto_P05"
        '
        'XrChart_VentaDirecta_CumplimientosSIERRA
        '
        Dim XrChart_VentaDirecta_CumplimientosSIERRA_PromMesActual As New DevExpress.XtraCharts.Series("PromMesActual", DevExpress.XtraCharts.ViewType.Line)
        XrChart_VentaDirecta_CumplimientosSIERRA_PromMesActual.ArgumentDataMember = "fecha_ord"
        XrChart_VentaDirecta_CumplimientosSIERRA_PromMesActual.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_VentaDirecta_CumplimientosSIERRA.Series.Add(XrChart_VentaDirecta_CumplimientosSIERRA_PromMesActual)
        Me.XrChart_VentaDirecta_CumplimientosSIERRA.LocationFloat = New System.Drawing.PointF(0!, 182!)
        Me.XrChart_VentaDirecta_CumplimientosSIERRA.Name = "XrChart_VentaDirecta_CumplimientosSIERRA"
        Me.XrChart_VentaDirecta_CumplimientosSIERRA.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'GroupHeaderMultiperiodosxProducto
        '
        Me.GroupHeaderMultiperiodosxProducto.HeightF = 444!
        Me.GroupHeaderMultiperiodosxProducto.Name = "GroupHeaderMultiperiodosxProducto"
        '
        'GroupHeaderCumplimientoxRegion
        '
        Me.GroupHeaderCumplimientoxRegion.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid_VentaDirecta_fecha_P04, Me.XrChart_VentaDirecta_CumplimientosAUSTRO})
        '
        'XrPivotGrid_VentaDirecta_fecha_P04
        '
        Me.XrPivotGrid_VentaDirecta_fecha_P04.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldfecha_P04, Me.fieldvalorventanetoanterior_P04, Me.fieldvalorplan_P04, Me.fieldvalorventaneto_P04, Me.calcCUMPVTA_P04, Me.calcCRECVTA_P04, Me.fieldvalorplanAnt_P04, Me.calcCUMPVTA_ANT_P04})
        Me.XrPivotGrid_VentaDirecta_fecha_P04.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGrid_VentaDirecta_fecha_P04.Name = "XrPivotGrid_VentaDirecta_fecha_P04"
        Me.XrPivotGrid_VentaDirecta_fecha_P04.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldfecha_P04
        '
        Me.fieldfecha_P04.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldfecha_P04.AreaIndex = 0
        Me.fieldfecha_P04.Caption = "fecha_P04"
        Me.fieldfecha_P04.FieldName = "fecha_ord"
        Me.fieldfecha_P04.Name = "fieldfecha_P04"
        '
        'fieldvalorventanetoanterior_P04
        '
        Me.fieldvalorventanetoanterior_P04.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoanterior_P04.AreaIndex = 0
        Me.fieldvalorventanetoanterior_P04.Caption = "valorventanetoanterior_P04"
        Me.fieldvalorventanetoanterior_P04.FieldName = "valor_venta_neto_anterior"
        Me.fieldvalorventanetoanterior_P04.Name = "fieldvalorventanetoanterior_P04"
        '
        'fieldvalorplan_P04
        '
        Me.fieldvalorplan_P04.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorplan_P04.AreaIndex = 1
        Me.fieldvalorplan_P04.Caption = "valorplan_P04"
        Me.fieldvalorplan_P04.FieldName = "valor_plan"
        Me.fieldvalorplan_P04.Name = "fieldvalorplan_P04"
        '
        'fieldvalorventaneto_P04
        '
        Me.fieldvalorventaneto_P04.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventaneto_P04.AreaIndex = 2
        Me.fieldvalorventaneto_P04.Caption = "valorventaneto_P04"
        Me.fieldvalorventaneto_P04.FieldName = "valor_venta_neto"
        Me.fieldvalorventaneto_P04.Name = "fieldvalorventaneto_P04"
        '
        'calcCUMPVTA_P04
        '
        Me.calcCUMPVTA_P04.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMPVTA_P04.AreaIndex = 3
        Me.calcCUMPVTA_P04.Caption = "CUMPVTA_P04"
        Me.calcCUMPVTA_P04.FieldName = "valor_venta_neto"
        Me.calcCUMPVTA_P04.Name = "calcCUMPVTA_P04"
        Me.calcCUMPVTA_P04.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcCRECVTA_P04
        '
        Me.calcCRECVTA_P04.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCRECVTA_P04.AreaIndex = 4
        Me.calcCRECVTA_P04.Caption = "CRECVTA_P04"
        Me.calcCRECVTA_P04.FieldName = "valor_venta_neto"
        Me.calcCRECVTA_P04.Name = "calcCRECVTA_P04"
        Me.calcCRECVTA_P04.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'fieldvalorplanAnt_P04
        '
        Me.fieldvalorplanAnt_P04.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorplanAnt_P04.AreaIndex = 5
        Me.fieldvalorplanAnt_P04.Caption = "valorplanAnt_P04"
        Me.fieldvalorplanAnt_P04.FieldName = "valor_plan"
        Me.fieldvalorplanAnt_P04.Name = "fieldvalorplanAnt_P04"
        '
        'calcCUMPVTA_ANT_P04
        '
        Me.calcCUMPVTA_ANT_P04.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMPVTA_ANT_P04.AreaIndex = 6
        Me.calcCUMPVTA_ANT_P04.Caption = "CUMPVTA_ANT_P04"
        Me.calcCUMPVTA_ANT_P04.FieldName = "valor_venta_neto"
        Me.calcCUMPVTA_ANT_P04.Name = "calcCUMPVTA_ANT_P04"
        Me.calcCUMPVTA_ANT_P04.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'XrChart_VentaDirecta_CumplimientosAUSTRO
        '
        Dim XrChart_VentaDirecta_CumplimientosAUSTRO_PromMesActual As New DevExpress.XtraCharts.Series("PromMesActual", DevExpress.XtraCharts.ViewType.Line)
        XrChart_VentaDirecta_CumplimientosAUSTRO_PromMesActual.ArgumentDataMember = "fecha_ord"
        XrChart_VentaDirecta_CumplimientosAUSTRO_PromMesActual.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_VentaDirecta_CumplimientosAUSTRO.Series.Add(XrChart_VentaDirecta_CumplimientosAUSTRO_PromMesActual)
        Me.XrChart_VentaDirecta_CumplimientosAUSTRO.LocationFloat = New System.Drawing.PointF(0!, 182!)
        Me.XrChart_VentaDirecta_CumplimientosAUSTRO.Name = "XrChart_VentaDirecta_CumplimientosAUSTRO"
        Me.XrChart_VentaDirecta_CumplimientosAUSTRO.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'GroupHeaderCumplimientoxRegion
        '
        Me.GroupHeaderCumplimientoxRegion.HeightF = 444!
        Me.GroupHeaderCumplimientoxRegion.Name = "GroupHeaderCumplimientoxRegion"
        '
        'RegionesxProducto
        '
        Me.RegionesxProducto.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid_VentaDirecta_CumplimientosSIERRA_P08, Me.XrChart_VentaDirecta_CumplimientosCOSTA})
        '
        'XrPivotGrid_VentaDirecta_CumplimientosSIERRA_P08
        '
        Me.XrPivotGrid_VentaDirecta_CumplimientosSIERRA_P08.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldproducto_P08, Me.calcMAT_P08, Me.calcYTD_P08, Me.calcMESANT_P08, Me.calcMESACT_P08})
        Me.XrPivotGrid_VentaDirecta_CumplimientosSIERRA_P08.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGrid_VentaDirecta_CumplimientosSIERRA_P08.Name = "XrPivotGrid_VentaDirecta_CumplimientosSIERRA_P08"
        Me.XrPivotGrid_VentaDirecta_CumplimientosSIERRA_P08.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldproducto_P08
        '
        Me.fieldproducto_P08.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldproducto_P08.AreaIndex = 0
        Me.fieldproducto_P08.Caption = "producto_P08"
        Me.fieldproducto_P08.FieldName = "producto"
        Me.fieldproducto_P08.Name = "fieldproducto_P08"
        '
        'calcMAT_P08
        '
        Me.calcMAT_P08.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcMAT_P08.AreaIndex = 0
        Me.calcMAT_P08.Caption = "MAT_P08"
        Me.calcMAT_P08.FieldName = "valor_venta_neto"
        Me.calcMAT_P08.Name = "calcMAT_P08"
        Me.calcMAT_P08.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcYTD_P08
        '
        Me.calcYTD_P08.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcYTD_P08.AreaIndex = 1
        Me.calcYTD_P08.Caption = "YTD_P08"
        Me.calcYTD_P08.FieldName = "valor_venta_neto"
        Me.calcYTD_P08.Name = "calcYTD_P08"
        Me.calcYTD_P08.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcMESANT_P08
        '
        Me.calcMESANT_P08.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcMESANT_P08.AreaIndex = 2
        Me.calcMESANT_P08.Caption = "MESANT_P08"
        Me.calcMESANT_P08.FieldName = "valor_venta_neto"
        Me.calcMESANT_P08.Name = "calcMESANT_P08"
        Me.calcMESANT_P08.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcMESACT_P08
        '
        Me.calcMESACT_P08.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcMESACT_P08.AreaIndex = 3
        Me.calcMESACT_P08.Caption = "MESACT_P08"
        Me.calcMESACT_P08.FieldName = "valor_venta_neto_mtd"
        Me.calcMESACT_P08.Name = "calcMESACT_P08"
        Me.calcMESACT_P08.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'XrChart_VentaDirecta_CumplimientosCOSTA
        '
        Dim XrChart_VentaDirecta_CumplimientosCOSTA_PromMesActual As New DevExpress.XtraCharts.Series("PromMesActual", DevExpress.XtraCharts.ViewType.Line)
        XrChart_VentaDirecta_CumplimientosCOSTA_PromMesActual.ArgumentDataMember = "fecha_ord"
        XrChart_VentaDirecta_CumplimientosCOSTA_PromMesActual.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_VentaDirecta_CumplimientosCOSTA.Series.Add(XrChart_VentaDirecta_CumplimientosCOSTA_PromMesActual)
        Me.XrChart_VentaDirecta_CumplimientosCOSTA.LocationFloat = New System.Drawing.PointF(0!, 182!)
        Me.XrChart_VentaDirecta_CumplimientosCOSTA.Name = "XrChart_VentaDirecta_CumplimientosCOSTA"
        Me.XrChart_VentaDirecta_CumplimientosCOSTA.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'RegionesxProducto
        '
        Me.RegionesxProducto.HeightF = 444!
        Me.RegionesxProducto.Name = "RegionesxProducto"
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
        'GroupHeaderMultiperiodosxRegion
        '
        Me.GroupHeaderMultiperiodosxRegion.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid_VentaDirecta_CumplimientosAUSTRO_P10, Me.XrChart_VentaDirectaMes_lineal})
        '
        'XrPivotGrid_VentaDirecta_CumplimientosAUSTRO_P10
        '
        Me.XrPivotGrid_VentaDirecta_CumplimientosAUSTRO_P10.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldproducto_P10, Me.calcMAT_P10, Me.calcYTD_P10, Me.calcMESANT_P10, Me.calcMESACT_P10})
        Me.XrPivotGrid_VentaDirecta_CumplimientosAUSTRO_P10.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGrid_VentaDirecta_CumplimientosAUSTRO_P10.Name = "XrPivotGrid_VentaDirecta_CumplimientosAUSTRO_P10"
        Me.XrPivotGrid_VentaDirecta_CumplimientosAUSTRO_P10.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldproducto_P10
        '
        Me.fieldproducto_P10.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldproducto_P10.AreaIndex = 0
        Me.fieldproducto_P10.Caption = "producto_P10"
        Me.fieldproducto_P10.FieldName = "producto"
        Me.fieldproducto_P10.Name = "fieldproducto_P10"
        '
        'calcMAT_P10
        '
        Me.calcMAT_P10.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcMAT_P10.AreaIndex = 0
        Me.calcMAT_P10.Caption = "MAT_P10"
        Me.calcMAT_P10.FieldName = "valor_venta_neto"
        Me.calcMAT_P10.Name = "calcMAT_P10"
        Me.calcMAT_P10.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcYTD_P10
        '
        Me.calcYTD_P10.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcYTD_P10.AreaIndex = 1
        Me.calcYTD_P10.Caption = "YTD_P10"
        Me.calcYTD_P10.FieldName = "valor_venta_neto"
        Me.calcYTD_P10.Name = "calcYTD_P10"
        Me.calcYTD_P10.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcMESANT_P10
        '
        Me.calcMESANT_P10.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcMESANT_P10.AreaIndex = 2
        Me.calcMESANT_P10.Caption = "MESANT_P10"
        Me.calcMESANT_P10.FieldName = "valor_venta_neto"
        Me.calcMESANT_P10.Name = "calcMESANT_P10"
        Me.calcMESANT_P10.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcMESACT_P10
        '
        Me.calcMESACT_P10.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcMESACT_P10.AreaIndex = 3
        Me.calcMESACT_P10.Caption = "MESACT_P10"
        Me.calcMESACT_P10.FieldName = "valor_venta_neto_mtd"
        Me.calcMESACT_P10.Name = "calcMESACT_P10"
        Me.calcMESACT_P10.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'XrChart_VentaDirectaMes_lineal
        '
        Dim XrChart_VentaDirectaMes_lineal_Plan As New DevExpress.XtraCharts.Series("Plan($)", DevExpress.XtraCharts.ViewType.Line)
        XrChart_VentaDirectaMes_lineal_Plan.ArgumentDataMember = "fecha_ord"
        XrChart_VentaDirectaMes_lineal_Plan.ValueDataMembersSerializable = "valor_plan"
        Me.XrChart_VentaDirectaMes_lineal.Series.Add(XrChart_VentaDirectaMes_lineal_Plan)
        Dim XrChart_VentaDirectaMes_lineal_Real As New DevExpress.XtraCharts.Series("Real($)", DevExpress.XtraCharts.ViewType.Line)
        XrChart_VentaDirectaMes_lineal_Real.ArgumentDataMember = "fecha_ord"
        XrChart_VentaDirectaMes_lineal_Real.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_VentaDirectaMes_lineal.Series.Add(XrChart_VentaDirectaMes_lineal_Real)
        Dim XrChart_VentaDirectaMes_lineal_RealAnt As New DevExpress.XtraCharts.Series("Real($) Ant", DevExpress.XtraCharts.ViewType.Line)
        XrChart_VentaDirectaMes_lineal_RealAnt.ArgumentDataMember = "fecha_ord"
        XrChart_VentaDirectaMes_lineal_RealAnt.ValueDataMembersSerializable = "valor_venta_neto_anterior"
        Me.XrChart_VentaDirectaMes_lineal.Series.Add(XrChart_VentaDirectaMes_lineal_RealAnt)
        Dim XrChart_VentaDirectaMes_lineal_Cump As New DevExpress.XtraCharts.Series("Cump($)", DevExpress.XtraCharts.ViewType.Line)
        XrChart_VentaDirectaMes_lineal_Cump.ArgumentDataMember = "fecha_ord"
        XrChart_VentaDirectaMes_lineal_Cump.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_VentaDirectaMes_lineal.Series.Add(XrChart_VentaDirectaMes_lineal_Cump)
        Me.XrChart_VentaDirectaMes_lineal.LocationFloat = New System.Drawing.PointF(0!, 182!)
        Me.XrChart_VentaDirectaMes_lineal.Name = "XrChart_VentaDirectaMes_lineal"
        Me.XrChart_VentaDirectaMes_lineal.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'GroupHeaderMultiperiodosxRegion
        '
        Me.GroupHeaderMultiperiodosxRegion.HeightF = 444!
        Me.GroupHeaderMultiperiodosxRegion.Name = "GroupHeaderMultiperiodosxRegion"
        '
        'GroupHeaderGraficoCumplimiento_Valores
        '
        Me.GroupHeaderGraficoCumplimiento_Valores.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid_VentaDirecta_CumplimientosCOSTA_P09})
        '
        'XrPivotGrid_VentaDirecta_CumplimientosCOSTA_P09
        '
        Me.XrPivotGrid_VentaDirecta_CumplimientosCOSTA_P09.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldproducto_P09, Me.calcMAT_P09, Me.calcYTD_P09, Me.calcMESANT_P09, Me.calcMESACT_P09, Me.fieldtiposerie3})
        Me.XrPivotGrid_VentaDirecta_CumplimientosCOSTA_P09.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGrid_VentaDirecta_CumplimientosCOSTA_P09.Name = "XrPivotGrid_VentaDirecta_CumplimientosCOSTA_P09"
        Me.XrPivotGrid_VentaDirecta_CumplimientosCOSTA_P09.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldproducto_P09
        '
        Me.fieldproducto_P09.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldproducto_P09.AreaIndex = 0
        Me.fieldproducto_P09.Caption = "producto_P09"
        Me.fieldproducto_P09.FieldName = "producto"
        Me.fieldproducto_P09.Name = "fieldproducto_P09"
        '
        'calcMAT_P09
        '
        Me.calcMAT_P09.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcMAT_P09.AreaIndex = 0
        Me.calcMAT_P09.Caption = "MAT_P09"
        Me.calcMAT_P09.FieldName = "valor_venta_neto"
        Me.calcMAT_P09.Name = "calcMAT_P09"
        Me.calcMAT_P09.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcYTD_P09
        '
        Me.calcYTD_P09.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcYTD_P09.AreaIndex = 1
        Me.calcYTD_P09.Caption = "YTD_P09"
        Me.calcYTD_P09.FieldName = "valor_venta_neto"
        Me.calcYTD_P09.Name = "calcYTD_P09"
        Me.calcYTD_P09.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcMESANT_P09
        '
        Me.calcMESANT_P09.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcMESANT_P09.AreaIndex = 2
        Me.calcMESANT_P09.Caption = "MESANT_P09"
        Me.calcMESANT_P09.FieldName = "valor_venta_neto"
        Me.calcMESANT_P09.Name = "calcMESANT_P09"
        Me.calcMESANT_P09.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcMESACT_P09
        '
        Me.calcMESACT_P09.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcMESACT_P09.AreaIndex = 3
        Me.calcMESACT_P09.Caption = "MESACT_P09"
        Me.calcMESACT_P09.FieldName = "valor_venta_neto_mtd"
        Me.calcMESACT_P09.Name = "calcMESACT_P09"
        Me.calcMESACT_P09.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'fieldtiposerie3
        '
        Me.fieldtiposerie3.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldtiposerie3.AreaIndex = 2
        Me.fieldtiposerie3.Caption = "tiposerie3"
        Me.fieldtiposerie3.FieldName = "periodo"
        Me.fieldtiposerie3.Name = "fieldtiposerie3"
        '
        'GroupHeaderGraficoCumplimiento_Valores
        '
        Me.GroupHeaderGraficoCumplimiento_Valores.HeightF = 182!
        Me.GroupHeaderGraficoCumplimiento_Valores.Name = "GroupHeaderGraficoCumplimiento_Valores"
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
        'DS_SP_GetFactReporteSELLOUTPeriodos1
        '
        Me.DS_SP_GetFactReporteSELLOUTPeriodos1.DataSetName = "DS_SP_GetFactReporteSELLOUTPeriodos"
        Me.DS_SP_GetFactReporteSELLOUTPeriodos1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SP_GetFactReporteSELLOUTPeriodosTableAdapter
        '
        Me.SP_GetFactReporteSELLOUTPeriodosTableAdapter.ClearBeforeFill = True
        '
        'SP_GetFactSELLOUTReporteGraficoTableAdapter
        '
        Me.SP_GetFactSELLOUTReporteGraficoTableAdapter.ClearBeforeFill = True
        '
        'SP_GetFactSELLOUTReporteStandardTableAdapter
        '
        Me.SP_GetFactSELLOUTReporteStandardTableAdapter.ClearBeforeFill = True
        '
        'SP_GetFactAuditRXReporteStandardTableAdapter
        '
        Me.SP_GetFactAuditRXReporteStandardTableAdapter.ClearBeforeFill = True
        '
        'SP_GetFactAuditVTAReporteStandardTableAdapter
        '
        Me.SP_GetFactAuditVTAReporteStandardTableAdapter.ClearBeforeFill = True
        '
        'SP_GetFactAuditVTAReporteGraficoTableAdapter
        '
        Me.SP_GetFactAuditVTAReporteGraficoTableAdapter.ClearBeforeFill = True
        '
        'SP_GetFactAuditRXReporteGraficoTableAdapter
        '
        Me.SP_GetFactAuditRXReporteGraficoTableAdapter.ClearBeforeFill = True
        '
        'XtraReport_Cyritia2
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.GroupHeaderCabeceraResultadosDashboardSellIN_Valores, Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.GroupHeaderMensualMAT, Me.GroupHeaderMultiperiodosxProducto, Me.GroupHeaderCumplimientoxRegion, Me.RegionesxProducto, Me.PageFooter, Me.PageHeader, Me.GroupHeaderMultiperiodosxRegion, Me.GroupHeaderGraficoCumplimiento_Valores})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.p_fechaCorteReporte, Me.p_periodo})
        Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.XrControlStyle1, Me.XrControlStyle2})
        Me.Version = "23.2"
        CType(Me.XrChart_VentaDirecta_CumplimientosSIERRA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_VentaDirecta_CumplimientosAUSTRO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_VentaDirecta_CumplimientosCOSTA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_VentaDirectaMes_lineal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
