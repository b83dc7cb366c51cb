<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class XtraReportDespachosPedidosP360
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
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.XrLabelTitulo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCap_cod_pedido = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_cod_pedido = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCap_fecha_pedido = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_fecha_pedido = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCap_cliente = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_cliente = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCap_direccion = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_direccion = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCap_ciudad = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_ciudad = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCap_colaborador = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_colaborador = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCap_despachador_pedido = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_despachador_pedido = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCap_estado_pedido = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_estado_pedido = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCol_DESPACHOS_PEDIDO_cod_despacho = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelDet_DESPACHOS_PEDIDO_cod_despacho = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCol_DESPACHOS_PEDIDO_fecha_despacho = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelDet_DESPACHOS_PEDIDO_fecha_despacho = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCol_DESPACHOS_PEDIDO_item = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelDet_DESPACHOS_PEDIDO_item = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCol_DESPACHOS_PEDIDO_numero_factura = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelDet_DESPACHOS_PEDIDO_numero_factura = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCol_DESPACHOS_PEDIDO_numero_lote = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelDet_DESPACHOS_PEDIDO_numero_lote = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCol_DESPACHOS_PEDIDO_fecha_vencimiento_lote = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelDet_DESPACHOS_PEDIDO_fecha_vencimiento_lote = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCol_DESPACHOS_PEDIDO_unidades_reales_despachadas = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelDet_DESPACHOS_PEDIDO_unidades_reales_despachadas = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCol_DESPACHOS_PEDIDO_unidades_bonificadas_despachadas = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelDet_DESPACHOS_PEDIDO_unidades_bonificadas_despachadas = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCol_DESPACHOS_PEDIDO_estado_despacho = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelDet_DESPACHOS_PEDIDO_estado_despacho = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelTot_saldo_unidades = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelTot_saldo_bonificaciones = New DevExpress.XtraReports.UI.XRLabel()
        Me.p_cod_pedido = New DevExpress.XtraReports.Parameters.Parameter()
        Me.DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS1 = New Pharma360.DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS()
        Me.V_REPORTE_HISTORICO_DESPACHOPEDIDOSTableAdapter = New Pharma360.DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOSTableAdapters.V_REPORTE_HISTORICO_DESPACHOPEDIDOSTableAdapter()
        CType(Me.DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 40!
        Me.TopMargin.Name = "TopMargin"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabelTitulo, Me.XrLabelCap_cod_pedido, Me.XrLabel_cod_pedido, Me.XrLabelCap_fecha_pedido, Me.XrLabel_fecha_pedido, Me.XrLabelCap_cliente, Me.XrLabel_cliente, Me.XrLabelCap_direccion, Me.XrLabel_direccion, Me.XrLabelCap_ciudad, Me.XrLabel_ciudad, Me.XrLabelCap_colaborador, Me.XrLabel_colaborador, Me.XrLabelCap_despachador_pedido, Me.XrLabel_despachador_pedido, Me.XrLabelCap_estado_pedido, Me.XrLabel_estado_pedido})
        Me.ReportHeader.HeightF = 240!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabelTitulo
        '
        Me.XrLabelTitulo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelTitulo.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrLabelTitulo.Name = "XrLabelTitulo"
        Me.XrLabelTitulo.SizeF = New System.Drawing.SizeF(700!, 23!)
        Me.XrLabelTitulo.Text = "INFORME GENERAL DE DESPACHOS DE PEDIDO"
        '
        'XrLabelCap_cod_pedido
        '
        Me.XrLabelCap_cod_pedido.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCap_cod_pedido.LocationFloat = New System.Drawing.PointF(0!, 30!)
        Me.XrLabelCap_cod_pedido.Name = "XrLabelCap_cod_pedido"
        Me.XrLabelCap_cod_pedido.SizeF = New System.Drawing.SizeF(180!, 23!)
        Me.XrLabelCap_cod_pedido.Text = "Pedido:"
        '
        'XrLabel_cod_pedido
        '
        Me.XrLabel_cod_pedido.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[cod_pedido]")})
        Me.XrLabel_cod_pedido.LocationFloat = New System.Drawing.PointF(185!, 30!)
        Me.XrLabel_cod_pedido.Name = "XrLabel_cod_pedido"
        Me.XrLabel_cod_pedido.SizeF = New System.Drawing.SizeF(500!, 23!)
        '
        'XrLabelCap_fecha_pedido
        '
        Me.XrLabelCap_fecha_pedido.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCap_fecha_pedido.LocationFloat = New System.Drawing.PointF(0!, 55!)
        Me.XrLabelCap_fecha_pedido.Name = "XrLabelCap_fecha_pedido"
        Me.XrLabelCap_fecha_pedido.SizeF = New System.Drawing.SizeF(180!, 23!)
        Me.XrLabelCap_fecha_pedido.Text = "Fecha pedido:"
        '
        'XrLabel_fecha_pedido
        '
        Me.XrLabel_fecha_pedido.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[fecha_pedido]")})
        Me.XrLabel_fecha_pedido.LocationFloat = New System.Drawing.PointF(185!, 55!)
        Me.XrLabel_fecha_pedido.Name = "XrLabel_fecha_pedido"
        Me.XrLabel_fecha_pedido.SizeF = New System.Drawing.SizeF(500!, 23!)
        Me.XrLabel_fecha_pedido.TextFormatString = "{0:dd/MM/yyyy}"
        '
        'XrLabelCap_cliente
        '
        Me.XrLabelCap_cliente.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCap_cliente.LocationFloat = New System.Drawing.PointF(0!, 80!)
        Me.XrLabelCap_cliente.Name = "XrLabelCap_cliente"
        Me.XrLabelCap_cliente.SizeF = New System.Drawing.SizeF(180!, 23!)
        Me.XrLabelCap_cliente.Text = "Cliente:"
        '
        'XrLabel_cliente
        '
        Me.XrLabel_cliente.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[cliente]")})
        Me.XrLabel_cliente.LocationFloat = New System.Drawing.PointF(185!, 80!)
        Me.XrLabel_cliente.Name = "XrLabel_cliente"
        Me.XrLabel_cliente.SizeF = New System.Drawing.SizeF(500!, 23!)
        '
        'XrLabelCap_direccion
        '
        Me.XrLabelCap_direccion.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCap_direccion.LocationFloat = New System.Drawing.PointF(0!, 105!)
        Me.XrLabelCap_direccion.Name = "XrLabelCap_direccion"
        Me.XrLabelCap_direccion.SizeF = New System.Drawing.SizeF(180!, 23!)
        Me.XrLabelCap_direccion.Text = "Dirección:"
        '
        'XrLabel_direccion
        '
        Me.XrLabel_direccion.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[direccion]")})
        Me.XrLabel_direccion.LocationFloat = New System.Drawing.PointF(185!, 105!)
        Me.XrLabel_direccion.Name = "XrLabel_direccion"
        Me.XrLabel_direccion.SizeF = New System.Drawing.SizeF(500!, 23!)
        '
        'XrLabelCap_ciudad
        '
        Me.XrLabelCap_ciudad.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCap_ciudad.LocationFloat = New System.Drawing.PointF(0!, 130!)
        Me.XrLabelCap_ciudad.Name = "XrLabelCap_ciudad"
        Me.XrLabelCap_ciudad.SizeF = New System.Drawing.SizeF(180!, 23!)
        Me.XrLabelCap_ciudad.Text = "Ciudad:"
        '
        'XrLabel_ciudad
        '
        Me.XrLabel_ciudad.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ciudad]")})
        Me.XrLabel_ciudad.LocationFloat = New System.Drawing.PointF(185!, 130!)
        Me.XrLabel_ciudad.Name = "XrLabel_ciudad"
        Me.XrLabel_ciudad.SizeF = New System.Drawing.SizeF(500!, 23!)
        '
        'XrLabelCap_colaborador
        '
        Me.XrLabelCap_colaborador.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCap_colaborador.LocationFloat = New System.Drawing.PointF(0!, 155!)
        Me.XrLabelCap_colaborador.Name = "XrLabelCap_colaborador"
        Me.XrLabelCap_colaborador.SizeF = New System.Drawing.SizeF(180!, 23!)
        Me.XrLabelCap_colaborador.Text = "Colaborador:"
        '
        'XrLabel_colaborador
        '
        Me.XrLabel_colaborador.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[colaborador]")})
        Me.XrLabel_colaborador.LocationFloat = New System.Drawing.PointF(185!, 155!)
        Me.XrLabel_colaborador.Name = "XrLabel_colaborador"
        Me.XrLabel_colaborador.SizeF = New System.Drawing.SizeF(500!, 23!)
        '
        'XrLabelCap_despachador_pedido
        '
        Me.XrLabelCap_despachador_pedido.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCap_despachador_pedido.LocationFloat = New System.Drawing.PointF(0!, 180!)
        Me.XrLabelCap_despachador_pedido.Name = "XrLabelCap_despachador_pedido"
        Me.XrLabelCap_despachador_pedido.SizeF = New System.Drawing.SizeF(180!, 23!)
        Me.XrLabelCap_despachador_pedido.Text = "Despachador:"
        '
        'XrLabel_despachador_pedido
        '
        Me.XrLabel_despachador_pedido.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[despachador_pedido]")})
        Me.XrLabel_despachador_pedido.LocationFloat = New System.Drawing.PointF(185!, 180!)
        Me.XrLabel_despachador_pedido.Name = "XrLabel_despachador_pedido"
        Me.XrLabel_despachador_pedido.SizeF = New System.Drawing.SizeF(500!, 23!)
        '
        'XrLabelCap_estado_pedido
        '
        Me.XrLabelCap_estado_pedido.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCap_estado_pedido.LocationFloat = New System.Drawing.PointF(0!, 205!)
        Me.XrLabelCap_estado_pedido.Name = "XrLabelCap_estado_pedido"
        Me.XrLabelCap_estado_pedido.SizeF = New System.Drawing.SizeF(180!, 23!)
        Me.XrLabelCap_estado_pedido.Text = "Estado:"
        '
        'XrLabel_estado_pedido
        '
        Me.XrLabel_estado_pedido.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[estado_pedido]")})
        Me.XrLabel_estado_pedido.LocationFloat = New System.Drawing.PointF(185!, 205!)
        Me.XrLabel_estado_pedido.Name = "XrLabel_estado_pedido"
        Me.XrLabel_estado_pedido.SizeF = New System.Drawing.SizeF(500!, 23!)
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabelCol_DESPACHOS_PEDIDO_cod_despacho, Me.XrLabelCol_DESPACHOS_PEDIDO_fecha_despacho, Me.XrLabelCol_DESPACHOS_PEDIDO_item, Me.XrLabelCol_DESPACHOS_PEDIDO_numero_factura, Me.XrLabelCol_DESPACHOS_PEDIDO_numero_lote, Me.XrLabelCol_DESPACHOS_PEDIDO_fecha_vencimiento_lote, Me.XrLabelCol_DESPACHOS_PEDIDO_unidades_reales_despachadas, Me.XrLabelCol_DESPACHOS_PEDIDO_unidades_bonificadas_despachadas, Me.XrLabelCol_DESPACHOS_PEDIDO_estado_despacho})
        Me.PageHeader.HeightF = 25!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrLabelCol_DESPACHOS_PEDIDO_cod_despacho
        '
        Me.XrLabelCol_DESPACHOS_PEDIDO_cod_despacho.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCol_DESPACHOS_PEDIDO_cod_despacho.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrLabelCol_DESPACHOS_PEDIDO_cod_despacho.Name = "XrLabelCol_DESPACHOS_PEDIDO_cod_despacho"
        Me.XrLabelCol_DESPACHOS_PEDIDO_cod_despacho.SizeF = New System.Drawing.SizeF(70!, 23!)
        Me.XrLabelCol_DESPACHOS_PEDIDO_cod_despacho.Text = "Despacho"
        '
        'XrLabelCol_DESPACHOS_PEDIDO_fecha_despacho
        '
        Me.XrLabelCol_DESPACHOS_PEDIDO_fecha_despacho.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCol_DESPACHOS_PEDIDO_fecha_despacho.LocationFloat = New System.Drawing.PointF(70!, 0!)
        Me.XrLabelCol_DESPACHOS_PEDIDO_fecha_despacho.Name = "XrLabelCol_DESPACHOS_PEDIDO_fecha_despacho"
        Me.XrLabelCol_DESPACHOS_PEDIDO_fecha_despacho.SizeF = New System.Drawing.SizeF(90!, 23!)
        Me.XrLabelCol_DESPACHOS_PEDIDO_fecha_despacho.Text = "Fecha"
        '
        'XrLabelCol_DESPACHOS_PEDIDO_item
        '
        Me.XrLabelCol_DESPACHOS_PEDIDO_item.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCol_DESPACHOS_PEDIDO_item.LocationFloat = New System.Drawing.PointF(160!, 0!)
        Me.XrLabelCol_DESPACHOS_PEDIDO_item.Name = "XrLabelCol_DESPACHOS_PEDIDO_item"
        Me.XrLabelCol_DESPACHOS_PEDIDO_item.SizeF = New System.Drawing.SizeF(230!, 23!)
        Me.XrLabelCol_DESPACHOS_PEDIDO_item.Text = "Item"
        '
        'XrLabelCol_DESPACHOS_PEDIDO_numero_factura
        '
        Me.XrLabelCol_DESPACHOS_PEDIDO_numero_factura.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCol_DESPACHOS_PEDIDO_numero_factura.LocationFloat = New System.Drawing.PointF(390!, 0!)
        Me.XrLabelCol_DESPACHOS_PEDIDO_numero_factura.Name = "XrLabelCol_DESPACHOS_PEDIDO_numero_factura"
        Me.XrLabelCol_DESPACHOS_PEDIDO_numero_factura.SizeF = New System.Drawing.SizeF(100!, 23!)
        Me.XrLabelCol_DESPACHOS_PEDIDO_numero_factura.Text = "Factura"
        '
        'XrLabelCol_DESPACHOS_PEDIDO_numero_lote
        '
        Me.XrLabelCol_DESPACHOS_PEDIDO_numero_lote.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCol_DESPACHOS_PEDIDO_numero_lote.LocationFloat = New System.Drawing.PointF(490!, 0!)
        Me.XrLabelCol_DESPACHOS_PEDIDO_numero_lote.Name = "XrLabelCol_DESPACHOS_PEDIDO_numero_lote"
        Me.XrLabelCol_DESPACHOS_PEDIDO_numero_lote.SizeF = New System.Drawing.SizeF(90!, 23!)
        Me.XrLabelCol_DESPACHOS_PEDIDO_numero_lote.Text = "Lote"
        '
        'XrLabelCol_DESPACHOS_PEDIDO_fecha_vencimiento_lote
        '
        Me.XrLabelCol_DESPACHOS_PEDIDO_fecha_vencimiento_lote.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCol_DESPACHOS_PEDIDO_fecha_vencimiento_lote.LocationFloat = New System.Drawing.PointF(580!, 0!)
        Me.XrLabelCol_DESPACHOS_PEDIDO_fecha_vencimiento_lote.Name = "XrLabelCol_DESPACHOS_PEDIDO_fecha_vencimiento_lote"
        Me.XrLabelCol_DESPACHOS_PEDIDO_fecha_vencimiento_lote.SizeF = New System.Drawing.SizeF(90!, 23!)
        Me.XrLabelCol_DESPACHOS_PEDIDO_fecha_vencimiento_lote.Text = "Vence"
        '
        'XrLabelCol_DESPACHOS_PEDIDO_unidades_reales_despachadas
        '
        Me.XrLabelCol_DESPACHOS_PEDIDO_unidades_reales_despachadas.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCol_DESPACHOS_PEDIDO_unidades_reales_despachadas.LocationFloat = New System.Drawing.PointF(670!, 0!)
        Me.XrLabelCol_DESPACHOS_PEDIDO_unidades_reales_despachadas.Name = "XrLabelCol_DESPACHOS_PEDIDO_unidades_reales_despachadas"
        Me.XrLabelCol_DESPACHOS_PEDIDO_unidades_reales_despachadas.SizeF = New System.Drawing.SizeF(80!, 23!)
        Me.XrLabelCol_DESPACHOS_PEDIDO_unidades_reales_despachadas.Text = "Unidades"
        '
        'XrLabelCol_DESPACHOS_PEDIDO_unidades_bonificadas_despachadas
        '
        Me.XrLabelCol_DESPACHOS_PEDIDO_unidades_bonificadas_despachadas.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCol_DESPACHOS_PEDIDO_unidades_bonificadas_despachadas.LocationFloat = New System.Drawing.PointF(750!, 0!)
        Me.XrLabelCol_DESPACHOS_PEDIDO_unidades_bonificadas_despachadas.Name = "XrLabelCol_DESPACHOS_PEDIDO_unidades_bonificadas_despachadas"
        Me.XrLabelCol_DESPACHOS_PEDIDO_unidades_bonificadas_despachadas.SizeF = New System.Drawing.SizeF(70!, 23!)
        Me.XrLabelCol_DESPACHOS_PEDIDO_unidades_bonificadas_despachadas.Text = "Bonif."
        '
        'XrLabelCol_DESPACHOS_PEDIDO_estado_despacho
        '
        Me.XrLabelCol_DESPACHOS_PEDIDO_estado_despacho.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCol_DESPACHOS_PEDIDO_estado_despacho.LocationFloat = New System.Drawing.PointF(820!, 0!)
        Me.XrLabelCol_DESPACHOS_PEDIDO_estado_despacho.Name = "XrLabelCol_DESPACHOS_PEDIDO_estado_despacho"
        Me.XrLabelCol_DESPACHOS_PEDIDO_estado_despacho.SizeF = New System.Drawing.SizeF(100!, 23!)
        Me.XrLabelCol_DESPACHOS_PEDIDO_estado_despacho.Text = "Estado"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabelDet_DESPACHOS_PEDIDO_cod_despacho, Me.XrLabelDet_DESPACHOS_PEDIDO_fecha_despacho, Me.XrLabelDet_DESPACHOS_PEDIDO_item, Me.XrLabelDet_DESPACHOS_PEDIDO_numero_factura, Me.XrLabelDet_DESPACHOS_PEDIDO_numero_lote, Me.XrLabelDet_DESPACHOS_PEDIDO_fecha_vencimiento_lote, Me.XrLabelDet_DESPACHOS_PEDIDO_unidades_reales_despachadas, Me.XrLabelDet_DESPACHOS_PEDIDO_unidades_bonificadas_despachadas, Me.XrLabelDet_DESPACHOS_PEDIDO_estado_despacho})
        Me.Detail.HeightF = 25!
        Me.Detail.Name = "Detail"
        '
        'XrLabelDet_DESPACHOS_PEDIDO_cod_despacho
        '
        Me.XrLabelDet_DESPACHOS_PEDIDO_cod_despacho.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[DESPACHOS_PEDIDO_cod_despacho]")})
        Me.XrLabelDet_DESPACHOS_PEDIDO_cod_despacho.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrLabelDet_DESPACHOS_PEDIDO_cod_despacho.Name = "XrLabelDet_DESPACHOS_PEDIDO_cod_despacho"
        Me.XrLabelDet_DESPACHOS_PEDIDO_cod_despacho.SizeF = New System.Drawing.SizeF(70!, 23!)
        '
        'XrLabelDet_DESPACHOS_PEDIDO_fecha_despacho
        '
        Me.XrLabelDet_DESPACHOS_PEDIDO_fecha_despacho.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[DESPACHOS_PEDIDO_fecha_despacho]")})
        Me.XrLabelDet_DESPACHOS_PEDIDO_fecha_despacho.LocationFloat = New System.Drawing.PointF(70!, 0!)
        Me.XrLabelDet_DESPACHOS_PEDIDO_fecha_despacho.Name = "XrLabelDet_DESPACHOS_PEDIDO_fecha_despacho"
        Me.XrLabelDet_DESPACHOS_PEDIDO_fecha_despacho.SizeF = New System.Drawing.SizeF(90!, 23!)
        Me.XrLabelDet_DESPACHOS_PEDIDO_fecha_despacho.TextFormatString = "{0:dd/MM/yyyy}"
        '
        'XrLabelDet_DESPACHOS_PEDIDO_item
        '
        Me.XrLabelDet_DESPACHOS_PEDIDO_item.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[DESPACHOS_PEDIDO_item]")})
        Me.XrLabelDet_DESPACHOS_PEDIDO_item.LocationFloat = New System.Drawing.PointF(160!, 0!)
        Me.XrLabelDet_DESPACHOS_PEDIDO_item.Name = "XrLabelDet_DESPACHOS_PEDIDO_item"
        Me.XrLabelDet_DESPACHOS_PEDIDO_item.SizeF = New System.Drawing.SizeF(230!, 23!)
        '
        'XrLabelDet_DESPACHOS_PEDIDO_numero_factura
        '
        Me.XrLabelDet_DESPACHOS_PEDIDO_numero_factura.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[DESPACHOS_PEDIDO_numero_factura]")})
        Me.XrLabelDet_DESPACHOS_PEDIDO_numero_factura.LocationFloat = New System.Drawing.PointF(390!, 0!)
        Me.XrLabelDet_DESPACHOS_PEDIDO_numero_factura.Name = "XrLabelDet_DESPACHOS_PEDIDO_numero_factura"
        Me.XrLabelDet_DESPACHOS_PEDIDO_numero_factura.SizeF = New System.Drawing.SizeF(100!, 23!)
        '
        'XrLabelDet_DESPACHOS_PEDIDO_numero_lote
        '
        Me.XrLabelDet_DESPACHOS_PEDIDO_numero_lote.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[DESPACHOS_PEDIDO_numero_lote]")})
        Me.XrLabelDet_DESPACHOS_PEDIDO_numero_lote.LocationFloat = New System.Drawing.PointF(490!, 0!)
        Me.XrLabelDet_DESPACHOS_PEDIDO_numero_lote.Name = "XrLabelDet_DESPACHOS_PEDIDO_numero_lote"
        Me.XrLabelDet_DESPACHOS_PEDIDO_numero_lote.SizeF = New System.Drawing.SizeF(90!, 23!)
        '
        'XrLabelDet_DESPACHOS_PEDIDO_fecha_vencimiento_lote
        '
        Me.XrLabelDet_DESPACHOS_PEDIDO_fecha_vencimiento_lote.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[DESPACHOS_PEDIDO_fecha_vencimiento_lote]")})
        Me.XrLabelDet_DESPACHOS_PEDIDO_fecha_vencimiento_lote.LocationFloat = New System.Drawing.PointF(580!, 0!)
        Me.XrLabelDet_DESPACHOS_PEDIDO_fecha_vencimiento_lote.Name = "XrLabelDet_DESPACHOS_PEDIDO_fecha_vencimiento_lote"
        Me.XrLabelDet_DESPACHOS_PEDIDO_fecha_vencimiento_lote.SizeF = New System.Drawing.SizeF(90!, 23!)
        Me.XrLabelDet_DESPACHOS_PEDIDO_fecha_vencimiento_lote.TextFormatString = "{0:dd/MM/yyyy}"
        '
        'XrLabelDet_DESPACHOS_PEDIDO_unidades_reales_despachadas
        '
        Me.XrLabelDet_DESPACHOS_PEDIDO_unidades_reales_despachadas.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[DESPACHOS_PEDIDO_unidades_reales_despachadas]")})
        Me.XrLabelDet_DESPACHOS_PEDIDO_unidades_reales_despachadas.LocationFloat = New System.Drawing.PointF(670!, 0!)
        Me.XrLabelDet_DESPACHOS_PEDIDO_unidades_reales_despachadas.Name = "XrLabelDet_DESPACHOS_PEDIDO_unidades_reales_despachadas"
        Me.XrLabelDet_DESPACHOS_PEDIDO_unidades_reales_despachadas.SizeF = New System.Drawing.SizeF(80!, 23!)
        '
        'XrLabelDet_DESPACHOS_PEDIDO_unidades_bonificadas_despachadas
        '
        Me.XrLabelDet_DESPACHOS_PEDIDO_unidades_bonificadas_despachadas.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[DESPACHOS_PEDIDO_unidades_bonificadas_despachadas]")})
        Me.XrLabelDet_DESPACHOS_PEDIDO_unidades_bonificadas_despachadas.LocationFloat = New System.Drawing.PointF(750!, 0!)
        Me.XrLabelDet_DESPACHOS_PEDIDO_unidades_bonificadas_despachadas.Name = "XrLabelDet_DESPACHOS_PEDIDO_unidades_bonificadas_despachadas"
        Me.XrLabelDet_DESPACHOS_PEDIDO_unidades_bonificadas_despachadas.SizeF = New System.Drawing.SizeF(70!, 23!)
        '
        'XrLabelDet_DESPACHOS_PEDIDO_estado_despacho
        '
        Me.XrLabelDet_DESPACHOS_PEDIDO_estado_despacho.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[DESPACHOS_PEDIDO_estado_despacho]")})
        Me.XrLabelDet_DESPACHOS_PEDIDO_estado_despacho.LocationFloat = New System.Drawing.PointF(820!, 0!)
        Me.XrLabelDet_DESPACHOS_PEDIDO_estado_despacho.Name = "XrLabelDet_DESPACHOS_PEDIDO_estado_despacho"
        Me.XrLabelDet_DESPACHOS_PEDIDO_estado_despacho.SizeF = New System.Drawing.SizeF(100!, 23!)
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabelTot_saldo_unidades, Me.XrLabelTot_saldo_bonificaciones})
        Me.ReportFooter.HeightF = 50!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrLabelTot_saldo_unidades
        '
        Me.XrLabelTot_saldo_unidades.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "'Saldo unidades: ' + [saldo_unidades]")})
        Me.XrLabelTot_saldo_unidades.LocationFloat = New System.Drawing.PointF(400!, 0!)
        Me.XrLabelTot_saldo_unidades.Name = "XrLabelTot_saldo_unidades"
        Me.XrLabelTot_saldo_unidades.SizeF = New System.Drawing.SizeF(400!, 23!)
        '
        'XrLabelTot_saldo_bonificaciones
        '
        Me.XrLabelTot_saldo_bonificaciones.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "'Saldo bonificaciones: ' + [saldo_bonificaciones]")})
        Me.XrLabelTot_saldo_bonificaciones.LocationFloat = New System.Drawing.PointF(400!, 25!)
        Me.XrLabelTot_saldo_bonificaciones.Name = "XrLabelTot_saldo_bonificaciones"
        Me.XrLabelTot_saldo_bonificaciones.SizeF = New System.Drawing.SizeF(400!, 23!)
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 40!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'p_cod_pedido
        '
        Me.p_cod_pedido.Description = "Código del pedido"
        Me.p_cod_pedido.Name = "p_cod_pedido"
        Me.p_cod_pedido.Type = GetType(Integer)
        Me.p_cod_pedido.ValueInfo = "0"
        Me.p_cod_pedido.Visible = False
        '
        'DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS1
        '
        Me.DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS1.DataSetName = "DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS"
        Me.DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'V_REPORTE_HISTORICO_DESPACHOPEDIDOSTableAdapter
        '
        Me.V_REPORTE_HISTORICO_DESPACHOPEDIDOSTableAdapter.ClearBeforeFill = True
        '
        'XtraReportDespachosPedidosP360
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.ReportHeader, Me.PageHeader, Me.Detail, Me.ReportFooter, Me.BottomMargin})
        Me.DataAdapter = Me.V_REPORTE_HISTORICO_DESPACHOPEDIDOSTableAdapter
        Me.DataMember = "V_REPORTE_HISTORICO_DESPACHOPEDIDOS"
        Me.DataSource = Me.DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS1
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.p_cod_pedido})
        Me.Version = "23.2"
        CType(Me.DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrLabelTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCap_cod_pedido As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_cod_pedido As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCap_fecha_pedido As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_fecha_pedido As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCap_cliente As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_cliente As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCap_direccion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_direccion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCap_ciudad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_ciudad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCap_colaborador As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_colaborador As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCap_despachador_pedido As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_despachador_pedido As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCap_estado_pedido As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_estado_pedido As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCol_DESPACHOS_PEDIDO_cod_despacho As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelDet_DESPACHOS_PEDIDO_cod_despacho As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCol_DESPACHOS_PEDIDO_fecha_despacho As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelDet_DESPACHOS_PEDIDO_fecha_despacho As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCol_DESPACHOS_PEDIDO_item As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelDet_DESPACHOS_PEDIDO_item As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCol_DESPACHOS_PEDIDO_numero_factura As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelDet_DESPACHOS_PEDIDO_numero_factura As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCol_DESPACHOS_PEDIDO_numero_lote As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelDet_DESPACHOS_PEDIDO_numero_lote As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCol_DESPACHOS_PEDIDO_fecha_vencimiento_lote As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelDet_DESPACHOS_PEDIDO_fecha_vencimiento_lote As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCol_DESPACHOS_PEDIDO_unidades_reales_despachadas As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelDet_DESPACHOS_PEDIDO_unidades_reales_despachadas As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCol_DESPACHOS_PEDIDO_unidades_bonificadas_despachadas As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelDet_DESPACHOS_PEDIDO_unidades_bonificadas_despachadas As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCol_DESPACHOS_PEDIDO_estado_despacho As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelDet_DESPACHOS_PEDIDO_estado_despacho As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelTot_saldo_unidades As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelTot_saldo_bonificaciones As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents p_cod_pedido As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS1 As Pharma360.DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS
    Friend WithEvents V_REPORTE_HISTORICO_DESPACHOPEDIDOSTableAdapter As Pharma360.DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOSTableAdapters.V_REPORTE_HISTORICO_DESPACHOPEDIDOSTableAdapter
End Class
