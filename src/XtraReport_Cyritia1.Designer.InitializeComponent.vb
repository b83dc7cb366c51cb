Partial Public Class XtraReport_Cyritia1

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.fieldvalorventanetoanteriorMAT_P2 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorplanMAT_P2 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMPMAT_linVTA_P2 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCRECMAT_linVTA_P2 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrChart_PastelLinea2 = New DevExpress.XtraReports.UI.XRChart()
        Me.XrChart_Linea1 = New DevExpress.XtraReports.UI.XRChart()
        Me.XrRichText_pivot1 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrChart_PastelLinea1 = New DevExpress.XtraReports.UI.XRChart()
        Me.XrPivotGrid_VentaDirecta_MAT_P1 = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldGeneracionPresupuesto_Linea_P1 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldciudad_P1 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventanetoMAT_P1 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventanetoanteriorMAT_P1 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorplanMAT_P1 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMPMAT_linVTA_P1 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCRECMAT_linVTA_P1 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrPivotGrid_VentaDirecta_MAT_P10 = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldGeneracionPresupuesto_Linea_P10 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldciudad_P10 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventanetoMAT_P10 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventanetoanteriorMAT_P10 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorplanMAT_P10 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMPMAT_linVTA_P10 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCRECMAT_linVTA_P10 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrRichText_pivot10 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrPivotGrid_VentaDirecta_MAT_P9 = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldGeneracionPresupuesto_Linea_P9 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldciudad_P9 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventanetoMAT_P9 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventanetoanteriorMAT_P9 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorplanMAT_P9 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMPMAT_linVTA_P9 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCRECMAT_linVTA_P9 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrRichText_pivot9 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText_pivot8 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrPivotGrid_VentaDirecta_MAT_P8 = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldGeneracionPresupuesto_Linea_P8 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldciudad_P8 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventanetoMAT_P8 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventanetoanteriorMAT_P8 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorplanMAT_P8 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMPMAT_linVTA_P8 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCRECMAT_linVTA_P8 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrRichText_pivot7 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrPivotGrid_VentaDirecta_MAT_P7 = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldGeneracionPresupuesto_Linea_P7 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldciudad_P7 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventanetoMAT_P7 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventanetoanteriorMAT_P7 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorplanMAT_P7 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMPMAT_linVTA_P7 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCRECMAT_linVTA_P7 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrRichText_pivot6 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrPivotGrid_VentaDirecta_MAT_P6 = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldGeneracionPresupuesto_Linea_P6 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldciudad_P6 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventanetoMAT_P6 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventanetoanteriorMAT_P6 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorplanMAT_P6 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMPMAT_linVTA_P6 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCRECMAT_linVTA_P6 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrRichText_pivot5 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrPivotGrid_VentaDirecta_MAT_P5 = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldGeneracionPresupuesto_Linea_P5 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldciudad_P5 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventanetoMAT_P5 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventanetoanteriorMAT_P5 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorplanMAT_P5 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMPMAT_linVTA_P5 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCRECMAT_linVTA_P5 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrRichText_pivot4 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrPivotGrid_VentaDirecta_MAT_P4 = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldGeneracionPresupuesto_Linea_P4 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldciudad_P4 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventanetoMAT_P4 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventanetoanteriorMAT_P4 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorplanMAT_P4 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMPMAT_linVTA_P4 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCRECMAT_linVTA_P4 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrChart_PastelLinea10 = New DevExpress.XtraReports.UI.XRChart()
        Me.XrChart_Linea10 = New DevExpress.XtraReports.UI.XRChart()
        Me.XrChart_PastelLinea9 = New DevExpress.XtraReports.UI.XRChart()
        Me.XrChart_Linea9 = New DevExpress.XtraReports.UI.XRChart()
        Me.XrChart_PastelLinea8 = New DevExpress.XtraReports.UI.XRChart()
        Me.XrChart_Linea8 = New DevExpress.XtraReports.UI.XRChart()
        Me.XrChart_PastelLinea7 = New DevExpress.XtraReports.UI.XRChart()
        Me.XrChart_Linea7 = New DevExpress.XtraReports.UI.XRChart()
        Me.XrChart_PastelLinea6 = New DevExpress.XtraReports.UI.XRChart()
        Me.XrChart_Linea6 = New DevExpress.XtraReports.UI.XRChart()
        Me.XrChart_PastelLinea5 = New DevExpress.XtraReports.UI.XRChart()
        Me.XrChart_Linea5 = New DevExpress.XtraReports.UI.XRChart()
        Me.XrChart_PastelLinea4 = New DevExpress.XtraReports.UI.XRChart()
        Me.XrChart_Linea4 = New DevExpress.XtraReports.UI.XRChart()
        Me.XrLine9 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine8 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.GroupHeaderCabeceraResultadosDashboardSellIN_Valores = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrRichText10 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText37 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextColorTipoPresupuesto = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText19 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextColorTipoVentas = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText18 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextColorTipoVentasAnterior = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextColorTipoRotacion = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextTituloReporte = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrPictureLogoGalteria = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrRichText_DescripcionReporte = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrPictureLogoEmpresaImplementacion = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrRichTextEtiquetasLineas = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextEtiquetasRegiones = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText1 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrLabelFechaCorteReporte = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.lbinforeporte2 = New DevExpress.XtraReports.UI.XRRichText()
        Me.lbinforeporte1 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.SP_GetFactReporteSELLINPeriodosTableAdapter = New DS_SP_GetFactReporteSELLINPeriodosTableAdapters.SP_GetFactReporteSELLINPeriodosTableAdapter()
        Me.DS_SP_GetFactReporteSELLINPeriodos = New Pharma360.DS_SP_GetFactReporteSELLINPeriodos()
        Me.XrControlStyle1 = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.XrControlStyle2 = New DevExpress.XtraReports.UI.XRControlStyle()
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
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.fieldtiposerie3 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.p_fechaCorteReporte = New DevExpress.XtraReports.Parameters.Parameter()
        Me.p_periodo = New DevExpress.XtraReports.Parameters.Parameter()
        Me.DS_SP_GetFactReporteSELLOUTPeriodos1 = New DS_SP_GetFactReporteSELLOUTPeriodos()
        Me.SP_GetFactReporteSELLOUTPeriodosTableAdapter = New DS_SP_GetFactReporteSELLOUTPeriodosTableAdapters.SP_GetFactReporteSELLOUTPeriodosTableAdapter()
        Me.XrChart_VentaDirecta_MES = New DevExpress.XtraReports.UI.XRChart()
        Me.XrChart_ytg = New DevExpress.XtraReports.UI.XRChart()
        Me.SP_GetFactSELLOUTReporteGraficoTableAdapter = New DS_SP_GetFactSELLOUTReporteGraficoTableAdapters.SP_GetFactSELLOUTReporteGraficoTableAdapter()
        Me.SP_GetFactSELLOUTReporteStandardTableAdapter = New DS_SP_GetFactSELLOUTReporteStandardTableAdapters.SP_GetFactSELLOUTReporteStandardTableAdapter()
        Me.SP_GetFactAuditRXReporteStandardTableAdapter = New DS_SP_GetFactAuditRXReporteStandardTableAdapters.SP_GetFactAuditRXReporteStandardTableAdapter()
        Me.SP_GetFactAuditVTAReporteStandardTableAdapter = New DS_SP_GetFactAuditVTAReporteStandardTableAdapters.SP_GetFactAuditVTAReporteStandardTableAdapter()
        Me.SP_GetFactAuditVTAReporteGraficoTableAdapter = New DS_SP_GetFactAuditVTAReporteGraficoTableAdapters.SP_GetFactAuditVTAReporteGraficoTableAdapter()
        Me.SP_GetFactAuditRXReporteGraficoTableAdapter = New DS_SP_GetFactAuditRXReporteGraficoTableAdapters.SP_GetFactAuditRXReporteGraficoTableAdapter()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.GroupHeaderLinea10 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeaderLinea9 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeaderLinea8 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeaderLinea7 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeaderLinea6 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeaderLinea5 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeaderLinea4 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeaderLinea3 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeaderLinea2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeaderLinea1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrChart_PastelLinea3 = New DevExpress.XtraReports.UI.XRChart()
        Me.XrChart_Linea3 = New DevExpress.XtraReports.UI.XRChart()
        Me.XrRichText_pivot3 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrPivotGrid_VentaDirecta_MAT_P3 = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldGeneracionPresupuesto_Linea_P3 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldciudad_P3 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventanetoMAT_P3 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventanetoanteriorMAT_P3 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorplanMAT_P3 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCUMPMAT_linVTA_P3 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcCRECMAT_linVTA_P3 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrRichText_pivot2 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrChart_Linea2 = New DevExpress.XtraReports.UI.XRChart()
        Me.XrPivotGrid_VentaDirecta_MAT_P2 = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldGeneracionPresupuesto_Linea_P2 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldciudad_P2 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventanetoMAT_P2 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrRichText8 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextTrademarkGalteria = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrLine20 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine10 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine11 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine12 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine13 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine14 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine15 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine16 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel_cump_mes = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox_cump_mes = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel_plan_mes = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_venta_mes = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox_venta_mes = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrPictureBox_plan_mes = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLine17 = New DevExpress.XtraReports.UI.XRLine()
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
        Me.XrLine7 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine6 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        CType(Me.XrChart_PastelLinea2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_Linea1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_PastelLinea1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_PastelLinea10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_Linea10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_PastelLinea9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_Linea9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_PastelLinea8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_Linea8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_PastelLinea7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_Linea7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_PastelLinea6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_Linea6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_PastelLinea5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_Linea5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_PastelLinea4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_Linea4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_VentaDirecta_MES, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_ytg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_PastelLinea3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_Linea3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_Linea2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'GroupHeaderCabeceraResultadosDashboardSellIN_Valores
        '
        Me.GroupHeaderCabeceraResultadosDashboardSellIN_Valores.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid_VentaDirecta_MAT_P1, Me.XrChart_VentaDirecta_MES})
        '
        'XrPivotGrid_VentaDirecta_MAT_P1
        '
        Me.XrPivotGrid_VentaDirecta_MAT_P1.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldGeneracionPresupuesto_Linea_P1, Me.fieldciudad_P1, Me.fieldvalorventanetoMAT_P1, Me.fieldvalorventanetoanteriorMAT_P1, Me.fieldvalorplanMAT_P1, Me.calcCUMPMAT_linVTA_P1, Me.calcCRECMAT_linVTA_P1})
        Me.XrPivotGrid_VentaDirecta_MAT_P1.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGrid_VentaDirecta_MAT_P1.Name = "XrPivotGrid_VentaDirecta_MAT_P1"
        Me.XrPivotGrid_VentaDirecta_MAT_P1.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldGeneracionPresupuesto_Linea_P1
        '
        Me.fieldGeneracionPresupuesto_Linea_P1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldGeneracionPresupuesto_Linea_P1.AreaIndex = 0
        Me.fieldGeneracionPresupuesto_Linea_P1.Caption = "GeneracionPresupuesto_Linea_P1"
        Me.fieldGeneracionPresupuesto_Linea_P1.FieldName = "linea"
        Me.fieldGeneracionPresupuesto_Linea_P1.Name = "fieldGeneracionPresupuesto_Linea_P1"
        '
        'fieldciudad_P1
        '
        Me.fieldciudad_P1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldciudad_P1.AreaIndex = 1
        Me.fieldciudad_P1.Caption = "ciudad_P1"
        Me.fieldciudad_P1.FieldName = "ciudad"
        Me.fieldciudad_P1.Name = "fieldciudad_P1"
        '
        'fieldvalorventanetoMAT_P1
        '
        Me.fieldvalorventanetoMAT_P1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoMAT_P1.AreaIndex = 0
        Me.fieldvalorventanetoMAT_P1.Caption = "valorventanetoMAT_P1"
        Me.fieldvalorventanetoMAT_P1.FieldName = "valor_venta_neto"
        Me.fieldvalorventanetoMAT_P1.Name = "fieldvalorventanetoMAT_P1"
        '
        'fieldvalorventanetoanteriorMAT_P1
        '
        Me.fieldvalorventanetoanteriorMAT_P1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoanteriorMAT_P1.AreaIndex = 1
        Me.fieldvalorventanetoanteriorMAT_P1.Caption = "valorventanetoanteriorMAT_P1"
        Me.fieldvalorventanetoanteriorMAT_P1.FieldName = "valor_venta_neto_anterior"
        Me.fieldvalorventanetoanteriorMAT_P1.Name = "fieldvalorventanetoanteriorMAT_P1"
        '
        'fieldvalorplanMAT_P1
        '
        Me.fieldvalorplanMAT_P1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorplanMAT_P1.AreaIndex = 2
        Me.fieldvalorplanMAT_P1.Caption = "valorplanMAT_P1"
        Me.fieldvalorplanMAT_P1.FieldName = "valor_plan"
        Me.fieldvalorplanMAT_P1.Name = "fieldvalorplanMAT_P1"
        '
        'calcCUMPMAT_linVTA_P1
        '
        Me.calcCUMPMAT_linVTA_P1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMPMAT_linVTA_P1.AreaIndex = 3
        Me.calcCUMPMAT_linVTA_P1.Caption = "CUMPMAT_linVTA_P1"
        Me.calcCUMPMAT_linVTA_P1.FieldName = "valor_venta_neto"
        Me.calcCUMPMAT_linVTA_P1.Name = "calcCUMPMAT_linVTA_P1"
        Me.calcCUMPMAT_linVTA_P1.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcCRECMAT_linVTA_P1
        '
        Me.calcCRECMAT_linVTA_P1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCRECMAT_linVTA_P1.AreaIndex = 4
        Me.calcCRECMAT_linVTA_P1.Caption = "CRECMAT_linVTA_P1"
        Me.calcCRECMAT_linVTA_P1.FieldName = "valor_venta_neto"
        Me.calcCRECMAT_linVTA_P1.Name = "calcCRECMAT_linVTA_P1"
        Me.calcCRECMAT_linVTA_P1.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'XrChart_VentaDirecta_MES
        '
        Me.XrChart_VentaDirecta_MES.LocationFloat = New System.Drawing.PointF(0!, 182!)
        Me.XrChart_VentaDirecta_MES.Name = "XrChart_VentaDirecta_MES"
        Me.XrChart_VentaDirecta_MES.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'GroupHeaderCabeceraResultadosDashboardSellIN_Valores
        '
        Me.GroupHeaderCabeceraResultadosDashboardSellIN_Valores.HeightF = 444!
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrRichText_pivot1, Me.XrLine3, Me.XrRichText_pivot10, Me.XrRichText_pivot9, Me.XrRichText_pivot8, Me.XrRichText_pivot7, Me.XrRichText_pivot6, Me.XrRichText_pivot5, Me.XrRichText_pivot4, Me.XrLine9, Me.XrLine8, Me.XrLine5, Me.XrRichText10, Me.XrRichText37, Me.XrRichTextColorTipoPresupuesto, Me.XrRichText19, Me.XrRichTextColorTipoVentas, Me.XrRichText18, Me.XrRichTextColorTipoVentasAnterior, Me.XrRichTextColorTipoRotacion, Me.XrRichTextTituloReporte, Me.XrPictureLogoGalteria, Me.XrRichText_DescripcionReporte, Me.XrPictureLogoEmpresaImplementacion, Me.XrRichTextEtiquetasLineas, Me.XrRichTextEtiquetasRegiones, Me.XrRichText1, Me.XrLabelFechaCorteReporte, Me.XrLine1, Me.XrLine2, Me.XrLabel1, Me.XrLabel3, Me.XrRichText_pivot3, Me.XrRichText_pivot2, Me.XrRichText8, Me.XrRichTextTrademarkGalteria, Me.XrLine20, Me.XrLabel2, Me.XrLine10, Me.XrLine11, Me.XrLine12, Me.XrLine13, Me.XrLine14, Me.XrLine15, Me.XrLine16, Me.XrLabel_cump_mes, Me.XrPictureBox_cump_mes, Me.XrLabel_plan_mes, Me.XrLabel_venta_mes, Me.XrPictureBox_venta_mes, Me.XrPictureBox_plan_mes, Me.XrLine17, Me.XrPictureBox_plan_mat, Me.XrPictureBox_venta_mat, Me.XrLabel_venta_mat, Me.XrLabel_plan_mat, Me.XrPictureBox_cump_mat, Me.XrLabel_cump_mat, Me.XrLabelInfo1, Me.XrLabelInfo2, Me.XrLabelInfo5, Me.XrLabelInfo6, Me.XrLabelInfo3, Me.XrLabelInfo7, Me.XrLabelInfo4, Me.XrLabel_crec_mes, Me.XrPictureBox_crec_mes, Me.XrLabelInfo8, Me.XrLabel_crec_mat, Me.XrPictureBox_crec_mat, Me.XrLine7, Me.XrLine6, Me.XrLine4})
        '
        'XrRichText_pivot1
        '
        Me.XrRichText_pivot1.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrRichText_pivot1.Name = "XrRichText_pivot1"
        Me.XrRichText_pivot1.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLine3
        '
        Me.XrLine3.LocationFloat = New System.Drawing.PointF(0!, 25!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrRichText_pivot10
        '
        Me.XrRichText_pivot10.LocationFloat = New System.Drawing.PointF(0!, 31!)
        Me.XrRichText_pivot10.Name = "XrRichText_pivot10"
        Me.XrRichText_pivot10.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText_pivot9
        '
        Me.XrRichText_pivot9.LocationFloat = New System.Drawing.PointF(0!, 56!)
        Me.XrRichText_pivot9.Name = "XrRichText_pivot9"
        Me.XrRichText_pivot9.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText_pivot8
        '
        Me.XrRichText_pivot8.LocationFloat = New System.Drawing.PointF(0!, 81!)
        Me.XrRichText_pivot8.Name = "XrRichText_pivot8"
        Me.XrRichText_pivot8.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText_pivot7
        '
        Me.XrRichText_pivot7.LocationFloat = New System.Drawing.PointF(0!, 106!)
        Me.XrRichText_pivot7.Name = "XrRichText_pivot7"
        Me.XrRichText_pivot7.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText_pivot6
        '
        Me.XrRichText_pivot6.LocationFloat = New System.Drawing.PointF(0!, 131!)
        Me.XrRichText_pivot6.Name = "XrRichText_pivot6"
        Me.XrRichText_pivot6.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText_pivot5
        '
        Me.XrRichText_pivot5.LocationFloat = New System.Drawing.PointF(0!, 156!)
        Me.XrRichText_pivot5.Name = "XrRichText_pivot5"
        Me.XrRichText_pivot5.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText_pivot4
        '
        Me.XrRichText_pivot4.LocationFloat = New System.Drawing.PointF(0!, 181!)
        Me.XrRichText_pivot4.Name = "XrRichText_pivot4"
        Me.XrRichText_pivot4.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLine9
        '
        Me.XrLine9.LocationFloat = New System.Drawing.PointF(0!, 206!)
        Me.XrLine9.Name = "XrLine9"
        Me.XrLine9.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine8
        '
        Me.XrLine8.LocationFloat = New System.Drawing.PointF(0!, 212!)
        Me.XrLine8.Name = "XrLine8"
        Me.XrLine8.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine5
        '
        Me.XrLine5.LocationFloat = New System.Drawing.PointF(0!, 218!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrRichText10
        '
        Me.XrRichText10.LocationFloat = New System.Drawing.PointF(0!, 224!)
        Me.XrRichText10.Name = "XrRichText10"
        Me.XrRichText10.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText37
        '
        Me.XrRichText37.LocationFloat = New System.Drawing.PointF(0!, 249!)
        Me.XrRichText37.Name = "XrRichText37"
        Me.XrRichText37.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextColorTipoPresupuesto
        '
        Me.XrRichTextColorTipoPresupuesto.LocationFloat = New System.Drawing.PointF(0!, 274!)
        Me.XrRichTextColorTipoPresupuesto.Name = "XrRichTextColorTipoPresupuesto"
        Me.XrRichTextColorTipoPresupuesto.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText19
        '
        Me.XrRichText19.LocationFloat = New System.Drawing.PointF(0!, 299!)
        Me.XrRichText19.Name = "XrRichText19"
        Me.XrRichText19.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextColorTipoVentas
        '
        Me.XrRichTextColorTipoVentas.LocationFloat = New System.Drawing.PointF(0!, 324!)
        Me.XrRichTextColorTipoVentas.Name = "XrRichTextColorTipoVentas"
        Me.XrRichTextColorTipoVentas.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText18
        '
        Me.XrRichText18.LocationFloat = New System.Drawing.PointF(0!, 349!)
        Me.XrRichText18.Name = "XrRichText18"
        Me.XrRichText18.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextColorTipoVentasAnterior
        '
        Me.XrRichTextColorTipoVentasAnterior.LocationFloat = New System.Drawing.PointF(0!, 374!)
        Me.XrRichTextColorTipoVentasAnterior.Name = "XrRichTextColorTipoVentasAnterior"
        Me.XrRichTextColorTipoVentasAnterior.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextColorTipoRotacion
        '
        Me.XrRichTextColorTipoRotacion.LocationFloat = New System.Drawing.PointF(0!, 399!)
        Me.XrRichTextColorTipoRotacion.Name = "XrRichTextColorTipoRotacion"
        Me.XrRichTextColorTipoRotacion.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextTituloReporte
        '
        Me.XrRichTextTituloReporte.LocationFloat = New System.Drawing.PointF(0!, 424!)
        Me.XrRichTextTituloReporte.Name = "XrRichTextTituloReporte"
        Me.XrRichTextTituloReporte.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureLogoGalteria
        '
        Me.XrPictureLogoGalteria.LocationFloat = New System.Drawing.PointF(0!, 449!)
        Me.XrPictureLogoGalteria.Name = "XrPictureLogoGalteria"
        Me.XrPictureLogoGalteria.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrRichText_DescripcionReporte
        '
        Me.XrRichText_DescripcionReporte.LocationFloat = New System.Drawing.PointF(0!, 511!)
        Me.XrRichText_DescripcionReporte.Name = "XrRichText_DescripcionReporte"
        Me.XrRichText_DescripcionReporte.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureLogoEmpresaImplementacion
        '
        Me.XrPictureLogoEmpresaImplementacion.LocationFloat = New System.Drawing.PointF(0!, 536!)
        Me.XrPictureLogoEmpresaImplementacion.Name = "XrPictureLogoEmpresaImplementacion"
        Me.XrPictureLogoEmpresaImplementacion.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrRichTextEtiquetasLineas
        '
        Me.XrRichTextEtiquetasLineas.LocationFloat = New System.Drawing.PointF(0!, 598!)
        Me.XrRichTextEtiquetasLineas.Name = "XrRichTextEtiquetasLineas"
        Me.XrRichTextEtiquetasLineas.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextEtiquetasRegiones
        '
        Me.XrRichTextEtiquetasRegiones.LocationFloat = New System.Drawing.PointF(0!, 623!)
        Me.XrRichTextEtiquetasRegiones.Name = "XrRichTextEtiquetasRegiones"
        Me.XrRichTextEtiquetasRegiones.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText1
        '
        Me.XrRichText1.LocationFloat = New System.Drawing.PointF(0!, 648!)
        Me.XrRichText1.Name = "XrRichText1"
        Me.XrRichText1.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelFechaCorteReporte
        '
        Me.XrLabelFechaCorteReporte.LocationFloat = New System.Drawing.PointF(0!, 673!)
        Me.XrLabelFechaCorteReporte.Name = "XrLabelFechaCorteReporte"
        Me.XrLabelFechaCorteReporte.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New System.Drawing.PointF(0!, 698!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New System.Drawing.PointF(0!, 704!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLabel1
        '
        Me.XrLabel1.LocationFloat = New System.Drawing.PointF(0!, 710!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel3
        '
        Me.XrLabel3.LocationFloat = New System.Drawing.PointF(0!, 735!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText_pivot3
        '
        Me.XrRichText_pivot3.LocationFloat = New System.Drawing.PointF(0!, 760!)
        Me.XrRichText_pivot3.Name = "XrRichText_pivot3"
        Me.XrRichText_pivot3.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText_pivot2
        '
        Me.XrRichText_pivot2.LocationFloat = New System.Drawing.PointF(0!, 785!)
        Me.XrRichText_pivot2.Name = "XrRichText_pivot2"
        Me.XrRichText_pivot2.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText8
        '
        Me.XrRichText8.LocationFloat = New System.Drawing.PointF(0!, 810!)
        Me.XrRichText8.Name = "XrRichText8"
        Me.XrRichText8.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextTrademarkGalteria
        '
        Me.XrRichTextTrademarkGalteria.LocationFloat = New System.Drawing.PointF(0!, 835!)
        Me.XrRichTextTrademarkGalteria.Name = "XrRichTextTrademarkGalteria"
        Me.XrRichTextTrademarkGalteria.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLine20
        '
        Me.XrLine20.LocationFloat = New System.Drawing.PointF(0!, 860!)
        Me.XrLine20.Name = "XrLine20"
        Me.XrLine20.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLabel2
        '
        Me.XrLabel2.LocationFloat = New System.Drawing.PointF(0!, 866!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLine10
        '
        Me.XrLine10.LocationFloat = New System.Drawing.PointF(0!, 891!)
        Me.XrLine10.Name = "XrLine10"
        Me.XrLine10.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine11
        '
        Me.XrLine11.LocationFloat = New System.Drawing.PointF(0!, 897!)
        Me.XrLine11.Name = "XrLine11"
        Me.XrLine11.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine12
        '
        Me.XrLine12.LocationFloat = New System.Drawing.PointF(0!, 903!)
        Me.XrLine12.Name = "XrLine12"
        Me.XrLine12.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine13
        '
        Me.XrLine13.LocationFloat = New System.Drawing.PointF(0!, 909!)
        Me.XrLine13.Name = "XrLine13"
        Me.XrLine13.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine14
        '
        Me.XrLine14.LocationFloat = New System.Drawing.PointF(0!, 915!)
        Me.XrLine14.Name = "XrLine14"
        Me.XrLine14.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine15
        '
        Me.XrLine15.LocationFloat = New System.Drawing.PointF(0!, 921!)
        Me.XrLine15.Name = "XrLine15"
        Me.XrLine15.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine16
        '
        Me.XrLine16.LocationFloat = New System.Drawing.PointF(0!, 927!)
        Me.XrLine16.Name = "XrLine16"
        Me.XrLine16.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLabel_cump_mes
        '
        Me.XrLabel_cump_mes.LocationFloat = New System.Drawing.PointF(0!, 933!)
        Me.XrLabel_cump_mes.Name = "XrLabel_cump_mes"
        Me.XrLabel_cump_mes.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox_cump_mes
        '
        Me.XrPictureBox_cump_mes.LocationFloat = New System.Drawing.PointF(0!, 958!)
        Me.XrPictureBox_cump_mes.Name = "XrPictureBox_cump_mes"
        Me.XrPictureBox_cump_mes.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLabel_plan_mes
        '
        Me.XrLabel_plan_mes.LocationFloat = New System.Drawing.PointF(0!, 1020!)
        Me.XrLabel_plan_mes.Name = "XrLabel_plan_mes"
        Me.XrLabel_plan_mes.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_venta_mes
        '
        Me.XrLabel_venta_mes.LocationFloat = New System.Drawing.PointF(0!, 1045!)
        Me.XrLabel_venta_mes.Name = "XrLabel_venta_mes"
        Me.XrLabel_venta_mes.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox_venta_mes
        '
        Me.XrPictureBox_venta_mes.LocationFloat = New System.Drawing.PointF(0!, 1070!)
        Me.XrPictureBox_venta_mes.Name = "XrPictureBox_venta_mes"
        Me.XrPictureBox_venta_mes.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrPictureBox_plan_mes
        '
        Me.XrPictureBox_plan_mes.LocationFloat = New System.Drawing.PointF(0!, 1132!)
        Me.XrPictureBox_plan_mes.Name = "XrPictureBox_plan_mes"
        Me.XrPictureBox_plan_mes.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLine17
        '
        Me.XrLine17.LocationFloat = New System.Drawing.PointF(0!, 1194!)
        Me.XrLine17.Name = "XrLine17"
        Me.XrLine17.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrPictureBox_plan_mat
        '
        Me.XrPictureBox_plan_mat.LocationFloat = New System.Drawing.PointF(0!, 1200!)
        Me.XrPictureBox_plan_mat.Name = "XrPictureBox_plan_mat"
        Me.XrPictureBox_plan_mat.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrPictureBox_venta_mat
        '
        Me.XrPictureBox_venta_mat.LocationFloat = New System.Drawing.PointF(0!, 1262!)
        Me.XrPictureBox_venta_mat.Name = "XrPictureBox_venta_mat"
        Me.XrPictureBox_venta_mat.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLabel_venta_mat
        '
        Me.XrLabel_venta_mat.LocationFloat = New System.Drawing.PointF(0!, 1324!)
        Me.XrLabel_venta_mat.Name = "XrLabel_venta_mat"
        Me.XrLabel_venta_mat.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_plan_mat
        '
        Me.XrLabel_plan_mat.LocationFloat = New System.Drawing.PointF(0!, 1349!)
        Me.XrLabel_plan_mat.Name = "XrLabel_plan_mat"
        Me.XrLabel_plan_mat.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox_cump_mat
        '
        Me.XrPictureBox_cump_mat.LocationFloat = New System.Drawing.PointF(0!, 1374!)
        Me.XrPictureBox_cump_mat.Name = "XrPictureBox_cump_mat"
        Me.XrPictureBox_cump_mat.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLabel_cump_mat
        '
        Me.XrLabel_cump_mat.LocationFloat = New System.Drawing.PointF(0!, 1436!)
        Me.XrLabel_cump_mat.Name = "XrLabel_cump_mat"
        Me.XrLabel_cump_mat.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo1
        '
        Me.XrLabelInfo1.LocationFloat = New System.Drawing.PointF(0!, 1461!)
        Me.XrLabelInfo1.Name = "XrLabelInfo1"
        Me.XrLabelInfo1.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo2
        '
        Me.XrLabelInfo2.LocationFloat = New System.Drawing.PointF(0!, 1486!)
        Me.XrLabelInfo2.Name = "XrLabelInfo2"
        Me.XrLabelInfo2.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo5
        '
        Me.XrLabelInfo5.LocationFloat = New System.Drawing.PointF(0!, 1511!)
        Me.XrLabelInfo5.Name = "XrLabelInfo5"
        Me.XrLabelInfo5.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo6
        '
        Me.XrLabelInfo6.LocationFloat = New System.Drawing.PointF(0!, 1536!)
        Me.XrLabelInfo6.Name = "XrLabelInfo6"
        Me.XrLabelInfo6.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo3
        '
        Me.XrLabelInfo3.LocationFloat = New System.Drawing.PointF(0!, 1561!)
        Me.XrLabelInfo3.Name = "XrLabelInfo3"
        Me.XrLabelInfo3.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo7
        '
        Me.XrLabelInfo7.LocationFloat = New System.Drawing.PointF(0!, 1586!)
        Me.XrLabelInfo7.Name = "XrLabelInfo7"
        Me.XrLabelInfo7.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo4
        '
        Me.XrLabelInfo4.LocationFloat = New System.Drawing.PointF(0!, 1611!)
        Me.XrLabelInfo4.Name = "XrLabelInfo4"
        Me.XrLabelInfo4.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_crec_mes
        '
        Me.XrLabel_crec_mes.LocationFloat = New System.Drawing.PointF(0!, 1636!)
        Me.XrLabel_crec_mes.Name = "XrLabel_crec_mes"
        Me.XrLabel_crec_mes.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox_crec_mes
        '
        Me.XrPictureBox_crec_mes.LocationFloat = New System.Drawing.PointF(0!, 1661!)
        Me.XrPictureBox_crec_mes.Name = "XrPictureBox_crec_mes"
        Me.XrPictureBox_crec_mes.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLabelInfo8
        '
        Me.XrLabelInfo8.LocationFloat = New System.Drawing.PointF(0!, 1723!)
        Me.XrLabelInfo8.Name = "XrLabelInfo8"
        Me.XrLabelInfo8.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_crec_mat
        '
        Me.XrLabel_crec_mat.LocationFloat = New System.Drawing.PointF(0!, 1748!)
        Me.XrLabel_crec_mat.Name = "XrLabel_crec_mat"
        Me.XrLabel_crec_mat.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox_crec_mat
        '
        Me.XrPictureBox_crec_mat.LocationFloat = New System.Drawing.PointF(0!, 1773!)
        Me.XrPictureBox_crec_mat.Name = "XrPictureBox_crec_mat"
        Me.XrPictureBox_crec_mat.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLine7
        '
        Me.XrLine7.LocationFloat = New System.Drawing.PointF(0!, 1835!)
        Me.XrLine7.Name = "XrLine7"
        Me.XrLine7.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine6
        '
        Me.XrLine6.LocationFloat = New System.Drawing.PointF(0!, 1841!)
        Me.XrLine6.Name = "XrLine6"
        Me.XrLine6.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine4
        '
        Me.XrLine4.LocationFloat = New System.Drawing.PointF(0!, 1847!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'ReportHeader
        '
        Me.ReportHeader.HeightF = 1853!
        Me.ReportHeader.Name = "ReportHeader"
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
        'GroupHeaderLinea10
        '
        Me.GroupHeaderLinea10.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid_VentaDirecta_MAT_P10, Me.XrChart_PastelLinea10, Me.XrChart_Linea10})
        '
        'XrPivotGrid_VentaDirecta_MAT_P10
        '
        Me.XrPivotGrid_VentaDirecta_MAT_P10.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldGeneracionPresupuesto_Linea_P10, Me.fieldciudad_P10, Me.fieldvalorventanetoMAT_P10, Me.fieldvalorventanetoanteriorMAT_P10, Me.fieldvalorplanMAT_P10, Me.calcCUMPMAT_linVTA_P10, Me.calcCRECMAT_linVTA_P10})
        Me.XrPivotGrid_VentaDirecta_MAT_P10.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGrid_VentaDirecta_MAT_P10.Name = "XrPivotGrid_VentaDirecta_MAT_P10"
        Me.XrPivotGrid_VentaDirecta_MAT_P10.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldGeneracionPresupuesto_Linea_P10
        '
        Me.fieldGeneracionPresupuesto_Linea_P10.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldGeneracionPresupuesto_Linea_P10.AreaIndex = 0
        Me.fieldGeneracionPresupuesto_Linea_P10.Caption = "GeneracionPresupuesto_Linea_P10"
        Me.fieldGeneracionPresupuesto_Linea_P10.FieldName = "linea"
        Me.fieldGeneracionPresupuesto_Linea_P10.Name = "fieldGeneracionPresupuesto_Linea_P10"
        '
        'fieldciudad_P10
        '
        Me.fieldciudad_P10.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldciudad_P10.AreaIndex = 1
        Me.fieldciudad_P10.Caption = "ciudad_P10"
        Me.fieldciudad_P10.FieldName = "ciudad"
        Me.fieldciudad_P10.Name = "fieldciudad_P10"
        '
        'fieldvalorventanetoMAT_P10
        '
        Me.fieldvalorventanetoMAT_P10.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoMAT_P10.AreaIndex = 0
        Me.fieldvalorventanetoMAT_P10.Caption = "valorventanetoMAT_P10"
        Me.fieldvalorventanetoMAT_P10.FieldName = "valor_venta_neto"
        Me.fieldvalorventanetoMAT_P10.Name = "fieldvalorventanetoMAT_P10"
        '
        'fieldvalorventanetoanteriorMAT_P10
        '
        Me.fieldvalorventanetoanteriorMAT_P10.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoanteriorMAT_P10.AreaIndex = 1
        Me.fieldvalorventanetoanteriorMAT_P10.Caption = "valorventanetoanteriorMAT_P10"
        Me.fieldvalorventanetoanteriorMAT_P10.FieldName = "valor_venta_neto_anterior"
        Me.fieldvalorventanetoanteriorMAT_P10.Name = "fieldvalorventanetoanteriorMAT_P10"
        '
        'fieldvalorplanMAT_P10
        '
        Me.fieldvalorplanMAT_P10.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorplanMAT_P10.AreaIndex = 2
        Me.fieldvalorplanMAT_P10.Caption = "valorplanMAT_P10"
        Me.fieldvalorplanMAT_P10.FieldName = "valor_plan"
        Me.fieldvalorplanMAT_P10.Name = "fieldvalorplanMAT_P10"
        '
        'calcCUMPMAT_linVTA_P10
        '
        Me.calcCUMPMAT_linVTA_P10.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMPMAT_linVTA_P10.AreaIndex = 3
        Me.calcCUMPMAT_linVTA_P10.Caption = "CUMPMAT_linVTA_P10"
        Me.calcCUMPMAT_linVTA_P10.FieldName = "valor_venta_neto"
        Me.calcCUMPMAT_linVTA_P10.Name = "calcCUMPMAT_linVTA_P10"
        Me.calcCUMPMAT_linVTA_P10.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcCRECMAT_linVTA_P10
        '
        Me.calcCRECMAT_linVTA_P10.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCRECMAT_linVTA_P10.AreaIndex = 4
        Me.calcCRECMAT_linVTA_P10.Caption = "CRECMAT_linVTA_P10"
        Me.calcCRECMAT_linVTA_P10.FieldName = "valor_venta_neto"
        Me.calcCRECMAT_linVTA_P10.Name = "calcCRECMAT_linVTA_P10"
        Me.calcCRECMAT_linVTA_P10.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'XrChart_PastelLinea10
        '
        Dim XrChart_PastelLinea10_SerieTipo_Ciudad As New DevExpress.XtraCharts.Series("SerieTipo_Ciudad", DevExpress.XtraCharts.ViewType.Pie)
        XrChart_PastelLinea10_SerieTipo_Ciudad.ArgumentDataMember = "ciudad"
        XrChart_PastelLinea10_SerieTipo_Ciudad.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_PastelLinea10.Series.Add(XrChart_PastelLinea10_SerieTipo_Ciudad)
        Me.XrChart_PastelLinea10.LocationFloat = New System.Drawing.PointF(0!, 182!)
        Me.XrChart_PastelLinea10.Name = "XrChart_PastelLinea10"
        Me.XrChart_PastelLinea10.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'XrChart_Linea10
        '
        Dim XrChart_Linea10_SerieTipo_Ciudad As New DevExpress.XtraCharts.Series("SerieTipo_Ciudad", DevExpress.XtraCharts.ViewType.Line)
        XrChart_Linea10_SerieTipo_Ciudad.ArgumentDataMember = "ciudad"
        XrChart_Linea10_SerieTipo_Ciudad.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_Linea10.Series.Add(XrChart_Linea10_SerieTipo_Ciudad)
        Me.XrChart_Linea10.LocationFloat = New System.Drawing.PointF(0!, 444!)
        Me.XrChart_Linea10.Name = "XrChart_Linea10"
        Me.XrChart_Linea10.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'GroupHeaderLinea10
        '
        Me.GroupHeaderLinea10.HeightF = 706!
        Me.GroupHeaderLinea10.Name = "GroupHeaderLinea10"
        Me.GroupHeaderLinea10.Visible = False
        '
        'GroupHeaderLinea9
        '
        Me.GroupHeaderLinea9.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid_VentaDirecta_MAT_P9, Me.XrChart_PastelLinea9, Me.XrChart_Linea9})
        '
        'XrPivotGrid_VentaDirecta_MAT_P9
        '
        Me.XrPivotGrid_VentaDirecta_MAT_P9.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldGeneracionPresupuesto_Linea_P9, Me.fieldciudad_P9, Me.fieldvalorventanetoMAT_P9, Me.fieldvalorventanetoanteriorMAT_P9, Me.fieldvalorplanMAT_P9, Me.calcCUMPMAT_linVTA_P9, Me.calcCRECMAT_linVTA_P9})
        Me.XrPivotGrid_VentaDirecta_MAT_P9.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGrid_VentaDirecta_MAT_P9.Name = "XrPivotGrid_VentaDirecta_MAT_P9"
        Me.XrPivotGrid_VentaDirecta_MAT_P9.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldGeneracionPresupuesto_Linea_P9
        '
        Me.fieldGeneracionPresupuesto_Linea_P9.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldGeneracionPresupuesto_Linea_P9.AreaIndex = 0
        Me.fieldGeneracionPresupuesto_Linea_P9.Caption = "GeneracionPresupuesto_Linea_P9"
        Me.fieldGeneracionPresupuesto_Linea_P9.FieldName = "linea"
        Me.fieldGeneracionPresupuesto_Linea_P9.Name = "fieldGeneracionPresupuesto_Linea_P9"
        '
        'fieldciudad_P9
        '
        Me.fieldciudad_P9.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldciudad_P9.AreaIndex = 1
        Me.fieldciudad_P9.Caption = "ciudad_P9"
        Me.fieldciudad_P9.FieldName = "ciudad"
        Me.fieldciudad_P9.Name = "fieldciudad_P9"
        '
        'fieldvalorventanetoMAT_P9
        '
        Me.fieldvalorventanetoMAT_P9.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoMAT_P9.AreaIndex = 0
        Me.fieldvalorventanetoMAT_P9.Caption = "valorventanetoMAT_P9"
        Me.fieldvalorventanetoMAT_P9.FieldName = "valor_venta_neto"
        Me.fieldvalorventanetoMAT_P9.Name = "fieldvalorventanetoMAT_P9"
        '
        'fieldvalorventanetoanteriorMAT_P9
        '
        Me.fieldvalorventanetoanteriorMAT_P9.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoanteriorMAT_P9.AreaIndex = 1
        Me.fieldvalorventanetoanteriorMAT_P9.Caption = "valorventanetoanteriorMAT_P9"
        Me.fieldvalorventanetoanteriorMAT_P9.FieldName = "valor_venta_neto_anterior"
        Me.fieldvalorventanetoanteriorMAT_P9.Name = "fieldvalorventanetoanteriorMAT_P9"
        '
        'fieldvalorplanMAT_P9
        '
        Me.fieldvalorplanMAT_P9.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorplanMAT_P9.AreaIndex = 2
        Me.fieldvalorplanMAT_P9.Caption = "valorplanMAT_P9"
        Me.fieldvalorplanMAT_P9.FieldName = "valor_plan"
        Me.fieldvalorplanMAT_P9.Name = "fieldvalorplanMAT_P9"
        '
        'calcCUMPMAT_linVTA_P9
        '
        Me.calcCUMPMAT_linVTA_P9.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMPMAT_linVTA_P9.AreaIndex = 3
        Me.calcCUMPMAT_linVTA_P9.Caption = "CUMPMAT_linVTA_P9"
        Me.calcCUMPMAT_linVTA_P9.FieldName = "valor_venta_neto"
        Me.calcCUMPMAT_linVTA_P9.Name = "calcCUMPMAT_linVTA_P9"
        Me.calcCUMPMAT_linVTA_P9.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcCRECMAT_linVTA_P9
        '
        Me.calcCRECMAT_linVTA_P9.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCRECMAT_linVTA_P9.AreaIndex = 4
        Me.calcCRECMAT_linVTA_P9.Caption = "CRECMAT_linVTA_P9"
        Me.calcCRECMAT_linVTA_P9.FieldName = "valor_venta_neto"
        Me.calcCRECMAT_linVTA_P9.Name = "calcCRECMAT_linVTA_P9"
        Me.calcCRECMAT_linVTA_P9.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'XrChart_PastelLinea9
        '
        Dim XrChart_PastelLinea9_SerieTipo_Ciudad As New DevExpress.XtraCharts.Series("SerieTipo_Ciudad", DevExpress.XtraCharts.ViewType.Pie)
        XrChart_PastelLinea9_SerieTipo_Ciudad.ArgumentDataMember = "ciudad"
        XrChart_PastelLinea9_SerieTipo_Ciudad.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_PastelLinea9.Series.Add(XrChart_PastelLinea9_SerieTipo_Ciudad)
        Me.XrChart_PastelLinea9.LocationFloat = New System.Drawing.PointF(0!, 182!)
        Me.XrChart_PastelLinea9.Name = "XrChart_PastelLinea9"
        Me.XrChart_PastelLinea9.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'XrChart_Linea9
        '
        Dim XrChart_Linea9_SerieTipo_Ciudad As New DevExpress.XtraCharts.Series("SerieTipo_Ciudad", DevExpress.XtraCharts.ViewType.Line)
        XrChart_Linea9_SerieTipo_Ciudad.ArgumentDataMember = "ciudad"
        XrChart_Linea9_SerieTipo_Ciudad.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_Linea9.Series.Add(XrChart_Linea9_SerieTipo_Ciudad)
        Me.XrChart_Linea9.LocationFloat = New System.Drawing.PointF(0!, 444!)
        Me.XrChart_Linea9.Name = "XrChart_Linea9"
        Me.XrChart_Linea9.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'GroupHeaderLinea9
        '
        Me.GroupHeaderLinea9.HeightF = 706!
        Me.GroupHeaderLinea9.Name = "GroupHeaderLinea9"
        Me.GroupHeaderLinea9.Visible = False
        '
        'GroupHeaderLinea8
        '
        Me.GroupHeaderLinea8.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid_VentaDirecta_MAT_P8, Me.XrChart_PastelLinea8, Me.XrChart_Linea8})
        '
        'XrPivotGrid_VentaDirecta_MAT_P8
        '
        Me.XrPivotGrid_VentaDirecta_MAT_P8.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldGeneracionPresupuesto_Linea_P8, Me.fieldciudad_P8, Me.fieldvalorventanetoMAT_P8, Me.fieldvalorventanetoanteriorMAT_P8, Me.fieldvalorplanMAT_P8, Me.calcCUMPMAT_linVTA_P8, Me.calcCRECMAT_linVTA_P8})
        Me.XrPivotGrid_VentaDirecta_MAT_P8.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGrid_VentaDirecta_MAT_P8.Name = "XrPivotGrid_VentaDirecta_MAT_P8"
        Me.XrPivotGrid_VentaDirecta_MAT_P8.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldGeneracionPresupuesto_Linea_P8
        '
        Me.fieldGeneracionPresupuesto_Linea_P8.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldGeneracionPresupuesto_Linea_P8.AreaIndex = 0
        Me.fieldGeneracionPresupuesto_Linea_P8.Caption = "GeneracionPresupuesto_Linea_P8"
        Me.fieldGeneracionPresupuesto_Linea_P8.FieldName = "linea"
        Me.fieldGeneracionPresupuesto_Linea_P8.Name = "fieldGeneracionPresupuesto_Linea_P8"
        '
        'fieldciudad_P8
        '
        Me.fieldciudad_P8.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldciudad_P8.AreaIndex = 1
        Me.fieldciudad_P8.Caption = "ciudad_P8"
        Me.fieldciudad_P8.FieldName = "ciudad"
        Me.fieldciudad_P8.Name = "fieldciudad_P8"
        '
        'fieldvalorventanetoMAT_P8
        '
        Me.fieldvalorventanetoMAT_P8.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoMAT_P8.AreaIndex = 0
        Me.fieldvalorventanetoMAT_P8.Caption = "valorventanetoMAT_P8"
        Me.fieldvalorventanetoMAT_P8.FieldName = "valor_venta_neto"
        Me.fieldvalorventanetoMAT_P8.Name = "fieldvalorventanetoMAT_P8"
        '
        'fieldvalorventanetoanteriorMAT_P8
        '
        Me.fieldvalorventanetoanteriorMAT_P8.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoanteriorMAT_P8.AreaIndex = 1
        Me.fieldvalorventanetoanteriorMAT_P8.Caption = "valorventanetoanteriorMAT_P8"
        Me.fieldvalorventanetoanteriorMAT_P8.FieldName = "valor_venta_neto_anterior"
        Me.fieldvalorventanetoanteriorMAT_P8.Name = "fieldvalorventanetoanteriorMAT_P8"
        '
        'fieldvalorplanMAT_P8
        '
        Me.fieldvalorplanMAT_P8.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorplanMAT_P8.AreaIndex = 2
        Me.fieldvalorplanMAT_P8.Caption = "valorplanMAT_P8"
        Me.fieldvalorplanMAT_P8.FieldName = "valor_plan"
        Me.fieldvalorplanMAT_P8.Name = "fieldvalorplanMAT_P8"
        '
        'calcCUMPMAT_linVTA_P8
        '
        Me.calcCUMPMAT_linVTA_P8.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMPMAT_linVTA_P8.AreaIndex = 3
        Me.calcCUMPMAT_linVTA_P8.Caption = "CUMPMAT_linVTA_P8"
        Me.calcCUMPMAT_linVTA_P8.FieldName = "valor_venta_neto"
        Me.calcCUMPMAT_linVTA_P8.Name = "calcCUMPMAT_linVTA_P8"
        Me.calcCUMPMAT_linVTA_P8.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcCRECMAT_linVTA_P8
        '
        Me.calcCRECMAT_linVTA_P8.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCRECMAT_linVTA_P8.AreaIndex = 4
        Me.calcCRECMAT_linVTA_P8.Caption = "CRECMAT_linVTA_P8"
        Me.calcCRECMAT_linVTA_P8.FieldName = "valor_venta_neto"
        Me.calcCRECMAT_linVTA_P8.Name = "calcCRECMAT_linVTA_P8"
        Me.calcCRECMAT_linVTA_P8.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'XrChart_PastelLinea8
        '
        Dim XrChart_PastelLinea8_SerieTipo_Ciudad As New DevExpress.XtraCharts.Series("SerieTipo_Ciudad", DevExpress.XtraCharts.ViewType.Pie)
        XrChart_PastelLinea8_SerieTipo_Ciudad.ArgumentDataMember = "ciudad"
        XrChart_PastelLinea8_SerieTipo_Ciudad.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_PastelLinea8.Series.Add(XrChart_PastelLinea8_SerieTipo_Ciudad)
        Me.XrChart_PastelLinea8.LocationFloat = New System.Drawing.PointF(0!, 182!)
        Me.XrChart_PastelLinea8.Name = "XrChart_PastelLinea8"
        Me.XrChart_PastelLinea8.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'XrChart_Linea8
        '
        Dim XrChart_Linea8_SerieTipo_Ciudad As New DevExpress.XtraCharts.Series("SerieTipo_Ciudad", DevExpress.XtraCharts.ViewType.Line)
        XrChart_Linea8_SerieTipo_Ciudad.ArgumentDataMember = "ciudad"
        XrChart_Linea8_SerieTipo_Ciudad.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_Linea8.Series.Add(XrChart_Linea8_SerieTipo_Ciudad)
        Me.XrChart_Linea8.LocationFloat = New System.Drawing.PointF(0!, 444!)
        Me.XrChart_Linea8.Name = "XrChart_Linea8"
        Me.XrChart_Linea8.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'GroupHeaderLinea8
        '
        Me.GroupHeaderLinea8.HeightF = 706!
        Me.GroupHeaderLinea8.Name = "GroupHeaderLinea8"
        Me.GroupHeaderLinea8.Visible = False
        '
        'GroupHeaderLinea7
        '
        Me.GroupHeaderLinea7.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid_VentaDirecta_MAT_P7, Me.XrChart_PastelLinea7, Me.XrChart_Linea7})
        '
        'XrPivotGrid_VentaDirecta_MAT_P7
        '
        Me.XrPivotGrid_VentaDirecta_MAT_P7.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldGeneracionPresupuesto_Linea_P7, Me.fieldciudad_P7, Me.fieldvalorventanetoMAT_P7, Me.fieldvalorventanetoanteriorMAT_P7, Me.fieldvalorplanMAT_P7, Me.calcCUMPMAT_linVTA_P7, Me.calcCRECMAT_linVTA_P7})
        Me.XrPivotGrid_VentaDirecta_MAT_P7.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGrid_VentaDirecta_MAT_P7.Name = "XrPivotGrid_VentaDirecta_MAT_P7"
        Me.XrPivotGrid_VentaDirecta_MAT_P7.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldGeneracionPresupuesto_Linea_P7
        '
        Me.fieldGeneracionPresupuesto_Linea_P7.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldGeneracionPresupuesto_Linea_P7.AreaIndex = 0
        Me.fieldGeneracionPresupuesto_Linea_P7.Caption = "GeneracionPresupuesto_Linea_P7"
        Me.fieldGeneracionPresupuesto_Linea_P7.FieldName = "linea"
        Me.fieldGeneracionPresupuesto_Linea_P7.Name = "fieldGeneracionPresupuesto_Linea_P7"
        '
        'fieldciudad_P7
        '
        Me.fieldciudad_P7.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldciudad_P7.AreaIndex = 1
        Me.fieldciudad_P7.Caption = "ciudad_P7"
        Me.fieldciudad_P7.FieldName = "ciudad"
        Me.fieldciudad_P7.Name = "fieldciudad_P7"
        '
        'fieldvalorventanetoMAT_P7
        '
        Me.fieldvalorventanetoMAT_P7.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoMAT_P7.AreaIndex = 0
        Me.fieldvalorventanetoMAT_P7.Caption = "valorventanetoMAT_P7"
        Me.fieldvalorventanetoMAT_P7.FieldName = "valor_venta_neto"
        Me.fieldvalorventanetoMAT_P7.Name = "fieldvalorventanetoMAT_P7"
        '
        'fieldvalorventanetoanteriorMAT_P7
        '
        Me.fieldvalorventanetoanteriorMAT_P7.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoanteriorMAT_P7.AreaIndex = 1
        Me.fieldvalorventanetoanteriorMAT_P7.Caption = "valorventanetoanteriorMAT_P7"
        Me.fieldvalorventanetoanteriorMAT_P7.FieldName = "valor_venta_neto_anterior"
        Me.fieldvalorventanetoanteriorMAT_P7.Name = "fieldvalorventanetoanteriorMAT_P7"
        '
        'fieldvalorplanMAT_P7
        '
        Me.fieldvalorplanMAT_P7.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorplanMAT_P7.AreaIndex = 2
        Me.fieldvalorplanMAT_P7.Caption = "valorplanMAT_P7"
        Me.fieldvalorplanMAT_P7.FieldName = "valor_plan"
        Me.fieldvalorplanMAT_P7.Name = "fieldvalorplanMAT_P7"
        '
        'calcCUMPMAT_linVTA_P7
        '
        Me.calcCUMPMAT_linVTA_P7.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMPMAT_linVTA_P7.AreaIndex = 3
        Me.calcCUMPMAT_linVTA_P7.Caption = "CUMPMAT_linVTA_P7"
        Me.calcCUMPMAT_linVTA_P7.FieldName = "valor_venta_neto"
        Me.calcCUMPMAT_linVTA_P7.Name = "calcCUMPMAT_linVTA_P7"
        Me.calcCUMPMAT_linVTA_P7.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcCRECMAT_linVTA_P7
        '
        Me.calcCRECMAT_linVTA_P7.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCRECMAT_linVTA_P7.AreaIndex = 4
        Me.calcCRECMAT_linVTA_P7.Caption = "CRECMAT_linVTA_P7"
        Me.calcCRECMAT_linVTA_P7.FieldName = "valor_venta_neto"
        Me.calcCRECMAT_linVTA_P7.Name = "calcCRECMAT_linVTA_P7"
        Me.calcCRECMAT_linVTA_P7.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'XrChart_PastelLinea7
        '
        Dim XrChart_PastelLinea7_SerieTipo_Ciudad As New DevExpress.XtraCharts.Series("SerieTipo_Ciudad", DevExpress.XtraCharts.ViewType.Pie)
        XrChart_PastelLinea7_SerieTipo_Ciudad.ArgumentDataMember = "ciudad"
        XrChart_PastelLinea7_SerieTipo_Ciudad.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_PastelLinea7.Series.Add(XrChart_PastelLinea7_SerieTipo_Ciudad)
        Me.XrChart_PastelLinea7.LocationFloat = New System.Drawing.PointF(0!, 182!)
        Me.XrChart_PastelLinea7.Name = "XrChart_PastelLinea7"
        Me.XrChart_PastelLinea7.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'XrChart_Linea7
        '
        Dim XrChart_Linea7_SerieTipo_Ciudad As New DevExpress.XtraCharts.Series("SerieTipo_Ciudad", DevExpress.XtraCharts.ViewType.Line)
        XrChart_Linea7_SerieTipo_Ciudad.ArgumentDataMember = "ciudad"
        XrChart_Linea7_SerieTipo_Ciudad.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_Linea7.Series.Add(XrChart_Linea7_SerieTipo_Ciudad)
        Me.XrChart_Linea7.LocationFloat = New System.Drawing.PointF(0!, 444!)
        Me.XrChart_Linea7.Name = "XrChart_Linea7"
        Me.XrChart_Linea7.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'GroupHeaderLinea7
        '
        Me.GroupHeaderLinea7.HeightF = 706!
        Me.GroupHeaderLinea7.Name = "GroupHeaderLinea7"
        Me.GroupHeaderLinea7.Visible = False
        '
        'GroupHeaderLinea6
        '
        Me.GroupHeaderLinea6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid_VentaDirecta_MAT_P6, Me.XrChart_PastelLinea6, Me.XrChart_Linea6})
        '
        'XrPivotGrid_VentaDirecta_MAT_P6
        '
        Me.XrPivotGrid_VentaDirecta_MAT_P6.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldGeneracionPresupuesto_Linea_P6, Me.fieldciudad_P6, Me.fieldvalorventanetoMAT_P6, Me.fieldvalorventanetoanteriorMAT_P6, Me.fieldvalorplanMAT_P6, Me.calcCUMPMAT_linVTA_P6, Me.calcCRECMAT_linVTA_P6})
        Me.XrPivotGrid_VentaDirecta_MAT_P6.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGrid_VentaDirecta_MAT_P6.Name = "XrPivotGrid_VentaDirecta_MAT_P6"
        Me.XrPivotGrid_VentaDirecta_MAT_P6.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldGeneracionPresupuesto_Linea_P6
        '
        Me.fieldGeneracionPresupuesto_Linea_P6.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldGeneracionPresupuesto_Linea_P6.AreaIndex = 0
        Me.fieldGeneracionPresupuesto_Linea_P6.Caption = "GeneracionPresupuesto_Linea_P6"
        Me.fieldGeneracionPresupuesto_Linea_P6.FieldName = "linea"
        Me.fieldGeneracionPresupuesto_Linea_P6.Name = "fieldGeneracionPresupuesto_Linea_P6"
        '
        'fieldciudad_P6
        '
        Me.fieldciudad_P6.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldciudad_P6.AreaIndex = 1
        Me.fieldciudad_P6.Caption = "ciudad_P6"
        Me.fieldciudad_P6.FieldName = "ciudad"
        Me.fieldciudad_P6.Name = "fieldciudad_P6"
        '
        'fieldvalorventanetoMAT_P6
        '
        Me.fieldvalorventanetoMAT_P6.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoMAT_P6.AreaIndex = 0
        Me.fieldvalorventanetoMAT_P6.Caption = "valorventanetoMAT_P6"
        Me.fieldvalorventanetoMAT_P6.FieldName = "valor_venta_neto"
        Me.fieldvalorventanetoMAT_P6.Name = "fieldvalorventanetoMAT_P6"
        '
        'fieldvalorventanetoanteriorMAT_P6
        '
        Me.fieldvalorventanetoanteriorMAT_P6.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoanteriorMAT_P6.AreaIndex = 1
        Me.fieldvalorventanetoanteriorMAT_P6.Caption = "valorventanetoanteriorMAT_P6"
        Me.fieldvalorventanetoanteriorMAT_P6.FieldName = "valor_venta_neto_anterior"
        Me.fieldvalorventanetoanteriorMAT_P6.Name = "fieldvalorventanetoanteriorMAT_P6"
        '
        'fieldvalorplanMAT_P6
        '
        Me.fieldvalorplanMAT_P6.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorplanMAT_P6.AreaIndex = 2
        Me.fieldvalorplanMAT_P6.Caption = "valorplanMAT_P6"
        Me.fieldvalorplanMAT_P6.FieldName = "valor_plan"
        Me.fieldvalorplanMAT_P6.Name = "fieldvalorplanMAT_P6"
        '
        'calcCUMPMAT_linVTA_P6
        '
        Me.calcCUMPMAT_linVTA_P6.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMPMAT_linVTA_P6.AreaIndex = 3
        Me.calcCUMPMAT_linVTA_P6.Caption = "CUMPMAT_linVTA_P6"
        Me.calcCUMPMAT_linVTA_P6.FieldName = "valor_venta_neto"
        Me.calcCUMPMAT_linVTA_P6.Name = "calcCUMPMAT_linVTA_P6"
        Me.calcCUMPMAT_linVTA_P6.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcCRECMAT_linVTA_P6
        '
        Me.calcCRECMAT_linVTA_P6.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCRECMAT_linVTA_P6.AreaIndex = 4
        Me.calcCRECMAT_linVTA_P6.Caption = "CRECMAT_linVTA_P6"
        Me.calcCRECMAT_linVTA_P6.FieldName = "valor_venta_neto"
        Me.calcCRECMAT_linVTA_P6.Name = "calcCRECMAT_linVTA_P6"
        Me.calcCRECMAT_linVTA_P6.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'XrChart_PastelLinea6
        '
        Dim XrChart_PastelLinea6_SerieTipo_Ciudad As New DevExpress.XtraCharts.Series("SerieTipo_Ciudad", DevExpress.XtraCharts.ViewType.Pie)
        XrChart_PastelLinea6_SerieTipo_Ciudad.ArgumentDataMember = "ciudad"
        XrChart_PastelLinea6_SerieTipo_Ciudad.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_PastelLinea6.Series.Add(XrChart_PastelLinea6_SerieTipo_Ciudad)
        Me.XrChart_PastelLinea6.LocationFloat = New System.Drawing.PointF(0!, 182!)
        Me.XrChart_PastelLinea6.Name = "XrChart_PastelLinea6"
        Me.XrChart_PastelLinea6.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'XrChart_Linea6
        '
        Dim XrChart_Linea6_SerieTipo_Ciudad As New DevExpress.XtraCharts.Series("SerieTipo_Ciudad", DevExpress.XtraCharts.ViewType.Line)
        XrChart_Linea6_SerieTipo_Ciudad.ArgumentDataMember = "ciudad"
        XrChart_Linea6_SerieTipo_Ciudad.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_Linea6.Series.Add(XrChart_Linea6_SerieTipo_Ciudad)
        Me.XrChart_Linea6.LocationFloat = New System.Drawing.PointF(0!, 444!)
        Me.XrChart_Linea6.Name = "XrChart_Linea6"
        Me.XrChart_Linea6.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'GroupHeaderLinea6
        '
        Me.GroupHeaderLinea6.HeightF = 706!
        Me.GroupHeaderLinea6.Name = "GroupHeaderLinea6"
        Me.GroupHeaderLinea6.Visible = False
        '
        'GroupHeaderLinea5
        '
        Me.GroupHeaderLinea5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid_VentaDirecta_MAT_P5, Me.XrChart_PastelLinea5, Me.XrChart_Linea5})
        '
        'XrPivotGrid_VentaDirecta_MAT_P5
        '
        Me.XrPivotGrid_VentaDirecta_MAT_P5.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldGeneracionPresupuesto_Linea_P5, Me.fieldciudad_P5, Me.fieldvalorventanetoMAT_P5, Me.fieldvalorventanetoanteriorMAT_P5, Me.fieldvalorplanMAT_P5, Me.calcCUMPMAT_linVTA_P5, Me.calcCRECMAT_linVTA_P5})
        Me.XrPivotGrid_VentaDirecta_MAT_P5.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGrid_VentaDirecta_MAT_P5.Name = "XrPivotGrid_VentaDirecta_MAT_P5"
        Me.XrPivotGrid_VentaDirecta_MAT_P5.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldGeneracionPresupuesto_Linea_P5
        '
        Me.fieldGeneracionPresupuesto_Linea_P5.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldGeneracionPresupuesto_Linea_P5.AreaIndex = 0
        Me.fieldGeneracionPresupuesto_Linea_P5.Caption = "GeneracionPresupuesto_Linea_P5"
        Me.fieldGeneracionPresupuesto_Linea_P5.FieldName = "linea"
        Me.fieldGeneracionPresupuesto_Linea_P5.Name = "fieldGeneracionPresupuesto_Linea_P5"
        '
        'fieldciudad_P5
        '
        Me.fieldciudad_P5.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldciudad_P5.AreaIndex = 1
        Me.fieldciudad_P5.Caption = "ciudad_P5"
        Me.fieldciudad_P5.FieldName = "ciudad"
        Me.fieldciudad_P5.Name = "fieldciudad_P5"
        '
        'fieldvalorventanetoMAT_P5
        '
        Me.fieldvalorventanetoMAT_P5.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoMAT_P5.AreaIndex = 0
        Me.fieldvalorventanetoMAT_P5.Caption = "valorventanetoMAT_P5"
        Me.fieldvalorventanetoMAT_P5.FieldName = "valor_venta_neto"
        Me.fieldvalorventanetoMAT_P5.Name = "fieldvalorventanetoMAT_P5"
        '
        'fieldvalorventanetoanteriorMAT_P5
        '
        Me.fieldvalorventanetoanteriorMAT_P5.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoanteriorMAT_P5.AreaIndex = 1
        Me.fieldvalorventanetoanteriorMAT_P5.Caption = "valorventanetoanteriorMAT_P5"
        Me.fieldvalorventanetoanteriorMAT_P5.FieldName = "valor_venta_neto_anterior"
        Me.fieldvalorventanetoanteriorMAT_P5.Name = "fieldvalorventanetoanteriorMAT_P5"
        '
        'fieldvalorplanMAT_P5
        '
        Me.fieldvalorplanMAT_P5.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorplanMAT_P5.AreaIndex = 2
        Me.fieldvalorplanMAT_P5.Caption = "valorplanMAT_P5"
        Me.fieldvalorplanMAT_P5.FieldName = "valor_plan"
        Me.fieldvalorplanMAT_P5.Name = "fieldvalorplanMAT_P5"
        '
        'calcCUMPMAT_linVTA_P5
        '
        Me.calcCUMPMAT_linVTA_P5.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMPMAT_linVTA_P5.AreaIndex = 3
        Me.calcCUMPMAT_linVTA_P5.Caption = "CUMPMAT_linVTA_P5"
        Me.calcCUMPMAT_linVTA_P5.FieldName = "valor_venta_neto"
        Me.calcCUMPMAT_linVTA_P5.Name = "calcCUMPMAT_linVTA_P5"
        Me.calcCUMPMAT_linVTA_P5.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcCRECMAT_linVTA_P5
        '
        Me.calcCRECMAT_linVTA_P5.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCRECMAT_linVTA_P5.AreaIndex = 4
        Me.calcCRECMAT_linVTA_P5.Caption = "CRECMAT_linVTA_P5"
        Me.calcCRECMAT_linVTA_P5.FieldName = "valor_venta_neto"
        Me.calcCRECMAT_linVTA_P5.Name = "calcCRECMAT_linVTA_P5"
        Me.calcCRECMAT_linVTA_P5.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'XrChart_PastelLinea5
        '
        Dim XrChart_PastelLinea5_SerieTipo_Ciudad As New DevExpress.XtraCharts.Series("SerieTipo_Ciudad", DevExpress.XtraCharts.ViewType.Pie)
        XrChart_PastelLinea5_SerieTipo_Ciudad.ArgumentDataMember = "ciudad"
        XrChart_PastelLinea5_SerieTipo_Ciudad.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_PastelLinea5.Series.Add(XrChart_PastelLinea5_SerieTipo_Ciudad)
        Me.XrChart_PastelLinea5.LocationFloat = New System.Drawing.PointF(0!, 182!)
        Me.XrChart_PastelLinea5.Name = "XrChart_PastelLinea5"
        Me.XrChart_PastelLinea5.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'XrChart_Linea5
        '
        Dim XrChart_Linea5_SerieTipo_Ciudad As New DevExpress.XtraCharts.Series("SerieTipo_Ciudad", DevExpress.XtraCharts.ViewType.Line)
        XrChart_Linea5_SerieTipo_Ciudad.ArgumentDataMember = "ciudad"
        XrChart_Linea5_SerieTipo_Ciudad.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_Linea5.Series.Add(XrChart_Linea5_SerieTipo_Ciudad)
        Me.XrChart_Linea5.LocationFloat = New System.Drawing.PointF(0!, 444!)
        Me.XrChart_Linea5.Name = "XrChart_Linea5"
        Me.XrChart_Linea5.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'GroupHeaderLinea5
        '
        Me.GroupHeaderLinea5.HeightF = 706!
        Me.GroupHeaderLinea5.Name = "GroupHeaderLinea5"
        Me.GroupHeaderLinea5.Visible = False
        '
        'GroupHeaderLinea4
        '
        Me.GroupHeaderLinea4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid_VentaDirecta_MAT_P4, Me.XrChart_PastelLinea4, Me.XrChart_Linea4})
        '
        'XrPivotGrid_VentaDirecta_MAT_P4
        '
        Me.XrPivotGrid_VentaDirecta_MAT_P4.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldGeneracionPresupuesto_Linea_P4, Me.fieldciudad_P4, Me.fieldvalorventanetoMAT_P4, Me.fieldvalorventanetoanteriorMAT_P4, Me.fieldvalorplanMAT_P4, Me.calcCUMPMAT_linVTA_P4, Me.calcCRECMAT_linVTA_P4, Me.fieldfechaord_mesVTA, Me.fieldanio_mesVTA, Me.fieldmes_mesVTA, Me.fieldregion_mesVTA, Me.fieldGeneracionPresupuesto_Linea_mesVTA, Me.fieldproducto_mesVTA, Me.fieldPLAN_mesVTA, Me.fieldPLANMES_mesVTA, Me.fieldVENTA_mesVTA, Me.fieldVENTAMES_mesVTA, Me.calcCUMP_mesVTA, Me.calcCUMPmes_mesVTA, Me.fieldtiposerie3})
        Me.XrPivotGrid_VentaDirecta_MAT_P4.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGrid_VentaDirecta_MAT_P4.Name = "XrPivotGrid_VentaDirecta_MAT_P4"
        Me.XrPivotGrid_VentaDirecta_MAT_P4.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldGeneracionPresupuesto_Linea_P4
        '
        Me.fieldGeneracionPresupuesto_Linea_P4.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldGeneracionPresupuesto_Linea_P4.AreaIndex = 0
        Me.fieldGeneracionPresupuesto_Linea_P4.Caption = "GeneracionPresupuesto_Linea_P4"
        Me.fieldGeneracionPresupuesto_Linea_P4.FieldName = "linea"
        Me.fieldGeneracionPresupuesto_Linea_P4.Name = "fieldGeneracionPresupuesto_Linea_P4"
        '
        'fieldciudad_P4
        '
        Me.fieldciudad_P4.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldciudad_P4.AreaIndex = 1
        Me.fieldciudad_P4.Caption = "ciudad_P4"
        Me.fieldciudad_P4.FieldName = "ciudad"
        Me.fieldciudad_P4.Name = "fieldciudad_P4"
        '
        'fieldvalorventanetoMAT_P4
        '
        Me.fieldvalorventanetoMAT_P4.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoMAT_P4.AreaIndex = 0
        Me.fieldvalorventanetoMAT_P4.Caption = "valorventanetoMAT_P4"
        Me.fieldvalorventanetoMAT_P4.FieldName = "valor_venta_neto"
        Me.fieldvalorventanetoMAT_P4.Name = "fieldvalorventanetoMAT_P4"
        '
        'fieldvalorventanetoanteriorMAT_P4
        '
        Me.fieldvalorventanetoanteriorMAT_P4.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoanteriorMAT_P4.AreaIndex = 1
        Me.fieldvalorventanetoanteriorMAT_P4.Caption = "valorventanetoanteriorMAT_P4"
        Me.fieldvalorventanetoanteriorMAT_P4.FieldName = "valor_venta_neto_anterior"
        Me.fieldvalorventanetoanteriorMAT_P4.Name = "fieldvalorventanetoanteriorMAT_P4"
        '
        'fieldvalorplanMAT_P4
        '
        Me.fieldvalorplanMAT_P4.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorplanMAT_P4.AreaIndex = 2
        Me.fieldvalorplanMAT_P4.Caption = "valorplanMAT_P4"
        Me.fieldvalorplanMAT_P4.FieldName = "valor_plan"
        Me.fieldvalorplanMAT_P4.Name = "fieldvalorplanMAT_P4"
        '
        'calcCUMPMAT_linVTA_P4
        '
        Me.calcCUMPMAT_linVTA_P4.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMPMAT_linVTA_P4.AreaIndex = 3
        Me.calcCUMPMAT_linVTA_P4.Caption = "CUMPMAT_linVTA_P4"
        Me.calcCUMPMAT_linVTA_P4.FieldName = "valor_venta_neto"
        Me.calcCUMPMAT_linVTA_P4.Name = "calcCUMPMAT_linVTA_P4"
        Me.calcCUMPMAT_linVTA_P4.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcCRECMAT_linVTA_P4
        '
        Me.calcCRECMAT_linVTA_P4.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCRECMAT_linVTA_P4.AreaIndex = 4
        Me.calcCRECMAT_linVTA_P4.Caption = "CRECMAT_linVTA_P4"
        Me.calcCRECMAT_linVTA_P4.FieldName = "valor_venta_neto"
        Me.calcCRECMAT_linVTA_P4.Name = "calcCRECMAT_linVTA_P4"
        Me.calcCRECMAT_linVTA_P4.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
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
        Me.fieldregion_mesVTA.AreaIndex = 2
        Me.fieldregion_mesVTA.Caption = "region_mesVTA"
        Me.fieldregion_mesVTA.FieldName = "region"
        Me.fieldregion_mesVTA.Name = "fieldregion_mesVTA"
        '
        'fieldGeneracionPresupuesto_Linea_mesVTA
        '
        Me.fieldGeneracionPresupuesto_Linea_mesVTA.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldGeneracionPresupuesto_Linea_mesVTA.AreaIndex = 3
        Me.fieldGeneracionPresupuesto_Linea_mesVTA.Caption = "GeneracionPresupuesto_Linea_mesVTA"
        Me.fieldGeneracionPresupuesto_Linea_mesVTA.FieldName = "linea"
        Me.fieldGeneracionPresupuesto_Linea_mesVTA.Name = "fieldGeneracionPresupuesto_Linea_mesVTA"
        '
        'fieldproducto_mesVTA
        '
        Me.fieldproducto_mesVTA.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldproducto_mesVTA.AreaIndex = 4
        Me.fieldproducto_mesVTA.Caption = "producto_mesVTA"
        Me.fieldproducto_mesVTA.FieldName = "producto"
        Me.fieldproducto_mesVTA.Name = "fieldproducto_mesVTA"
        '
        'fieldPLAN_mesVTA
        '
        Me.fieldPLAN_mesVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldPLAN_mesVTA.AreaIndex = 5
        Me.fieldPLAN_mesVTA.Caption = "PLAN_mesVTA"
        Me.fieldPLAN_mesVTA.FieldName = "valor_plan_mtd"
        Me.fieldPLAN_mesVTA.Name = "fieldPLAN_mesVTA"
        '
        'fieldPLANMES_mesVTA
        '
        Me.fieldPLANMES_mesVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldPLANMES_mesVTA.AreaIndex = 6
        Me.fieldPLANMES_mesVTA.Caption = "PLANMES_mesVTA"
        Me.fieldPLANMES_mesVTA.FieldName = "valor_plan_mtd"
        Me.fieldPLANMES_mesVTA.Name = "fieldPLANMES_mesVTA"
        '
        'fieldVENTA_mesVTA
        '
        Me.fieldVENTA_mesVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldVENTA_mesVTA.AreaIndex = 7
        Me.fieldVENTA_mesVTA.Caption = "VENTA_mesVTA"
        Me.fieldVENTA_mesVTA.FieldName = "valor_venta_neto_mtd"
        Me.fieldVENTA_mesVTA.Name = "fieldVENTA_mesVTA"
        '
        'fieldVENTAMES_mesVTA
        '
        Me.fieldVENTAMES_mesVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldVENTAMES_mesVTA.AreaIndex = 8
        Me.fieldVENTAMES_mesVTA.Caption = "VENTAMES_mesVTA"
        Me.fieldVENTAMES_mesVTA.FieldName = "valor_venta_neto_mtd"
        Me.fieldVENTAMES_mesVTA.Name = "fieldVENTAMES_mesVTA"
        '
        'calcCUMP_mesVTA
        '
        Me.calcCUMP_mesVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMP_mesVTA.AreaIndex = 9
        Me.calcCUMP_mesVTA.Caption = "CUMP_mesVTA"
        Me.calcCUMP_mesVTA.FieldName = "valor_venta_neto_mtd"
        Me.calcCUMP_mesVTA.Name = "calcCUMP_mesVTA"
        Me.calcCUMP_mesVTA.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcCUMPmes_mesVTA
        '
        Me.calcCUMPmes_mesVTA.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMPmes_mesVTA.AreaIndex = 10
        Me.calcCUMPmes_mesVTA.Caption = "CUMPmes_mesVTA"
        Me.calcCUMPmes_mesVTA.FieldName = "valor_venta_neto_mtd"
        Me.calcCUMPmes_mesVTA.Name = "calcCUMPmes_mesVTA"
        Me.calcCUMPmes_mesVTA.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'fieldtiposerie3
        '
        Me.fieldtiposerie3.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldtiposerie3.AreaIndex = 3
        Me.fieldtiposerie3.Caption = "tiposerie3"
        Me.fieldtiposerie3.FieldName = "periodo"
        Me.fieldtiposerie3.Name = "fieldtiposerie3"
        '
        'XrChart_PastelLinea4
        '
        Dim XrChart_PastelLinea4_SerieTipo_Ciudad As New DevExpress.XtraCharts.Series("SerieTipo_Ciudad", DevExpress.XtraCharts.ViewType.Pie)
        XrChart_PastelLinea4_SerieTipo_Ciudad.ArgumentDataMember = "ciudad"
        XrChart_PastelLinea4_SerieTipo_Ciudad.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_PastelLinea4.Series.Add(XrChart_PastelLinea4_SerieTipo_Ciudad)
        Me.XrChart_PastelLinea4.LocationFloat = New System.Drawing.PointF(0!, 182!)
        Me.XrChart_PastelLinea4.Name = "XrChart_PastelLinea4"
        Me.XrChart_PastelLinea4.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'XrChart_Linea4
        '
        Dim XrChart_Linea4_SerieTipo_Ciudad As New DevExpress.XtraCharts.Series("SerieTipo_Ciudad", DevExpress.XtraCharts.ViewType.Line)
        XrChart_Linea4_SerieTipo_Ciudad.ArgumentDataMember = "ciudad"
        XrChart_Linea4_SerieTipo_Ciudad.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_Linea4.Series.Add(XrChart_Linea4_SerieTipo_Ciudad)
        Me.XrChart_Linea4.LocationFloat = New System.Drawing.PointF(0!, 444!)
        Me.XrChart_Linea4.Name = "XrChart_Linea4"
        Me.XrChart_Linea4.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'GroupHeaderLinea4
        '
        Me.GroupHeaderLinea4.HeightF = 706!
        Me.GroupHeaderLinea4.Name = "GroupHeaderLinea4"
        Me.GroupHeaderLinea4.Visible = False
        '
        'GroupHeaderLinea3
        '
        Me.GroupHeaderLinea3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid_VentaDirecta_MAT_P3, Me.XrChart_ytg, Me.XrChart_PastelLinea3, Me.XrChart_Linea3})
        '
        'XrPivotGrid_VentaDirecta_MAT_P3
        '
        Me.XrPivotGrid_VentaDirecta_MAT_P3.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldGeneracionPresupuesto_Linea_P3, Me.fieldciudad_P3, Me.fieldvalorventanetoMAT_P3, Me.fieldvalorventanetoanteriorMAT_P3, Me.fieldvalorplanMAT_P3, Me.calcCUMPMAT_linVTA_P3, Me.calcCRECMAT_linVTA_P3})
        Me.XrPivotGrid_VentaDirecta_MAT_P3.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGrid_VentaDirecta_MAT_P3.Name = "XrPivotGrid_VentaDirecta_MAT_P3"
        Me.XrPivotGrid_VentaDirecta_MAT_P3.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldGeneracionPresupuesto_Linea_P3
        '
        Me.fieldGeneracionPresupuesto_Linea_P3.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldGeneracionPresupuesto_Linea_P3.AreaIndex = 0
        Me.fieldGeneracionPresupuesto_Linea_P3.Caption = "GeneracionPresupuesto_Linea_P3"
        Me.fieldGeneracionPresupuesto_Linea_P3.FieldName = "linea"
        Me.fieldGeneracionPresupuesto_Linea_P3.Name = "fieldGeneracionPresupuesto_Linea_P3"
        '
        'fieldciudad_P3
        '
        Me.fieldciudad_P3.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldciudad_P3.AreaIndex = 1
        Me.fieldciudad_P3.Caption = "ciudad_P3"
        Me.fieldciudad_P3.FieldName = "ciudad"
        Me.fieldciudad_P3.Name = "fieldciudad_P3"
        '
        'fieldvalorventanetoMAT_P3
        '
        Me.fieldvalorventanetoMAT_P3.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoMAT_P3.AreaIndex = 0
        Me.fieldvalorventanetoMAT_P3.Caption = "valorventanetoMAT_P3"
        Me.fieldvalorventanetoMAT_P3.FieldName = "valor_venta_neto"
        Me.fieldvalorventanetoMAT_P3.Name = "fieldvalorventanetoMAT_P3"
        '
        'fieldvalorventanetoanteriorMAT_P3
        '
        Me.fieldvalorventanetoanteriorMAT_P3.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoanteriorMAT_P3.AreaIndex = 1
        Me.fieldvalorventanetoanteriorMAT_P3.Caption = "valorventanetoanteriorMAT_P3"
        Me.fieldvalorventanetoanteriorMAT_P3.FieldName = "valor_venta_neto_anterior"
        Me.fieldvalorventanetoanteriorMAT_P3.Name = "fieldvalorventanetoanteriorMAT_P3"
        '
        'fieldvalorplanMAT_P3
        '
        Me.fieldvalorplanMAT_P3.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorplanMAT_P3.AreaIndex = 2
        Me.fieldvalorplanMAT_P3.Caption = "valorplanMAT_P3"
        Me.fieldvalorplanMAT_P3.FieldName = "valor_plan"
        Me.fieldvalorplanMAT_P3.Name = "fieldvalorplanMAT_P3"
        '
        'calcCUMPMAT_linVTA_P3
        '
        Me.calcCUMPMAT_linVTA_P3.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMPMAT_linVTA_P3.AreaIndex = 3
        Me.calcCUMPMAT_linVTA_P3.Caption = "CUMPMAT_linVTA_P3"
        Me.calcCUMPMAT_linVTA_P3.FieldName = "valor_venta_neto"
        Me.calcCUMPMAT_linVTA_P3.Name = "calcCUMPMAT_linVTA_P3"
        Me.calcCUMPMAT_linVTA_P3.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcCRECMAT_linVTA_P3
        '
        Me.calcCRECMAT_linVTA_P3.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCRECMAT_linVTA_P3.AreaIndex = 4
        Me.calcCRECMAT_linVTA_P3.Caption = "CRECMAT_linVTA_P3"
        Me.calcCRECMAT_linVTA_P3.FieldName = "valor_venta_neto"
        Me.calcCRECMAT_linVTA_P3.Name = "calcCRECMAT_linVTA_P3"
        Me.calcCRECMAT_linVTA_P3.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'XrChart_ytg
        '
        Me.XrChart_ytg.LocationFloat = New System.Drawing.PointF(0!, 182!)
        Me.XrChart_ytg.Name = "XrChart_ytg"
        Me.XrChart_ytg.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'XrChart_PastelLinea3
        '
        Dim XrChart_PastelLinea3_SerieTipo_Ciudad As New DevExpress.XtraCharts.Series("SerieTipo_Ciudad", DevExpress.XtraCharts.ViewType.Pie)
        XrChart_PastelLinea3_SerieTipo_Ciudad.ArgumentDataMember = "ciudad"
        XrChart_PastelLinea3_SerieTipo_Ciudad.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_PastelLinea3.Series.Add(XrChart_PastelLinea3_SerieTipo_Ciudad)
        Me.XrChart_PastelLinea3.LocationFloat = New System.Drawing.PointF(0!, 444!)
        Me.XrChart_PastelLinea3.Name = "XrChart_PastelLinea3"
        Me.XrChart_PastelLinea3.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'XrChart_Linea3
        '
        Dim XrChart_Linea3_SerieTipo_Ciudad As New DevExpress.XtraCharts.Series("SerieTipo_Ciudad", DevExpress.XtraCharts.ViewType.Line)
        XrChart_Linea3_SerieTipo_Ciudad.ArgumentDataMember = "ciudad"
        XrChart_Linea3_SerieTipo_Ciudad.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_Linea3.Series.Add(XrChart_Linea3_SerieTipo_Ciudad)
        Me.XrChart_Linea3.LocationFloat = New System.Drawing.PointF(0!, 706!)
        Me.XrChart_Linea3.Name = "XrChart_Linea3"
        Me.XrChart_Linea3.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'GroupHeaderLinea3
        '
        Me.GroupHeaderLinea3.HeightF = 968!
        Me.GroupHeaderLinea3.Name = "GroupHeaderLinea3"
        Me.GroupHeaderLinea3.Visible = False
        '
        'GroupHeaderLinea2
        '
        Me.GroupHeaderLinea2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid_VentaDirecta_MAT_P2, Me.XrChart_PastelLinea2, Me.XrChart_Linea2})
        '
        'XrPivotGrid_VentaDirecta_MAT_P2
        '
        Me.XrPivotGrid_VentaDirecta_MAT_P2.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldvalorventanetoanteriorMAT_P2, Me.fieldvalorplanMAT_P2, Me.calcCUMPMAT_linVTA_P2, Me.calcCRECMAT_linVTA_P2, Me.fieldGeneracionPresupuesto_Linea_P2, Me.fieldciudad_P2, Me.fieldvalorventanetoMAT_P2})
        Me.XrPivotGrid_VentaDirecta_MAT_P2.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGrid_VentaDirecta_MAT_P2.Name = "XrPivotGrid_VentaDirecta_MAT_P2"
        Me.XrPivotGrid_VentaDirecta_MAT_P2.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldvalorventanetoanteriorMAT_P2
        '
        Me.fieldvalorventanetoanteriorMAT_P2.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoanteriorMAT_P2.AreaIndex = 0
        Me.fieldvalorventanetoanteriorMAT_P2.Caption = "valorventanetoanteriorMAT_P2"
        Me.fieldvalorventanetoanteriorMAT_P2.FieldName = "valor_venta_neto_anterior"
        Me.fieldvalorventanetoanteriorMAT_P2.Name = "fieldvalorventanetoanteriorMAT_P2"
        '
        'fieldvalorplanMAT_P2
        '
        Me.fieldvalorplanMAT_P2.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorplanMAT_P2.AreaIndex = 1
        Me.fieldvalorplanMAT_P2.Caption = "valorplanMAT_P2"
        Me.fieldvalorplanMAT_P2.FieldName = "valor_plan"
        Me.fieldvalorplanMAT_P2.Name = "fieldvalorplanMAT_P2"
        '
        'calcCUMPMAT_linVTA_P2
        '
        Me.calcCUMPMAT_linVTA_P2.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCUMPMAT_linVTA_P2.AreaIndex = 2
        Me.calcCUMPMAT_linVTA_P2.Caption = "CUMPMAT_linVTA_P2"
        Me.calcCUMPMAT_linVTA_P2.FieldName = "valor_venta_neto"
        Me.calcCUMPMAT_linVTA_P2.Name = "calcCUMPMAT_linVTA_P2"
        Me.calcCUMPMAT_linVTA_P2.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcCRECMAT_linVTA_P2
        '
        Me.calcCRECMAT_linVTA_P2.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcCRECMAT_linVTA_P2.AreaIndex = 3
        Me.calcCRECMAT_linVTA_P2.Caption = "CRECMAT_linVTA_P2"
        Me.calcCRECMAT_linVTA_P2.FieldName = "valor_venta_neto"
        Me.calcCRECMAT_linVTA_P2.Name = "calcCRECMAT_linVTA_P2"
        Me.calcCRECMAT_linVTA_P2.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'fieldGeneracionPresupuesto_Linea_P2
        '
        Me.fieldGeneracionPresupuesto_Linea_P2.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldGeneracionPresupuesto_Linea_P2.AreaIndex = 0
        Me.fieldGeneracionPresupuesto_Linea_P2.Caption = "GeneracionPresupuesto_Linea_P2"
        Me.fieldGeneracionPresupuesto_Linea_P2.FieldName = "linea"
        Me.fieldGeneracionPresupuesto_Linea_P2.Name = "fieldGeneracionPresupuesto_Linea_P2"
        '
        'fieldciudad_P2
        '
        Me.fieldciudad_P2.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldciudad_P2.AreaIndex = 1
        Me.fieldciudad_P2.Caption = "ciudad_P2"
        Me.fieldciudad_P2.FieldName = "ciudad"
        Me.fieldciudad_P2.Name = "fieldciudad_P2"
        '
        'fieldvalorventanetoMAT_P2
        '
        Me.fieldvalorventanetoMAT_P2.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoMAT_P2.AreaIndex = 4
        Me.fieldvalorventanetoMAT_P2.Caption = "valorventanetoMAT_P2"
        Me.fieldvalorventanetoMAT_P2.FieldName = "valor_venta_neto"
        Me.fieldvalorventanetoMAT_P2.Name = "fieldvalorventanetoMAT_P2"
        '
        'XrChart_PastelLinea2
        '
        Dim XrChart_PastelLinea2_SerieTipo_Ciudad As New DevExpress.XtraCharts.Series("SerieTipo_Ciudad", DevExpress.XtraCharts.ViewType.Pie)
        XrChart_PastelLinea2_SerieTipo_Ciudad.ArgumentDataMember = "ciudad"
        XrChart_PastelLinea2_SerieTipo_Ciudad.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_PastelLinea2.Series.Add(XrChart_PastelLinea2_SerieTipo_Ciudad)
        Me.XrChart_PastelLinea2.LocationFloat = New System.Drawing.PointF(0!, 182!)
        Me.XrChart_PastelLinea2.Name = "XrChart_PastelLinea2"
        Me.XrChart_PastelLinea2.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'XrChart_Linea2
        '
        Dim XrChart_Linea2_SerieTipo_Ciudad As New DevExpress.XtraCharts.Series("SerieTipo_Ciudad", DevExpress.XtraCharts.ViewType.Line)
        XrChart_Linea2_SerieTipo_Ciudad.ArgumentDataMember = "ciudad"
        XrChart_Linea2_SerieTipo_Ciudad.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_Linea2.Series.Add(XrChart_Linea2_SerieTipo_Ciudad)
        Me.XrChart_Linea2.LocationFloat = New System.Drawing.PointF(0!, 444!)
        Me.XrChart_Linea2.Name = "XrChart_Linea2"
        Me.XrChart_Linea2.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'GroupHeaderLinea2
        '
        Me.GroupHeaderLinea2.HeightF = 706!
        Me.GroupHeaderLinea2.Name = "GroupHeaderLinea2"
        Me.GroupHeaderLinea2.Visible = False
        '
        'GroupHeaderLinea1
        '
        Me.GroupHeaderLinea1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrChart_Linea1, Me.XrChart_PastelLinea1})
        '
        'XrChart_Linea1
        '
        Dim XrChart_Linea1_SerieTipo_Ciudad As New DevExpress.XtraCharts.Series("SerieTipo_Ciudad", DevExpress.XtraCharts.ViewType.Line)
        XrChart_Linea1_SerieTipo_Ciudad.ArgumentDataMember = "ciudad"
        XrChart_Linea1_SerieTipo_Ciudad.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_Linea1.Series.Add(XrChart_Linea1_SerieTipo_Ciudad)
        Me.XrChart_Linea1.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrChart_Linea1.Name = "XrChart_Linea1"
        Me.XrChart_Linea1.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'XrChart_PastelLinea1
        '
        Dim XrChart_PastelLinea1_SerieTipo_Ciudad As New DevExpress.XtraCharts.Series("SerieTipo_Ciudad", DevExpress.XtraCharts.ViewType.Pie)
        XrChart_PastelLinea1_SerieTipo_Ciudad.ArgumentDataMember = "ciudad"
        XrChart_PastelLinea1_SerieTipo_Ciudad.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_PastelLinea1.Series.Add(XrChart_PastelLinea1_SerieTipo_Ciudad)
        Me.XrChart_PastelLinea1.LocationFloat = New System.Drawing.PointF(0!, 262!)
        Me.XrChart_PastelLinea1.Name = "XrChart_PastelLinea1"
        Me.XrChart_PastelLinea1.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'GroupHeaderLinea1
        '
        Me.GroupHeaderLinea1.HeightF = 524!
        Me.GroupHeaderLinea1.Name = "GroupHeaderLinea1"
        Me.GroupHeaderLinea1.Visible = False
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
        'XtraReport_Cyritia1
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.GroupHeaderCabeceraResultadosDashboardSellIN_Valores, Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageFooter, Me.PageHeader, Me.GroupHeaderLinea10, Me.GroupHeaderLinea9, Me.GroupHeaderLinea8, Me.GroupHeaderLinea7, Me.GroupHeaderLinea6, Me.GroupHeaderLinea5, Me.GroupHeaderLinea4, Me.GroupHeaderLinea3, Me.GroupHeaderLinea2, Me.GroupHeaderLinea1})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.p_fechaCorteReporte, Me.p_periodo})
        Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.XrControlStyle1, Me.XrControlStyle2})
        Me.Version = "23.2"
        CType(Me.XrChart_PastelLinea2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_Linea1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_PastelLinea1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_PastelLinea10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_Linea10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_PastelLinea9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_Linea9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_PastelLinea8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_Linea8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_PastelLinea7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_Linea7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_PastelLinea6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_Linea6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_PastelLinea5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_Linea5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_PastelLinea4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_Linea4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_VentaDirecta_MES, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_ytg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_PastelLinea3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_Linea3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_Linea2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
