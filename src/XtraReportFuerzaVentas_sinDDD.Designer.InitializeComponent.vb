Partial Public Class XtraReportFuerzaVentas_sinDDD

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.XrChart_Ventas = New DevExpress.XtraReports.UI.XRChart()
        Me.XrChart_Rotacion = New DevExpress.XtraReports.UI.XRChart()
        Me.XrRichText10 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText37 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextColorTipoPresupuesto = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText19 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextColorTipoVentas = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText18 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextColorTipoVentasAnterior = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextColorTipoRotacion = New DevExpress.XtraReports.UI.XRRichText()
        Me.lbinforeporte2 = New DevExpress.XtraReports.UI.XRRichText()
        Me.lbinforeporte1 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRichText8 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextTrademarkGalteria = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrLine20 = New DevExpress.XtraReports.UI.XRLine()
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
        Me.XrRichTextColaborador = New DevExpress.XtraReports.UI.XRRichText()
        Me.GroupHeaderCabeceraResultadosDashboardSellOUT_Valores = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrPictureBox8 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel_crec_mat_SellOut = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox7 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel_crec_mes_SellOut = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_cump_mat_SellOut = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox6 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel_plan_mat_SellOut = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_venta_mat_SellOut = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox5 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrPictureBox4 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLine18 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrPictureBox3 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrPictureBox2 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel_venta_mes_SellOut = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_plan_mes_SellOut = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel_cump_mes_SellOut = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine17 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine16 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine15 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine14 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine13 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine12 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine11 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.XrControlStyle1 = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.SP_GetFactAuditVTAReporteGraficoTableAdapter = New DS_SP_GetFactAuditVTAReporteGraficoTableAdapters.SP_GetFactAuditVTAReporteGraficoTableAdapter()
        Me.DS_SP_GetFactAuditVTAReporteGrafico1 = New DS_SP_GetFactAuditVTAReporteGrafico()
        Me.XrChart_RX = New DevExpress.XtraReports.UI.XRChart()
        Me.SP_GetFactAuditRXReporteGraficoTableAdapter = New DS_SP_GetFactAuditRXReporteGraficoTableAdapters.SP_GetFactAuditRXReporteGraficoTableAdapter()
        Me.DS_SP_GetFactAuditRXReporteGrafico1 = New DS_SP_GetFactAuditRXReporteGrafico()
        Me.SP_GetFactSELLOUTReporteStandardTableAdapter = New DS_SP_GetFactSELLOUTReporteStandardTableAdapters.SP_GetFactSELLOUTReporteStandardTableAdapter()
        Me.DS_SP_GetFactSELLOUTReporteStandard1 = New DS_SP_GetFactSELLOUTReporteStandard()
        Me.SP_GetFactSELLOUTReporteGraficoTableAdapter = New DS_SP_GetFactSELLOUTReporteGraficoTableAdapters.SP_GetFactSELLOUTReporteGraficoTableAdapter()
        Me.DS_SP_GetFactSELLOUTReporteGrafico1 = New DS_SP_GetFactSELLOUTReporteGrafico()
        Me.GroupHeaderSellIN = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeaderSellOut = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeaderMercadodePrescripcionesData = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrRichText4 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrPivotGrid_Rotacion = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldproducto_PRORotacion = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldplanvalores_PRORotacion = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldventavalores_PRORotacion = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calc_cumpliRotacion = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldfechaord_PRORotacion = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.p_fechaCorteReporte = New DevExpress.XtraReports.Parameters.Parameter()
        Me.p_periodo = New DevExpress.XtraReports.Parameters.Parameter()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.SP_GetFactAuditVTAReporteStandardTableAdapter = New DS_SP_GetFactAuditVTAReporteStandardTableAdapters.SP_GetFactAuditVTAReporteStandardTableAdapter()
        Me.DS_SP_GetFactAuditVTAReporteStandard1 = New DS_SP_GetFactAuditVTAReporteStandard()
        Me.XrPivotGrid_RX = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldanio_RX = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldmes_RX = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldsegmento_RX = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.rx_fieldventaslabq1 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.rx_fieldventaslabq0 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.rx_fieldventasmdoq1 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.rx_fieldventasmdoq0 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.rxParticq1 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.rxParticq0 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.rxCumpLab = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.rxCumpMdo = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.rxIE = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.SP_GetFactAuditRXReporteStandardTableAdapter = New DS_SP_GetFactAuditRXReporteStandardTableAdapters.SP_GetFactAuditRXReporteStandardTableAdapter()
        Me.DS_SP_GetFactAuditRXReporteStandard1 = New DS_SP_GetFactAuditRXReporteStandard()
        Me.XrRichText3 = New DevExpress.XtraReports.UI.XRRichText()
        Me.p_colaborador = New DevExpress.XtraReports.Parameters.Parameter()
        Me.XrRichText6 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrPivotGrid_Ventas = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldfechaord_PROVentas = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldproducto_PROVentas = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldplanvalores_PROVentas = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldventavalores_PROVentas = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calc_cumpliVentas = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrRichText2 = New DevExpress.XtraReports.UI.XRRichText()
        Me.GroupHeaderMercadodePrescripciones = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.SP_GetFactReporteSELLINPeriodosTableAdapter = New DS_SP_GetFactReporteSELLINPeriodosTableAdapters.SP_GetFactReporteSELLINPeriodosTableAdapter()
        Me.DS_SP_GetFactReporteSELLINPeriodos1 = New DS_SP_GetFactReporteSELLINPeriodos()
        Me.XrRichText9 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText7 = New DevExpress.XtraReports.UI.XRRichText()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.GroupHeaderCabeceraResultadosDashboardSellIN_Valores = New DevExpress.XtraReports.UI.GroupHeaderBand()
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
        CType(Me.XrChart_Ventas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_Rotacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart_RX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'GroupHeaderCabeceraResultadosDashboardSellOUT_Valores
        '
        Me.GroupHeaderCabeceraResultadosDashboardSellOUT_Valores.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid_Rotacion, Me.XrLabel_crec_mes_SellOut, Me.XrLabel_plan_mat_SellOut, Me.XrLabel_venta_mes_SellOut, Me.XrLabel_cump_mes_SellOut})
        '
        'XrPivotGrid_Rotacion
        '
        Me.XrPivotGrid_Rotacion.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldproducto_PRORotacion, Me.fieldplanvalores_PRORotacion, Me.fieldventavalores_PRORotacion, Me.calc_cumpliRotacion, Me.fieldfechaord_PRORotacion})
        Me.XrPivotGrid_Rotacion.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGrid_Rotacion.Name = "XrPivotGrid_Rotacion"
        Me.XrPivotGrid_Rotacion.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldproducto_PRORotacion
        '
        Me.fieldproducto_PRORotacion.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldproducto_PRORotacion.AreaIndex = 0
        Me.fieldproducto_PRORotacion.Caption = "producto_PRORotacion"
        Me.fieldproducto_PRORotacion.FieldName = "producto"
        Me.fieldproducto_PRORotacion.Name = "fieldproducto_PRORotacion"
        '
        'fieldplanvalores_PRORotacion
        '
        Me.fieldplanvalores_PRORotacion.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldplanvalores_PRORotacion.AreaIndex = 0
        Me.fieldplanvalores_PRORotacion.Caption = "planvalores_PRORotacion"
        Me.fieldplanvalores_PRORotacion.FieldName = "valor_plan"
        Me.fieldplanvalores_PRORotacion.Name = "fieldplanvalores_PRORotacion"
        '
        'fieldventavalores_PRORotacion
        '
        Me.fieldventavalores_PRORotacion.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldventavalores_PRORotacion.AreaIndex = 1
        Me.fieldventavalores_PRORotacion.Caption = "ventavalores_PRORotacion"
        Me.fieldventavalores_PRORotacion.FieldName = "valor_venta_neto"
        Me.fieldventavalores_PRORotacion.Name = "fieldventavalores_PRORotacion"
        '
        'calc_cumpliRotacion
        '
        Me.calc_cumpliRotacion.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calc_cumpliRotacion.AreaIndex = 2
        Me.calc_cumpliRotacion.Caption = "_cumpliRotacion"
        Me.calc_cumpliRotacion.FieldName = "valor_venta_neto"
        Me.calc_cumpliRotacion.Name = "calc_cumpliRotacion"
        Me.calc_cumpliRotacion.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'fieldfechaord_PRORotacion
        '
        Me.fieldfechaord_PRORotacion.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldfechaord_PRORotacion.AreaIndex = 0
        Me.fieldfechaord_PRORotacion.Caption = "fechaord_PRORotacion"
        Me.fieldfechaord_PRORotacion.FieldName = "fecha_ord"
        Me.fieldfechaord_PRORotacion.Name = "fieldfechaord_PRORotacion"
        '
        'XrLabel_crec_mes_SellOut
        '
        Me.XrLabel_crec_mes_SellOut.LocationFloat = New System.Drawing.PointF(0!, 182!)
        Me.XrLabel_crec_mes_SellOut.Name = "XrLabel_crec_mes_SellOut"
        Me.XrLabel_crec_mes_SellOut.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_plan_mat_SellOut
        '
        Me.XrLabel_plan_mat_SellOut.LocationFloat = New System.Drawing.PointF(0!, 207!)
        Me.XrLabel_plan_mat_SellOut.Name = "XrLabel_plan_mat_SellOut"
        Me.XrLabel_plan_mat_SellOut.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_venta_mes_SellOut
        '
        Me.XrLabel_venta_mes_SellOut.LocationFloat = New System.Drawing.PointF(0!, 232!)
        Me.XrLabel_venta_mes_SellOut.Name = "XrLabel_venta_mes_SellOut"
        Me.XrLabel_venta_mes_SellOut.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_cump_mes_SellOut
        '
        Me.XrLabel_cump_mes_SellOut.LocationFloat = New System.Drawing.PointF(0!, 257!)
        Me.XrLabel_cump_mes_SellOut.Name = "XrLabel_cump_mes_SellOut"
        Me.XrLabel_cump_mes_SellOut.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'GroupHeaderCabeceraResultadosDashboardSellOUT_Valores
        '
        Me.GroupHeaderCabeceraResultadosDashboardSellOUT_Valores.HeightF = 282!
        Me.GroupHeaderCabeceraResultadosDashboardSellOUT_Valores.Name = "GroupHeaderCabeceraResultadosDashboardSellOUT_Valores"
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrRichText10, Me.XrRichText37, Me.XrRichTextColorTipoPresupuesto, Me.XrRichText19, Me.XrRichTextColorTipoVentas, Me.XrRichText18, Me.XrRichTextColorTipoVentasAnterior, Me.XrRichTextColorTipoRotacion, Me.XrLabel1, Me.XrLabel3, Me.XrRichText8, Me.XrRichTextTrademarkGalteria, Me.XrLine20, Me.XrRichTextTituloReporte, Me.XrPictureLogoGalteria, Me.XrRichText_DescripcionReporte, Me.XrPictureLogoEmpresaImplementacion, Me.XrRichTextEtiquetasLineas, Me.XrRichTextEtiquetasRegiones, Me.XrRichText1, Me.XrLabelFechaCorteReporte, Me.XrLine1, Me.XrLine2, Me.XrRichTextColaborador, Me.XrPictureBox8, Me.XrLabel19, Me.XrPictureBox7, Me.XrLabel17, Me.XrLabel16, Me.XrLabel15, Me.XrLabel14, Me.XrLabel13, Me.XrLabel12, Me.XrLabel11, Me.XrPictureBox6, Me.XrPictureBox5, Me.XrPictureBox4, Me.XrLine18, Me.XrPictureBox3, Me.XrPictureBox2, Me.XrPictureBox1, Me.XrLine17, Me.XrLine16, Me.XrLine15, Me.XrLine14, Me.XrLine13, Me.XrLine12, Me.XrLine11, Me.XrLabel4, Me.XrPictureBox_crec_mat, Me.XrLabel_crec_mat, Me.XrLabelInfo8, Me.XrPictureBox_crec_mes, Me.XrLabel_crec_mes, Me.XrLabelInfo4, Me.XrLabelInfo7, Me.XrLabelInfo3, Me.XrLabelInfo6, Me.XrLabelInfo5, Me.XrRichText4, Me.XrRichText3, Me.XrRichText6, Me.XrRichText2, Me.XrRichText9, Me.XrRichText7, Me.XrLabelInfo2, Me.XrLabelInfo1, Me.XrLabel_cump_mat, Me.XrPictureBox_cump_mat, Me.XrLabel_plan_mat, Me.XrLabel_venta_mat, Me.XrPictureBox_venta_mat, Me.XrPictureBox_plan_mat, Me.XrLine7, Me.XrPictureBox_plan_mes, Me.XrPictureBox_venta_mes, Me.XrLabel_venta_mes, Me.XrLabel_plan_mes, Me.XrPictureBox_cump_mes, Me.XrLabel_cump_mes, Me.XrLine4, Me.XrLine9, Me.XrLine8, Me.XrLine3, Me.XrLine6, Me.XrLine5, Me.XrLine10, Me.XrLabel2})
        '
        'XrRichText10
        '
        Me.XrRichText10.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrRichText10.Name = "XrRichText10"
        Me.XrRichText10.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText37
        '
        Me.XrRichText37.LocationFloat = New System.Drawing.PointF(0!, 25!)
        Me.XrRichText37.Name = "XrRichText37"
        Me.XrRichText37.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextColorTipoPresupuesto
        '
        Me.XrRichTextColorTipoPresupuesto.LocationFloat = New System.Drawing.PointF(0!, 50!)
        Me.XrRichTextColorTipoPresupuesto.Name = "XrRichTextColorTipoPresupuesto"
        Me.XrRichTextColorTipoPresupuesto.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText19
        '
        Me.XrRichText19.LocationFloat = New System.Drawing.PointF(0!, 75!)
        Me.XrRichText19.Name = "XrRichText19"
        Me.XrRichText19.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextColorTipoVentas
        '
        Me.XrRichTextColorTipoVentas.LocationFloat = New System.Drawing.PointF(0!, 100!)
        Me.XrRichTextColorTipoVentas.Name = "XrRichTextColorTipoVentas"
        Me.XrRichTextColorTipoVentas.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText18
        '
        Me.XrRichText18.LocationFloat = New System.Drawing.PointF(0!, 125!)
        Me.XrRichText18.Name = "XrRichText18"
        Me.XrRichText18.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextColorTipoVentasAnterior
        '
        Me.XrRichTextColorTipoVentasAnterior.LocationFloat = New System.Drawing.PointF(0!, 150!)
        Me.XrRichTextColorTipoVentasAnterior.Name = "XrRichTextColorTipoVentasAnterior"
        Me.XrRichTextColorTipoVentasAnterior.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextColorTipoRotacion
        '
        Me.XrRichTextColorTipoRotacion.LocationFloat = New System.Drawing.PointF(0!, 175!)
        Me.XrRichTextColorTipoRotacion.Name = "XrRichTextColorTipoRotacion"
        Me.XrRichTextColorTipoRotacion.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel1
        '
        Me.XrLabel1.LocationFloat = New System.Drawing.PointF(0!, 200!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel3
        '
        Me.XrLabel3.LocationFloat = New System.Drawing.PointF(0!, 225!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText8
        '
        Me.XrRichText8.LocationFloat = New System.Drawing.PointF(0!, 250!)
        Me.XrRichText8.Name = "XrRichText8"
        Me.XrRichText8.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextTrademarkGalteria
        '
        Me.XrRichTextTrademarkGalteria.LocationFloat = New System.Drawing.PointF(0!, 275!)
        Me.XrRichTextTrademarkGalteria.Name = "XrRichTextTrademarkGalteria"
        Me.XrRichTextTrademarkGalteria.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLine20
        '
        Me.XrLine20.LocationFloat = New System.Drawing.PointF(0!, 300!)
        Me.XrLine20.Name = "XrLine20"
        Me.XrLine20.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrRichTextTituloReporte
        '
        Me.XrRichTextTituloReporte.LocationFloat = New System.Drawing.PointF(0!, 306!)
        Me.XrRichTextTituloReporte.Name = "XrRichTextTituloReporte"
        Me.XrRichTextTituloReporte.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureLogoGalteria
        '
        Me.XrPictureLogoGalteria.LocationFloat = New System.Drawing.PointF(0!, 331!)
        Me.XrPictureLogoGalteria.Name = "XrPictureLogoGalteria"
        Me.XrPictureLogoGalteria.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrRichText_DescripcionReporte
        '
        Me.XrRichText_DescripcionReporte.LocationFloat = New System.Drawing.PointF(0!, 393!)
        Me.XrRichText_DescripcionReporte.Name = "XrRichText_DescripcionReporte"
        Me.XrRichText_DescripcionReporte.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureLogoEmpresaImplementacion
        '
        Me.XrPictureLogoEmpresaImplementacion.LocationFloat = New System.Drawing.PointF(0!, 418!)
        Me.XrPictureLogoEmpresaImplementacion.Name = "XrPictureLogoEmpresaImplementacion"
        Me.XrPictureLogoEmpresaImplementacion.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrRichTextEtiquetasLineas
        '
        Me.XrRichTextEtiquetasLineas.LocationFloat = New System.Drawing.PointF(0!, 480!)
        Me.XrRichTextEtiquetasLineas.Name = "XrRichTextEtiquetasLineas"
        Me.XrRichTextEtiquetasLineas.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextEtiquetasRegiones
        '
        Me.XrRichTextEtiquetasRegiones.LocationFloat = New System.Drawing.PointF(0!, 505!)
        Me.XrRichTextEtiquetasRegiones.Name = "XrRichTextEtiquetasRegiones"
        Me.XrRichTextEtiquetasRegiones.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText1
        '
        Me.XrRichText1.LocationFloat = New System.Drawing.PointF(0!, 530!)
        Me.XrRichText1.Name = "XrRichText1"
        Me.XrRichText1.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelFechaCorteReporte
        '
        Me.XrLabelFechaCorteReporte.LocationFloat = New System.Drawing.PointF(0!, 555!)
        Me.XrLabelFechaCorteReporte.Name = "XrLabelFechaCorteReporte"
        Me.XrLabelFechaCorteReporte.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New System.Drawing.PointF(0!, 580!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New System.Drawing.PointF(0!, 586!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrRichTextColaborador
        '
        Me.XrRichTextColaborador.LocationFloat = New System.Drawing.PointF(0!, 592!)
        Me.XrRichTextColaborador.Name = "XrRichTextColaborador"
        Me.XrRichTextColaborador.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox8
        '
        Me.XrPictureBox8.LocationFloat = New System.Drawing.PointF(0!, 617!)
        Me.XrPictureBox8.Name = "XrPictureBox8"
        Me.XrPictureBox8.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLabel19
        '
        Me.XrLabel19.LocationFloat = New System.Drawing.PointF(0!, 679!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox7
        '
        Me.XrPictureBox7.LocationFloat = New System.Drawing.PointF(0!, 704!)
        Me.XrPictureBox7.Name = "XrPictureBox7"
        Me.XrPictureBox7.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLabel17
        '
        Me.XrLabel17.LocationFloat = New System.Drawing.PointF(0!, 766!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel16
        '
        Me.XrLabel16.LocationFloat = New System.Drawing.PointF(0!, 791!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel15
        '
        Me.XrLabel15.LocationFloat = New System.Drawing.PointF(0!, 816!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel14
        '
        Me.XrLabel14.LocationFloat = New System.Drawing.PointF(0!, 841!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel13
        '
        Me.XrLabel13.LocationFloat = New System.Drawing.PointF(0!, 866!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel12
        '
        Me.XrLabel12.LocationFloat = New System.Drawing.PointF(0!, 891!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel11
        '
        Me.XrLabel11.LocationFloat = New System.Drawing.PointF(0!, 916!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox6
        '
        Me.XrPictureBox6.LocationFloat = New System.Drawing.PointF(0!, 941!)
        Me.XrPictureBox6.Name = "XrPictureBox6"
        Me.XrPictureBox6.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrPictureBox5
        '
        Me.XrPictureBox5.LocationFloat = New System.Drawing.PointF(0!, 1003!)
        Me.XrPictureBox5.Name = "XrPictureBox5"
        Me.XrPictureBox5.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrPictureBox4
        '
        Me.XrPictureBox4.LocationFloat = New System.Drawing.PointF(0!, 1065!)
        Me.XrPictureBox4.Name = "XrPictureBox4"
        Me.XrPictureBox4.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLine18
        '
        Me.XrLine18.LocationFloat = New System.Drawing.PointF(0!, 1127!)
        Me.XrLine18.Name = "XrLine18"
        Me.XrLine18.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrPictureBox3
        '
        Me.XrPictureBox3.LocationFloat = New System.Drawing.PointF(0!, 1133!)
        Me.XrPictureBox3.Name = "XrPictureBox3"
        Me.XrPictureBox3.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrPictureBox2
        '
        Me.XrPictureBox2.LocationFloat = New System.Drawing.PointF(0!, 1195!)
        Me.XrPictureBox2.Name = "XrPictureBox2"
        Me.XrPictureBox2.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.LocationFloat = New System.Drawing.PointF(0!, 1257!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLine17
        '
        Me.XrLine17.LocationFloat = New System.Drawing.PointF(0!, 1319!)
        Me.XrLine17.Name = "XrLine17"
        Me.XrLine17.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine16
        '
        Me.XrLine16.LocationFloat = New System.Drawing.PointF(0!, 1325!)
        Me.XrLine16.Name = "XrLine16"
        Me.XrLine16.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine15
        '
        Me.XrLine15.LocationFloat = New System.Drawing.PointF(0!, 1331!)
        Me.XrLine15.Name = "XrLine15"
        Me.XrLine15.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine14
        '
        Me.XrLine14.LocationFloat = New System.Drawing.PointF(0!, 1337!)
        Me.XrLine14.Name = "XrLine14"
        Me.XrLine14.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine13
        '
        Me.XrLine13.LocationFloat = New System.Drawing.PointF(0!, 1343!)
        Me.XrLine13.Name = "XrLine13"
        Me.XrLine13.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine12
        '
        Me.XrLine12.LocationFloat = New System.Drawing.PointF(0!, 1349!)
        Me.XrLine12.Name = "XrLine12"
        Me.XrLine12.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine11
        '
        Me.XrLine11.LocationFloat = New System.Drawing.PointF(0!, 1355!)
        Me.XrLine11.Name = "XrLine11"
        Me.XrLine11.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLabel4
        '
        Me.XrLabel4.LocationFloat = New System.Drawing.PointF(0!, 1361!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox_crec_mat
        '
        Me.XrPictureBox_crec_mat.LocationFloat = New System.Drawing.PointF(0!, 1386!)
        Me.XrPictureBox_crec_mat.Name = "XrPictureBox_crec_mat"
        Me.XrPictureBox_crec_mat.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLabel_crec_mat
        '
        Me.XrLabel_crec_mat.LocationFloat = New System.Drawing.PointF(0!, 1448!)
        Me.XrLabel_crec_mat.Name = "XrLabel_crec_mat"
        Me.XrLabel_crec_mat.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo8
        '
        Me.XrLabelInfo8.LocationFloat = New System.Drawing.PointF(0!, 1473!)
        Me.XrLabelInfo8.Name = "XrLabelInfo8"
        Me.XrLabelInfo8.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox_crec_mes
        '
        Me.XrPictureBox_crec_mes.LocationFloat = New System.Drawing.PointF(0!, 1498!)
        Me.XrPictureBox_crec_mes.Name = "XrPictureBox_crec_mes"
        Me.XrPictureBox_crec_mes.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLabel_crec_mes
        '
        Me.XrLabel_crec_mes.LocationFloat = New System.Drawing.PointF(0!, 1560!)
        Me.XrLabel_crec_mes.Name = "XrLabel_crec_mes"
        Me.XrLabel_crec_mes.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo4
        '
        Me.XrLabelInfo4.LocationFloat = New System.Drawing.PointF(0!, 1585!)
        Me.XrLabelInfo4.Name = "XrLabelInfo4"
        Me.XrLabelInfo4.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo7
        '
        Me.XrLabelInfo7.LocationFloat = New System.Drawing.PointF(0!, 1610!)
        Me.XrLabelInfo7.Name = "XrLabelInfo7"
        Me.XrLabelInfo7.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo3
        '
        Me.XrLabelInfo3.LocationFloat = New System.Drawing.PointF(0!, 1635!)
        Me.XrLabelInfo3.Name = "XrLabelInfo3"
        Me.XrLabelInfo3.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo6
        '
        Me.XrLabelInfo6.LocationFloat = New System.Drawing.PointF(0!, 1660!)
        Me.XrLabelInfo6.Name = "XrLabelInfo6"
        Me.XrLabelInfo6.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo5
        '
        Me.XrLabelInfo5.LocationFloat = New System.Drawing.PointF(0!, 1685!)
        Me.XrLabelInfo5.Name = "XrLabelInfo5"
        Me.XrLabelInfo5.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText4
        '
        Me.XrRichText4.LocationFloat = New System.Drawing.PointF(0!, 1710!)
        Me.XrRichText4.Name = "XrRichText4"
        Me.XrRichText4.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText3
        '
        Me.XrRichText3.LocationFloat = New System.Drawing.PointF(0!, 1735!)
        Me.XrRichText3.Name = "XrRichText3"
        Me.XrRichText3.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText6
        '
        Me.XrRichText6.LocationFloat = New System.Drawing.PointF(0!, 1760!)
        Me.XrRichText6.Name = "XrRichText6"
        Me.XrRichText6.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText2
        '
        Me.XrRichText2.LocationFloat = New System.Drawing.PointF(0!, 1785!)
        Me.XrRichText2.Name = "XrRichText2"
        Me.XrRichText2.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText9
        '
        Me.XrRichText9.LocationFloat = New System.Drawing.PointF(0!, 1810!)
        Me.XrRichText9.Name = "XrRichText9"
        Me.XrRichText9.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText7
        '
        Me.XrRichText7.LocationFloat = New System.Drawing.PointF(0!, 1835!)
        Me.XrRichText7.Name = "XrRichText7"
        Me.XrRichText7.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo2
        '
        Me.XrLabelInfo2.LocationFloat = New System.Drawing.PointF(0!, 1860!)
        Me.XrLabelInfo2.Name = "XrLabelInfo2"
        Me.XrLabelInfo2.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo1
        '
        Me.XrLabelInfo1.LocationFloat = New System.Drawing.PointF(0!, 1885!)
        Me.XrLabelInfo1.Name = "XrLabelInfo1"
        Me.XrLabelInfo1.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_cump_mat
        '
        Me.XrLabel_cump_mat.LocationFloat = New System.Drawing.PointF(0!, 1910!)
        Me.XrLabel_cump_mat.Name = "XrLabel_cump_mat"
        Me.XrLabel_cump_mat.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox_cump_mat
        '
        Me.XrPictureBox_cump_mat.LocationFloat = New System.Drawing.PointF(0!, 1935!)
        Me.XrPictureBox_cump_mat.Name = "XrPictureBox_cump_mat"
        Me.XrPictureBox_cump_mat.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLabel_plan_mat
        '
        Me.XrLabel_plan_mat.LocationFloat = New System.Drawing.PointF(0!, 1997!)
        Me.XrLabel_plan_mat.Name = "XrLabel_plan_mat"
        Me.XrLabel_plan_mat.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_venta_mat
        '
        Me.XrLabel_venta_mat.LocationFloat = New System.Drawing.PointF(0!, 2022!)
        Me.XrLabel_venta_mat.Name = "XrLabel_venta_mat"
        Me.XrLabel_venta_mat.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox_venta_mat
        '
        Me.XrPictureBox_venta_mat.LocationFloat = New System.Drawing.PointF(0!, 2047!)
        Me.XrPictureBox_venta_mat.Name = "XrPictureBox_venta_mat"
        Me.XrPictureBox_venta_mat.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrPictureBox_plan_mat
        '
        Me.XrPictureBox_plan_mat.LocationFloat = New System.Drawing.PointF(0!, 2109!)
        Me.XrPictureBox_plan_mat.Name = "XrPictureBox_plan_mat"
        Me.XrPictureBox_plan_mat.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLine7
        '
        Me.XrLine7.LocationFloat = New System.Drawing.PointF(0!, 2171!)
        Me.XrLine7.Name = "XrLine7"
        Me.XrLine7.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrPictureBox_plan_mes
        '
        Me.XrPictureBox_plan_mes.LocationFloat = New System.Drawing.PointF(0!, 2177!)
        Me.XrPictureBox_plan_mes.Name = "XrPictureBox_plan_mes"
        Me.XrPictureBox_plan_mes.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrPictureBox_venta_mes
        '
        Me.XrPictureBox_venta_mes.LocationFloat = New System.Drawing.PointF(0!, 2239!)
        Me.XrPictureBox_venta_mes.Name = "XrPictureBox_venta_mes"
        Me.XrPictureBox_venta_mes.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLabel_venta_mes
        '
        Me.XrLabel_venta_mes.LocationFloat = New System.Drawing.PointF(0!, 2301!)
        Me.XrLabel_venta_mes.Name = "XrLabel_venta_mes"
        Me.XrLabel_venta_mes.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_plan_mes
        '
        Me.XrLabel_plan_mes.LocationFloat = New System.Drawing.PointF(0!, 2326!)
        Me.XrLabel_plan_mes.Name = "XrLabel_plan_mes"
        Me.XrLabel_plan_mes.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox_cump_mes
        '
        Me.XrPictureBox_cump_mes.LocationFloat = New System.Drawing.PointF(0!, 2351!)
        Me.XrPictureBox_cump_mes.Name = "XrPictureBox_cump_mes"
        Me.XrPictureBox_cump_mes.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLabel_cump_mes
        '
        Me.XrLabel_cump_mes.LocationFloat = New System.Drawing.PointF(0!, 2413!)
        Me.XrLabel_cump_mes.Name = "XrLabel_cump_mes"
        Me.XrLabel_cump_mes.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLine4
        '
        Me.XrLine4.LocationFloat = New System.Drawing.PointF(0!, 2438!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine9
        '
        Me.XrLine9.LocationFloat = New System.Drawing.PointF(0!, 2444!)
        Me.XrLine9.Name = "XrLine9"
        Me.XrLine9.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine8
        '
        Me.XrLine8.LocationFloat = New System.Drawing.PointF(0!, 2450!)
        Me.XrLine8.Name = "XrLine8"
        Me.XrLine8.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine3
        '
        Me.XrLine3.LocationFloat = New System.Drawing.PointF(0!, 2456!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine6
        '
        Me.XrLine6.LocationFloat = New System.Drawing.PointF(0!, 2462!)
        Me.XrLine6.Name = "XrLine6"
        Me.XrLine6.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine5
        '
        Me.XrLine5.LocationFloat = New System.Drawing.PointF(0!, 2468!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine10
        '
        Me.XrLine10.LocationFloat = New System.Drawing.PointF(0!, 2474!)
        Me.XrLine10.Name = "XrLine10"
        Me.XrLine10.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLabel2
        '
        Me.XrLabel2.LocationFloat = New System.Drawing.PointF(0!, 2480!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'ReportHeader
        '
        Me.ReportHeader.HeightF = 2505!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'GroupHeaderSellIN
        '
        Me.GroupHeaderSellIN.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid_RX})
        '
        'XrPivotGrid_RX
        '
        Me.XrPivotGrid_RX.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldanio_RX, Me.fieldmes_RX, Me.fieldsegmento_RX, Me.rx_fieldventaslabq1, Me.rx_fieldventaslabq0, Me.rx_fieldventasmdoq1, Me.rx_fieldventasmdoq0, Me.rxParticq1, Me.rxParticq0, Me.rxCumpLab, Me.rxCumpMdo, Me.rxIE})
        Me.XrPivotGrid_RX.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGrid_RX.Name = "XrPivotGrid_RX"
        Me.XrPivotGrid_RX.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldanio_RX
        '
        Me.fieldanio_RX.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldanio_RX.AreaIndex = 0
        Me.fieldanio_RX.Caption = "anio_RX"
        Me.fieldanio_RX.FieldName = "anio"
        Me.fieldanio_RX.Name = "fieldanio_RX"
        '
        'fieldmes_RX
        '
        Me.fieldmes_RX.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldmes_RX.AreaIndex = 1
        Me.fieldmes_RX.Caption = "mes_RX"
        Me.fieldmes_RX.FieldName = "mes"
        Me.fieldmes_RX.Name = "fieldmes_RX"
        '
        'fieldsegmento_RX
        '
        Me.fieldsegmento_RX.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldsegmento_RX.AreaIndex = 0
        Me.fieldsegmento_RX.Caption = "segmento_RX"
        Me.fieldsegmento_RX.FieldName = "segmento"
        Me.fieldsegmento_RX.Name = "fieldsegmento_RX"
        '
        'rx_fieldventaslabq1
        '
        Me.rx_fieldventaslabq1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.rx_fieldventaslabq1.AreaIndex = 1
        Me.rx_fieldventaslabq1.Caption = "rx_fieldventaslabq1"
        Me.rx_fieldventaslabq1.FieldName = "lq_1"
        Me.rx_fieldventaslabq1.Name = "rx_fieldventaslabq1"
        '
        'rx_fieldventaslabq0
        '
        Me.rx_fieldventaslabq0.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.rx_fieldventaslabq0.AreaIndex = 2
        Me.rx_fieldventaslabq0.Caption = "rx_fieldventaslabq0"
        Me.rx_fieldventaslabq0.FieldName = "lq_0"
        Me.rx_fieldventaslabq0.Name = "rx_fieldventaslabq0"
        '
        'rx_fieldventasmdoq1
        '
        Me.rx_fieldventasmdoq1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.rx_fieldventasmdoq1.AreaIndex = 3
        Me.rx_fieldventasmdoq1.Caption = "rx_fieldventasmdoq1"
        Me.rx_fieldventasmdoq1.FieldName = "mq_1"
        Me.rx_fieldventasmdoq1.Name = "rx_fieldventasmdoq1"
        '
        'rx_fieldventasmdoq0
        '
        Me.rx_fieldventasmdoq0.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.rx_fieldventasmdoq0.AreaIndex = 4
        Me.rx_fieldventasmdoq0.Caption = "rx_fieldventasmdoq0"
        Me.rx_fieldventasmdoq0.FieldName = "mq_0"
        Me.rx_fieldventasmdoq0.Name = "rx_fieldventasmdoq0"
        '
        'rxParticq1
        '
        Me.rxParticq1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.rxParticq1.AreaIndex = 5
        Me.rxParticq1.Caption = "rxParticq1"
        Me.rxParticq1.FieldName = "lq_1"
        Me.rxParticq1.Name = "rxParticq1"
        '
        'rxParticq0
        '
        Me.rxParticq0.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.rxParticq0.AreaIndex = 6
        Me.rxParticq0.Caption = "rxParticq0"
        Me.rxParticq0.FieldName = "lq_0"
        Me.rxParticq0.Name = "rxParticq0"
        '
        'rxCumpLab
        '
        Me.rxCumpLab.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.rxCumpLab.AreaIndex = 7
        Me.rxCumpLab.Caption = "rxCumpLab"
        Me.rxCumpLab.FieldName = "lq_0"
        Me.rxCumpLab.Name = "rxCumpLab"
        '
        'rxCumpMdo
        '
        Me.rxCumpMdo.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.rxCumpMdo.AreaIndex = 8
        Me.rxCumpMdo.Caption = "rxCumpMdo"
        Me.rxCumpMdo.FieldName = "mq_0"
        Me.rxCumpMdo.Name = "rxCumpMdo"
        '
        'rxIE
        '
        Me.rxIE.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.rxIE.AreaIndex = 9
        Me.rxIE.Caption = "rxIE"
        Me.rxIE.FieldName = "lq_0"
        Me.rxIE.Name = "rxIE"
        '
        'GroupHeaderSellIN
        '
        Me.GroupHeaderSellIN.HeightF = 182!
        Me.GroupHeaderSellIN.Name = "GroupHeaderSellIN"
        '
        'GroupHeaderSellOut
        '
        Me.GroupHeaderSellOut.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid_Ventas, Me.XrLabel_crec_mat_SellOut, Me.XrLabel_cump_mat_SellOut, Me.XrLabel_venta_mat_SellOut, Me.XrLabel_plan_mes_SellOut})
        '
        'XrPivotGrid_Ventas
        '
        Me.XrPivotGrid_Ventas.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldfechaord_PROVentas, Me.fieldproducto_PROVentas, Me.fieldplanvalores_PROVentas, Me.fieldventavalores_PROVentas, Me.calc_cumpliVentas})
        Me.XrPivotGrid_Ventas.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGrid_Ventas.Name = "XrPivotGrid_Ventas"
        Me.XrPivotGrid_Ventas.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldfechaord_PROVentas
        '
        Me.fieldfechaord_PROVentas.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldfechaord_PROVentas.AreaIndex = 0
        Me.fieldfechaord_PROVentas.Caption = "fechaord_PROVentas"
        Me.fieldfechaord_PROVentas.FieldName = "fecha_ord"
        Me.fieldfechaord_PROVentas.Name = "fieldfechaord_PROVentas"
        '
        'fieldproducto_PROVentas
        '
        Me.fieldproducto_PROVentas.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldproducto_PROVentas.AreaIndex = 1
        Me.fieldproducto_PROVentas.Caption = "producto_PROVentas"
        Me.fieldproducto_PROVentas.FieldName = "producto"
        Me.fieldproducto_PROVentas.Name = "fieldproducto_PROVentas"
        '
        'fieldplanvalores_PROVentas
        '
        Me.fieldplanvalores_PROVentas.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldplanvalores_PROVentas.AreaIndex = 2
        Me.fieldplanvalores_PROVentas.Caption = "planvalores_PROVentas"
        Me.fieldplanvalores_PROVentas.FieldName = "valor_plan"
        Me.fieldplanvalores_PROVentas.Name = "fieldplanvalores_PROVentas"
        '
        'fieldventavalores_PROVentas
        '
        Me.fieldventavalores_PROVentas.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldventavalores_PROVentas.AreaIndex = 3
        Me.fieldventavalores_PROVentas.Caption = "ventavalores_PROVentas"
        Me.fieldventavalores_PROVentas.FieldName = "valor_venta_neto"
        Me.fieldventavalores_PROVentas.Name = "fieldventavalores_PROVentas"
        '
        'calc_cumpliVentas
        '
        Me.calc_cumpliVentas.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calc_cumpliVentas.AreaIndex = 4
        Me.calc_cumpliVentas.Caption = "_cumpliVentas"
        Me.calc_cumpliVentas.FieldName = "valor_venta_neto"
        Me.calc_cumpliVentas.Name = "calc_cumpliVentas"
        Me.calc_cumpliVentas.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'XrLabel_crec_mat_SellOut
        '
        Me.XrLabel_crec_mat_SellOut.LocationFloat = New System.Drawing.PointF(0!, 182!)
        Me.XrLabel_crec_mat_SellOut.Name = "XrLabel_crec_mat_SellOut"
        Me.XrLabel_crec_mat_SellOut.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_cump_mat_SellOut
        '
        Me.XrLabel_cump_mat_SellOut.LocationFloat = New System.Drawing.PointF(0!, 207!)
        Me.XrLabel_cump_mat_SellOut.Name = "XrLabel_cump_mat_SellOut"
        Me.XrLabel_cump_mat_SellOut.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_venta_mat_SellOut
        '
        Me.XrLabel_venta_mat_SellOut.LocationFloat = New System.Drawing.PointF(0!, 232!)
        Me.XrLabel_venta_mat_SellOut.Name = "XrLabel_venta_mat_SellOut"
        Me.XrLabel_venta_mat_SellOut.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_plan_mes_SellOut
        '
        Me.XrLabel_plan_mes_SellOut.LocationFloat = New System.Drawing.PointF(0!, 257!)
        Me.XrLabel_plan_mes_SellOut.Name = "XrLabel_plan_mes_SellOut"
        Me.XrLabel_plan_mes_SellOut.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'GroupHeaderSellOut
        '
        Me.GroupHeaderSellOut.HeightF = 282!
        Me.GroupHeaderSellOut.Name = "GroupHeaderSellOut"
        '
        'GroupHeaderMercadodePrescripcionesData
        '
        Me.GroupHeaderMercadodePrescripcionesData.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrChart_Ventas})
        '
        'XrChart_Ventas
        '
        Dim XrChart_Ventas_Plan As New DevExpress.XtraCharts.Series("Plan($)", DevExpress.XtraCharts.ViewType.Line)
        XrChart_Ventas_Plan.ArgumentDataMember = "fecha_ord"
        XrChart_Ventas_Plan.ValueDataMembersSerializable = "valor_plan"
        Me.XrChart_Ventas.Series.Add(XrChart_Ventas_Plan)
        Dim XrChart_Ventas_Cump As New DevExpress.XtraCharts.Series("Cump($)", DevExpress.XtraCharts.ViewType.Line)
        XrChart_Ventas_Cump.ArgumentDataMember = "fecha_ord"
        XrChart_Ventas_Cump.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_Ventas.Series.Add(XrChart_Ventas_Cump)
        Dim XrChart_Ventas_Real As New DevExpress.XtraCharts.Series("Real($)", DevExpress.XtraCharts.ViewType.Line)
        XrChart_Ventas_Real.ArgumentDataMember = "fecha_ord"
        XrChart_Ventas_Real.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_Ventas.Series.Add(XrChart_Ventas_Real)
        Dim XrChart_Ventas_RealAnt As New DevExpress.XtraCharts.Series("Real($) Ant", DevExpress.XtraCharts.ViewType.Line)
        XrChart_Ventas_RealAnt.ArgumentDataMember = "fecha_ord"
        XrChart_Ventas_RealAnt.ValueDataMembersSerializable = "valor_venta_neto_anterior"
        Me.XrChart_Ventas.Series.Add(XrChart_Ventas_RealAnt)
        Me.XrChart_Ventas.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrChart_Ventas.Name = "XrChart_Ventas"
        Me.XrChart_Ventas.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'GroupHeaderMercadodePrescripcionesData
        '
        Me.GroupHeaderMercadodePrescripcionesData.HeightF = 262!
        Me.GroupHeaderMercadodePrescripcionesData.Name = "GroupHeaderMercadodePrescripcionesData"
        '
        'ReportFooter
        '
        '
        'ReportFooter
        '
        Me.ReportFooter.HeightF = 30!
        Me.ReportFooter.Name = "ReportFooter"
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
        'GroupHeaderMercadodePrescripciones
        '
        Me.GroupHeaderMercadodePrescripciones.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrChart_Rotacion})
        '
        'XrChart_Rotacion
        '
        Dim XrChart_Rotacion_Rot_Plan As New DevExpress.XtraCharts.Series("Rot_Plan($)", DevExpress.XtraCharts.ViewType.Line)
        XrChart_Rotacion_Rot_Plan.ArgumentDataMember = "fecha_ord"
        XrChart_Rotacion_Rot_Plan.ValueDataMembersSerializable = "valor_plan"
        Me.XrChart_Rotacion.Series.Add(XrChart_Rotacion_Rot_Plan)
        Dim XrChart_Rotacion_Rot_Cump As New DevExpress.XtraCharts.Series("Rot_Cump($)", DevExpress.XtraCharts.ViewType.Line)
        XrChart_Rotacion_Rot_Cump.ArgumentDataMember = "fecha_ord"
        XrChart_Rotacion_Rot_Cump.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_Rotacion.Series.Add(XrChart_Rotacion_Rot_Cump)
        Dim XrChart_Rotacion_Rot_Real As New DevExpress.XtraCharts.Series("Rot_Real($)", DevExpress.XtraCharts.ViewType.Line)
        XrChart_Rotacion_Rot_Real.ArgumentDataMember = "fecha_ord"
        XrChart_Rotacion_Rot_Real.ValueDataMembersSerializable = "valor_venta_neto"
        Me.XrChart_Rotacion.Series.Add(XrChart_Rotacion_Rot_Real)
        Me.XrChart_Rotacion.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrChart_Rotacion.Name = "XrChart_Rotacion"
        Me.XrChart_Rotacion.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'GroupHeaderMercadodePrescripciones
        '
        Me.GroupHeaderMercadodePrescripciones.HeightF = 262!
        Me.GroupHeaderMercadodePrescripciones.Name = "GroupHeaderMercadodePrescripciones"
        '
        'PageHeader
        '
        '
        'PageHeader
        '
        Me.PageHeader.HeightF = 30!
        Me.PageHeader.Name = "PageHeader"
        '
        'GroupHeaderCabeceraResultadosDashboardSellIN_Valores
        '
        Me.GroupHeaderCabeceraResultadosDashboardSellIN_Valores.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrChart_RX})
        '
        'XrChart_RX
        '
        Dim XrChart_RX_RXMdoMTD As New DevExpress.XtraCharts.Series("RX Mdo MTD", DevExpress.XtraCharts.ViewType.Line)
        XrChart_RX_RXMdoMTD.ArgumentDataMember = "fecha_ord"
        XrChart_RX_RXMdoMTD.ValueDataMembersSerializable = "mq_0"
        Me.XrChart_RX.Series.Add(XrChart_RX_RXMdoMTD)
        Dim XrChart_RX_RXLabMTD As New DevExpress.XtraCharts.Series("RX Lab MTD", DevExpress.XtraCharts.ViewType.Line)
        XrChart_RX_RXLabMTD.ArgumentDataMember = "fecha_ord"
        XrChart_RX_RXLabMTD.ValueDataMembersSerializable = "lq_0"
        Me.XrChart_RX.Series.Add(XrChart_RX_RXLabMTD)
        Me.XrChart_RX.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrChart_RX.Name = "XrChart_RX"
        Me.XrChart_RX.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'GroupHeaderCabeceraResultadosDashboardSellIN_Valores
        '
        Me.GroupHeaderCabeceraResultadosDashboardSellIN_Valores.HeightF = 262!
        Me.GroupHeaderCabeceraResultadosDashboardSellIN_Valores.Name = "GroupHeaderCabeceraResultadosDashboardSellIN_Valores"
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
        'p_colaborador
        '
        Me.p_colaborador.Description = "colaborador"
        Me.p_colaborador.Name = "p_colaborador"
        Me.p_colaborador.Visible = False
        '
        'XrControlStyle1
        '
        Me.XrControlStyle1.Name = "XrControlStyle1"
        '
        'SP_GetFactAuditVTAReporteGraficoTableAdapter
        '
        Me.SP_GetFactAuditVTAReporteGraficoTableAdapter.ClearBeforeFill = True
        '
        'DS_SP_GetFactAuditVTAReporteGrafico1
        '
        Me.DS_SP_GetFactAuditVTAReporteGrafico1.DataSetName = "DS_SP_GetFactAuditVTAReporteGrafico"
        Me.DS_SP_GetFactAuditVTAReporteGrafico1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SP_GetFactAuditRXReporteGraficoTableAdapter
        '
        Me.SP_GetFactAuditRXReporteGraficoTableAdapter.ClearBeforeFill = True
        '
        'DS_SP_GetFactAuditRXReporteGrafico1
        '
        Me.DS_SP_GetFactAuditRXReporteGrafico1.DataSetName = "DS_SP_GetFactAuditRXReporteGrafico"
        Me.DS_SP_GetFactAuditRXReporteGrafico1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SP_GetFactSELLOUTReporteStandardTableAdapter
        '
        Me.SP_GetFactSELLOUTReporteStandardTableAdapter.ClearBeforeFill = True
        '
        'DS_SP_GetFactSELLOUTReporteStandard1
        '
        Me.DS_SP_GetFactSELLOUTReporteStandard1.DataSetName = "DS_SP_GetFactSELLOUTReporteStandard"
        Me.DS_SP_GetFactSELLOUTReporteStandard1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SP_GetFactSELLOUTReporteGraficoTableAdapter
        '
        Me.SP_GetFactSELLOUTReporteGraficoTableAdapter.ClearBeforeFill = True
        '
        'DS_SP_GetFactSELLOUTReporteGrafico1
        '
        Me.DS_SP_GetFactSELLOUTReporteGrafico1.DataSetName = "DS_SP_GetFactSELLOUTReporteGrafico"
        Me.DS_SP_GetFactSELLOUTReporteGrafico1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SP_GetFactAuditVTAReporteStandardTableAdapter
        '
        Me.SP_GetFactAuditVTAReporteStandardTableAdapter.ClearBeforeFill = True
        '
        'DS_SP_GetFactAuditVTAReporteStandard1
        '
        Me.DS_SP_GetFactAuditVTAReporteStandard1.DataSetName = "DS_SP_GetFactAuditVTAReporteStandard"
        Me.DS_SP_GetFactAuditVTAReporteStandard1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SP_GetFactAuditRXReporteStandardTableAdapter
        '
        Me.SP_GetFactAuditRXReporteStandardTableAdapter.ClearBeforeFill = True
        '
        'DS_SP_GetFactAuditRXReporteStandard1
        '
        Me.DS_SP_GetFactAuditRXReporteStandard1.DataSetName = "DS_SP_GetFactAuditRXReporteStandard"
        Me.DS_SP_GetFactAuditRXReporteStandard1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SP_GetFactReporteSELLINPeriodosTableAdapter
        '
        Me.SP_GetFactReporteSELLINPeriodosTableAdapter.ClearBeforeFill = True
        '
        'DS_SP_GetFactReporteSELLINPeriodos1
        '
        Me.DS_SP_GetFactReporteSELLINPeriodos1.DataSetName = "DS_SP_GetFactReporteSELLINPeriodos"
        Me.DS_SP_GetFactReporteSELLINPeriodos1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'XtraReportFuerzaVentas_sinDDD
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.GroupHeaderCabeceraResultadosDashboardSellOUT_Valores, Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.GroupHeaderSellIN, Me.GroupHeaderSellOut, Me.GroupHeaderMercadodePrescripcionesData, Me.ReportFooter, Me.PageFooter, Me.GroupHeaderMercadodePrescripciones, Me.PageHeader, Me.GroupHeaderCabeceraResultadosDashboardSellIN_Valores})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.p_fechaCorteReporte, Me.p_periodo, Me.p_colaborador})
        Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.XrControlStyle1})
        Me.Version = "23.2"
        CType(Me.XrChart_Ventas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_Rotacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart_RX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
