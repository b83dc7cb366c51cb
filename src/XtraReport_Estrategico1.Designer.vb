<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class XtraReport_Estrategico1
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.GroupHeaderVentaDirectaxLinea = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeaderVentaDirectaxRegion = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.XrLabelTituloReporte = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelFechaCorteReporte = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelVentaDirectaxLinea = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelVentaDirectaxRegion = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbinforeporte1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbinforeporte2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPivotGrid_VentaDirectaLinea = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldlinea_lin = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldanio_lin = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventaneto_lin = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorplan_lin = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventanetoanterior_lin = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.XrPivotGrid_VentaDirectaRegion = New DevExpress.XtraReports.UI.XRPivotGrid()
        Me.fieldregion_reg = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldanio_reg = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventaneto_reg = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorplan_reg = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.fieldvalorventanetoanterior_reg = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField()
        Me.p_fechaCorteReporte = New DevExpress.XtraReports.Parameters.Parameter()
        Me.p_periodo = New DevExpress.XtraReports.Parameters.Parameter()
        Me.DS_SP_GetFactReporteSELLINPeriodos1 = New Pharma360.DS_SP_GetFactReporteSELLINPeriodos()
        Me.SP_GetFactReporteSELLINPeriodosTableAdapter = New Pharma360.DS_SP_GetFactReporteSELLINPeriodosTableAdapters.SP_GetFactReporteSELLINPeriodosTableAdapter()
        CType(Me.DS_SP_GetFactReporteSELLINPeriodos1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 40!
        Me.TopMargin.Name = "TopMargin"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabelTituloReporte, Me.XrLabelFechaCorteReporte})
        Me.ReportHeader.HeightF = 60!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabelTituloReporte
        '
        Me.XrLabelTituloReporte.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabelTituloReporte.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrLabelTituloReporte.Name = "XrLabelTituloReporte"
        Me.XrLabelTituloReporte.SizeF = New System.Drawing.SizeF(1000!, 28!)
        Me.XrLabelTituloReporte.Text = "REPORTE ESTRATÉGICO DE VENTAS (SELL IN)"
        '
        'XrLabelFechaCorteReporte
        '
        Me.XrLabelFechaCorteReporte.LocationFloat = New System.Drawing.PointF(0!, 30!)
        Me.XrLabelFechaCorteReporte.Name = "XrLabelFechaCorteReporte"
        Me.XrLabelFechaCorteReporte.SizeF = New System.Drawing.SizeF(1000!, 23!)
        Me.XrLabelFechaCorteReporte.Text = ""
        '
        'GroupHeaderVentaDirectaxLinea
        '
        Me.GroupHeaderVentaDirectaxLinea.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabelVentaDirectaxLinea, Me.XrPivotGrid_VentaDirectaLinea})
        Me.GroupHeaderVentaDirectaxLinea.HeightF = 215!
        Me.GroupHeaderVentaDirectaxLinea.Name = "GroupHeaderVentaDirectaxLinea"
        '
        'XrLabelVentaDirectaxLinea
        '
        Me.XrLabelVentaDirectaxLinea.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabelVentaDirectaxLinea.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrLabelVentaDirectaxLinea.Name = "XrLabelVentaDirectaxLinea"
        Me.XrLabelVentaDirectaxLinea.SizeF = New System.Drawing.SizeF(1000!, 23!)
        Me.XrLabelVentaDirectaxLinea.Text = "Venta directa por línea"
        '
        'XrPivotGrid_VentaDirectaLinea
        '
        Me.XrPivotGrid_VentaDirectaLinea.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldlinea_lin, Me.fieldanio_lin, Me.fieldvalorventaneto_lin, Me.fieldvalorplan_lin, Me.fieldvalorventanetoanterior_lin})
        Me.XrPivotGrid_VentaDirectaLinea.LocationFloat = New System.Drawing.PointF(0!, 30!)
        Me.XrPivotGrid_VentaDirectaLinea.Name = "XrPivotGrid_VentaDirectaLinea"
        Me.XrPivotGrid_VentaDirectaLinea.SizeF = New System.Drawing.SizeF(1000!, 180!)
        '
        'fieldlinea_lin
        '
        Me.fieldlinea_lin.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldlinea_lin.AreaIndex = 0
        Me.fieldlinea_lin.Caption = "Línea"
        Me.fieldlinea_lin.FieldName = "linea"
        Me.fieldlinea_lin.Name = "fieldlinea_lin"
        '
        'fieldanio_lin
        '
        Me.fieldanio_lin.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldanio_lin.AreaIndex = 0
        Me.fieldanio_lin.Caption = "Año"
        Me.fieldanio_lin.FieldName = "anio"
        Me.fieldanio_lin.Name = "fieldanio_lin"
        '
        'fieldvalorventaneto_lin
        '
        Me.fieldvalorventaneto_lin.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventaneto_lin.AreaIndex = 0
        Me.fieldvalorventaneto_lin.Caption = "Venta($)"
        Me.fieldvalorventaneto_lin.CellFormat.FormatString = "n0"
        Me.fieldvalorventaneto_lin.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvalorventaneto_lin.FieldName = "valor_venta_neto"
        Me.fieldvalorventaneto_lin.Name = "fieldvalorventaneto_lin"
        '
        'fieldvalorplan_lin
        '
        Me.fieldvalorplan_lin.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorplan_lin.AreaIndex = 1
        Me.fieldvalorplan_lin.Caption = "Plan($)"
        Me.fieldvalorplan_lin.CellFormat.FormatString = "n0"
        Me.fieldvalorplan_lin.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvalorplan_lin.FieldName = "valor_plan"
        Me.fieldvalorplan_lin.Name = "fieldvalorplan_lin"
        '
        'fieldvalorventanetoanterior_lin
        '
        Me.fieldvalorventanetoanterior_lin.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoanterior_lin.AreaIndex = 2
        Me.fieldvalorventanetoanterior_lin.Caption = "Venta($) Ant"
        Me.fieldvalorventanetoanterior_lin.CellFormat.FormatString = "n0"
        Me.fieldvalorventanetoanterior_lin.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvalorventanetoanterior_lin.FieldName = "valor_venta_neto_anterior"
        Me.fieldvalorventanetoanterior_lin.Name = "fieldvalorventanetoanterior_lin"
        '
        'GroupHeaderVentaDirectaxRegion
        '
        Me.GroupHeaderVentaDirectaxRegion.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabelVentaDirectaxRegion, Me.XrPivotGrid_VentaDirectaRegion})
        Me.GroupHeaderVentaDirectaxRegion.HeightF = 215!
        Me.GroupHeaderVentaDirectaxRegion.Name = "GroupHeaderVentaDirectaxRegion"
        '
        'XrLabelVentaDirectaxRegion
        '
        Me.XrLabelVentaDirectaxRegion.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabelVentaDirectaxRegion.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrLabelVentaDirectaxRegion.Name = "XrLabelVentaDirectaxRegion"
        Me.XrLabelVentaDirectaxRegion.SizeF = New System.Drawing.SizeF(1000!, 23!)
        Me.XrLabelVentaDirectaxRegion.Text = "Venta directa por región"
        '
        'XrPivotGrid_VentaDirectaRegion
        '
        Me.XrPivotGrid_VentaDirectaRegion.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldregion_reg, Me.fieldanio_reg, Me.fieldvalorventaneto_reg, Me.fieldvalorplan_reg, Me.fieldvalorventanetoanterior_reg})
        Me.XrPivotGrid_VentaDirectaRegion.LocationFloat = New System.Drawing.PointF(0!, 30!)
        Me.XrPivotGrid_VentaDirectaRegion.Name = "XrPivotGrid_VentaDirectaRegion"
        Me.XrPivotGrid_VentaDirectaRegion.SizeF = New System.Drawing.SizeF(1000!, 180!)
        '
        'fieldregion_reg
        '
        Me.fieldregion_reg.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldregion_reg.AreaIndex = 0
        Me.fieldregion_reg.Caption = "Región"
        Me.fieldregion_reg.FieldName = "region"
        Me.fieldregion_reg.Name = "fieldregion_reg"
        '
        'fieldanio_reg
        '
        Me.fieldanio_reg.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldanio_reg.AreaIndex = 0
        Me.fieldanio_reg.Caption = "Año"
        Me.fieldanio_reg.FieldName = "anio"
        Me.fieldanio_reg.Name = "fieldanio_reg"
        '
        'fieldvalorventaneto_reg
        '
        Me.fieldvalorventaneto_reg.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventaneto_reg.AreaIndex = 0
        Me.fieldvalorventaneto_reg.Caption = "Venta($)"
        Me.fieldvalorventaneto_reg.CellFormat.FormatString = "n0"
        Me.fieldvalorventaneto_reg.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvalorventaneto_reg.FieldName = "valor_venta_neto"
        Me.fieldvalorventaneto_reg.Name = "fieldvalorventaneto_reg"
        '
        'fieldvalorplan_reg
        '
        Me.fieldvalorplan_reg.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorplan_reg.AreaIndex = 1
        Me.fieldvalorplan_reg.Caption = "Plan($)"
        Me.fieldvalorplan_reg.CellFormat.FormatString = "n0"
        Me.fieldvalorplan_reg.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvalorplan_reg.FieldName = "valor_plan"
        Me.fieldvalorplan_reg.Name = "fieldvalorplan_reg"
        '
        'fieldvalorventanetoanterior_reg
        '
        Me.fieldvalorventanetoanterior_reg.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldvalorventanetoanterior_reg.AreaIndex = 2
        Me.fieldvalorventanetoanterior_reg.Caption = "Venta($) Ant"
        Me.fieldvalorventanetoanterior_reg.CellFormat.FormatString = "n0"
        Me.fieldvalorventanetoanterior_reg.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldvalorventanetoanterior_reg.FieldName = "valor_venta_neto_anterior"
        Me.fieldvalorventanetoanterior_reg.Name = "fieldvalorventanetoanterior_reg"
        '
        'Detail
        '
        Me.Detail.HeightF = 0!
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lbinforeporte1, Me.lbinforeporte2})
        Me.PageFooter.HeightF = 50!
        Me.PageFooter.Name = "PageFooter"
        '
        'lbinforeporte1
        '
        Me.lbinforeporte1.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.lbinforeporte1.Name = "lbinforeporte1"
        Me.lbinforeporte1.SizeF = New System.Drawing.SizeF(500!, 23!)
        '
        'lbinforeporte2
        '
        Me.lbinforeporte2.LocationFloat = New System.Drawing.PointF(0!, 25!)
        Me.lbinforeporte2.Name = "lbinforeporte2"
        Me.lbinforeporte2.SizeF = New System.Drawing.SizeF(500!, 23!)
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 40!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'p_fechaCorteReporte
        '
        Me.p_fechaCorteReporte.Description = "Fecha de corte"
        Me.p_fechaCorteReporte.Name = "p_fechaCorteReporte"
        Me.p_fechaCorteReporte.Type = GetType(Date)
        '
        'p_periodo
        '
        Me.p_periodo.Description = "Periodo"
        Me.p_periodo.Name = "p_periodo"
        Me.p_periodo.ValueInfo = "MAT"
        '
        'DS_SP_GetFactReporteSELLINPeriodos1
        '
        Me.DS_SP_GetFactReporteSELLINPeriodos1.DataSetName = "DS_SP_GetFactReporteSELLINPeriodos"
        Me.DS_SP_GetFactReporteSELLINPeriodos1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SP_GetFactReporteSELLINPeriodosTableAdapter
        '
        Me.SP_GetFactReporteSELLINPeriodosTableAdapter.ClearBeforeFill = True
        '
        'XtraReport_Estrategico1
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.ReportHeader, Me.GroupHeaderVentaDirectaxLinea, Me.GroupHeaderVentaDirectaxRegion, Me.Detail, Me.PageFooter, Me.BottomMargin})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.p_fechaCorteReporte, Me.p_periodo})
        Me.Version = "23.2"
        CType(Me.DS_SP_GetFactReporteSELLINPeriodos1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents GroupHeaderVentaDirectaxLinea As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupHeaderVentaDirectaxRegion As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrLabelTituloReporte As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelFechaCorteReporte As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelVentaDirectaxLinea As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelVentaDirectaxRegion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbinforeporte1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbinforeporte2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPivotGrid_VentaDirectaLinea As DevExpress.XtraReports.UI.XRPivotGrid
    Friend WithEvents fieldlinea_lin As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents fieldanio_lin As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents fieldvalorventaneto_lin As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents fieldvalorplan_lin As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents fieldvalorventanetoanterior_lin As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents XrPivotGrid_VentaDirectaRegion As DevExpress.XtraReports.UI.XRPivotGrid
    Friend WithEvents fieldregion_reg As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents fieldanio_reg As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents fieldvalorventaneto_reg As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents fieldvalorplan_reg As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents fieldvalorventanetoanterior_reg As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents p_fechaCorteReporte As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents p_periodo As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents DS_SP_GetFactReporteSELLINPeriodos1 As Pharma360.DS_SP_GetFactReporteSELLINPeriodos
    Friend WithEvents SP_GetFactReporteSELLINPeriodosTableAdapter As Pharma360.DS_SP_GetFactReporteSELLINPeriodosTableAdapters.SP_GetFactReporteSELLINPeriodosTableAdapter
End Class
