Option Strict Off
Option Explicit On

Namespace DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class V_REPORTE_HISTORICO_DESPACHOPEDIDOSTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "V_REPORTE_HISTORICO_DESPACHOPEDIDOS"
            tableMapping.ColumnMappings.Add("cod_cliente", "cod_cliente")
            tableMapping.ColumnMappings.Add("cod_pedido", "cod_pedido")
            tableMapping.ColumnMappings.Add("estado_pedido", "estado_pedido")
            tableMapping.ColumnMappings.Add("fecha_pedido", "fecha_pedido")
            tableMapping.ColumnMappings.Add("fecha_entrega_pedido", "fecha_entrega_pedido")
            tableMapping.ColumnMappings.Add("despachador_pedido", "despachador_pedido")
            tableMapping.ColumnMappings.Add("cliente", "cliente")
            tableMapping.ColumnMappings.Add("tipo_visitado", "tipo_visitado")
            tableMapping.ColumnMappings.Add("grupo_cliente", "grupo_cliente")
            tableMapping.ColumnMappings.Add("categoria_cliente", "categoria_cliente")
            tableMapping.ColumnMappings.Add("cadena_cliente", "cadena_cliente")
            tableMapping.ColumnMappings.Add("ciudad", "ciudad")
            tableMapping.ColumnMappings.Add("direccion", "direccion")
            tableMapping.ColumnMappings.Add("nombre_contacto", "nombre_contacto")
            tableMapping.ColumnMappings.Add("supervisor", "supervisor")
            tableMapping.ColumnMappings.Add("colaborador", "colaborador")
            tableMapping.ColumnMappings.Add("observaciones", "observaciones")
            tableMapping.ColumnMappings.Add("latitud", "latitud")
            tableMapping.ColumnMappings.Add("longitud", "longitud")
            tableMapping.ColumnMappings.Add("pedido_unidades_reales", "pedido_unidades_reales")
            tableMapping.ColumnMappings.Add("pedido_unidades_bonificadas", "pedido_unidades_bonificadas")
            tableMapping.ColumnMappings.Add("unidades_reales_despachadas", "unidades_reales_despachadas")
            tableMapping.ColumnMappings.Add("unidades_bonificadas_despachadas", "unidades_bonificadas_despachadas")
            tableMapping.ColumnMappings.Add("saldo_unidades", "saldo_unidades")
            tableMapping.ColumnMappings.Add("saldo_bonificaciones", "saldo_bonificaciones")
            tableMapping.ColumnMappings.Add("pedido_valor_venta_pvf", "pedido_valor_venta_pvf")
            tableMapping.ColumnMappings.Add("pedido_valor_venta_pvp", "pedido_valor_venta_pvp")
            tableMapping.ColumnMappings.Add("pedido_valor_descuento", "pedido_valor_descuento")
            tableMapping.ColumnMappings.Add("subtotal_pedido_valor_venta_pvf", "subtotal_pedido_valor_venta_pvf")
            tableMapping.ColumnMappings.Add("subtotal_pedido_valor_venta_pvp", "subtotal_pedido_valor_venta_pvp")
            tableMapping.ColumnMappings.Add("subtotal_pedido_valor_descuento", "subtotal_pedido_valor_descuento")
            tableMapping.ColumnMappings.Add("DESPACHOS_PEDIDO_cod_despacho", "DESPACHOS_PEDIDO_cod_despacho")
            tableMapping.ColumnMappings.Add("DESPACHOS_PEDIDO_CUD", "DESPACHOS_PEDIDO_CUD")
            tableMapping.ColumnMappings.Add("DESPACHOS_PEDIDO_cod_item", "DESPACHOS_PEDIDO_cod_item")
            tableMapping.ColumnMappings.Add("DESPACHOS_PEDIDO_item", "DESPACHOS_PEDIDO_item")
            tableMapping.ColumnMappings.Add("DESPACHOS_PEDIDO_producto", "DESPACHOS_PEDIDO_producto")
            tableMapping.ColumnMappings.Add("DESPACHOS_PEDIDO_linea", "DESPACHOS_PEDIDO_linea")
            tableMapping.ColumnMappings.Add("DESPACHOS_PEDIDO_marca", "DESPACHOS_PEDIDO_marca")
            tableMapping.ColumnMappings.Add("DESPACHOS_PEDIDO_categoria", "DESPACHOS_PEDIDO_categoria")
            tableMapping.ColumnMappings.Add("DESPACHOS_PEDIDO_numero_lote", "DESPACHOS_PEDIDO_numero_lote")
            tableMapping.ColumnMappings.Add("DESPACHOS_PEDIDO_vida_util", "DESPACHOS_PEDIDO_vida_util")
            tableMapping.ColumnMappings.Add("DESPACHOS_PEDIDO_numero_factura", "DESPACHOS_PEDIDO_numero_factura")
            tableMapping.ColumnMappings.Add("DESPACHOS_PEDIDO_fecha_vencimiento_lote", "DESPACHOS_PEDIDO_fecha_vencimiento_lote")
            tableMapping.ColumnMappings.Add("DESPACHOS_PEDIDO_unidades_reales_despachadas", "DESPACHOS_PEDIDO_unidades_reales_despachadas")
            tableMapping.ColumnMappings.Add("DESPACHOS_PEDIDO_unidades_bonificadas_despachadas", "DESPACHOS_PEDIDO_unidades_bonificadas_despachadas")
            tableMapping.ColumnMappings.Add("DESPACHOS_PEDIDO_fecha_despacho", "DESPACHOS_PEDIDO_fecha_despacho")
            tableMapping.ColumnMappings.Add("DESPACHOS_PEDIDO_estado_despacho", "DESPACHOS_PEDIDO_estado_despacho")
            tableMapping.ColumnMappings.Add("DESPACHOS_PEDIDO_observaciones", "DESPACHOS_PEDIDO_observaciones")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.Pharma360.My.MySettings.Default.Pharma360ConnectionStringProduccion
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "select "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""cod_cl"& _ 
                "iente"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""cod_ped"& _ 
                "ido"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""estado_p"& _ 
                "edido"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""fecha_p"& _ 
                "edido"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""fecha_e"& _ 
                "ntrega_pedido"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""desp"& _ 
                "achador_pedido"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""clien"& _ 
                "te"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""tipo_vi"& _ 
                "sitado"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""grupo"& _ 
                "_cliente"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""catego"& _ 
                "ria_cliente"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""cadena"& _ 
                "_cliente"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""ciuda"& _ 
                "d"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""direcc"& _ 
                "ion"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""nombre"& _ 
                "_contacto"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""superv"& _ 
                "isor"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""colabo"& _ 
                "rador"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""observ"& _ 
                "aciones"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""latitu"& _ 
                "d"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""longit"& _ 
                "ud"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""pedido"& _ 
                "_unidades_reales"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""pedid"& _ 
                "o_unidades_bonificadas"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""unidad"& _ 
                "es_reales_despachadas"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""unidad"& _ 
                "es_bonificadas_despachadas"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""saldo_"& _ 
                "unidades"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""saldo_"& _ 
                "bonificaciones"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""pedido"& _ 
                "_valor_venta_pvf"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""pedid"& _ 
                "o_valor_venta_pvp"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""pedid"& _ 
                "o_valor_descuento"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""subto"& _ 
                "tal_pedido_valor_venta_pvf"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""subto"& _ 
                "tal_pedido_valor_venta_pvp"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""subto"& _ 
                "tal_pedido_valor_descuento"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_DESPACHOSPEDIDO_PED0004"".""cod_despacho"" "& _ 
                "as ""DESPACHOS_PEDIDO_cod_despacho"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_DESPACHOSPEDIDO_PED0004"".""CUD"" as ""DESPAC"& _ 
                "HOS_PEDIDO_CUD"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_DESPACHOSPEDIDO_PED0004"".""cod_item"" as ""DESPAC"& _ 
                "HOS_PEDIDO_cod_item"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_DESPACHOSPEDIDO_PED0004"".""item"" as ""DESPACHOS"& _ 
                "_PEDIDO_item"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_DESPACHOSPEDIDO_PED0004"".""producto"" as ""DESPACHOS_PEDIDO_product"& _ 
                "o"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_DESPACHOSPEDIDO_PED0004"".""linea"" as ""DESPACHOS_PEDIDO_linea"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V"& _ 
                "_DESPACHOSPEDIDO_PED0004"".""marca"" as ""DESPACHOS_PEDIDO_marca"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_DESPACHOSP"& _ 
                "EDIDO_PED0004"".""categoria"" as ""DESPACHOS_PEDIDO_categoria"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_DESPACHOSPEDIDO_P"& _ 
                "ED0004"".""numero_lote"" as ""DESPACHOS_PEDIDO_numero_lote"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_DESPACHOSPEDIDO_PED"& _ 
                "0004"".""vida_util"" as ""DESPACHOS_PEDIDO_vida_util"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"	 ""mobile.V_DESPACHOSPEDIDO_PED0004"".""numero_fact"& _ 
                "ura"" as ""DESPACHOS_PEDIDO_numero_factura"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"	 ""mobile.V_DESPACHOSPEDIDO_PED0004"".""fecha_vencimiento"& _ 
                "_lote"" as ""DESPACHOS_PEDIDO_fecha_vencimiento_lote"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_DESPACHOSPEDIDO_PE"& _ 
                "D0004"".""unidades_reales_despachadas"" as ""DESPACHOS_PEDIDO_unidades_reales_desp"& _ 
                "achadas"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_DESPACHOSPEDIDO_PED0004"".""unidades_bonificad"& _ 
                "as_despachadas"" as ""DESPACHOS_PEDIDO_unidades_bonificadas_despachadas"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile."& _ 
                "V_DESPACHOSPEDIDO_PED0004"".""fecha_despacho"" as ""DESPACHOS_PEDIDO_fecha_despach"& _ 
                "o"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_DESPACHOSPEDIDO_PED0004"".""estado_despacho"" "& _ 
                "as ""DESPACHOS_PEDIDO_estado_despacho"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"	 ""mobile.V_DESPACHOSPEDIDO_PED0004"".""observaciones"" a"& _ 
                "s ""DESPACHOS_PEDIDO_observaciones"""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  from (""mobile"".""V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"""& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"""& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  left join ""mobile"".""V_DESPACHOSPEDIDO_PED0004"""& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_DESPACHOSPEDIDO_PED0004"""& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       on (""mobile.V_DESPACHOSPEDIDO_PED0004"".""cod_pedid"& _ 
                "o"" = ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""cod_pedido""))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"order by "& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&"""mobile.V_DESPACHOS"& _ 
                "PEDIDO_PED0004"".""cod_despacho"" DESC"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "select "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""cod_cl"& _ 
                "iente"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""cod_ped"& _ 
                "ido"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""estado_p"& _ 
                "edido"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""fecha_p"& _ 
                "edido"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""fecha_e"& _ 
                "ntrega_pedido"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""desp"& _ 
                "achador_pedido"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""clien"& _ 
                "te"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""tipo_vi"& _ 
                "sitado"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""grupo"& _ 
                "_cliente"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""catego"& _ 
                "ria_cliente"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""cadena"& _ 
                "_cliente"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""ciuda"& _ 
                "d"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""direcc"& _ 
                "ion"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""nombre"& _ 
                "_contacto"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""superv"& _ 
                "isor"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""colabo"& _ 
                "rador"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""observ"& _ 
                "aciones"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""latitu"& _ 
                "d"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""longit"& _ 
                "ud"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""pedido"& _ 
                "_unidades_reales"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""pedid"& _ 
                "o_unidades_bonificadas"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""unidad"& _ 
                "es_reales_despachadas"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""unidad"& _ 
                "es_bonificadas_despachadas"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""saldo_"& _ 
                "unidades"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""saldo_"& _ 
                "bonificaciones"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""pedido"& _ 
                "_valor_venta_pvf"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""pedid"& _ 
                "o_valor_venta_pvp"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""pedid"& _ 
                "o_valor_descuento"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""subto"& _ 
                "tal_pedido_valor_venta_pvf"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""subto"& _ 
                "tal_pedido_valor_venta_pvp"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""subto"& _ 
                "tal_pedido_valor_descuento"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_DESPACHOSPEDIDO_PED0004"".""cod_despacho"" "& _ 
                "as ""DESPACHOS_PEDIDO_cod_despacho"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_DESPACHOSPEDIDO_PED0004"".""CUD"" as ""DESPAC"& _ 
                "HOS_PEDIDO_CUD"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_DESPACHOSPEDIDO_PED0004"".""cod_item"" as ""DESPAC"& _ 
                "HOS_PEDIDO_cod_item"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_DESPACHOSPEDIDO_PED0004"".""item"" as ""DESPACHOS"& _ 
                "_PEDIDO_item"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_DESPACHOSPEDIDO_PED0004"".""producto"" as ""DESPACHOS_PEDIDO_product"& _ 
                "o"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_DESPACHOSPEDIDO_PED0004"".""linea"" as ""DESPACHOS_PEDIDO_linea"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V"& _ 
                "_DESPACHOSPEDIDO_PED0004"".""marca"" as ""DESPACHOS_PEDIDO_marca"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_DESPACHOSP"& _ 
                "EDIDO_PED0004"".""categoria"" as ""DESPACHOS_PEDIDO_categoria"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_DESPACHOSPEDIDO_P"& _ 
                "ED0004"".""numero_lote"" as ""DESPACHOS_PEDIDO_numero_lote"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_DESPACHOSPEDIDO_PED"& _ 
                "0004"".""vida_util"" as ""DESPACHOS_PEDIDO_vida_util"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"	 ""mobile.V_DESPACHOSPEDIDO_PED0004"".""numero_fact"& _ 
                "ura"" as ""DESPACHOS_PEDIDO_numero_factura"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"	 ""mobile.V_DESPACHOSPEDIDO_PED0004"".""fecha_vencimiento"& _ 
                "_lote"" as ""DESPACHOS_PEDIDO_fecha_vencimiento_lote"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_DESPACHOSPEDIDO_PE"& _ 
                "D0004"".""unidades_reales_despachadas"" as ""DESPACHOS_PEDIDO_unidades_reales_desp"& _ 
                "achadas"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_DESPACHOSPEDIDO_PED0004"".""unidades_bonificad"& _ 
                "as_despachadas"" as ""DESPACHOS_PEDIDO_unidades_bonificadas_despachadas"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile."& _ 
                "V_DESPACHOSPEDIDO_PED0004"".""fecha_despacho"" as ""DESPACHOS_PEDIDO_fecha_despach"& _ 
                "o"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_DESPACHOSPEDIDO_PED0004"".""estado_despacho"" "& _ 
                "as ""DESPACHOS_PEDIDO_estado_despacho"","&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"	 ""mobile.V_DESPACHOSPEDIDO_PED0004"".""observaciones"" a"& _ 
                "s ""DESPACHOS_PEDIDO_observaciones"""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  from (""mobile"".""V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"""& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"""& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  left join ""mobile"".""V_DESPACHOSPEDIDO_PED0004"""& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       ""mobile.V_DESPACHOSPEDIDO_PED0004"""& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       on (""mobile.V_DESPACHOSPEDIDO_PED0004"".""cod_pedid"& _ 
                "o"" = ""mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""cod_pedido""))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       WHERE """& _ 
                "mobile.V_REPORTE_HISTORICO_PEDIDOS_RESUMIDO"".""cod_pedido""=@p_cod_pedido"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"order by "& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(9)&"""mobile.V_DESPACHOS"& _ 
                "PEDIDO_PED0004"".""cod_despacho"" DESC"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p_cod_pedido", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS.V_REPORTE_HISTORICO_DESPACHOPEDIDOSDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS.V_REPORTE_HISTORICO_DESPACHOPEDIDOSDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS.V_REPORTE_HISTORICO_DESPACHOPEDIDOSDataTable = New DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS.V_REPORTE_HISTORICO_DESPACHOPEDIDOSDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCodPedido(ByVal dataTable As DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS.V_REPORTE_HISTORICO_DESPACHOPEDIDOSDataTable, ByVal p_cod_pedido As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(p_cod_pedido,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByCodPedido(ByVal p_cod_pedido As Integer) As DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS.V_REPORTE_HISTORICO_DESPACHOPEDIDOSDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(p_cod_pedido,Integer)
            Dim dataTable As DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS.V_REPORTE_HISTORICO_DESPACHOPEDIDOSDataTable = New DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS.V_REPORTE_HISTORICO_DESPACHOPEDIDOSDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
