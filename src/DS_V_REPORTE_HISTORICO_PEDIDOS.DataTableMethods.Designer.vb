Partial Public Class DS_V_REPORTE_HISTORICO_PEDIDOS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_REPORTE_HISTORICO_PEDIDOSDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_REPORTE_HISTORICO_PEDIDOSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columncod_pedido = New Global.System.Data.DataColumn("cod_pedido", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_pedido)
            Me.columnfecha_pedido = New Global.System.Data.DataColumn("fecha_pedido", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_pedido)
            Me.columnfecha_entrega_pedido = New Global.System.Data.DataColumn("fecha_entrega_pedido", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_entrega_pedido)
            Me.columnlead_time_pedido = New Global.System.Data.DataColumn("lead_time_pedido", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlead_time_pedido)
            Me.columndespachador_pedido = New Global.System.Data.DataColumn("despachador_pedido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndespachador_pedido)
            Me.columnestado_pedido = New Global.System.Data.DataColumn("estado_pedido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestado_pedido)
            Me.columncod_cliente = New Global.System.Data.DataColumn("cod_cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_cliente)
            Me.columntipo_visitado = New Global.System.Data.DataColumn("tipo_visitado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo_visitado)
            Me.columngrupo_cliente = New Global.System.Data.DataColumn("grupo_cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrupo_cliente)
            Me.columncategoria_cliente = New Global.System.Data.DataColumn("categoria_cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncategoria_cliente)
            Me.columncadena_cliente = New Global.System.Data.DataColumn("cadena_cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncadena_cliente)
            Me.columncliente = New Global.System.Data.DataColumn("cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliente)
            Me.columncod_colab = New Global.System.Data.DataColumn("cod_colab", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_colab)
            Me.columncolaborador = New Global.System.Data.DataColumn("colaborador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolaborador)
            Me.columncod_sup = New Global.System.Data.DataColumn("cod_sup", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_sup)
            Me.columnsupervisor = New Global.System.Data.DataColumn("supervisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupervisor)
            Me.columncod_linea = New Global.System.Data.DataColumn("cod_linea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_linea)
            Me.columnlinea = New Global.System.Data.DataColumn("linea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlinea)
            Me.columnproducto = New Global.System.Data.DataColumn("producto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproducto)
            Me.columncategoria_item = New Global.System.Data.DataColumn("categoria_item", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncategoria_item)
            Me.columnfamilia_item = New Global.System.Data.DataColumn("familia_item", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfamilia_item)
            Me.columnitem_cod = New Global.System.Data.DataColumn("item_cod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitem_cod)
            Me.columnitem = New Global.System.Data.DataColumn("item", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitem)
            Me.columnestado_item = New Global.System.Data.DataColumn("estado_item", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestado_item)
            Me.columndistrito = New Global.System.Data.DataColumn("distrito", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndistrito)
            Me.columnprovincia = New Global.System.Data.DataColumn("provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprovincia)
            Me.columnregion = New Global.System.Data.DataColumn("region", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnregion.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "regionColumn")
            Me.columnregion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnregion")
            Me.columnregion.ExtendedProperties.Add("Generator_UserColumnName", "region")
            MyBase.Columns.Add(Me.columnregion)
            Me.columnciudad = New Global.System.Data.DataColumn("ciudad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnciudad)
            Me.columnpoblacion = New Global.System.Data.DataColumn("poblacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpoblacion)
            Me.columnpedido_unidades_reales = New Global.System.Data.DataColumn("pedido_unidades_reales", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpedido_unidades_reales)
            Me.columnpedido_unidades_bonificadas = New Global.System.Data.DataColumn("pedido_unidades_bonificadas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpedido_unidades_bonificadas)
            Me.columnunidades_reales_despachadas = New Global.System.Data.DataColumn("unidades_reales_despachadas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunidades_reales_despachadas)
            Me.columnunidades_bonificadas_despachadas = New Global.System.Data.DataColumn("unidades_bonificadas_despachadas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunidades_bonificadas_despachadas)
            Me.columnsaldo_unidades = New Global.System.Data.DataColumn("saldo_unidades", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaldo_unidades)
            Me.columnsaldo_bonificaciones = New Global.System.Data.DataColumn("saldo_bonificaciones", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaldo_bonificaciones)
            Me.columnpedido_valor_venta_pvf = New Global.System.Data.DataColumn("pedido_valor_venta_pvf", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpedido_valor_venta_pvf)
            Me.columnpedido_valor_venta_pvp = New Global.System.Data.DataColumn("pedido_valor_venta_pvp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpedido_valor_venta_pvp)
            Me.columnpedido_valor_descuento = New Global.System.Data.DataColumn("pedido_valor_descuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpedido_valor_descuento)
            Me.columnpedido_costo = New Global.System.Data.DataColumn("pedido_costo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpedido_costo)
            Me.columnpedido_utilidad = New Global.System.Data.DataColumn("pedido_utilidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpedido_utilidad)
            Me.columnsubtotal_pedido_valor_venta_pvf = New Global.System.Data.DataColumn("subtotal_pedido_valor_venta_pvf", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsubtotal_pedido_valor_venta_pvf)
            Me.columnsubtotal_pedido_valor_venta_pvp = New Global.System.Data.DataColumn("subtotal_pedido_valor_venta_pvp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsubtotal_pedido_valor_venta_pvp)
            Me.columnsubtotal_pedido_valor_descuento = New Global.System.Data.DataColumn("subtotal_pedido_valor_descuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsubtotal_pedido_valor_descuento)
            Me.columnsubtotal_pedido_costo = New Global.System.Data.DataColumn("subtotal_pedido_costo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsubtotal_pedido_costo)
            Me.columnsubtotal_pedido_utilidad = New Global.System.Data.DataColumn("subtotal_pedido_utilidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsubtotal_pedido_utilidad)
            Me.columnlatitud = New Global.System.Data.DataColumn("latitud", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlatitud)
            Me.columnlongitud = New Global.System.Data.DataColumn("longitud", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlongitud)
            Me.columndireccion = New Global.System.Data.DataColumn("direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndireccion)
            Me.columnnombre_contacto = New Global.System.Data.DataColumn("nombre_contacto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombre_contacto)
            Me.columnmarca = New Global.System.Data.DataColumn("marca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarca)
            Me.columnobservaciones = New Global.System.Data.DataColumn("observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobservaciones)
            Me.columninput_numero_lote = New Global.System.Data.DataColumn("input_numero_lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninput_numero_lote)
            Me.columninput_fecha_vencimiento_lote = New Global.System.Data.DataColumn("input_fecha_vencimiento_lote", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninput_fecha_vencimiento_lote)
            Me.columninput_cantidad_unidades_reales_despachada = New Global.System.Data.DataColumn("input_cantidad_unidades_reales_despachada", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninput_cantidad_unidades_reales_despachada)
            Me.columninput_cantidad_unidades_bonificadas_despachada = New Global.System.Data.DataColumn("input_cantidad_unidades_bonificadas_despachada", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninput_cantidad_unidades_bonificadas_despachada)
            Me.columninput_observaciones_despacho = New Global.System.Data.DataColumn("input_observaciones_despacho", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninput_observaciones_despacho)
            Me.columninput_numero_factura = New Global.System.Data.DataColumn("input_numero_factura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninput_numero_factura)
            Me.columninput_fecha_despacho = New Global.System.Data.DataColumn("input_fecha_despacho", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninput_fecha_despacho)
            Me.columninput_numero_factura1 = New Global.System.Data.DataColumn("input_numero_factura1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninput_numero_factura1)
            Me.columninput_numero_lote1 = New Global.System.Data.DataColumn("input_numero_lote1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninput_numero_lote1)
            Me.columninput_fecha_vencimiento_lote1 = New Global.System.Data.DataColumn("input_fecha_vencimiento_lote1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninput_fecha_vencimiento_lote1)
            Me.columninput_observaciones_despacho1 = New Global.System.Data.DataColumn("input_observaciones_despacho1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninput_observaciones_despacho1)
            Me.columnnumero_fiscal = New Global.System.Data.DataColumn("numero_fiscal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumero_fiscal)
            Me.columnmotivo_estado_pedido = New Global.System.Data.DataColumn("motivo_estado_pedido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmotivo_estado_pedido)
            Me.columncod_pedido.AllowDBNull = false
            Me.columnfecha_pedido.AllowDBNull = false
            Me.columnlead_time_pedido.ReadOnly = true
            Me.columndespachador_pedido.ReadOnly = true
            Me.columndespachador_pedido.MaxLength = 4000
            Me.columnestado_pedido.AllowDBNull = false
            Me.columnestado_pedido.MaxLength = 10
            Me.columncod_cliente.AllowDBNull = false
            Me.columncod_cliente.MaxLength = 50
            Me.columntipo_visitado.AllowDBNull = false
            Me.columntipo_visitado.MaxLength = 1
            Me.columngrupo_cliente.ReadOnly = true
            Me.columngrupo_cliente.MaxLength = 25
            Me.columncategoria_cliente.ReadOnly = true
            Me.columncategoria_cliente.MaxLength = 50
            Me.columncadena_cliente.ReadOnly = true
            Me.columncadena_cliente.MaxLength = 40
            Me.columncliente.ReadOnly = true
            Me.columncliente.MaxLength = 80
            Me.columncod_colab.AllowDBNull = false
            Me.columncolaborador.ReadOnly = true
            Me.columncolaborador.MaxLength = 83
            Me.columncod_sup.ReadOnly = true
            Me.columnsupervisor.ReadOnly = true
            Me.columnsupervisor.MaxLength = 50
            Me.columncod_linea.MaxLength = 5
            Me.columnlinea.ReadOnly = true
            Me.columnlinea.MaxLength = 30
            Me.columnproducto.ReadOnly = true
            Me.columnproducto.MaxLength = 50
            Me.columncategoria_item.MaxLength = 80
            Me.columnfamilia_item.MaxLength = 80
            Me.columnitem_cod.MaxLength = 20
            Me.columnitem.ReadOnly = true
            Me.columnitem.MaxLength = 158
            Me.columnestado_item.MaxLength = 50
            Me.columndistrito.MaxLength = 20
            Me.columnprovincia.MaxLength = 40
            Me.columnregion.MaxLength = 20
            Me.columnciudad.MaxLength = 30
            Me.columnpoblacion.MaxLength = 40
            Me.columnunidades_reales_despachadas.ReadOnly = true
            Me.columnunidades_bonificadas_despachadas.ReadOnly = true
            Me.columnsaldo_unidades.ReadOnly = true
            Me.columnsaldo_bonificaciones.ReadOnly = true
            Me.columnpedido_costo.ReadOnly = true
            Me.columnpedido_utilidad.ReadOnly = true
            Me.columnsubtotal_pedido_valor_venta_pvf.ReadOnly = true
            Me.columnsubtotal_pedido_valor_venta_pvp.ReadOnly = true
            Me.columnsubtotal_pedido_valor_descuento.ReadOnly = true
            Me.columnsubtotal_pedido_costo.ReadOnly = true
            Me.columnsubtotal_pedido_utilidad.ReadOnly = true
            Me.columnlatitud.AllowDBNull = false
            Me.columnlongitud.AllowDBNull = false
            Me.columndireccion.ReadOnly = true
            Me.columndireccion.MaxLength = 300
            Me.columnnombre_contacto.MaxLength = 150
            Me.columnmarca.MaxLength = 80
            Me.columnobservaciones.MaxLength = 400
            Me.columninput_numero_lote.MaxLength = 50
            Me.columninput_observaciones_despacho.MaxLength = 400
            Me.columninput_numero_factura.MaxLength = 50
            Me.columninput_numero_factura1.ReadOnly = true
            Me.columninput_numero_factura1.Caption = "input_numero_factura"
            Me.columninput_numero_lote1.ReadOnly = true
            Me.columninput_numero_lote1.Caption = "input_numero_lote"
            Me.columninput_fecha_vencimiento_lote1.ReadOnly = true
            Me.columninput_fecha_vencimiento_lote1.Caption = "input_fecha_vencimiento_lote"
            Me.columninput_observaciones_despacho1.ReadOnly = true
            Me.columninput_observaciones_despacho1.Caption = "input_observaciones_despacho"
            Me.columnnumero_fiscal.ReadOnly = true
            Me.columnnumero_fiscal.MaxLength = 50
            Me.columnmotivo_estado_pedido.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewV_REPORTE_HISTORICO_PEDIDOSRow() As V_REPORTE_HISTORICO_PEDIDOSRow
            Return CType(Me.NewRow,V_REPORTE_HISTORICO_PEDIDOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V_REPORTE_HISTORICO_PEDIDOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V_REPORTE_HISTORICO_PEDIDOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.V_REPORTE_HISTORICO_PEDIDOSRowChangedEvent) Is Nothing) Then
                RaiseEvent V_REPORTE_HISTORICO_PEDIDOSRowChanged(Me, New V_REPORTE_HISTORICO_PEDIDOSRowChangeEvent(CType(e.Row,V_REPORTE_HISTORICO_PEDIDOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.V_REPORTE_HISTORICO_PEDIDOSRowChangingEvent) Is Nothing) Then
                RaiseEvent V_REPORTE_HISTORICO_PEDIDOSRowChanging(Me, New V_REPORTE_HISTORICO_PEDIDOSRowChangeEvent(CType(e.Row,V_REPORTE_HISTORICO_PEDIDOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.V_REPORTE_HISTORICO_PEDIDOSRowDeletedEvent) Is Nothing) Then
                RaiseEvent V_REPORTE_HISTORICO_PEDIDOSRowDeleted(Me, New V_REPORTE_HISTORICO_PEDIDOSRowChangeEvent(CType(e.Row,V_REPORTE_HISTORICO_PEDIDOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.V_REPORTE_HISTORICO_PEDIDOSRowDeletingEvent) Is Nothing) Then
                RaiseEvent V_REPORTE_HISTORICO_PEDIDOSRowDeleting(Me, New V_REPORTE_HISTORICO_PEDIDOSRowChangeEvent(CType(e.Row,V_REPORTE_HISTORICO_PEDIDOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveV_REPORTE_HISTORICO_PEDIDOSRow(ByVal row As V_REPORTE_HISTORICO_PEDIDOSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_V_REPORTE_HISTORICO_PEDIDOS = New DS_V_REPORTE_HISTORICO_PEDIDOS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "V_REPORTE_HISTORICO_PEDIDOSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class V_REPORTE_HISTORICO_PEDIDOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_REPORTE_HISTORICO_PEDIDOS As V_REPORTE_HISTORICO_PEDIDOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_REPORTE_HISTORICO_PEDIDOS = CType(Me.Table,V_REPORTE_HISTORICO_PEDIDOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_pedido() As Integer
            Get
                Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.cod_pedidoColumn),Integer)
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.cod_pedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fecha_pedido() As Date
            Get
                Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.fecha_pedidoColumn),Date)
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.fecha_pedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fecha_entrega_pedido() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.fecha_entrega_pedidoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha_entrega_pedido' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.fecha_entrega_pedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lead_time_pedido() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.lead_time_pedidoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'lead_time_pedido' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.lead_time_pedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property despachador_pedido() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.despachador_pedidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'despachador_pedido' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.despachador_pedidoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
