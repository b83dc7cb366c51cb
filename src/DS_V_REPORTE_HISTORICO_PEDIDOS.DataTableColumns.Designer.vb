Partial Public Class DS_V_REPORTE_HISTORICO_PEDIDOS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_REPORTE_HISTORICO_PEDIDOSDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_REPORTE_HISTORICO_PEDIDOSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pedido_valor_venta_pvpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpedido_valor_venta_pvp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pedido_valor_descuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpedido_valor_descuento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pedido_costoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpedido_costo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pedido_utilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpedido_utilidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property subtotal_pedido_valor_venta_pvfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubtotal_pedido_valor_venta_pvf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property subtotal_pedido_valor_venta_pvpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubtotal_pedido_valor_venta_pvp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property subtotal_pedido_valor_descuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubtotal_pedido_valor_descuento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property subtotal_pedido_costoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubtotal_pedido_costo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property subtotal_pedido_utilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubtotal_pedido_utilidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property latitudColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlatitud
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property longitudColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlongitud
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property direccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndireccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nombre_contactoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombre_contacto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property marcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmarca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property observacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobservaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property input_numero_loteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninput_numero_lote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property input_fecha_vencimiento_loteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninput_fecha_vencimiento_lote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property input_cantidad_unidades_reales_despachadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninput_cantidad_unidades_reales_despachada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property input_cantidad_unidades_bonificadas_despachadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninput_cantidad_unidades_bonificadas_despachada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property input_observaciones_despachoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninput_observaciones_despacho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property input_numero_facturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninput_numero_factura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property input_fecha_despachoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninput_fecha_despacho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property input_numero_factura1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columninput_numero_factura1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property input_numero_lote1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columninput_numero_lote1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property input_fecha_vencimiento_lote1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columninput_fecha_vencimiento_lote1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property input_observaciones_despacho1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columninput_observaciones_despacho1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property numero_fiscalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumero_fiscal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property motivo_estado_pedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmotivo_estado_pedido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As V_REPORTE_HISTORICO_PEDIDOSRow
            Get
                Return CType(Me.Rows(index),V_REPORTE_HISTORICO_PEDIDOSRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddV_REPORTE_HISTORICO_PEDIDOSRow(ByVal row As V_REPORTE_HISTORICO_PEDIDOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddV_REPORTE_HISTORICO_PEDIDOSRow( _
                    ByVal cod_pedido As Integer,  _
                    ByVal fecha_pedido As Date,  _
                    ByVal fecha_entrega_pedido As Date,  _
                    ByVal lead_time_pedido As Integer,  _
                    ByVal despachador_pedido As String,  _
                    ByVal estado_pedido As String,  _
                    ByVal cod_cliente As String,  _
                    ByVal tipo_visitado As String,  _
                    ByVal grupo_cliente As String,  _
                    ByVal categoria_cliente As String,  _
                    ByVal cadena_cliente As String,  _
                    ByVal cliente As String,  _
                    ByVal cod_colab As Integer,  _
                    ByVal colaborador As String,  _
                    ByVal cod_sup As Integer,  _
                    ByVal supervisor As String,  _
                    ByVal cod_linea As String,  _
                    ByVal linea As String,  _
                    ByVal producto As String,  _
                    ByVal categoria_item As String,  _
                    ByVal familia_item As String,  _
                    ByVal item_cod As String,  _
                    ByVal item As String,  _
                    ByVal estado_item As String,  _
                    ByVal distrito As String,  _
                    ByVal provincia As String,  _
                    ByVal _region As String,  _
                    ByVal ciudad As String,  _
                    ByVal poblacion As String,  _
                    ByVal pedido_unidades_reales As Integer,  _
                    ByVal pedido_unidades_bonificadas As Integer,  _
                    ByVal unidades_reales_despachadas As Integer,  _
                    ByVal unidades_bonificadas_despachadas As Integer,  _
                    ByVal saldo_unidades As Integer,  _
                    ByVal saldo_bonificaciones As Integer,  _
                    ByVal pedido_valor_venta_pvf As Decimal,  _
                    ByVal pedido_valor_venta_pvp As Decimal,  _
                    ByVal pedido_valor_descuento As Decimal,  _
                    ByVal pedido_costo As Integer,  _
                    ByVal pedido_utilidad As Integer,  _
                    ByVal subtotal_pedido_valor_venta_pvf As Decimal,  _
                    ByVal subtotal_pedido_valor_venta_pvp As Decimal,  _
                    ByVal subtotal_pedido_valor_descuento As Decimal,  _
                    ByVal subtotal_pedido_costo As Integer,  _
                    ByVal subtotal_pedido_utilidad As Integer,  _
                    ByVal latitud As Double,  _
                    ByVal longitud As Double,  _
                    ByVal direccion As String,  _
                    ByVal nombre_contacto As String,  _
                    ByVal marca As String,  _
                    ByVal observaciones As String,  _
                    ByVal input_numero_lote As String,  _
                    ByVal input_fecha_vencimiento_lote As Date,  _
                    ByVal input_cantidad_unidades_reales_despachada As Integer,  _
                    ByVal input_cantidad_unidades_bonificadas_despachada As Integer,  _
                    ByVal input_observaciones_despacho As String,  _
                    ByVal input_numero_factura As String,  _
                    ByVal input_fecha_despacho As Date,  _
                    ByVal input_numero_factura1 As Integer,  _
                    ByVal input_numero_lote1 As Integer,  _
                    ByVal input_fecha_vencimiento_lote1 As Integer,  _
                    ByVal input_observaciones_despacho1 As Integer,  _
                    ByVal numero_fiscal As String,  _
                    ByVal motivo_estado_pedido As String) As V_REPORTE_HISTORICO_PEDIDOSRow
            Dim row_V_REPORTE_HISTORICO_PEDIDOSRow As V_REPORTE_HISTORICO_PEDIDOSRow = CType(Me.NewRow,V_REPORTE_HISTORICO_PEDIDOSRow)
            Dim columnValuesArray() As Object = New Object() {cod_pedido, fecha_pedido, fecha_entrega_pedido, lead_time_pedido, despachador_pedido, estado_pedido, cod_cliente, tipo_visitado, grupo_cliente, categoria_cliente, cadena_cliente, cliente, cod_colab, colaborador, cod_sup, supervisor, cod_linea, linea, producto, categoria_item, familia_item, item_cod, item, estado_item, distrito, provincia, _region, ciudad, poblacion, pedido_unidades_reales, pedido_unidades_bonificadas, unidades_reales_despachadas, unidades_bonificadas_despachadas, saldo_unidades, saldo_bonificaciones, pedido_valor_venta_pvf, pedido_valor_venta_pvp, pedido_valor_descuento, pedido_costo, pedido_utilidad, subtotal_pedido_valor_venta_pvf, subtotal_pedido_valor_venta_pvp, subtotal_pedido_valor_descuento, subtotal_pedido_costo, subtotal_pedido_utilidad, latitud, longitud, direccion, nombre_contacto, marca, observaciones, input_numero_lote, input_fecha_vencimiento_lote, input_cantidad_unidades_reales_despachada, input_cantidad_unidades_bonificadas_despachada, input_observaciones_despacho, input_numero_factura, input_fecha_despacho, input_numero_factura1, input_numero_lote1, input_fecha_vencimiento_lote1, input_observaciones_despacho1, numero_fiscal, motivo_estado_pedido}
            row_V_REPORTE_HISTORICO_PEDIDOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_V_REPORTE_HISTORICO_PEDIDOSRow)
            Return row_V_REPORTE_HISTORICO_PEDIDOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_REPORTE_HISTORICO_PEDIDOSDataTable = CType(MyBase.Clone,V_REPORTE_HISTORICO_PEDIDOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_REPORTE_HISTORICO_PEDIDOSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncod_pedido = MyBase.Columns("cod_pedido")
            Me.columnfecha_pedido = MyBase.Columns("fecha_pedido")
            Me.columnfecha_entrega_pedido = MyBase.Columns("fecha_entrega_pedido")
            Me.columnlead_time_pedido = MyBase.Columns("lead_time_pedido")
            Me.columndespachador_pedido = MyBase.Columns("despachador_pedido")
            Me.columnestado_pedido = MyBase.Columns("estado_pedido")
            Me.columncod_cliente = MyBase.Columns("cod_cliente")
            Me.columntipo_visitado = MyBase.Columns("tipo_visitado")
            Me.columngrupo_cliente = MyBase.Columns("grupo_cliente")
            Me.columncategoria_cliente = MyBase.Columns("categoria_cliente")
            Me.columncadena_cliente = MyBase.Columns("cadena_cliente")
            Me.columncliente = MyBase.Columns("cliente")
            Me.columncod_colab = MyBase.Columns("cod_colab")
            Me.columncolaborador = MyBase.Columns("colaborador")
            Me.columncod_sup = MyBase.Columns("cod_sup")
            Me.columnsupervisor = MyBase.Columns("supervisor")
            Me.columncod_linea = MyBase.Columns("cod_linea")
            Me.columnlinea = MyBase.Columns("linea")
            Me.columnproducto = MyBase.Columns("producto")
            Me.columncategoria_item = MyBase.Columns("categoria_item")
            Me.columnfamilia_item = MyBase.Columns("familia_item")
            Me.columnitem_cod = MyBase.Columns("item_cod")
            Me.columnitem = MyBase.Columns("item")
            Me.columnestado_item = MyBase.Columns("estado_item")
            Me.columndistrito = MyBase.Columns("distrito")
            Me.columnprovincia = MyBase.Columns("provincia")
            Me.columnregion = MyBase.Columns("region")
            Me.columnciudad = MyBase.Columns("ciudad")
            Me.columnpoblacion = MyBase.Columns("poblacion")
            Me.columnpedido_unidades_reales = MyBase.Columns("pedido_unidades_reales")
            Me.columnpedido_unidades_bonificadas = MyBase.Columns("pedido_unidades_bonificadas")
            Me.columnunidades_reales_despachadas = MyBase.Columns("unidades_reales_despachadas")
            Me.columnunidades_bonificadas_despachadas = MyBase.Columns("unidades_bonificadas_despachadas")
            Me.columnsaldo_unidades = MyBase.Columns("saldo_unidades")
            Me.columnsaldo_bonificaciones = MyBase.Columns("saldo_bonificaciones")
            Me.columnpedido_valor_venta_pvf = MyBase.Columns("pedido_valor_venta_pvf")
            Me.columnpedido_valor_venta_pvp = MyBase.Columns("pedido_valor_venta_pvp")
            Me.columnpedido_valor_descuento = MyBase.Columns("pedido_valor_descuento")
            Me.columnpedido_costo = MyBase.Columns("pedido_costo")
            Me.columnpedido_utilidad = MyBase.Columns("pedido_utilidad")
            Me.columnsubtotal_pedido_valor_venta_pvf = MyBase.Columns("subtotal_pedido_valor_venta_pvf")
            Me.columnsubtotal_pedido_valor_venta_pvp = MyBase.Columns("subtotal_pedido_valor_venta_pvp")
            Me.columnsubtotal_pedido_valor_descuento = MyBase.Columns("subtotal_pedido_valor_descuento")
            Me.columnsubtotal_pedido_costo = MyBase.Columns("subtotal_pedido_costo")
            Me.columnsubtotal_pedido_utilidad = MyBase.Columns("subtotal_pedido_utilidad")
            Me.columnlatitud = MyBase.Columns("latitud")
            Me.columnlongitud = MyBase.Columns("longitud")
            Me.columndireccion = MyBase.Columns("direccion")
            Me.columnnombre_contacto = MyBase.Columns("nombre_contacto")
            Me.columnmarca = MyBase.Columns("marca")
            Me.columnobservaciones = MyBase.Columns("observaciones")
            Me.columninput_numero_lote = MyBase.Columns("input_numero_lote")
            Me.columninput_fecha_vencimiento_lote = MyBase.Columns("input_fecha_vencimiento_lote")
            Me.columninput_cantidad_unidades_reales_despachada = MyBase.Columns("input_cantidad_unidades_reales_despachada")
            Me.columninput_cantidad_unidades_bonificadas_despachada = MyBase.Columns("input_cantidad_unidades_bonificadas_despachada")
            Me.columninput_observaciones_despacho = MyBase.Columns("input_observaciones_despacho")
            Me.columninput_numero_factura = MyBase.Columns("input_numero_factura")
            Me.columninput_fecha_despacho = MyBase.Columns("input_fecha_despacho")
            Me.columninput_numero_factura1 = MyBase.Columns("input_numero_factura1")
            Me.columninput_numero_lote1 = MyBase.Columns("input_numero_lote1")
            Me.columninput_fecha_vencimiento_lote1 = MyBase.Columns("input_fecha_vencimiento_lote1")
            Me.columninput_observaciones_despacho1 = MyBase.Columns("input_observaciones_despacho1")
            Me.columnnumero_fiscal = MyBase.Columns("numero_fiscal")
            Me.columnmotivo_estado_pedido = MyBase.Columns("motivo_estado_pedido")
        End Sub
        
    End Class
    
End Class
