Option Strict Off
Option Explicit On

Partial Public Class DS_V_REPORTE_HISTORICO_PEDIDOS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_REPORTE_HISTORICO_PEDIDOSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property estado_pedido() As String
            Get
                Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.estado_pedidoColumn),String)
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.estado_pedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_cliente() As String
            Get
                Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.cod_clienteColumn),String)
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.cod_clienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tipo_visitado() As String
            Get
                Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.tipo_visitadoColumn),String)
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.tipo_visitadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grupo_cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.grupo_clienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'grupo_cliente' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.grupo_clienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property categoria_cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.categoria_clienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'categoria_cliente' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.categoria_clienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cadena_cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.cadena_clienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cadena_cliente' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.cadena_clienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.clienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cliente' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.clienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_colab() As Integer
            Get
                Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.cod_colabColumn),Integer)
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.cod_colabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property colaborador() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.colaboradorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'colaborador' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.colaboradorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_sup() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.cod_supColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cod_sup' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.cod_supColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property supervisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.supervisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'supervisor' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.supervisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_linea() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.cod_lineaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cod_linea' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.cod_lineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property linea() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.lineaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'linea' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.lineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property producto() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.productoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'producto' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.productoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property categoria_item() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.categoria_itemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'categoria_item' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.categoria_itemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property familia_item() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.familia_itemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'familia_item' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.familia_itemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property item_cod() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.item_codColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'item_cod' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.item_codColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property item() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.itemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'item' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.itemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property estado_item() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.estado_itemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'estado_item' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.estado_itemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property distrito() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.distritoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'distrito' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.distritoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.provinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'provincia' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.provinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _region() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.regionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'region' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.regionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ciudad() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.ciudadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ciudad' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.ciudadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.poblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'poblacion' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.poblacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pedido_unidades_reales() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.pedido_unidades_realesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pedido_unidades_reales' de la tabla 'V_REPORTE_HISTORICO_P"& _ 
                            "EDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.pedido_unidades_realesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pedido_unidades_bonificadas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.pedido_unidades_bonificadasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pedido_unidades_bonificadas' de la tabla 'V_REPORTE_HISTOR"& _ 
                            "ICO_PEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.pedido_unidades_bonificadasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property unidades_reales_despachadas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.unidades_reales_despachadasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'unidades_reales_despachadas' de la tabla 'V_REPORTE_HISTOR"& _ 
                            "ICO_PEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.unidades_reales_despachadasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property unidades_bonificadas_despachadas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.unidades_bonificadas_despachadasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'unidades_bonificadas_despachadas' de la tabla 'V_REPORTE_H"& _ 
                            "ISTORICO_PEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.unidades_bonificadas_despachadasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saldo_unidades() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.saldo_unidadesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saldo_unidades' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.saldo_unidadesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saldo_bonificaciones() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.saldo_bonificacionesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saldo_bonificaciones' de la tabla 'V_REPORTE_HISTORICO_PEDI"& _ 
                            "DOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.saldo_bonificacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pedido_valor_venta_pvf() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.pedido_valor_venta_pvfColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pedido_valor_venta_pvf' de la tabla 'V_REPORTE_HISTORICO_P"& _ 
                            "EDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.pedido_valor_venta_pvfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pedido_valor_venta_pvp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.pedido_valor_venta_pvpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pedido_valor_venta_pvp' de la tabla 'V_REPORTE_HISTORICO_P"& _ 
                            "EDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.pedido_valor_venta_pvpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pedido_valor_descuento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.pedido_valor_descuentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pedido_valor_descuento' de la tabla 'V_REPORTE_HISTORICO_P"& _ 
                            "EDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.pedido_valor_descuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pedido_costo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.pedido_costoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pedido_costo' de la tabla 'V_REPORTE_HISTORICO_PEDIDOS' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.pedido_costoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
