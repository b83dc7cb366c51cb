Partial Public Class DS_V_REPORTE_HISTORICO_PEDIDOS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class V_REPORTE_HISTORICO_PEDIDOSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pedido_utilidad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.pedido_utilidadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pedido_utilidad' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.pedido_utilidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property subtotal_pedido_valor_venta_pvf() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.subtotal_pedido_valor_venta_pvfColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'subtotal_pedido_valor_venta_pvf' de la tabla 'V_REPORTE_HIS"& _ 
                            "TORICO_PEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.subtotal_pedido_valor_venta_pvfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property subtotal_pedido_valor_venta_pvp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.subtotal_pedido_valor_venta_pvpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'subtotal_pedido_valor_venta_pvp' de la tabla 'V_REPORTE_HIS"& _ 
                            "TORICO_PEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.subtotal_pedido_valor_venta_pvpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property subtotal_pedido_valor_descuento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.subtotal_pedido_valor_descuentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'subtotal_pedido_valor_descuento' de la tabla 'V_REPORTE_HIS"& _ 
                            "TORICO_PEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.subtotal_pedido_valor_descuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property subtotal_pedido_costo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.subtotal_pedido_costoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'subtotal_pedido_costo' de la tabla 'V_REPORTE_HISTORICO_PED"& _ 
                            "IDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.subtotal_pedido_costoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property subtotal_pedido_utilidad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.subtotal_pedido_utilidadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'subtotal_pedido_utilidad' de la tabla 'V_REPORTE_HISTORICO_"& _ 
                            "PEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.subtotal_pedido_utilidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property latitud() As Double
            Get
                Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.latitudColumn),Double)
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.latitudColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property longitud() As Double
            Get
                Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.longitudColumn),Double)
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.longitudColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.direccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'direccion' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.direccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nombre_contacto() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.nombre_contactoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nombre_contacto' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.nombre_contactoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property marca() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.marcaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'marca' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.marcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.observacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'observaciones' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.observacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property input_numero_lote() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_numero_loteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'input_numero_lote' de la tabla 'V_REPORTE_HISTORICO_PEDIDO"& _ 
                            "S' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_numero_loteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property input_fecha_vencimiento_lote() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_fecha_vencimiento_loteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'input_fecha_vencimiento_lote' de la tabla 'V_REPORTE_HISTO"& _ 
                            "RICO_PEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_fecha_vencimiento_loteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property input_cantidad_unidades_reales_despachada() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_cantidad_unidades_reales_despachadaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'input_cantidad_unidades_reales_despachada' de la tabla '"& _ 
                            "V_REPORTE_HISTORICO_PEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_cantidad_unidades_reales_despachadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property input_cantidad_unidades_bonificadas_despachada() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_cantidad_unidades_bonificadas_despachadaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'input_cantidad_unidades_bonificadas_despachada' de la tab"& _ 
                            "la 'V_REPORTE_HISTORICO_PEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_cantidad_unidades_bonificadas_despachadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property input_observaciones_despacho() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_observaciones_despachoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'input_observaciones_despacho' de la tabla 'V_REPORTE_HISTOR"& _ 
                            "ICO_PEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_observaciones_despachoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property input_numero_factura() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_numero_facturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'input_numero_factura' de la tabla 'V_REPORTE_HISTORICO_PED"& _ 
                            "IDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_numero_facturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property input_fecha_despacho() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_fecha_despachoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'input_fecha_despacho' de la tabla 'V_REPORTE_HISTORICO_PEDI"& _ 
                            "DOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_fecha_despachoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property input_numero_factura1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_numero_factura1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'input_numero_factura1' de la tabla 'V_REPORTE_HISTORICO_PE"& _ 
                            "DIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_numero_factura1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property input_numero_lote1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_numero_lote1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'input_numero_lote1' de la tabla 'V_REPORTE_HISTORICO_PEDID"& _ 
                            "OS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_numero_lote1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property input_fecha_vencimiento_lote1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_fecha_vencimiento_lote1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'input_fecha_vencimiento_lote1' de la tabla 'V_REPORTE_HIST"& _ 
                            "ORICO_PEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_fecha_vencimiento_lote1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property input_observaciones_despacho1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_observaciones_despacho1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'input_observaciones_despacho1' de la tabla 'V_REPORTE_HIST"& _ 
                            "ORICO_PEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_observaciones_despacho1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numero_fiscal() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.numero_fiscalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'numero_fiscal' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.numero_fiscalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property motivo_estado_pedido() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.motivo_estado_pedidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'motivo_estado_pedido' de la tabla 'V_REPORTE_HISTORICO_PEDI"& _ 
                            "DOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.motivo_estado_pedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfecha_entrega_pedidoNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_PEDIDOS.fecha_entrega_pedidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfecha_entrega_pedidoNull()
            Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.fecha_entrega_pedidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Islead_time_pedidoNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_PEDIDOS.lead_time_pedidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setlead_time_pedidoNull()
            Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.lead_time_pedidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdespachador_pedidoNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_PEDIDOS.despachador_pedidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdespachador_pedidoNull()
            Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.despachador_pedidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isgrupo_clienteNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_PEDIDOS.grupo_clienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setgrupo_clienteNull()
            Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.grupo_clienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscategoria_clienteNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_PEDIDOS.categoria_clienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcategoria_clienteNull()
            Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.categoria_clienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscadena_clienteNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_PEDIDOS.cadena_clienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcadena_clienteNull()
            Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.cadena_clienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsclienteNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_PEDIDOS.clienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetclienteNull()
            Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.clienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscolaboradorNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_PEDIDOS.colaboradorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcolaboradorNull()
            Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.colaboradorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscod_supNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_PEDIDOS.cod_supColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcod_supNull()
            Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.cod_supColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssupervisorNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_PEDIDOS.supervisorColumn)
        End Function
        
    End Class
    
End Class
