<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class XtraReportPedidosP360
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
        Me.XrLabelCap_fecha_entrega_pedido = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_fecha_entrega_pedido = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCap_cliente = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_cliente = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCap_numero_fiscal = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_numero_fiscal = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCap_direccion = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_direccion = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCap_ciudad = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_ciudad = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCap_nombre_contacto = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_nombre_contacto = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCap_colaborador = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_colaborador = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCap_estado_pedido = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_estado_pedido = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCap_observaciones = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_observaciones = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCol_item_cod = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelDet_item_cod = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCol_item = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelDet_item = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCol_marca = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelDet_marca = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCol_pedido_unidades_reales = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelDet_pedido_unidades_reales = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCol_pedido_unidades_bonificadas = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelDet_pedido_unidades_bonificadas = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCol_pedido_valor_venta_pvf = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelDet_pedido_valor_venta_pvf = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCol_pedido_valor_descuento = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelDet_pedido_valor_descuento = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelCol_saldo_unidades = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelDet_saldo_unidades = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelTot_subtotal_pedido_valor_venta_pvf = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelTot_subtotal_pedido_valor_descuento = New DevExpress.XtraReports.UI.XRLabel()
        Me.p_cod_pedido = New DevExpress.XtraReports.Parameters.Parameter()
        Me.DS_V_REPORTE_HISTORICO_PEDIDOS1 = New Pharma360.DS_V_REPORTE_HISTORICO_PEDIDOS()
        Me.V_REPORTE_HISTORICO_PEDIDOSTableAdapter = New Pharma360.DS_V_REPORTE_HISTORICO_PEDIDOSTableAdapters.V_REPORTE_HISTORICO_PEDIDOSTableAdapter()
        CType(Me.DS_V_REPORTE_HISTORICO_PEDIDOS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 40!
        Me.TopMargin.Name = "TopMargin"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabelTitulo, Me.XrLabelCap_cod_pedido, Me.XrLabel_cod_pedido, Me.XrLabelCap_fecha_pedido, Me.XrLabel_fecha_pedido, Me.XrLabelCap_fecha_entrega_pedido, Me.XrLabel_fecha_entrega_pedido, Me.XrLabelCap_cliente, Me.XrLabel_cliente, Me.XrLabelCap_numero_fiscal, Me.XrLabel_numero_fiscal, Me.XrLabelCap_direccion, Me.XrLabel_direccion, Me.XrLabelCap_ciudad, Me.XrLabel_ciudad, Me.XrLabelCap_nombre_contacto, Me.XrLabel_nombre_contacto, Me.XrLabelCap_colaborador, Me.XrLabel_colaborador, Me.XrLabelCap_estado_pedido, Me.XrLabel_estado_pedido, Me.XrLabelCap_observaciones, Me.XrLabel_observaciones})
        Me.ReportHeader.HeightF = 315!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabelTitulo
        '
        Me.XrLabelTitulo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelTitulo.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrLabelTitulo.Name = "XrLabelTitulo"
        Me.XrLabelTitulo.SizeF = New System.Drawing.SizeF(700!, 23!)
        Me.XrLabelTitulo.Text = "SOLICITUD DE ELABORACIÓN DE PEDIDO"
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
        'XrLabelCap_fecha_entrega_pedido
        '
        Me.XrLabelCap_fecha_entrega_pedido.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCap_fecha_entrega_pedido.LocationFloat = New System.Drawing.PointF(0!, 80!)
        Me.XrLabelCap_fecha_entrega_pedido.Name = "XrLabelCap_fecha_entrega_pedido"
        Me.XrLabelCap_fecha_entrega_pedido.SizeF = New System.Drawing.SizeF(180!, 23!)
        Me.XrLabelCap_fecha_entrega_pedido.Text = "Fecha entrega:"
        '
        'XrLabel_fecha_entrega_pedido
        '
        Me.XrLabel_fecha_entrega_pedido.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[fecha_entrega_pedido]")})
        Me.XrLabel_fecha_entrega_pedido.LocationFloat = New System.Drawing.PointF(185!, 80!)
        Me.XrLabel_fecha_entrega_pedido.Name = "XrLabel_fecha_entrega_pedido"
        Me.XrLabel_fecha_entrega_pedido.SizeF = New System.Drawing.SizeF(500!, 23!)
        Me.XrLabel_fecha_entrega_pedido.TextFormatString = "{0:dd/MM/yyyy}"
        '
        'XrLabelCap_cliente
        '
        Me.XrLabelCap_cliente.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCap_cliente.LocationFloat = New System.Drawing.PointF(0!, 105!)
        Me.XrLabelCap_cliente.Name = "XrLabelCap_cliente"
        Me.XrLabelCap_cliente.SizeF = New System.Drawing.SizeF(180!, 23!)
        Me.XrLabelCap_cliente.Text = "Cliente:"
        '
        'XrLabel_cliente
        '
        Me.XrLabel_cliente.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[cliente]")})
        Me.XrLabel_cliente.LocationFloat = New System.Drawing.PointF(185!, 105!)
        Me.XrLabel_cliente.Name = "XrLabel_cliente"
        Me.XrLabel_cliente.SizeF = New System.Drawing.SizeF(500!, 23!)
        '
        'XrLabelCap_numero_fiscal
        '
        Me.XrLabelCap_numero_fiscal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCap_numero_fiscal.LocationFloat = New System.Drawing.PointF(0!, 130!)
        Me.XrLabelCap_numero_fiscal.Name = "XrLabelCap_numero_fiscal"
        Me.XrLabelCap_numero_fiscal.SizeF = New System.Drawing.SizeF(180!, 23!)
        Me.XrLabelCap_numero_fiscal.Text = "Número fiscal:"
        '
        'XrLabel_numero_fiscal
        '
        Me.XrLabel_numero_fiscal.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[numero_fiscal]")})
        Me.XrLabel_numero_fiscal.LocationFloat = New System.Drawing.PointF(185!, 130!)
        Me.XrLabel_numero_fiscal.Name = "XrLabel_numero_fiscal"
        Me.XrLabel_numero_fiscal.SizeF = New System.Drawing.SizeF(500!, 23!)
        '
        'XrLabelCap_direccion
        '
        Me.XrLabelCap_direccion.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCap_direccion.LocationFloat = New System.Drawing.PointF(0!, 155!)
        Me.XrLabelCap_direccion.Name = "XrLabelCap_direccion"
        Me.XrLabelCap_direccion.SizeF = New System.Drawing.SizeF(180!, 23!)
        Me.XrLabelCap_direccion.Text = "Dirección:"
        '
        'XrLabel_direccion
        '
        Me.XrLabel_direccion.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[direccion]")})
        Me.XrLabel_direccion.LocationFloat = New System.Drawing.PointF(185!, 155!)
        Me.XrLabel_direccion.Name = "XrLabel_direccion"
        Me.XrLabel_direccion.SizeF = New System.Drawing.SizeF(500!, 23!)
        '
        'XrLabelCap_ciudad
        '
        Me.XrLabelCap_ciudad.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCap_ciudad.LocationFloat = New System.Drawing.PointF(0!, 180!)
        Me.XrLabelCap_ciudad.Name = "XrLabelCap_ciudad"
        Me.XrLabelCap_ciudad.SizeF = New System.Drawing.SizeF(180!, 23!)
        Me.XrLabelCap_ciudad.Text = "Ciudad:"
        '
        'XrLabel_ciudad
        '
        Me.XrLabel_ciudad.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ciudad]")})
        Me.XrLabel_ciudad.LocationFloat = New System.Drawing.PointF(185!, 180!)
        Me.XrLabel_ciudad.Name = "XrLabel_ciudad"
        Me.XrLabel_ciudad.SizeF = New System.Drawing.SizeF(500!, 23!)
        '
        'XrLabelCap_nombre_contacto
        '
        Me.XrLabelCap_nombre_contacto.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCap_nombre_contacto.LocationFloat = New System.Drawing.PointF(0!, 205!)
        Me.XrLabelCap_nombre_contacto.Name = "XrLabelCap_nombre_contacto"
        Me.XrLabelCap_nombre_contacto.SizeF = New System.Drawing.SizeF(180!, 23!)
        Me.XrLabelCap_nombre_contacto.Text = "Contacto:"
        '
        'XrLabel_nombre_contacto
        '
        Me.XrLabel_nombre_contacto.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[nombre_contacto]")})
        Me.XrLabel_nombre_contacto.LocationFloat = New System.Drawing.PointF(185!, 205!)
        Me.XrLabel_nombre_contacto.Name = "XrLabel_nombre_contacto"
        Me.XrLabel_nombre_contacto.SizeF = New System.Drawing.SizeF(500!, 23!)
        '
        'XrLabelCap_colaborador
        '
        Me.XrLabelCap_colaborador.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCap_colaborador.LocationFloat = New System.Drawing.PointF(0!, 230!)
        Me.XrLabelCap_colaborador.Name = "XrLabelCap_colaborador"
        Me.XrLabelCap_colaborador.SizeF = New System.Drawing.SizeF(180!, 23!)
        Me.XrLabelCap_colaborador.Text = "Colaborador:"
        '
        'XrLabel_colaborador
        '
        Me.XrLabel_colaborador.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[colaborador]")})
        Me.XrLabel_colaborador.LocationFloat = New System.Drawing.PointF(185!, 230!)
        Me.XrLabel_colaborador.Name = "XrLabel_colaborador"
        Me.XrLabel_colaborador.SizeF = New System.Drawing.SizeF(500!, 23!)
        '
        'XrLabelCap_estado_pedido
        '
        Me.XrLabelCap_estado_pedido.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCap_estado_pedido.LocationFloat = New System.Drawing.PointF(0!, 255!)
        Me.XrLabelCap_estado_pedido.Name = "XrLabelCap_estado_pedido"
        Me.XrLabelCap_estado_pedido.SizeF = New System.Drawing.SizeF(180!, 23!)
        Me.XrLabelCap_estado_pedido.Text = "Estado:"
        '
        'XrLabel_estado_pedido
        '
        Me.XrLabel_estado_pedido.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[estado_pedido]")})
        Me.XrLabel_estado_pedido.LocationFloat = New System.Drawing.PointF(185!, 255!)
        Me.XrLabel_estado_pedido.Name = "XrLabel_estado_pedido"
        Me.XrLabel_estado_pedido.SizeF = New System.Drawing.SizeF(500!, 23!)
        '
        'XrLabelCap_observaciones
        '
        Me.XrLabelCap_observaciones.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCap_observaciones.LocationFloat = New System.Drawing.PointF(0!, 280!)
        Me.XrLabelCap_observaciones.Name = "XrLabelCap_observaciones"
        Me.XrLabelCap_observaciones.SizeF = New System.Drawing.SizeF(180!, 23!)
        Me.XrLabelCap_observaciones.Text = "Observaciones:"
        '
        'XrLabel_observaciones
        '
        Me.XrLabel_observaciones.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[observaciones]")})
        Me.XrLabel_observaciones.LocationFloat = New System.Drawing.PointF(185!, 280!)
        Me.XrLabel_observaciones.Name = "XrLabel_observaciones"
        Me.XrLabel_observaciones.SizeF = New System.Drawing.SizeF(500!, 23!)
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabelCol_item_cod, Me.XrLabelCol_item, Me.XrLabelCol_marca, Me.XrLabelCol_pedido_unidades_reales, Me.XrLabelCol_pedido_unidades_bonificadas, Me.XrLabelCol_pedido_valor_venta_pvf, Me.XrLabelCol_pedido_valor_descuento, Me.XrLabelCol_saldo_unidades})
        Me.PageHeader.HeightF = 25!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrLabelCol_item_cod
        '
        Me.XrLabelCol_item_cod.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCol_item_cod.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrLabelCol_item_cod.Name = "XrLabelCol_item_cod"
        Me.XrLabelCol_item_cod.SizeF = New System.Drawing.SizeF(90!, 23!)
        Me.XrLabelCol_item_cod.Text = "Código"
        '
        'XrLabelCol_item
        '
        Me.XrLabelCol_item.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCol_item.LocationFloat = New System.Drawing.PointF(90!, 0!)
        Me.XrLabelCol_item.Name = "XrLabelCol_item"
        Me.XrLabelCol_item.SizeF = New System.Drawing.SizeF(260!, 23!)
        Me.XrLabelCol_item.Text = "Item"
        '
        'XrLabelCol_marca
        '
        Me.XrLabelCol_marca.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCol_marca.LocationFloat = New System.Drawing.PointF(350!, 0!)
        Me.XrLabelCol_marca.Name = "XrLabelCol_marca"
        Me.XrLabelCol_marca.SizeF = New System.Drawing.SizeF(130!, 23!)
        Me.XrLabelCol_marca.Text = "Marca"
        '
        'XrLabelCol_pedido_unidades_reales
        '
        Me.XrLabelCol_pedido_unidades_reales.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCol_pedido_unidades_reales.LocationFloat = New System.Drawing.PointF(480!, 0!)
        Me.XrLabelCol_pedido_unidades_reales.Name = "XrLabelCol_pedido_unidades_reales"
        Me.XrLabelCol_pedido_unidades_reales.SizeF = New System.Drawing.SizeF(90!, 23!)
        Me.XrLabelCol_pedido_unidades_reales.Text = "Unidades"
        '
        'XrLabelCol_pedido_unidades_bonificadas
        '
        Me.XrLabelCol_pedido_unidades_bonificadas.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCol_pedido_unidades_bonificadas.LocationFloat = New System.Drawing.PointF(570!, 0!)
        Me.XrLabelCol_pedido_unidades_bonificadas.Name = "XrLabelCol_pedido_unidades_bonificadas"
        Me.XrLabelCol_pedido_unidades_bonificadas.SizeF = New System.Drawing.SizeF(90!, 23!)
        Me.XrLabelCol_pedido_unidades_bonificadas.Text = "Bonificadas"
        '
        'XrLabelCol_pedido_valor_venta_pvf
        '
        Me.XrLabelCol_pedido_valor_venta_pvf.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCol_pedido_valor_venta_pvf.LocationFloat = New System.Drawing.PointF(660!, 0!)
        Me.XrLabelCol_pedido_valor_venta_pvf.Name = "XrLabelCol_pedido_valor_venta_pvf"
        Me.XrLabelCol_pedido_valor_venta_pvf.SizeF = New System.Drawing.SizeF(110!, 23!)
        Me.XrLabelCol_pedido_valor_venta_pvf.Text = "Valor PVF"
        '
        'XrLabelCol_pedido_valor_descuento
        '
        Me.XrLabelCol_pedido_valor_descuento.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCol_pedido_valor_descuento.LocationFloat = New System.Drawing.PointF(770!, 0!)
        Me.XrLabelCol_pedido_valor_descuento.Name = "XrLabelCol_pedido_valor_descuento"
        Me.XrLabelCol_pedido_valor_descuento.SizeF = New System.Drawing.SizeF(110!, 23!)
        Me.XrLabelCol_pedido_valor_descuento.Text = "Descuento"
        '
        'XrLabelCol_saldo_unidades
        '
        Me.XrLabelCol_saldo_unidades.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabelCol_saldo_unidades.LocationFloat = New System.Drawing.PointF(880!, 0!)
        Me.XrLabelCol_saldo_unidades.Name = "XrLabelCol_saldo_unidades"
        Me.XrLabelCol_saldo_unidades.SizeF = New System.Drawing.SizeF(90!, 23!)
        Me.XrLabelCol_saldo_unidades.Text = "Saldo unid."
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabelDet_item_cod, Me.XrLabelDet_item, Me.XrLabelDet_marca, Me.XrLabelDet_pedido_unidades_reales, Me.XrLabelDet_pedido_unidades_bonificadas, Me.XrLabelDet_pedido_valor_venta_pvf, Me.XrLabelDet_pedido_valor_descuento, Me.XrLabelDet_saldo_unidades})
        Me.Detail.HeightF = 25!
        Me.Detail.Name = "Detail"
        '
        'XrLabelDet_item_cod
        '
        Me.XrLabelDet_item_cod.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[item_cod]")})
        Me.XrLabelDet_item_cod.LocationFloat = New System.Drawing.PointF(0!, 0!)
        Me.XrLabelDet_item_cod.Name = "XrLabelDet_item_cod"
        Me.XrLabelDet_item_cod.SizeF = New System.Drawing.SizeF(90!, 23!)
        '
        'XrLabelDet_item
        '
        Me.XrLabelDet_item.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[item]")})
        Me.XrLabelDet_item.LocationFloat = New System.Drawing.PointF(90!, 0!)
        Me.XrLabelDet_item.Name = "XrLabelDet_item"
        Me.XrLabelDet_item.SizeF = New System.Drawing.SizeF(260!, 23!)
        '
        'XrLabelDet_marca
        '
        Me.XrLabelDet_marca.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[marca]")})
        Me.XrLabelDet_marca.LocationFloat = New System.Drawing.PointF(350!, 0!)
        Me.XrLabelDet_marca.Name = "XrLabelDet_marca"
        Me.XrLabelDet_marca.SizeF = New System.Drawing.SizeF(130!, 23!)
        '
        'XrLabelDet_pedido_unidades_reales
        '
        Me.XrLabelDet_pedido_unidades_reales.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[pedido_unidades_reales]")})
        Me.XrLabelDet_pedido_unidades_reales.LocationFloat = New System.Drawing.PointF(480!, 0!)
        Me.XrLabelDet_pedido_unidades_reales.Name = "XrLabelDet_pedido_unidades_reales"
        Me.XrLabelDet_pedido_unidades_reales.SizeF = New System.Drawing.SizeF(90!, 23!)
        '
        'XrLabelDet_pedido_unidades_bonificadas
        '
        Me.XrLabelDet_pedido_unidades_bonificadas.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[pedido_unidades_bonificadas]")})
        Me.XrLabelDet_pedido_unidades_bonificadas.LocationFloat = New System.Drawing.PointF(570!, 0!)
        Me.XrLabelDet_pedido_unidades_bonificadas.Name = "XrLabelDet_pedido_unidades_bonificadas"
        Me.XrLabelDet_pedido_unidades_bonificadas.SizeF = New System.Drawing.SizeF(90!, 23!)
        '
        'XrLabelDet_pedido_valor_venta_pvf
        '
        Me.XrLabelDet_pedido_valor_venta_pvf.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[pedido_valor_venta_pvf]")})
        Me.XrLabelDet_pedido_valor_venta_pvf.LocationFloat = New System.Drawing.PointF(660!, 0!)
        Me.XrLabelDet_pedido_valor_venta_pvf.Name = "XrLabelDet_pedido_valor_venta_pvf"
        Me.XrLabelDet_pedido_valor_venta_pvf.SizeF = New System.Drawing.SizeF(110!, 23!)
        Me.XrLabelDet_pedido_valor_venta_pvf.TextFormatString = "{0:n2}"
        '
        'XrLabelDet_pedido_valor_descuento
        '
        Me.XrLabelDet_pedido_valor_descuento.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[pedido_valor_descuento]")})
        Me.XrLabelDet_pedido_valor_descuento.LocationFloat = New System.Drawing.PointF(770!, 0!)
        Me.XrLabelDet_pedido_valor_descuento.Name = "XrLabelDet_pedido_valor_descuento"
        Me.XrLabelDet_pedido_valor_descuento.SizeF = New System.Drawing.SizeF(110!, 23!)
        Me.XrLabelDet_pedido_valor_descuento.TextFormatString = "{0:n2}"
        '
        'XrLabelDet_saldo_unidades
        '
        Me.XrLabelDet_saldo_unidades.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[saldo_unidades]")})
        Me.XrLabelDet_saldo_unidades.LocationFloat = New System.Drawing.PointF(880!, 0!)
        Me.XrLabelDet_saldo_unidades.Name = "XrLabelDet_saldo_unidades"
        Me.XrLabelDet_saldo_unidades.SizeF = New System.Drawing.SizeF(90!, 23!)
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabelTot_subtotal_pedido_valor_venta_pvf, Me.XrLabelTot_subtotal_pedido_valor_descuento})
        Me.ReportFooter.HeightF = 50!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrLabelTot_subtotal_pedido_valor_venta_pvf
        '
        Me.XrLabelTot_subtotal_pedido_valor_venta_pvf.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "'Subtotal PVF: ' + [subtotal_pedido_valor_venta_pvf]")})
        Me.XrLabelTot_subtotal_pedido_valor_venta_pvf.LocationFloat = New System.Drawing.PointF(400!, 0!)
        Me.XrLabelTot_subtotal_pedido_valor_venta_pvf.Name = "XrLabelTot_subtotal_pedido_valor_venta_pvf"
        Me.XrLabelTot_subtotal_pedido_valor_venta_pvf.SizeF = New System.Drawing.SizeF(400!, 23!)
        '
        'XrLabelTot_subtotal_pedido_valor_descuento
        '
        Me.XrLabelTot_subtotal_pedido_valor_descuento.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "'Subtotal descuento: ' + [subtotal_pedido_valor_descuento]")})
        Me.XrLabelTot_subtotal_pedido_valor_descuento.LocationFloat = New System.Drawing.PointF(400!, 25!)
        Me.XrLabelTot_subtotal_pedido_valor_descuento.Name = "XrLabelTot_subtotal_pedido_valor_descuento"
        Me.XrLabelTot_subtotal_pedido_valor_descuento.SizeF = New System.Drawing.SizeF(400!, 23!)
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
        'DS_V_REPORTE_HISTORICO_PEDIDOS1
        '
        Me.DS_V_REPORTE_HISTORICO_PEDIDOS1.DataSetName = "DS_V_REPORTE_HISTORICO_PEDIDOS"
        Me.DS_V_REPORTE_HISTORICO_PEDIDOS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'V_REPORTE_HISTORICO_PEDIDOSTableAdapter
        '
        Me.V_REPORTE_HISTORICO_PEDIDOSTableAdapter.ClearBeforeFill = True
        '
        'XtraReportPedidosP360
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.ReportHeader, Me.PageHeader, Me.Detail, Me.ReportFooter, Me.BottomMargin})
        Me.DataAdapter = Me.V_REPORTE_HISTORICO_PEDIDOSTableAdapter
        Me.DataMember = "V_REPORTE_HISTORICO_PEDIDOS"
        Me.DataSource = Me.DS_V_REPORTE_HISTORICO_PEDIDOS1
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.p_cod_pedido})
        Me.Version = "23.2"
        CType(Me.DS_V_REPORTE_HISTORICO_PEDIDOS1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents XrLabelCap_fecha_entrega_pedido As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_fecha_entrega_pedido As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCap_cliente As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_cliente As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCap_numero_fiscal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_numero_fiscal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCap_direccion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_direccion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCap_ciudad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_ciudad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCap_nombre_contacto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_nombre_contacto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCap_colaborador As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_colaborador As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCap_estado_pedido As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_estado_pedido As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCap_observaciones As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_observaciones As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCol_item_cod As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelDet_item_cod As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCol_item As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelDet_item As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCol_marca As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelDet_marca As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCol_pedido_unidades_reales As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelDet_pedido_unidades_reales As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCol_pedido_unidades_bonificadas As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelDet_pedido_unidades_bonificadas As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCol_pedido_valor_venta_pvf As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelDet_pedido_valor_venta_pvf As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCol_pedido_valor_descuento As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelDet_pedido_valor_descuento As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelCol_saldo_unidades As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelDet_saldo_unidades As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelTot_subtotal_pedido_valor_venta_pvf As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelTot_subtotal_pedido_valor_descuento As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents p_cod_pedido As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents DS_V_REPORTE_HISTORICO_PEDIDOS1 As Pharma360.DS_V_REPORTE_HISTORICO_PEDIDOS
    Friend WithEvents V_REPORTE_HISTORICO_PEDIDOSTableAdapter As Pharma360.DS_V_REPORTE_HISTORICO_PEDIDOSTableAdapters.V_REPORTE_HISTORICO_PEDIDOSTableAdapter
End Class
