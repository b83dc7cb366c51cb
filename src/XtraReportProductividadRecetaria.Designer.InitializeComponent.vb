Partial Public Class XtraReportProductividadRecetaria

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.XrControlStyle1 = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.p_fechaCorteReporte = New DevExpress.XtraReports.Parameters.Parameter()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.p_colaborador = New DevExpress.XtraReports.Parameters.Parameter()
        Me.XrRichText3 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextSubtituloA2 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextSubtitulo2 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText7 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText6 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextSubtituloA1 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrPivotGrid_ProductividadRecetaria = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldfechaord = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldanio = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldmes = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldcodcolab = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldmedico = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXMercadoMesInicial = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldprescripcionesq0 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldprescripcionesm0 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldparticipacionq0 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXLaboratorioMesInicial = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXCumpMesInicial = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldparticipacionobjetivo = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcPartRXMes2 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcPartRXMes3 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcPartRXMes4 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcPartRXMes5 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcPartRXMes6 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcPartRXMes7 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcPartRXMes8 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcPartRXMes9 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcPartRXMes10 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcPartRXMes11 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcPartRXMes12 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXMes2 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXMes3 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXMes4 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXMes5 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXMes6 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXMes7 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXMes8 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXMes9 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXMes10 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXMes11 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXMes12 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrRichText4 = New DevExpress.XtraReports.UI.XRRichText()
        Me.fieldprescripcionesMercadoMesInicial = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeader3 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrChartLinealValoresRecetas = New DevExpress.XtraReports.UI.XRChart()
        Me.XrChartLinealCumplimientoRecetas = New DevExpress.XtraReports.UI.XRChart()
        Me.XrRichText14 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText9 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText10 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText11 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText12 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText1 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrPivotGridParticipaciones = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.XrPivotGridField10 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrPivotGridField11 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrfieldFactRotacion_ANIOFISCAL = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrfieldFactRotacion_QUARTER = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrPivotGridField14 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrfieldFactRotacion_CodPresentacion = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrfieldFactRotacion_CodDistribuidor = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrfieldFactRotacion_LINEA = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrfieldFactRotacion_PRODUCTO = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXParticipacionMes2 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXParticipacionMes3 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXParticipacionMes4 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXParticipacionMes5 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXParticipacionMes6 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXParticipacionMes7 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXParticipacionMes8 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXParticipacionMes9 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXParticipacionMes10 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXParticipacionMes11 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXParticipacionMes12 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrRichText18 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextSubtituloB2 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText20 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText19 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrPivotGrid_ProductividadRecetariaCampana = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldfechaord_ci = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldanio_ci = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldmes_ci = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldcodcolab_ci = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldmedico_ci = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldprescripcionesMercadoMesInicial_ci = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldprescripcionesq0_ci = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldprescripcionesm0_ci = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldparticipacionq0_ci = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXMercadoMesInicial_ci = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXLaboratorioMesInicial_ci = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXCumpMesInicial_ci = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldparticipacionobjetivo_ci = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcPartRXMes_ci2 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcPartRXMes_ci3 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcPartRXMes_ci4 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcPartRXMes_ci5 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcPartRXMes_ci6 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcPartRXMes_ci7 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcPartRXMes_ci8 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcPartRXMes_ci9 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcPartRXMes_ci10 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcPartRXMes_ci11 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcPartRXMes_ci12 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXMes_ci2 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXMes_ci3 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXMes_ci4 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXMes_ci5 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXMes_ci6 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXMes_ci7 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXMes_ci8 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXMes_ci9 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXMes_ci10 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXMes_ci11 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXMes_ci12 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrRichTextSubtituloB1 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText16 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText15 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrPivotGridTendencias = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.XrPivotGridField1 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrPivotGridField2 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrPivotGridField3 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrPivotGridField4 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrPivotGridField5 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrPivotGridField6 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrPivotGridField7 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrPivotGridField8 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrPivotGridField9 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXTendenciaMes2 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXTendenciaMes3 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXTendenciaMes4 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXTendenciaMes5 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXTendenciaMes6 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXTendenciaMes7 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXTendenciaMes8 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXTendenciaMes9 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXTendenciaMes10 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXTendenciaMes11 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.calcRXTendenciaMes12 = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrRichText_descripcion1Campana = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText_descripcion2Campana = New DevExpress.XtraReports.UI.XRRichText()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.GroupHeaderCabeceraResultadosDashboardSellIN_Valores = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrRichText2 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText37 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextColorTipoPresupuesto = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText5 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextColorTipoVentas = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText13 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextColorTipoVentasAnterior = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextColorTipoRotacion = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextTituloReporte = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrPictureLogoGalteria = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrRichText_DescripcionReporte = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrPictureLogoEmpresaImplementacion = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrRichTextEtiquetasLineas = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextEtiquetasRegiones = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText17 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrLabelFechaCorteReporte = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.lbinforeporte2 = New DevExpress.XtraReports.UI.XRRichText()
        Me.lbinforeporte1 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRichText8 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichTextTrademarkGalteria = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrLine20 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine10 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine6 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine8 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine9 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel_cump_mes = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox_cump_mes = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel_plan_mes = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_venta_mes = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox_venta_mes = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrPictureBox_plan_mes = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLine7 = New DevExpress.XtraReports.UI.XRLine()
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
        CType(Me.XrChartLinealValoresRecetas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChartLinealCumplimientoRecetas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrRichText3, Me.XrRichTextSubtituloA2, Me.XrRichTextSubtitulo2, Me.XrRichText7, Me.XrRichText6, Me.XrRichTextSubtituloA1, Me.XrRichText4, Me.XrRichText14, Me.XrRichText9, Me.XrRichText10, Me.XrRichText11, Me.XrRichText12, Me.XrRichText1, Me.XrRichText18, Me.XrRichTextSubtituloB2, Me.XrRichText20, Me.XrRichText19, Me.XrRichTextSubtituloB1, Me.XrRichText16, Me.XrRichText15, Me.XrRichText_descripcion1Campana, Me.XrRichText_descripcion2Campana, Me.XrRichText2, Me.XrRichText37, Me.XrRichTextColorTipoPresupuesto, Me.XrRichText5, Me.XrRichTextColorTipoVentas, Me.XrRichText13, Me.XrRichTextColorTipoVentasAnterior, Me.XrRichTextColorTipoRotacion, Me.XrRichTextTituloReporte, Me.XrPictureLogoGalteria, Me.XrRichText_DescripcionReporte, Me.XrPictureLogoEmpresaImplementacion, Me.XrRichTextEtiquetasLineas, Me.XrRichTextEtiquetasRegiones, Me.XrRichText17, Me.XrLabelFechaCorteReporte, Me.XrLine1, Me.XrLine2, Me.XrLabel1, Me.XrLabel3, Me.XrRichText8, Me.XrRichTextTrademarkGalteria, Me.XrLine20, Me.XrLabel2, Me.XrLine10, Me.XrLine5, Me.XrLine6, Me.XrLine3, Me.XrLine8, Me.XrLine9, Me.XrLine4, Me.XrLabel_cump_mes, Me.XrPictureBox_cump_mes, Me.XrLabel_plan_mes, Me.XrLabel_venta_mes, Me.XrPictureBox_venta_mes, Me.XrPictureBox_plan_mes, Me.XrLine7, Me.XrPictureBox_plan_mat, Me.XrPictureBox_venta_mat, Me.XrLabel_venta_mat, Me.XrLabel_plan_mat, Me.XrPictureBox_cump_mat, Me.XrLabel_cump_mat, Me.XrLabelInfo1, Me.XrLabelInfo2, Me.XrLabelInfo5, Me.XrLabelInfo6, Me.XrLabelInfo3, Me.XrLabelInfo7, Me.XrLabelInfo4, Me.XrLabel_crec_mes, Me.XrPictureBox_crec_mes, Me.XrLabelInfo8, Me.XrLabel_crec_mat, Me.XrPictureBox_crec_mat})
        '
        'XrRichText3
        '
        Me.XrRichText3.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrRichText3.Name = "XrRichText3"
        Me.XrRichText3.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextSubtituloA2
        '
        Me.XrRichTextSubtituloA2.LocationFloat = New System.Drawing.PointF(0!, 25!)
        Me.XrRichTextSubtituloA2.Name = "XrRichTextSubtituloA2"
        Me.XrRichTextSubtituloA2.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextSubtitulo2
        '
        Me.XrRichTextSubtitulo2.LocationFloat = New System.Drawing.PointF(0!, 50!)
        Me.XrRichTextSubtitulo2.Name = "XrRichTextSubtitulo2"
        Me.XrRichTextSubtitulo2.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText7
        '
        Me.XrRichText7.LocationFloat = New System.Drawing.PointF(0!, 75!)
        Me.XrRichText7.Name = "XrRichText7"
        Me.XrRichText7.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText6
        '
        Me.XrRichText6.LocationFloat = New System.Drawing.PointF(0!, 100!)
        Me.XrRichText6.Name = "XrRichText6"
        Me.XrRichText6.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextSubtituloA1
        '
        Me.XrRichTextSubtituloA1.LocationFloat = New System.Drawing.PointF(0!, 125!)
        Me.XrRichTextSubtituloA1.Name = "XrRichTextSubtituloA1"
        Me.XrRichTextSubtituloA1.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText4
        '
        Me.XrRichText4.LocationFloat = New System.Drawing.PointF(0!, 150!)
        Me.XrRichText4.Name = "XrRichText4"
        Me.XrRichText4.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText14
        '
        Me.XrRichText14.LocationFloat = New System.Drawing.PointF(0!, 175!)
        Me.XrRichText14.Name = "XrRichText14"
        Me.XrRichText14.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText9
        '
        Me.XrRichText9.LocationFloat = New System.Drawing.PointF(0!, 200!)
        Me.XrRichText9.Name = "XrRichText9"
        Me.XrRichText9.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText10
        '
        Me.XrRichText10.LocationFloat = New System.Drawing.PointF(0!, 225!)
        Me.XrRichText10.Name = "XrRichText10"
        Me.XrRichText10.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText11
        '
        Me.XrRichText11.LocationFloat = New System.Drawing.PointF(0!, 250!)
        Me.XrRichText11.Name = "XrRichText11"
        Me.XrRichText11.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText12
        '
        Me.XrRichText12.LocationFloat = New System.Drawing.PointF(0!, 275!)
        Me.XrRichText12.Name = "XrRichText12"
        Me.XrRichText12.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText1
        '
        Me.XrRichText1.LocationFloat = New System.Drawing.PointF(0!, 300!)
        Me.XrRichText1.Name = "XrRichText1"
        Me.XrRichText1.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText18
        '
        Me.XrRichText18.LocationFloat = New System.Drawing.PointF(0!, 325!)
        Me.XrRichText18.Name = "XrRichText18"
        Me.XrRichText18.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextSubtituloB2
        '
        Me.XrRichTextSubtituloB2.LocationFloat = New System.Drawing.PointF(0!, 350!)
        Me.XrRichTextSubtituloB2.Name = "XrRichTextSubtituloB2"
        Me.XrRichTextSubtituloB2.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText20
        '
        Me.XrRichText20.LocationFloat = New System.Drawing.PointF(0!, 375!)
        Me.XrRichText20.Name = "XrRichText20"
        Me.XrRichText20.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText19
        '
        Me.XrRichText19.LocationFloat = New System.Drawing.PointF(0!, 400!)
        Me.XrRichText19.Name = "XrRichText19"
        Me.XrRichText19.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextSubtituloB1
        '
        Me.XrRichTextSubtituloB1.LocationFloat = New System.Drawing.PointF(0!, 425!)
        Me.XrRichTextSubtituloB1.Name = "XrRichTextSubtituloB1"
        Me.XrRichTextSubtituloB1.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText16
        '
        Me.XrRichText16.LocationFloat = New System.Drawing.PointF(0!, 450!)
        Me.XrRichText16.Name = "XrRichText16"
        Me.XrRichText16.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText15
        '
        Me.XrRichText15.LocationFloat = New System.Drawing.PointF(0!, 475!)
        Me.XrRichText15.Name = "XrRichText15"
        Me.XrRichText15.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText_descripcion1Campana
        '
        Me.XrRichText_descripcion1Campana.LocationFloat = New System.Drawing.PointF(0!, 500!)
        Me.XrRichText_descripcion1Campana.Name = "XrRichText_descripcion1Campana"
        Me.XrRichText_descripcion1Campana.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText_descripcion2Campana
        '
        Me.XrRichText_descripcion2Campana.LocationFloat = New System.Drawing.PointF(0!, 525!)
        Me.XrRichText_descripcion2Campana.Name = "XrRichText_descripcion2Campana"
        Me.XrRichText_descripcion2Campana.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText2
        '
        Me.XrRichText2.LocationFloat = New System.Drawing.PointF(0!, 550!)
        Me.XrRichText2.Name = "XrRichText2"
        Me.XrRichText2.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText37
        '
        Me.XrRichText37.LocationFloat = New System.Drawing.PointF(0!, 575!)
        Me.XrRichText37.Name = "XrRichText37"
        Me.XrRichText37.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextColorTipoPresupuesto
        '
        Me.XrRichTextColorTipoPresupuesto.LocationFloat = New System.Drawing.PointF(0!, 600!)
        Me.XrRichTextColorTipoPresupuesto.Name = "XrRichTextColorTipoPresupuesto"
        Me.XrRichTextColorTipoPresupuesto.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText5
        '
        Me.XrRichText5.LocationFloat = New System.Drawing.PointF(0!, 625!)
        Me.XrRichText5.Name = "XrRichText5"
        Me.XrRichText5.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextColorTipoVentas
        '
        Me.XrRichTextColorTipoVentas.LocationFloat = New System.Drawing.PointF(0!, 650!)
        Me.XrRichTextColorTipoVentas.Name = "XrRichTextColorTipoVentas"
        Me.XrRichTextColorTipoVentas.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText13
        '
        Me.XrRichText13.LocationFloat = New System.Drawing.PointF(0!, 675!)
        Me.XrRichText13.Name = "XrRichText13"
        Me.XrRichText13.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextColorTipoVentasAnterior
        '
        Me.XrRichTextColorTipoVentasAnterior.LocationFloat = New System.Drawing.PointF(0!, 700!)
        Me.XrRichTextColorTipoVentasAnterior.Name = "XrRichTextColorTipoVentasAnterior"
        Me.XrRichTextColorTipoVentasAnterior.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextColorTipoRotacion
        '
        Me.XrRichTextColorTipoRotacion.LocationFloat = New System.Drawing.PointF(0!, 725!)
        Me.XrRichTextColorTipoRotacion.Name = "XrRichTextColorTipoRotacion"
        Me.XrRichTextColorTipoRotacion.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextTituloReporte
        '
        Me.XrRichTextTituloReporte.LocationFloat = New System.Drawing.PointF(0!, 750!)
        Me.XrRichTextTituloReporte.Name = "XrRichTextTituloReporte"
        Me.XrRichTextTituloReporte.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureLogoGalteria
        '
        Me.XrPictureLogoGalteria.LocationFloat = New System.Drawing.PointF(0!, 775!)
        Me.XrPictureLogoGalteria.Name = "XrPictureLogoGalteria"
        Me.XrPictureLogoGalteria.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrRichText_DescripcionReporte
        '
        Me.XrRichText_DescripcionReporte.LocationFloat = New System.Drawing.PointF(0!, 837!)
        Me.XrRichText_DescripcionReporte.Name = "XrRichText_DescripcionReporte"
        Me.XrRichText_DescripcionReporte.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureLogoEmpresaImplementacion
        '
        Me.XrPictureLogoEmpresaImplementacion.LocationFloat = New System.Drawing.PointF(0!, 862!)
        Me.XrPictureLogoEmpresaImplementacion.Name = "XrPictureLogoEmpresaImplementacion"
        Me.XrPictureLogoEmpresaImplementacion.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrRichTextEtiquetasLineas
        '
        Me.XrRichTextEtiquetasLineas.LocationFloat = New System.Drawing.PointF(0!, 924!)
        Me.XrRichTextEtiquetasLineas.Name = "XrRichTextEtiquetasLineas"
        Me.XrRichTextEtiquetasLineas.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextEtiquetasRegiones
        '
        Me.XrRichTextEtiquetasRegiones.LocationFloat = New System.Drawing.PointF(0!, 949!)
        Me.XrRichTextEtiquetasRegiones.Name = "XrRichTextEtiquetasRegiones"
        Me.XrRichTextEtiquetasRegiones.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText17
        '
        Me.XrRichText17.LocationFloat = New System.Drawing.PointF(0!, 974!)
        Me.XrRichText17.Name = "XrRichText17"
        Me.XrRichText17.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelFechaCorteReporte
        '
        Me.XrLabelFechaCorteReporte.LocationFloat = New System.Drawing.PointF(0!, 999!)
        Me.XrLabelFechaCorteReporte.Name = "XrLabelFechaCorteReporte"
        Me.XrLabelFechaCorteReporte.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New System.Drawing.PointF(0!, 1024!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New System.Drawing.PointF(0!, 1030!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLabel1
        '
        Me.XrLabel1.LocationFloat = New System.Drawing.PointF(0!, 1036!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel3
        '
        Me.XrLabel3.LocationFloat = New System.Drawing.PointF(0!, 1061!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichText8
        '
        Me.XrRichText8.LocationFloat = New System.Drawing.PointF(0!, 1086!)
        Me.XrRichText8.Name = "XrRichText8"
        Me.XrRichText8.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrRichTextTrademarkGalteria
        '
        Me.XrRichTextTrademarkGalteria.LocationFloat = New System.Drawing.PointF(0!, 1111!)
        Me.XrRichTextTrademarkGalteria.Name = "XrRichTextTrademarkGalteria"
        Me.XrRichTextTrademarkGalteria.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLine20
        '
        Me.XrLine20.LocationFloat = New System.Drawing.PointF(0!, 1136!)
        Me.XrLine20.Name = "XrLine20"
        Me.XrLine20.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLabel2
        '
        Me.XrLabel2.LocationFloat = New System.Drawing.PointF(0!, 1142!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLine10
        '
        Me.XrLine10.LocationFloat = New System.Drawing.PointF(0!, 1167!)
        Me.XrLine10.Name = "XrLine10"
        Me.XrLine10.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine5
        '
        Me.XrLine5.LocationFloat = New System.Drawing.PointF(0!, 1173!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine6
        '
        Me.XrLine6.LocationFloat = New System.Drawing.PointF(0!, 1179!)
        Me.XrLine6.Name = "XrLine6"
        Me.XrLine6.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine3
        '
        Me.XrLine3.LocationFloat = New System.Drawing.PointF(0!, 1185!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine8
        '
        Me.XrLine8.LocationFloat = New System.Drawing.PointF(0!, 1191!)
        Me.XrLine8.Name = "XrLine8"
        Me.XrLine8.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine9
        '
        Me.XrLine9.LocationFloat = New System.Drawing.PointF(0!, 1197!)
        Me.XrLine9.Name = "XrLine9"
        Me.XrLine9.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLine4
        '
        Me.XrLine4.LocationFloat = New System.Drawing.PointF(0!, 1203!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrLabel_cump_mes
        '
        Me.XrLabel_cump_mes.LocationFloat = New System.Drawing.PointF(0!, 1209!)
        Me.XrLabel_cump_mes.Name = "XrLabel_cump_mes"
        Me.XrLabel_cump_mes.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox_cump_mes
        '
        Me.XrPictureBox_cump_mes.LocationFloat = New System.Drawing.PointF(0!, 1234!)
        Me.XrPictureBox_cump_mes.Name = "XrPictureBox_cump_mes"
        Me.XrPictureBox_cump_mes.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLabel_plan_mes
        '
        Me.XrLabel_plan_mes.LocationFloat = New System.Drawing.PointF(0!, 1296!)
        Me.XrLabel_plan_mes.Name = "XrLabel_plan_mes"
        Me.XrLabel_plan_mes.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_venta_mes
        '
        Me.XrLabel_venta_mes.LocationFloat = New System.Drawing.PointF(0!, 1321!)
        Me.XrLabel_venta_mes.Name = "XrLabel_venta_mes"
        Me.XrLabel_venta_mes.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox_venta_mes
        '
        Me.XrPictureBox_venta_mes.LocationFloat = New System.Drawing.PointF(0!, 1346!)
        Me.XrPictureBox_venta_mes.Name = "XrPictureBox_venta_mes"
        Me.XrPictureBox_venta_mes.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrPictureBox_plan_mes
        '
        Me.XrPictureBox_plan_mes.LocationFloat = New System.Drawing.PointF(0!, 1408!)
        Me.XrPictureBox_plan_mes.Name = "XrPictureBox_plan_mes"
        Me.XrPictureBox_plan_mes.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLine7
        '
        Me.XrLine7.LocationFloat = New System.Drawing.PointF(0!, 1470!)
        Me.XrLine7.Name = "XrLine7"
        Me.XrLine7.SizeF = New System.Drawing.SizeF(1050!, 4!)
        '
        'XrPictureBox_plan_mat
        '
        Me.XrPictureBox_plan_mat.LocationFloat = New System.Drawing.PointF(0!, 1476!)
        Me.XrPictureBox_plan_mat.Name = "XrPictureBox_plan_mat"
        Me.XrPictureBox_plan_mat.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrPictureBox_venta_mat
        '
        Me.XrPictureBox_venta_mat.LocationFloat = New System.Drawing.PointF(0!, 1538!)
        Me.XrPictureBox_venta_mat.Name = "XrPictureBox_venta_mat"
        Me.XrPictureBox_venta_mat.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLabel_venta_mat
        '
        Me.XrLabel_venta_mat.LocationFloat = New System.Drawing.PointF(0!, 1600!)
        Me.XrLabel_venta_mat.Name = "XrLabel_venta_mat"
        Me.XrLabel_venta_mat.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_plan_mat
        '
        Me.XrLabel_plan_mat.LocationFloat = New System.Drawing.PointF(0!, 1625!)
        Me.XrLabel_plan_mat.Name = "XrLabel_plan_mat"
        Me.XrLabel_plan_mat.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox_cump_mat
        '
        Me.XrPictureBox_cump_mat.LocationFloat = New System.Drawing.PointF(0!, 1650!)
        Me.XrPictureBox_cump_mat.Name = "XrPictureBox_cump_mat"
        Me.XrPictureBox_cump_mat.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLabel_cump_mat
        '
        Me.XrLabel_cump_mat.LocationFloat = New System.Drawing.PointF(0!, 1712!)
        Me.XrLabel_cump_mat.Name = "XrLabel_cump_mat"
        Me.XrLabel_cump_mat.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo1
        '
        Me.XrLabelInfo1.LocationFloat = New System.Drawing.PointF(0!, 1737!)
        Me.XrLabelInfo1.Name = "XrLabelInfo1"
        Me.XrLabelInfo1.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo2
        '
        Me.XrLabelInfo2.LocationFloat = New System.Drawing.PointF(0!, 1762!)
        Me.XrLabelInfo2.Name = "XrLabelInfo2"
        Me.XrLabelInfo2.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo5
        '
        Me.XrLabelInfo5.LocationFloat = New System.Drawing.PointF(0!, 1787!)
        Me.XrLabelInfo5.Name = "XrLabelInfo5"
        Me.XrLabelInfo5.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo6
        '
        Me.XrLabelInfo6.LocationFloat = New System.Drawing.PointF(0!, 1812!)
        Me.XrLabelInfo6.Name = "XrLabelInfo6"
        Me.XrLabelInfo6.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo3
        '
        Me.XrLabelInfo3.LocationFloat = New System.Drawing.PointF(0!, 1837!)
        Me.XrLabelInfo3.Name = "XrLabelInfo3"
        Me.XrLabelInfo3.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo7
        '
        Me.XrLabelInfo7.LocationFloat = New System.Drawing.PointF(0!, 1862!)
        Me.XrLabelInfo7.Name = "XrLabelInfo7"
        Me.XrLabelInfo7.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabelInfo4
        '
        Me.XrLabelInfo4.LocationFloat = New System.Drawing.PointF(0!, 1887!)
        Me.XrLabelInfo4.Name = "XrLabelInfo4"
        Me.XrLabelInfo4.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_crec_mes
        '
        Me.XrLabel_crec_mes.LocationFloat = New System.Drawing.PointF(0!, 1912!)
        Me.XrLabel_crec_mes.Name = "XrLabel_crec_mes"
        Me.XrLabel_crec_mes.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox_crec_mes
        '
        Me.XrPictureBox_crec_mes.LocationFloat = New System.Drawing.PointF(0!, 1937!)
        Me.XrPictureBox_crec_mes.Name = "XrPictureBox_crec_mes"
        Me.XrPictureBox_crec_mes.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'XrLabelInfo8
        '
        Me.XrLabelInfo8.LocationFloat = New System.Drawing.PointF(0!, 1999!)
        Me.XrLabelInfo8.Name = "XrLabelInfo8"
        Me.XrLabelInfo8.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrLabel_crec_mat
        '
        Me.XrLabel_crec_mat.LocationFloat = New System.Drawing.PointF(0!, 2024!)
        Me.XrLabel_crec_mat.Name = "XrLabel_crec_mat"
        Me.XrLabel_crec_mat.SizeF = New System.Drawing.SizeF(1050!, 23!)
        '
        'XrPictureBox_crec_mat
        '
        Me.XrPictureBox_crec_mat.LocationFloat = New System.Drawing.PointF(0!, 2049!)
        Me.XrPictureBox_crec_mat.Name = "XrPictureBox_crec_mat"
        Me.XrPictureBox_crec_mat.SizeF = New System.Drawing.SizeF(1050!, 60!)
        '
        'ReportHeader
        '
        Me.ReportHeader.HeightF = 2111!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid_ProductividadRecetaria, Me.XrChartLinealCumplimientoRecetas})
        '
        'XrPivotGrid_ProductividadRecetaria
        '
        Me.XrPivotGrid_ProductividadRecetaria.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldfechaord, Me.fieldanio, Me.fieldmes, Me.fieldcodcolab, Me.fieldmedico, Me.calcRXMercadoMesInicial, Me.fieldprescripcionesq0, Me.fieldprescripcionesm0, Me.fieldparticipacionq0, Me.calcRXLaboratorioMesInicial, Me.calcRXCumpMesInicial, Me.fieldparticipacionobjetivo, Me.calcPartRXMes2, Me.calcPartRXMes3, Me.calcPartRXMes4, Me.calcPartRXMes5, Me.calcPartRXMes6, Me.calcPartRXMes7, Me.calcPartRXMes8, Me.calcPartRXMes9, Me.calcPartRXMes10, Me.calcPartRXMes11, Me.calcPartRXMes12, Me.calcRXMes2, Me.calcRXMes3, Me.calcRXMes4, Me.calcRXMes5, Me.calcRXMes6, Me.calcRXMes7, Me.calcRXMes8, Me.calcRXMes9, Me.calcRXMes10, Me.calcRXMes11, Me.calcRXMes12, Me.fieldprescripcionesMercadoMesInicial})
        Me.XrPivotGrid_ProductividadRecetaria.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGrid_ProductividadRecetaria.Name = "XrPivotGrid_ProductividadRecetaria"
        Me.XrPivotGrid_ProductividadRecetaria.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldfechaord
        '
        Me.fieldfechaord.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldfechaord.AreaIndex = 0
        Me.fieldfechaord.Caption = "fechaord"
        Me.fieldfechaord.FieldName = "fecha_ord"
        Me.fieldfechaord.Name = "fieldfechaord"
        '
        'fieldanio
        '
        Me.fieldanio.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldanio.AreaIndex = 1
        Me.fieldanio.Caption = "anio"
        Me.fieldanio.FieldName = "anio"
        Me.fieldanio.Name = "fieldanio"
        '
        'fieldmes
        '
        Me.fieldmes.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldmes.AreaIndex = 2
        Me.fieldmes.Caption = "mes"
        Me.fieldmes.FieldName = "mes"
        Me.fieldmes.Name = "fieldmes"
        '
        'fieldcodcolab
        '
        Me.fieldcodcolab.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.fieldcodcolab.AreaIndex = 0
        Me.fieldcodcolab.Caption = "codcolab"
        Me.fieldcodcolab.FieldName = "codcolab"
        Me.fieldcodcolab.Name = "fieldcodcolab"
        '
        'fieldmedico
        '
        Me.fieldmedico.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldmedico.AreaIndex = 0
        Me.fieldmedico.Caption = "medico"
        Me.fieldmedico.FieldName = "medico"
        Me.fieldmedico.Name = "fieldmedico"
        '
        'calcRXMercadoMesInicial
        '
        Me.calcRXMercadoMesInicial.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXMercadoMesInicial.AreaIndex = 1
        Me.calcRXMercadoMesInicial.Caption = "RXMercadoMesInicial"
        Me.calcRXMercadoMesInicial.FieldName = "prescripciones_m0"
        Me.calcRXMercadoMesInicial.Name = "calcRXMercadoMesInicial"
        Me.calcRXMercadoMesInicial.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'fieldprescripcionesq0
        '
        Me.fieldprescripcionesq0.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldprescripcionesq0.AreaIndex = 2
        Me.fieldprescripcionesq0.Caption = "prescripcionesq0"
        Me.fieldprescripcionesq0.FieldName = "prescripciones_q0"
        Me.fieldprescripcionesq0.Name = "fieldprescripcionesq0"
        '
        'fieldprescripcionesm0
        '
        Me.fieldprescripcionesm0.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldprescripcionesm0.AreaIndex = 3
        Me.fieldprescripcionesm0.Caption = "prescripcionesm0"
        Me.fieldprescripcionesm0.FieldName = "prescripciones_m0"
        Me.fieldprescripcionesm0.Name = "fieldprescripcionesm0"
        '
        'fieldparticipacionq0
        '
        Me.fieldparticipacionq0.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldparticipacionq0.AreaIndex = 4
        Me.fieldparticipacionq0.Caption = "participacionq0"
        Me.fieldparticipacionq0.FieldName = "participacion_q0"
        Me.fieldparticipacionq0.Name = "fieldparticipacionq0"
        '
        'calcRXLaboratorioMesInicial
        '
        Me.calcRXLaboratorioMesInicial.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXLaboratorioMesInicial.AreaIndex = 5
        Me.calcRXLaboratorioMesInicial.Caption = "RXLaboratorioMesInicial"
        Me.calcRXLaboratorioMesInicial.FieldName = "prescripciones_q0"
        Me.calcRXLaboratorioMesInicial.Name = "calcRXLaboratorioMesInicial"
        Me.calcRXLaboratorioMesInicial.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXCumpMesInicial
        '
        Me.calcRXCumpMesInicial.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXCumpMesInicial.AreaIndex = 6
        Me.calcRXCumpMesInicial.Caption = "RXCumpMesInicial"
        Me.calcRXCumpMesInicial.FieldName = "participacion_q0"
        Me.calcRXCumpMesInicial.Name = "calcRXCumpMesInicial"
        Me.calcRXCumpMesInicial.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'fieldparticipacionobjetivo
        '
        Me.fieldparticipacionobjetivo.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldparticipacionobjetivo.AreaIndex = 7
        Me.fieldparticipacionobjetivo.Caption = "participacionobjetivo"
        Me.fieldparticipacionobjetivo.FieldName = "participacion_objetivo"
        Me.fieldparticipacionobjetivo.Name = "fieldparticipacionobjetivo"
        '
        'calcPartRXMes2
        '
        Me.calcPartRXMes2.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcPartRXMes2.AreaIndex = 8
        Me.calcPartRXMes2.Caption = "PartRXMes2"
        Me.calcPartRXMes2.FieldName = "participacion_q0"
        Me.calcPartRXMes2.Name = "calcPartRXMes2"
        Me.calcPartRXMes2.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcPartRXMes3
        '
        Me.calcPartRXMes3.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcPartRXMes3.AreaIndex = 9
        Me.calcPartRXMes3.Caption = "PartRXMes3"
        Me.calcPartRXMes3.FieldName = "participacion_q0"
        Me.calcPartRXMes3.Name = "calcPartRXMes3"
        Me.calcPartRXMes3.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcPartRXMes4
        '
        Me.calcPartRXMes4.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcPartRXMes4.AreaIndex = 10
        Me.calcPartRXMes4.Caption = "PartRXMes4"
        Me.calcPartRXMes4.FieldName = "participacion_q0"
        Me.calcPartRXMes4.Name = "calcPartRXMes4"
        Me.calcPartRXMes4.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcPartRXMes5
        '
        Me.calcPartRXMes5.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcPartRXMes5.AreaIndex = 11
        Me.calcPartRXMes5.Caption = "PartRXMes5"
        Me.calcPartRXMes5.FieldName = "participacion_q0"
        Me.calcPartRXMes5.Name = "calcPartRXMes5"
        Me.calcPartRXMes5.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcPartRXMes6
        '
        Me.calcPartRXMes6.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcPartRXMes6.AreaIndex = 12
        Me.calcPartRXMes6.Caption = "PartRXMes6"
        Me.calcPartRXMes6.FieldName = "participacion_q0"
        Me.calcPartRXMes6.Name = "calcPartRXMes6"
        Me.calcPartRXMes6.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcPartRXMes7
        '
        Me.calcPartRXMes7.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcPartRXMes7.AreaIndex = 13
        Me.calcPartRXMes7.Caption = "PartRXMes7"
        Me.calcPartRXMes7.FieldName = "participacion_q0"
        Me.calcPartRXMes7.Name = "calcPartRXMes7"
        Me.calcPartRXMes7.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcPartRXMes8
        '
        Me.calcPartRXMes8.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcPartRXMes8.AreaIndex = 14
        Me.calcPartRXMes8.Caption = "PartRXMes8"
        Me.calcPartRXMes8.FieldName = "participacion_q0"
        Me.calcPartRXMes8.Name = "calcPartRXMes8"
        Me.calcPartRXMes8.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcPartRXMes9
        '
        Me.calcPartRXMes9.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcPartRXMes9.AreaIndex = 15
        Me.calcPartRXMes9.Caption = "PartRXMes9"
        Me.calcPartRXMes9.FieldName = "participacion_q0"
        Me.calcPartRXMes9.Name = "calcPartRXMes9"
        Me.calcPartRXMes9.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcPartRXMes10
        '
        Me.calcPartRXMes10.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcPartRXMes10.AreaIndex = 16
        Me.calcPartRXMes10.Caption = "PartRXMes10"
        Me.calcPartRXMes10.FieldName = "participacion_q0"
        Me.calcPartRXMes10.Name = "calcPartRXMes10"
        Me.calcPartRXMes10.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcPartRXMes11
        '
        Me.calcPartRXMes11.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcPartRXMes11.AreaIndex = 17
        Me.calcPartRXMes11.Caption = "PartRXMes11"
        Me.calcPartRXMes11.FieldName = "participacion_q0"
        Me.calcPartRXMes11.Name = "calcPartRXMes11"
        Me.calcPartRXMes11.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcPartRXMes12
        '
        Me.calcPartRXMes12.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcPartRXMes12.AreaIndex = 18
        Me.calcPartRXMes12.Caption = "PartRXMes12"
        Me.calcPartRXMes12.FieldName = "participacion_q0"
        Me.calcPartRXMes12.Name = "calcPartRXMes12"
        Me.calcPartRXMes12.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXMes2
        '
        Me.calcRXMes2.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXMes2.AreaIndex = 19
        Me.calcRXMes2.Caption = "RXMes2"
        Me.calcRXMes2.FieldName = "prescripciones_q0"
        Me.calcRXMes2.Name = "calcRXMes2"
        Me.calcRXMes2.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXMes3
        '
        Me.calcRXMes3.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXMes3.AreaIndex = 20
        Me.calcRXMes3.Caption = "RXMes3"
        Me.calcRXMes3.FieldName = "prescripciones_q0"
        Me.calcRXMes3.Name = "calcRXMes3"
        Me.calcRXMes3.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXMes4
        '
        Me.calcRXMes4.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXMes4.AreaIndex = 21
        Me.calcRXMes4.Caption = "RXMes4"
        Me.calcRXMes4.FieldName = "prescripciones_q0"
        Me.calcRXMes4.Name = "calcRXMes4"
        Me.calcRXMes4.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXMes5
        '
        Me.calcRXMes5.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXMes5.AreaIndex = 22
        Me.calcRXMes5.Caption = "RXMes5"
        Me.calcRXMes5.FieldName = "prescripciones_q0"
        Me.calcRXMes5.Name = "calcRXMes5"
        Me.calcRXMes5.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXMes6
        '
        Me.calcRXMes6.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXMes6.AreaIndex = 23
        Me.calcRXMes6.Caption = "RXMes6"
        Me.calcRXMes6.FieldName = "prescripciones_q0"
        Me.calcRXMes6.Name = "calcRXMes6"
        Me.calcRXMes6.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXMes7
        '
        Me.calcRXMes7.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXMes7.AreaIndex = 24
        Me.calcRXMes7.Caption = "RXMes7"
        Me.calcRXMes7.FieldName = "prescripciones_q0"
        Me.calcRXMes7.Name = "calcRXMes7"
        Me.calcRXMes7.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXMes8
        '
        Me.calcRXMes8.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXMes8.AreaIndex = 25
        Me.calcRXMes8.Caption = "RXMes8"
        Me.calcRXMes8.FieldName = "prescripciones_q0"
        Me.calcRXMes8.Name = "calcRXMes8"
        Me.calcRXMes8.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXMes9
        '
        Me.calcRXMes9.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXMes9.AreaIndex = 26
        Me.calcRXMes9.Caption = "RXMes9"
        Me.calcRXMes9.FieldName = "prescripciones_q0"
        Me.calcRXMes9.Name = "calcRXMes9"
        Me.calcRXMes9.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXMes10
        '
        Me.calcRXMes10.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXMes10.AreaIndex = 27
        Me.calcRXMes10.Caption = "RXMes10"
        Me.calcRXMes10.FieldName = "prescripciones_q0"
        Me.calcRXMes10.Name = "calcRXMes10"
        Me.calcRXMes10.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXMes11
        '
        Me.calcRXMes11.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXMes11.AreaIndex = 28
        Me.calcRXMes11.Caption = "RXMes11"
        Me.calcRXMes11.FieldName = "prescripciones_q0"
        Me.calcRXMes11.Name = "calcRXMes11"
        Me.calcRXMes11.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXMes12
        '
        Me.calcRXMes12.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXMes12.AreaIndex = 29
        Me.calcRXMes12.Caption = "RXMes12"
        Me.calcRXMes12.FieldName = "prescripciones_q0"
        Me.calcRXMes12.Name = "calcRXMes12"
        Me.calcRXMes12.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'fieldprescripcionesMercadoMesInicial
        '
        Me.fieldprescripcionesMercadoMesInicial.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldprescripcionesMercadoMesInicial.AreaIndex = 3
        Me.fieldprescripcionesMercadoMesInicial.Caption = "prescripcionesMercadoMesInicial"
        Me.fieldprescripcionesMercadoMesInicial.FieldName = "mes"
        Me.fieldprescripcionesMercadoMesInicial.Name = "fieldprescripcionesMercadoMesInicial"
        '
        'XrChartLinealCumplimientoRecetas
        '
        Me.XrChartLinealCumplimientoRecetas.LocationFloat = New System.Drawing.PointF(0!, 182!)
        Me.XrChartLinealCumplimientoRecetas.Name = "XrChartLinealCumplimientoRecetas"
        Me.XrChartLinealCumplimientoRecetas.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'GroupHeader1
        '
        Me.GroupHeader1.HeightF = 444!
        Me.GroupHeader1.Name = "GroupHeader1"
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
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGridParticipaciones})
        '
        'XrPivotGridParticipaciones
        '
        Me.XrPivotGridParticipaciones.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.XrPivotGridField10, Me.XrPivotGridField11, Me.XrfieldFactRotacion_ANIOFISCAL, Me.XrfieldFactRotacion_QUARTER, Me.XrPivotGridField14, Me.XrfieldFactRotacion_CodPresentacion, Me.XrfieldFactRotacion_CodDistribuidor, Me.XrfieldFactRotacion_LINEA, Me.XrfieldFactRotacion_PRODUCTO, Me.calcRXParticipacionMes2, Me.calcRXParticipacionMes3, Me.calcRXParticipacionMes4, Me.calcRXParticipacionMes5, Me.calcRXParticipacionMes6, Me.calcRXParticipacionMes7, Me.calcRXParticipacionMes8, Me.calcRXParticipacionMes9, Me.calcRXParticipacionMes10, Me.calcRXParticipacionMes11, Me.calcRXParticipacionMes12})
        Me.XrPivotGridParticipaciones.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGridParticipaciones.Name = "XrPivotGridParticipaciones"
        Me.XrPivotGridParticipaciones.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'XrPivotGridField10
        '
        Me.XrPivotGridField10.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.XrPivotGridField10.AreaIndex = 0
        Me.XrPivotGridField10.Caption = "10"
        Me.XrPivotGridField10.FieldName = "10"
        Me.XrPivotGridField10.Name = "XrPivotGridField10"
        '
        'XrPivotGridField11
        '
        Me.XrPivotGridField11.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.XrPivotGridField11.AreaIndex = 1
        Me.XrPivotGridField11.Caption = "11"
        Me.XrPivotGridField11.FieldName = "11"
        Me.XrPivotGridField11.Name = "XrPivotGridField11"
        '
        'XrfieldFactRotacion_ANIOFISCAL
        '
        Me.XrfieldFactRotacion_ANIOFISCAL.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.XrfieldFactRotacion_ANIOFISCAL.AreaIndex = 0
        Me.XrfieldFactRotacion_ANIOFISCAL.Caption = "XrfieldFactRotacion_ANIOFISCAL"
        Me.XrfieldFactRotacion_ANIOFISCAL.FieldName = "anio"
        Me.XrfieldFactRotacion_ANIOFISCAL.Name = "XrfieldFactRotacion_ANIOFISCAL"
        '
        'XrfieldFactRotacion_QUARTER
        '
        Me.XrfieldFactRotacion_QUARTER.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.XrfieldFactRotacion_QUARTER.AreaIndex = 2
        Me.XrfieldFactRotacion_QUARTER.Caption = "XrfieldFactRotacion_QUARTER"
        Me.XrfieldFactRotacion_QUARTER.FieldName = "xrfieldfactrotacion"
        Me.XrfieldFactRotacion_QUARTER.Name = "XrfieldFactRotacion_QUARTER"
        '
        'XrPivotGridField14
        '
        Me.XrPivotGridField14.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.XrPivotGridField14.AreaIndex = 3
        Me.XrPivotGridField14.Caption = "14"
        Me.XrPivotGridField14.FieldName = "14"
        Me.XrPivotGridField14.Name = "XrPivotGridField14"
        '
        'XrfieldFactRotacion_CodPresentacion
        '
        Me.XrfieldFactRotacion_CodPresentacion.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.XrfieldFactRotacion_CodPresentacion.AreaIndex = 4
        Me.XrfieldFactRotacion_CodPresentacion.Caption = "XrfieldFactRotacion_CodPresentacion"
        Me.XrfieldFactRotacion_CodPresentacion.FieldName = "xrfieldfactrotacion"
        Me.XrfieldFactRotacion_CodPresentacion.Name = "XrfieldFactRotacion_CodPresentacion"
        '
        'XrfieldFactRotacion_CodDistribuidor
        '
        Me.XrfieldFactRotacion_CodDistribuidor.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.XrfieldFactRotacion_CodDistribuidor.AreaIndex = 5
        Me.XrfieldFactRotacion_CodDistribuidor.Caption = "XrfieldFactRotacion_CodDistribuidor"
        Me.XrfieldFactRotacion_CodDistribuidor.FieldName = "xrfieldfactrotacion"
        Me.XrfieldFactRotacion_CodDistribuidor.Name = "XrfieldFactRotacion_CodDistribuidor"
        '
        'XrfieldFactRotacion_LINEA
        '
        Me.XrfieldFactRotacion_LINEA.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.XrfieldFactRotacion_LINEA.AreaIndex = 0
        Me.XrfieldFactRotacion_LINEA.Caption = "XrfieldFactRotacion_LINEA"
        Me.XrfieldFactRotacion_LINEA.FieldName = "linea"
        Me.XrfieldFactRotacion_LINEA.Name = "XrfieldFactRotacion_LINEA"
        '
        'XrfieldFactRotacion_PRODUCTO
        '
        Me.XrfieldFactRotacion_PRODUCTO.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.XrfieldFactRotacion_PRODUCTO.AreaIndex = 1
        Me.XrfieldFactRotacion_PRODUCTO.Caption = "XrfieldFactRotacion_PRODUCTO"
        Me.XrfieldFactRotacion_PRODUCTO.FieldName = "producto"
        Me.XrfieldFactRotacion_PRODUCTO.Name = "XrfieldFactRotacion_PRODUCTO"
        '
        'calcRXParticipacionMes2
        '
        Me.calcRXParticipacionMes2.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXParticipacionMes2.AreaIndex = 6
        Me.calcRXParticipacionMes2.Caption = "RXParticipacionMes2"
        Me.calcRXParticipacionMes2.FieldName = "valor_venta_neto_mtd"
        Me.calcRXParticipacionMes2.Name = "calcRXParticipacionMes2"
        Me.calcRXParticipacionMes2.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXParticipacionMes3
        '
        Me.calcRXParticipacionMes3.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXParticipacionMes3.AreaIndex = 7
        Me.calcRXParticipacionMes3.Caption = "RXParticipacionMes3"
        Me.calcRXParticipacionMes3.FieldName = "valor_venta_neto_mtd"
        Me.calcRXParticipacionMes3.Name = "calcRXParticipacionMes3"
        Me.calcRXParticipacionMes3.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXParticipacionMes4
        '
        Me.calcRXParticipacionMes4.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXParticipacionMes4.AreaIndex = 8
        Me.calcRXParticipacionMes4.Caption = "RXParticipacionMes4"
        Me.calcRXParticipacionMes4.FieldName = "valor_venta_neto_mtd"
        Me.calcRXParticipacionMes4.Name = "calcRXParticipacionMes4"
        Me.calcRXParticipacionMes4.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXParticipacionMes5
        '
        Me.calcRXParticipacionMes5.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXParticipacionMes5.AreaIndex = 9
        Me.calcRXParticipacionMes5.Caption = "RXParticipacionMes5"
        Me.calcRXParticipacionMes5.FieldName = "valor_venta_neto_mtd"
        Me.calcRXParticipacionMes5.Name = "calcRXParticipacionMes5"
        Me.calcRXParticipacionMes5.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXParticipacionMes6
        '
        Me.calcRXParticipacionMes6.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXParticipacionMes6.AreaIndex = 10
        Me.calcRXParticipacionMes6.Caption = "RXParticipacionMes6"
        Me.calcRXParticipacionMes6.FieldName = "valor_venta_neto_mtd"
        Me.calcRXParticipacionMes6.Name = "calcRXParticipacionMes6"
        Me.calcRXParticipacionMes6.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXParticipacionMes7
        '
        Me.calcRXParticipacionMes7.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXParticipacionMes7.AreaIndex = 11
        Me.calcRXParticipacionMes7.Caption = "RXParticipacionMes7"
        Me.calcRXParticipacionMes7.FieldName = "valor_venta_neto_mtd"
        Me.calcRXParticipacionMes7.Name = "calcRXParticipacionMes7"
        Me.calcRXParticipacionMes7.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXParticipacionMes8
        '
        Me.calcRXParticipacionMes8.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXParticipacionMes8.AreaIndex = 12
        Me.calcRXParticipacionMes8.Caption = "RXParticipacionMes8"
        Me.calcRXParticipacionMes8.FieldName = "valor_venta_neto_mtd"
        Me.calcRXParticipacionMes8.Name = "calcRXParticipacionMes8"
        Me.calcRXParticipacionMes8.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXParticipacionMes9
        '
        Me.calcRXParticipacionMes9.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXParticipacionMes9.AreaIndex = 13
        Me.calcRXParticipacionMes9.Caption = "RXParticipacionMes9"
        Me.calcRXParticipacionMes9.FieldName = "valor_venta_neto_mtd"
        Me.calcRXParticipacionMes9.Name = "calcRXParticipacionMes9"
        Me.calcRXParticipacionMes9.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXParticipacionMes10
        '
        Me.calcRXParticipacionMes10.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXParticipacionMes10.AreaIndex = 14
        Me.calcRXParticipacionMes10.Caption = "RXParticipacionMes10"
        Me.calcRXParticipacionMes10.FieldName = "valor_venta_neto_mtd"
        Me.calcRXParticipacionMes10.Name = "calcRXParticipacionMes10"
        Me.calcRXParticipacionMes10.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXParticipacionMes11
        '
        Me.calcRXParticipacionMes11.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXParticipacionMes11.AreaIndex = 15
        Me.calcRXParticipacionMes11.Caption = "RXParticipacionMes11"
        Me.calcRXParticipacionMes11.FieldName = "valor_venta_neto_mtd"
        Me.calcRXParticipacionMes11.Name = "calcRXParticipacionMes11"
        Me.calcRXParticipacionMes11.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXParticipacionMes12
        '
        Me.calcRXParticipacionMes12.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXParticipacionMes12.AreaIndex = 16
        Me.calcRXParticipacionMes12.Caption = "RXParticipacionMes12"
        Me.calcRXParticipacionMes12.FieldName = "valor_venta_neto_mtd"
        Me.calcRXParticipacionMes12.Name = "calcRXParticipacionMes12"
        Me.calcRXParticipacionMes12.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'GroupHeader2
        '
        Me.GroupHeader2.HeightF = 182!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid_ProductividadRecetariaCampana})
        '
        'XrPivotGrid_ProductividadRecetariaCampana
        '
        Me.XrPivotGrid_ProductividadRecetariaCampana.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldfechaord_ci, Me.fieldanio_ci, Me.fieldmes_ci, Me.fieldcodcolab_ci, Me.fieldmedico_ci, Me.fieldprescripcionesMercadoMesInicial_ci, Me.fieldprescripcionesq0_ci, Me.fieldprescripcionesm0_ci, Me.fieldparticipacionq0_ci, Me.calcRXMercadoMesInicial_ci, Me.calcRXLaboratorioMesInicial_ci, Me.calcRXCumpMesInicial_ci, Me.fieldparticipacionobjetivo_ci, Me.calcPartRXMes_ci2, Me.calcPartRXMes_ci3, Me.calcPartRXMes_ci4, Me.calcPartRXMes_ci5, Me.calcPartRXMes_ci6, Me.calcPartRXMes_ci7, Me.calcPartRXMes_ci8, Me.calcPartRXMes_ci9, Me.calcPartRXMes_ci10, Me.calcPartRXMes_ci11, Me.calcPartRXMes_ci12, Me.calcRXMes_ci2, Me.calcRXMes_ci3, Me.calcRXMes_ci4, Me.calcRXMes_ci5, Me.calcRXMes_ci6, Me.calcRXMes_ci7, Me.calcRXMes_ci8, Me.calcRXMes_ci9, Me.calcRXMes_ci10, Me.calcRXMes_ci11, Me.calcRXMes_ci12})
        Me.XrPivotGrid_ProductividadRecetariaCampana.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGrid_ProductividadRecetariaCampana.Name = "XrPivotGrid_ProductividadRecetariaCampana"
        Me.XrPivotGrid_ProductividadRecetariaCampana.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'fieldfechaord_ci
        '
        Me.fieldfechaord_ci.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldfechaord_ci.AreaIndex = 0
        Me.fieldfechaord_ci.Caption = "fechaord_ci"
        Me.fieldfechaord_ci.FieldName = "fecha_ord"
        Me.fieldfechaord_ci.Name = "fieldfechaord_ci"
        '
        'fieldanio_ci
        '
        Me.fieldanio_ci.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldanio_ci.AreaIndex = 1
        Me.fieldanio_ci.Caption = "anio_ci"
        Me.fieldanio_ci.FieldName = "anio"
        Me.fieldanio_ci.Name = "fieldanio_ci"
        '
        'fieldmes_ci
        '
        Me.fieldmes_ci.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldmes_ci.AreaIndex = 2
        Me.fieldmes_ci.Caption = "mes_ci"
        Me.fieldmes_ci.FieldName = "mes"
        Me.fieldmes_ci.Name = "fieldmes_ci"
        '
        'fieldcodcolab_ci
        '
        Me.fieldcodcolab_ci.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.fieldcodcolab_ci.AreaIndex = 0
        Me.fieldcodcolab_ci.Caption = "codcolab_ci"
        Me.fieldcodcolab_ci.FieldName = "codcolab"
        Me.fieldcodcolab_ci.Name = "fieldcodcolab_ci"
        '
        'fieldmedico_ci
        '
        Me.fieldmedico_ci.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldmedico_ci.AreaIndex = 0
        Me.fieldmedico_ci.Caption = "medico_ci"
        Me.fieldmedico_ci.FieldName = "medico"
        Me.fieldmedico_ci.Name = "fieldmedico_ci"
        '
        'fieldprescripcionesMercadoMesInicial_ci
        '
        Me.fieldprescripcionesMercadoMesInicial_ci.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldprescripcionesMercadoMesInicial_ci.AreaIndex = 3
        Me.fieldprescripcionesMercadoMesInicial_ci.Caption = "prescripcionesMercadoMesInicial_ci"
        Me.fieldprescripcionesMercadoMesInicial_ci.FieldName = "mes"
        Me.fieldprescripcionesMercadoMesInicial_ci.Name = "fieldprescripcionesMercadoMesInicial_ci"
        '
        'fieldprescripcionesq0_ci
        '
        Me.fieldprescripcionesq0_ci.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldprescripcionesq0_ci.AreaIndex = 1
        Me.fieldprescripcionesq0_ci.Caption = "prescripcionesq0_ci"
        Me.fieldprescripcionesq0_ci.FieldName = "prescripciones_q0"
        Me.fieldprescripcionesq0_ci.Name = "fieldprescripcionesq0_ci"
        '
        'fieldprescripcionesm0_ci
        '
        Me.fieldprescripcionesm0_ci.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldprescripcionesm0_ci.AreaIndex = 2
        Me.fieldprescripcionesm0_ci.Caption = "prescripcionesm0_ci"
        Me.fieldprescripcionesm0_ci.FieldName = "prescripciones_m0"
        Me.fieldprescripcionesm0_ci.Name = "fieldprescripcionesm0_ci"
        '
        'fieldparticipacionq0_ci
        '
        Me.fieldparticipacionq0_ci.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldparticipacionq0_ci.AreaIndex = 3
        Me.fieldparticipacionq0_ci.Caption = "participacionq0_ci"
        Me.fieldparticipacionq0_ci.FieldName = "participacion_q0"
        Me.fieldparticipacionq0_ci.Name = "fieldparticipacionq0_ci"
        '
        'calcRXMercadoMesInicial_ci
        '
        Me.calcRXMercadoMesInicial_ci.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXMercadoMesInicial_ci.AreaIndex = 4
        Me.calcRXMercadoMesInicial_ci.Caption = "RXMercadoMesInicial_ci"
        Me.calcRXMercadoMesInicial_ci.FieldName = "prescripciones_m0"
        Me.calcRXMercadoMesInicial_ci.Name = "calcRXMercadoMesInicial_ci"
        Me.calcRXMercadoMesInicial_ci.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXLaboratorioMesInicial_ci
        '
        Me.calcRXLaboratorioMesInicial_ci.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXLaboratorioMesInicial_ci.AreaIndex = 5
        Me.calcRXLaboratorioMesInicial_ci.Caption = "RXLaboratorioMesInicial_ci"
        Me.calcRXLaboratorioMesInicial_ci.FieldName = "prescripciones_q0"
        Me.calcRXLaboratorioMesInicial_ci.Name = "calcRXLaboratorioMesInicial_ci"
        Me.calcRXLaboratorioMesInicial_ci.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXCumpMesInicial_ci
        '
        Me.calcRXCumpMesInicial_ci.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXCumpMesInicial_ci.AreaIndex = 6
        Me.calcRXCumpMesInicial_ci.Caption = "RXCumpMesInicial_ci"
        Me.calcRXCumpMesInicial_ci.FieldName = "participacion_q0"
        Me.calcRXCumpMesInicial_ci.Name = "calcRXCumpMesInicial_ci"
        Me.calcRXCumpMesInicial_ci.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'fieldparticipacionobjetivo_ci
        '
        Me.fieldparticipacionobjetivo_ci.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldparticipacionobjetivo_ci.AreaIndex = 7
        Me.fieldparticipacionobjetivo_ci.Caption = "participacionobjetivo_ci"
        Me.fieldparticipacionobjetivo_ci.FieldName = "participacion_objetivo"
        Me.fieldparticipacionobjetivo_ci.Name = "fieldparticipacionobjetivo_ci"
        '
        'calcPartRXMes_ci2
        '
        Me.calcPartRXMes_ci2.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcPartRXMes_ci2.AreaIndex = 8
        Me.calcPartRXMes_ci2.Caption = "PartRXMes_ci2"
        Me.calcPartRXMes_ci2.FieldName = "participacion_q0"
        Me.calcPartRXMes_ci2.Name = "calcPartRXMes_ci2"
        Me.calcPartRXMes_ci2.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcPartRXMes_ci3
        '
        Me.calcPartRXMes_ci3.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcPartRXMes_ci3.AreaIndex = 9
        Me.calcPartRXMes_ci3.Caption = "PartRXMes_ci3"
        Me.calcPartRXMes_ci3.FieldName = "participacion_q0"
        Me.calcPartRXMes_ci3.Name = "calcPartRXMes_ci3"
        Me.calcPartRXMes_ci3.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcPartRXMes_ci4
        '
        Me.calcPartRXMes_ci4.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcPartRXMes_ci4.AreaIndex = 10
        Me.calcPartRXMes_ci4.Caption = "PartRXMes_ci4"
        Me.calcPartRXMes_ci4.FieldName = "participacion_q0"
        Me.calcPartRXMes_ci4.Name = "calcPartRXMes_ci4"
        Me.calcPartRXMes_ci4.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcPartRXMes_ci5
        '
        Me.calcPartRXMes_ci5.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcPartRXMes_ci5.AreaIndex = 11
        Me.calcPartRXMes_ci5.Caption = "PartRXMes_ci5"
        Me.calcPartRXMes_ci5.FieldName = "participacion_q0"
        Me.calcPartRXMes_ci5.Name = "calcPartRXMes_ci5"
        Me.calcPartRXMes_ci5.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcPartRXMes_ci6
        '
        Me.calcPartRXMes_ci6.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcPartRXMes_ci6.AreaIndex = 12
        Me.calcPartRXMes_ci6.Caption = "PartRXMes_ci6"
        Me.calcPartRXMes_ci6.FieldName = "participacion_q0"
        Me.calcPartRXMes_ci6.Name = "calcPartRXMes_ci6"
        Me.calcPartRXMes_ci6.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcPartRXMes_ci7
        '
        Me.calcPartRXMes_ci7.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcPartRXMes_ci7.AreaIndex = 13
        Me.calcPartRXMes_ci7.Caption = "PartRXMes_ci7"
        Me.calcPartRXMes_ci7.FieldName = "participacion_q0"
        Me.calcPartRXMes_ci7.Name = "calcPartRXMes_ci7"
        Me.calcPartRXMes_ci7.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcPartRXMes_ci8
        '
        Me.calcPartRXMes_ci8.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcPartRXMes_ci8.AreaIndex = 14
        Me.calcPartRXMes_ci8.Caption = "PartRXMes_ci8"
        Me.calcPartRXMes_ci8.FieldName = "participacion_q0"
        Me.calcPartRXMes_ci8.Name = "calcPartRXMes_ci8"
        Me.calcPartRXMes_ci8.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcPartRXMes_ci9
        '
        Me.calcPartRXMes_ci9.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcPartRXMes_ci9.AreaIndex = 15
        Me.calcPartRXMes_ci9.Caption = "PartRXMes_ci9"
        Me.calcPartRXMes_ci9.FieldName = "participacion_q0"
        Me.calcPartRXMes_ci9.Name = "calcPartRXMes_ci9"
        Me.calcPartRXMes_ci9.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcPartRXMes_ci10
        '
        Me.calcPartRXMes_ci10.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcPartRXMes_ci10.AreaIndex = 16
        Me.calcPartRXMes_ci10.Caption = "PartRXMes_ci10"
        Me.calcPartRXMes_ci10.FieldName = "participacion_q0"
        Me.calcPartRXMes_ci10.Name = "calcPartRXMes_ci10"
        Me.calcPartRXMes_ci10.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcPartRXMes_ci11
        '
        Me.calcPartRXMes_ci11.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcPartRXMes_ci11.AreaIndex = 17
        Me.calcPartRXMes_ci11.Caption = "PartRXMes_ci11"
        Me.calcPartRXMes_ci11.FieldName = "participacion_q0"
        Me.calcPartRXMes_ci11.Name = "calcPartRXMes_ci11"
        Me.calcPartRXMes_ci11.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcPartRXMes_ci12
        '
        Me.calcPartRXMes_ci12.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcPartRXMes_ci12.AreaIndex = 18
        Me.calcPartRXMes_ci12.Caption = "PartRXMes_ci12"
        Me.calcPartRXMes_ci12.FieldName = "participacion_q0"
        Me.calcPartRXMes_ci12.Name = "calcPartRXMes_ci12"
        Me.calcPartRXMes_ci12.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXMes_ci2
        '
        Me.calcRXMes_ci2.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXMes_ci2.AreaIndex = 19
        Me.calcRXMes_ci2.Caption = "RXMes_ci2"
        Me.calcRXMes_ci2.FieldName = "prescripciones_q0"
        Me.calcRXMes_ci2.Name = "calcRXMes_ci2"
        Me.calcRXMes_ci2.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXMes_ci3
        '
        Me.calcRXMes_ci3.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXMes_ci3.AreaIndex = 20
        Me.calcRXMes_ci3.Caption = "RXMes_ci3"
        Me.calcRXMes_ci3.FieldName = "prescripciones_q0"
        Me.calcRXMes_ci3.Name = "calcRXMes_ci3"
        Me.calcRXMes_ci3.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXMes_ci4
        '
        Me.calcRXMes_ci4.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXMes_ci4.AreaIndex = 21
        Me.calcRXMes_ci4.Caption = "RXMes_ci4"
        Me.calcRXMes_ci4.FieldName = "prescripciones_q0"
        Me.calcRXMes_ci4.Name = "calcRXMes_ci4"
        Me.calcRXMes_ci4.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXMes_ci5
        '
        Me.calcRXMes_ci5.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXMes_ci5.AreaIndex = 22
        Me.calcRXMes_ci5.Caption = "RXMes_ci5"
        Me.calcRXMes_ci5.FieldName = "prescripciones_q0"
        Me.calcRXMes_ci5.Name = "calcRXMes_ci5"
        Me.calcRXMes_ci5.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXMes_ci6
        '
        Me.calcRXMes_ci6.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXMes_ci6.AreaIndex = 23
        Me.calcRXMes_ci6.Caption = "RXMes_ci6"
        Me.calcRXMes_ci6.FieldName = "prescripciones_q0"
        Me.calcRXMes_ci6.Name = "calcRXMes_ci6"
        Me.calcRXMes_ci6.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXMes_ci7
        '
        Me.calcRXMes_ci7.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXMes_ci7.AreaIndex = 24
        Me.calcRXMes_ci7.Caption = "RXMes_ci7"
        Me.calcRXMes_ci7.FieldName = "prescripciones_q0"
        Me.calcRXMes_ci7.Name = "calcRXMes_ci7"
        Me.calcRXMes_ci7.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXMes_ci8
        '
        Me.calcRXMes_ci8.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXMes_ci8.AreaIndex = 25
        Me.calcRXMes_ci8.Caption = "RXMes_ci8"
        Me.calcRXMes_ci8.FieldName = "prescripciones_q0"
        Me.calcRXMes_ci8.Name = "calcRXMes_ci8"
        Me.calcRXMes_ci8.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXMes_ci9
        '
        Me.calcRXMes_ci9.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXMes_ci9.AreaIndex = 26
        Me.calcRXMes_ci9.Caption = "RXMes_ci9"
        Me.calcRXMes_ci9.FieldName = "prescripciones_q0"
        Me.calcRXMes_ci9.Name = "calcRXMes_ci9"
        Me.calcRXMes_ci9.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXMes_ci10
        '
        Me.calcRXMes_ci10.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXMes_ci10.AreaIndex = 27
        Me.calcRXMes_ci10.Caption = "RXMes_ci10"
        Me.calcRXMes_ci10.FieldName = "prescripciones_q0"
        Me.calcRXMes_ci10.Name = "calcRXMes_ci10"
        Me.calcRXMes_ci10.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXMes_ci11
        '
        Me.calcRXMes_ci11.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXMes_ci11.AreaIndex = 28
        Me.calcRXMes_ci11.Caption = "RXMes_ci11"
        Me.calcRXMes_ci11.FieldName = "prescripciones_q0"
        Me.calcRXMes_ci11.Name = "calcRXMes_ci11"
        Me.calcRXMes_ci11.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXMes_ci12
        '
        Me.calcRXMes_ci12.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXMes_ci12.AreaIndex = 29
        Me.calcRXMes_ci12.Caption = "RXMes_ci12"
        Me.calcRXMes_ci12.FieldName = "prescripciones_q0"
        Me.calcRXMes_ci12.Name = "calcRXMes_ci12"
        Me.calcRXMes_ci12.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'GroupHeader3
        '
        Me.GroupHeader3.HeightF = 182!
        Me.GroupHeader3.Name = "GroupHeader3"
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
        Me.GroupHeaderCabeceraResultadosDashboardSellIN_Valores.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGridTendencias, Me.XrChartLinealValoresRecetas})
        '
        'XrPivotGridTendencias
        '
        Me.XrPivotGridTendencias.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.XrPivotGridField1, Me.XrPivotGridField2, Me.XrPivotGridField3, Me.XrPivotGridField4, Me.XrPivotGridField5, Me.XrPivotGridField6, Me.XrPivotGridField7, Me.XrPivotGridField8, Me.XrPivotGridField9, Me.calcRXTendenciaMes2, Me.calcRXTendenciaMes3, Me.calcRXTendenciaMes4, Me.calcRXTendenciaMes5, Me.calcRXTendenciaMes6, Me.calcRXTendenciaMes7, Me.calcRXTendenciaMes8, Me.calcRXTendenciaMes9, Me.calcRXTendenciaMes10, Me.calcRXTendenciaMes11, Me.calcRXTendenciaMes12})
        Me.XrPivotGridTendencias.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrPivotGridTendencias.Name = "XrPivotGridTendencias"
        Me.XrPivotGridTendencias.SizeF = New System.Drawing.SizeF(1050!, 180!)
        '
        'XrPivotGridField1
        '
        Me.XrPivotGridField1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.XrPivotGridField1.AreaIndex = 0
        Me.XrPivotGridField1.Caption = "1"
        Me.XrPivotGridField1.FieldName = "1"
        Me.XrPivotGridField1.Name = "XrPivotGridField1"
        '
        'XrPivotGridField2
        '
        Me.XrPivotGridField2.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.XrPivotGridField2.AreaIndex = 1
        Me.XrPivotGridField2.Caption = "2"
        Me.XrPivotGridField2.FieldName = "2"
        Me.XrPivotGridField2.Name = "XrPivotGridField2"
        '
        'XrPivotGridField3
        '
        Me.XrPivotGridField3.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.XrPivotGridField3.AreaIndex = 2
        Me.XrPivotGridField3.Caption = "3"
        Me.XrPivotGridField3.FieldName = "3"
        Me.XrPivotGridField3.Name = "XrPivotGridField3"
        '
        'XrPivotGridField4
        '
        Me.XrPivotGridField4.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.XrPivotGridField4.AreaIndex = 3
        Me.XrPivotGridField4.Caption = "4"
        Me.XrPivotGridField4.FieldName = "4"
        Me.XrPivotGridField4.Name = "XrPivotGridField4"
        '
        'XrPivotGridField5
        '
        Me.XrPivotGridField5.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.XrPivotGridField5.AreaIndex = 4
        Me.XrPivotGridField5.Caption = "5"
        Me.XrPivotGridField5.FieldName = "5"
        Me.XrPivotGridField5.Name = "XrPivotGridField5"
        '
        'XrPivotGridField6
        '
        Me.XrPivotGridField6.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.XrPivotGridField6.AreaIndex = 5
        Me.XrPivotGridField6.Caption = "6"
        Me.XrPivotGridField6.FieldName = "6"
        Me.XrPivotGridField6.Name = "XrPivotGridField6"
        '
        'XrPivotGridField7
        '
        Me.XrPivotGridField7.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.XrPivotGridField7.AreaIndex = 6
        Me.XrPivotGridField7.Caption = "7"
        Me.XrPivotGridField7.FieldName = "7"
        Me.XrPivotGridField7.Name = "XrPivotGridField7"
        '
        'XrPivotGridField8
        '
        Me.XrPivotGridField8.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.XrPivotGridField8.AreaIndex = 7
        Me.XrPivotGridField8.Caption = "8"
        Me.XrPivotGridField8.FieldName = "8"
        Me.XrPivotGridField8.Name = "XrPivotGridField8"
        '
        'XrPivotGridField9
        '
        Me.XrPivotGridField9.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.XrPivotGridField9.AreaIndex = 8
        Me.XrPivotGridField9.Caption = "9"
        Me.XrPivotGridField9.FieldName = "9"
        Me.XrPivotGridField9.Name = "XrPivotGridField9"
        '
        'calcRXTendenciaMes2
        '
        Me.calcRXTendenciaMes2.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXTendenciaMes2.AreaIndex = 9
        Me.calcRXTendenciaMes2.Caption = "RXTendenciaMes2"
        Me.calcRXTendenciaMes2.FieldName = "valor_venta_neto_mtd"
        Me.calcRXTendenciaMes2.Name = "calcRXTendenciaMes2"
        Me.calcRXTendenciaMes2.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXTendenciaMes3
        '
        Me.calcRXTendenciaMes3.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXTendenciaMes3.AreaIndex = 10
        Me.calcRXTendenciaMes3.Caption = "RXTendenciaMes3"
        Me.calcRXTendenciaMes3.FieldName = "valor_venta_neto_mtd"
        Me.calcRXTendenciaMes3.Name = "calcRXTendenciaMes3"
        Me.calcRXTendenciaMes3.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXTendenciaMes4
        '
        Me.calcRXTendenciaMes4.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXTendenciaMes4.AreaIndex = 11
        Me.calcRXTendenciaMes4.Caption = "RXTendenciaMes4"
        Me.calcRXTendenciaMes4.FieldName = "valor_venta_neto_mtd"
        Me.calcRXTendenciaMes4.Name = "calcRXTendenciaMes4"
        Me.calcRXTendenciaMes4.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXTendenciaMes5
        '
        Me.calcRXTendenciaMes5.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXTendenciaMes5.AreaIndex = 12
        Me.calcRXTendenciaMes5.Caption = "RXTendenciaMes5"
        Me.calcRXTendenciaMes5.FieldName = "valor_venta_neto_mtd"
        Me.calcRXTendenciaMes5.Name = "calcRXTendenciaMes5"
        Me.calcRXTendenciaMes5.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXTendenciaMes6
        '
        Me.calcRXTendenciaMes6.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXTendenciaMes6.AreaIndex = 13
        Me.calcRXTendenciaMes6.Caption = "RXTendenciaMes6"
        Me.calcRXTendenciaMes6.FieldName = "valor_venta_neto_mtd"
        Me.calcRXTendenciaMes6.Name = "calcRXTendenciaMes6"
        Me.calcRXTendenciaMes6.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXTendenciaMes7
        '
        Me.calcRXTendenciaMes7.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXTendenciaMes7.AreaIndex = 14
        Me.calcRXTendenciaMes7.Caption = "RXTendenciaMes7"
        Me.calcRXTendenciaMes7.FieldName = "valor_venta_neto_mtd"
        Me.calcRXTendenciaMes7.Name = "calcRXTendenciaMes7"
        Me.calcRXTendenciaMes7.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXTendenciaMes8
        '
        Me.calcRXTendenciaMes8.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXTendenciaMes8.AreaIndex = 15
        Me.calcRXTendenciaMes8.Caption = "RXTendenciaMes8"
        Me.calcRXTendenciaMes8.FieldName = "valor_venta_neto_mtd"
        Me.calcRXTendenciaMes8.Name = "calcRXTendenciaMes8"
        Me.calcRXTendenciaMes8.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXTendenciaMes9
        '
        Me.calcRXTendenciaMes9.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXTendenciaMes9.AreaIndex = 16
        Me.calcRXTendenciaMes9.Caption = "RXTendenciaMes9"
        Me.calcRXTendenciaMes9.FieldName = "valor_venta_neto_mtd"
        Me.calcRXTendenciaMes9.Name = "calcRXTendenciaMes9"
        Me.calcRXTendenciaMes9.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXTendenciaMes10
        '
        Me.calcRXTendenciaMes10.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXTendenciaMes10.AreaIndex = 17
        Me.calcRXTendenciaMes10.Caption = "RXTendenciaMes10"
        Me.calcRXTendenciaMes10.FieldName = "valor_venta_neto_mtd"
        Me.calcRXTendenciaMes10.Name = "calcRXTendenciaMes10"
        Me.calcRXTendenciaMes10.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXTendenciaMes11
        '
        Me.calcRXTendenciaMes11.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXTendenciaMes11.AreaIndex = 18
        Me.calcRXTendenciaMes11.Caption = "RXTendenciaMes11"
        Me.calcRXTendenciaMes11.FieldName = "valor_venta_neto_mtd"
        Me.calcRXTendenciaMes11.Name = "calcRXTendenciaMes11"
        Me.calcRXTendenciaMes11.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'calcRXTendenciaMes12
        '
        Me.calcRXTendenciaMes12.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcRXTendenciaMes12.AreaIndex = 19
        Me.calcRXTendenciaMes12.Caption = "RXTendenciaMes12"
        Me.calcRXTendenciaMes12.FieldName = "valor_venta_neto_mtd"
        Me.calcRXTendenciaMes12.Name = "calcRXTendenciaMes12"
        Me.calcRXTendenciaMes12.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'XrChartLinealValoresRecetas
        '
        Me.XrChartLinealValoresRecetas.LocationFloat = New System.Drawing.PointF(0!, 182!)
        Me.XrChartLinealValoresRecetas.Name = "XrChartLinealValoresRecetas"
        Me.XrChartLinealValoresRecetas.SizeF = New System.Drawing.SizeF(1050!, 260!)
        '
        'GroupHeaderCabeceraResultadosDashboardSellIN_Valores
        '
        Me.GroupHeaderCabeceraResultadosDashboardSellIN_Valores.HeightF = 444!
        Me.GroupHeaderCabeceraResultadosDashboardSellIN_Valores.Name = "GroupHeaderCabeceraResultadosDashboardSellIN_Valores"
        '
        'p_fechaCorteReporte
        '
        Me.p_fechaCorteReporte.Description = "fechaCorteReporte"
        Me.p_fechaCorteReporte.Name = "p_fechaCorteReporte"
        Me.p_fechaCorteReporte.Type = GetType(Date)
        Me.p_fechaCorteReporte.Visible = False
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
        'XtraReportProductividadRecetaria
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.GroupHeader1, Me.ReportFooter, Me.PageFooter, Me.GroupHeader2, Me.GroupHeader3, Me.PageHeader, Me.GroupHeaderCabeceraResultadosDashboardSellIN_Valores})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.p_fechaCorteReporte, Me.p_colaborador})
        Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.XrControlStyle1})
        Me.Version = "23.2"
        CType(Me.XrChartLinealValoresRecetas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChartLinealCumplimientoRecetas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
