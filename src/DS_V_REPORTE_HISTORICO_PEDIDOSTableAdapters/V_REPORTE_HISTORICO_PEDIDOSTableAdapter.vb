' Reads order-history report rows from the view mobile.V_REPORTE_HISTORICO_PEDIDOS into a typed
' data table: all rows, the rows of one order code, or the rows with one order state. The
' connection, the adapter with its column mapping, and the three select commands are each built on
' first access and then kept for the life of the instance. Each query method first points the
' shared adapter's SelectCommand at one of the three commands and sets its parameter. It then
' fills either the caller's table, cleared first when ClearBeforeFill is on, or a new table.
' Assigning Connection or Transaction pushes the value into every command, so do this before
' querying.
Imports System.Data.SqlClient

Namespace DS_V_REPORTE_HISTORICO_PEDIDOSTableAdapters


    ''' <summary>
    ''' Owns one SqlDataAdapter, one SqlConnection and a three-entry command array, all created on
    ''' demand by their property getters. A fresh instance therefore builds nothing beyond its
    ''' ClearBeforeFill flag until a query method runs or Connection or Transaction is touched.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),
     System.ComponentModel.ToolboxItemAttribute(True),
     System.ComponentModel.DataObjectAttribute(True),
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>
    Public Class V_REPORTE_HISTORICO_PEDIDOSTableAdapter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Built by InitAdapter on the first read of Adapter. Its SelectCommand is replaced by
        ''' every query method, so it always holds whichever command ran last.
        ''' </summary>
        Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter

        ''' <summary>
        ''' Stays Nothing until Connection is first read or assigned. InitCommandCollection reads it
        ''' through the property, so all three commands share this one connection object.
        ''' </summary>
        Private _connection As System.Data.SqlClient.SqlConnection

        ''' <summary>
        ''' Unlike the connection, the getter never creates one, so by default every command runs
        ''' without a transaction.
        ''' </summary>
        Private _transaction As System.Data.SqlClient.SqlTransaction

        ''' <summary>
        ''' Index 0 selects every row, 1 filters by order code and 2 filters by order state. The
        ''' query methods rely on these positions, and on each filtered command holding its single
        ''' parameter at index 0.
        ''' </summary>
        Private _commandCollection() As System.Data.SqlClient.SqlCommand

        ''' <summary>
        ''' Only the Fill methods consult this flag; the GetData methods always fill a new, empty
        ''' table.
        ''' </summary>
        Private _clearBeforeFill As Boolean

#Region "Methods"
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New()
            MyBase.New()
            ' Defaults to clearing, so a plain Fill replaces the table's rows unless a caller
            ' turns this off.
            Me.ClearBeforeFill = True
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
        System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Friend ReadOnly Property Adapter() As System.Data.SqlClient.SqlDataAdapter
            Get
                ' Lazy creation means the table mapping exists before any Fill and is built only
                ' once per instance.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Property Connection() As System.Data.SqlClient.SqlConnection
            Get
                ' Reading Connection before assigning it yields a connection built from the
                ' application's settings string.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(value As System.Data.SqlClient.SqlConnection)
                ' The new value is stored before the commands are touched. Reading
                ' CommandCollection below may build the commands for the first time, and
                ' InitCommandCollection takes Me.Connection, which must already return this value.
                Me._connection = value
                ' Reading Adapter here builds it if needed. InitAdapter sets no insert, delete or
                ' update command, so these three branches act only after such commands are
                ' attached to the adapter.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' This reaches the command the adapter is currently using too, because the query
                ' methods only ever point SelectCommand into this array.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i), System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
        System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set(value As System.Data.SqlClient.SqlTransaction)
                ' Passing Nothing removes the transaction from every command. A SqlCommand
                ' executed on a connection with a pending local transaction must carry that
                ' transaction or execution throws, so assign this after beginning the transaction
                ' on the connection held by Connection.
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Adapter cannot be Nothing here because its getter builds it. Each branch is
                ' decided by whether that insert, delete or update command exists.
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
        System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected ReadOnly Property CommandCollection() As System.Data.SqlClient.SqlCommand()
            Get
                ' Built once; later reads return the same array. A parameter value set by one
                ' query therefore stays on its command until the next call overwrites it.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
        System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitAdapter()
            ' Only the table mapping is configured here. The select command is left unset and
            ' assigned by each query method right before filling.
            Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            ' Links the adapter's default source name "Table" to the data table
            ' V_REPORTE_HISTORICO_PEDIDOS, so the column mappings below apply when results are
            ' loaded.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "V_REPORTE_HISTORICO_PEDIDOS"
            ' Each mapping pairs a result column with a table column. A returned column not listed
            ' here falls to the adapter's MissingMappingAction, which by default passes it through
            ' under its own name.
            tableMapping.ColumnMappings.Add("cod_pedido", "cod_pedido")
            tableMapping.ColumnMappings.Add("fecha_pedido", "fecha_pedido")
            tableMapping.ColumnMappings.Add("fecha_entrega_pedido", "fecha_entrega_pedido")
            tableMapping.ColumnMappings.Add("lead_time_pedido", "lead_time_pedido")
            tableMapping.ColumnMappings.Add("despachador_pedido", "despachador_pedido")
            tableMapping.ColumnMappings.Add("estado_pedido", "estado_pedido")
            tableMapping.ColumnMappings.Add("cod_cliente", "cod_cliente")
            tableMapping.ColumnMappings.Add("tipo_visitado", "tipo_visitado")
            tableMapping.ColumnMappings.Add("grupo_cliente", "grupo_cliente")
            tableMapping.ColumnMappings.Add("categoria_cliente", "categoria_cliente")
            tableMapping.ColumnMappings.Add("cadena_cliente", "cadena_cliente")
            tableMapping.ColumnMappings.Add("cliente", "cliente")
            tableMapping.ColumnMappings.Add("cod_colab", "cod_colab")
            tableMapping.ColumnMappings.Add("colaborador", "colaborador")
            tableMapping.ColumnMappings.Add("cod_sup", "cod_sup")
            tableMapping.ColumnMappings.Add("supervisor", "supervisor")
            tableMapping.ColumnMappings.Add("cod_linea", "cod_linea")
            tableMapping.ColumnMappings.Add("linea", "linea")
            tableMapping.ColumnMappings.Add("producto", "producto")
            tableMapping.ColumnMappings.Add("categoria_item", "categoria_item")
            tableMapping.ColumnMappings.Add("familia_item", "familia_item")
            tableMapping.ColumnMappings.Add("item_cod", "item_cod")
            tableMapping.ColumnMappings.Add("item", "item")
            tableMapping.ColumnMappings.Add("estado_item", "estado_item")
            tableMapping.ColumnMappings.Add("distrito", "distrito")
            tableMapping.ColumnMappings.Add("provincia", "provincia")
            tableMapping.ColumnMappings.Add("region", "region")
            tableMapping.ColumnMappings.Add("ciudad", "ciudad")
            tableMapping.ColumnMappings.Add("poblacion", "poblacion")
            tableMapping.ColumnMappings.Add("pedido_unidades_reales", "pedido_unidades_reales")
            tableMapping.ColumnMappings.Add("pedido_unidades_bonificadas", "pedido_unidades_bonificadas")
            tableMapping.ColumnMappings.Add("unidades_reales_despachadas", "unidades_reales_despachadas")
            tableMapping.ColumnMappings.Add("unidades_bonificadas_despachadas", "unidades_bonificadas_despachadas")
            tableMapping.ColumnMappings.Add("saldo_unidades", "saldo_unidades")
            tableMapping.ColumnMappings.Add("saldo_bonificaciones", "saldo_bonificaciones")
            tableMapping.ColumnMappings.Add("pedido_valor_venta_pvf", "pedido_valor_venta_pvf")
            tableMapping.ColumnMappings.Add("pedido_valor_venta_pvp", "pedido_valor_venta_pvp")
            tableMapping.ColumnMappings.Add("pedido_valor_descuento", "pedido_valor_descuento")
            tableMapping.ColumnMappings.Add("pedido_costo", "pedido_costo")
            tableMapping.ColumnMappings.Add("pedido_utilidad", "pedido_utilidad")
            tableMapping.ColumnMappings.Add("subtotal_pedido_valor_venta_pvf", "subtotal_pedido_valor_venta_pvf")
            tableMapping.ColumnMappings.Add("subtotal_pedido_valor_venta_pvp", "subtotal_pedido_valor_venta_pvp")
            tableMapping.ColumnMappings.Add("subtotal_pedido_valor_descuento", "subtotal_pedido_valor_descuento")
            tableMapping.ColumnMappings.Add("subtotal_pedido_costo", "subtotal_pedido_costo")
            tableMapping.ColumnMappings.Add("subtotal_pedido_utilidad", "subtotal_pedido_utilidad")
            tableMapping.ColumnMappings.Add("latitud", "latitud")
            tableMapping.ColumnMappings.Add("longitud", "longitud")
            tableMapping.ColumnMappings.Add("direccion", "direccion")
            tableMapping.ColumnMappings.Add("nombre_contacto", "nombre_contacto")
            tableMapping.ColumnMappings.Add("marca", "marca")
            tableMapping.ColumnMappings.Add("observaciones", "observaciones")
            tableMapping.ColumnMappings.Add("input_cantidad_unidades_reales_despachada", "input_cantidad_unidades_reales_despachada")
            tableMapping.ColumnMappings.Add("input_cantidad_unidades_bonificadas_despachada", "input_cantidad_unidades_bonificadas_despachada")
            tableMapping.ColumnMappings.Add("input_fecha_despacho", "input_fecha_despacho")
            ' From here four mappings differ from the rest. The query's input_numero_factura,
            ' input_numero_lote, input_fecha_vencimiento_lote and input_observaciones_despacho are
            ' stored in table columns ending in 1, so code reading the filled table must use the
            ' suffixed names.
            tableMapping.ColumnMappings.Add("input_numero_factura", "input_numero_factura1")
            tableMapping.ColumnMappings.Add("input_numero_lote", "input_numero_lote1")
            tableMapping.ColumnMappings.Add("input_fecha_vencimiento_lote", "input_fecha_vencimiento_lote1")
            tableMapping.ColumnMappings.Add("input_observaciones_despacho", "input_observaciones_despacho1")
            tableMapping.ColumnMappings.Add("numero_fiscal", "numero_fiscal")
            tableMapping.ColumnMappings.Add("motivo_estado_pedido", "motivo_estado_pedido")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitConnection()
            ' The connection is only created here, not opened. The adapter opens and closes it
            ' around each Fill when it finds it closed.
            Me._connection = New System.Data.SqlClient.SqlConnection()
            ' The connection string is read from the application's settings at first use, so a
            ' later change to the setting does not reach an already built connection.
            Me._connection.ConnectionString = Global.Pharma360.My.MySettings.Default.Pharma360ConnectionStringProduccion
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitCommandCollection()
            ' SqlCommand(2) declares an upper bound of 2, so the array has three slots, indexes 0
            ' to 2.
            Me._commandCollection = New System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Returns every row of the view, highest order code first and then by item. The
            ' input_* columns are not read from the view: six are NULL placeholders, and
            ' input_fecha_despacho is the server's current time from GETDATE(), stamped anew on
            ' each fill. The ChrW(13) & ChrW(10) pieces only put line breaks into the SQL text.
            Me._commandCollection(0).CommandText = "SELECT        cod_pedido, fecha_pedido, fecha_entrega_pedido, lead_time_pedido, despa" &
                "chador_pedido, estado_pedido, cod_cliente, tipo_visitado, grupo_cliente, categori" &
                "a_cliente, cadena_cliente, cliente, direccion, nombre_contacto, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         cod_colab, colaborador, cod_" &
                "sup, supervisor, cod_linea, linea, producto, categoria_item, familia_item, item_c" &
                "od, item, marca, estado_item, distrito, provincia, region, ciudad, poblacion, ped" &
                "ido_unidades_reales, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         pedido_unidades_bonificadas, unidades_re" &
                "ales_despachadas, unidades_bonificadas_despachadas, saldo_unidades, saldo_bonific" &
                "aciones, pedido_valor_venta_pvf, pedido_valor_venta_pvp, pedido_valor_descuento, " &
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         pedido_costo, pedido_utilidad, subtotal_pedido_valor_v" &
                "enta_pvf, subtotal_pedido_valor_venta_pvp, subtotal_pedido_valor_descuento, subto" &
                "tal_pedido_costo, subtotal_pedido_utilidad, observaciones, latitud, longitud, NUL" &
                "L " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         AS input_numero_factura, NULL AS input_numero_lote, NULL AS input" &
                "_fecha_vencimiento_lote, NULL AS input_cantidad_unidades_reales_despachada, NULL" &
                " AS input_cantidad_unidades_bonificadas_despachada, NULL " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         AS input_observaciones_d" &
                "espacho, GETDATE() AS input_fecha_despacho, numero_fiscal, motivo_estado_pedido" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            mobile." &
                "V_REPORTE_HISTORICO_PEDIDOS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY cod_pedido DESC, item"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' Lists the same columns as command 0 in a different order, which is harmless because
            ' the adapter matches columns by name. Only rows whose cod_pedido equals @p_cod_pedido
            ' come back, so an unknown code yields zero rows, not an error.
            Me._commandCollection(1).CommandText = "SELECT cadena_cliente, categoria_cliente, categoria_item, ciudad, cliente, cod_c" &
                "liente, cod_colab, cod_linea, cod_pedido, cod_sup, colaborador, despachador_pedi" &
                "do, direccion, distrito, estado_item, estado_pedido, familia_item, fecha_entrega" &
                "_pedido, fecha_pedido, grupo_cliente, NULL AS input_cantidad_unidades_bonificadas" &
                "_despachada, NULL AS input_cantidad_unidades_reales_despachada, GETDATE() AS input_fecha" &
                "_despacho, NULL AS input_fecha_vencimiento_lote, NULL AS input_numero_factura, N" &
                "ULL AS input_numero_lote, NULL AS input_observaciones_despacho, item, item_cod, " &
                "latitud, lead_time_pedido, linea, longitud, marca, motivo_estado_pedido, nombre_" &
                "contacto, numero_fiscal, observaciones, pedido_costo, pedido_unidades_bonificadas" &
                ", pedido_unidades_reales, pedido_utilidad, pedido_valor_descuento, pedido_valor_v" &
                "enta_pvf, pedido_valor_venta_pvp, poblacion, producto, provincia, region, saldo_b" &
                "onificaciones, saldo_unidades, subtotal_pedido_costo, subtotal_pedido_utilidad, s" &
                "ubtotal_pedido_valor_descuento, subtotal_pedido_valor_venta_pvf, subtotal_pedido_" &
                "valor_venta_pvp, supervisor, tipo_visitado, unidades_bonificadas_despachadas, un" &
                "idades_reales_despachadas FROM mobile.V_REPORTE_HISTORICO_PEDIDOS WHERE (cod_pedi" &
                "do = @p_cod_pedido) ORDER BY cod_pedido DESC, item"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            ' Int with size 4 is a 32-bit integer. The value is left unset here and supplied by
            ' FillByCodPedido or GetDataByCodPedido on each call.
            Me._commandCollection(1).Parameters.Add(New System.Data.SqlClient.SqlParameter("@p_cod_pedido", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 0, 0, "cod_pedido", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' Filters with an equality test on estado_pedido. Case sensitivity and trailing spaces
            ' are therefore governed by that column's collation on the server.
            Me._commandCollection(2).CommandText = "SELECT cadena_cliente, categoria_cliente, categoria_item, ciudad, cliente, cod_c" &
                "liente, cod_colab, cod_linea, cod_pedido, cod_sup, colaborador, despachador_pedi" &
                "do, direccion, distrito, estado_item, estado_pedido, familia_item, fecha_entrega" &
                "_pedido, fecha_pedido, grupo_cliente, NULL AS input_cantidad_unidades_bonificadas" &
                "_despachada, NULL AS input_cantidad_unidades_reales_despachada, GETDATE() AS input_fecha" &
                "_despacho, NULL AS input_fecha_vencimiento_lote, NULL AS input_numero_factura, N" &
                "ULL AS input_numero_lote, NULL AS input_observaciones_despacho, item, item_cod, " &
                "latitud, lead_time_pedido, linea, longitud, marca, motivo_estado_pedido, nombre_" &
                "contacto, numero_fiscal, observaciones, pedido_costo, pedido_unidades_bonificadas" &
                ", pedido_unidades_reales, pedido_utilidad, pedido_valor_descuento, pedido_valor_v" &
                "enta_pvf, pedido_valor_venta_pvp, poblacion, producto, provincia, region, saldo_b" &
                "onificaciones, saldo_unidades, subtotal_pedido_costo, subtotal_pedido_utilidad, s" &
                "ubtotal_pedido_valor_descuento, subtotal_pedido_valor_venta_pvf, subtotal_pedido_" &
                "valor_venta_pvp, supervisor, tipo_visitado, unidades_bonificadas_despachadas, un" &
                "idades_reales_despachadas FROM mobile.V_REPORTE_HISTORICO_PEDIDOS WHERE (estado_p" &
                "edido = @p_estado) ORDER BY cod_pedido DESC, item"
            Me._commandCollection(2).CommandType = System.Data.CommandType.Text
            ' Declared as VarChar of size 10, so a longer string is cut to its first 10 characters
            ' when sent. For example, a 12-character state is compared by its first 10 characters
            ' only.
            Me._commandCollection(2).Parameters.Add(New System.Data.SqlClient.SqlParameter("@p_estado", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, 0, 0, "estado_pedido", System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, True)>
        Public Overloads Overridable Function Fill(ByVal dataTable As DS_V_REPORTE_HISTORICO_PEDIDOS.V_REPORTE_HISTORICO_PEDIDOSDataTable) As Integer
            ' This assignment must come before Adapter.Fill, because the adapter otherwise keeps
            ' whichever select command the previous call left on it.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' When ClearBeforeFill is False the existing rows stay and the fetched rows are added
            ' to them. If the table defines a primary key, rows with a matching key are refreshed
            ' instead of duplicated.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' Fill returns the number of rows added or refreshed, for example 0 when the view is
            ' empty. A Nothing table fails either at Clear above or inside Fill.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], True)>
        Public Overloads Overridable Function GetData() As DS_V_REPORTE_HISTORICO_PEDIDOS.V_REPORTE_HISTORICO_PEDIDOSDataTable
            ' GetData always returns a fresh table, so ClearBeforeFill has no effect and the row
            ' count from Fill is discarded.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DS_V_REPORTE_HISTORICO_PEDIDOS.V_REPORTE_HISTORICO_PEDIDOSDataTable = New DS_V_REPORTE_HISTORICO_PEDIDOS.V_REPORTE_HISTORICO_PEDIDOSDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, False)>
        Public Overloads Overridable Function FillByCodPedido(ByVal dataTable As DS_V_REPORTE_HISTORICO_PEDIDOS.V_REPORTE_HISTORICO_PEDIDOSDataTable, ByVal p_cod_pedido As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' The order code goes into the only parameter of command 1, and stays on that shared
            ' command until the next call sets it.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(p_cod_pedido, Integer)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], False)>
        Public Overloads Overridable Function GetDataByCodPedido(ByVal p_cod_pedido As Integer) As DS_V_REPORTE_HISTORICO_PEDIDOS.V_REPORTE_HISTORICO_PEDIDOSDataTable
            ' Same command and parameter as FillByCodPedido, but the rows go into a new table that
            ' the caller owns.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(p_cod_pedido, Integer)
            Dim dataTable As DS_V_REPORTE_HISTORICO_PEDIDOS.V_REPORTE_HISTORICO_PEDIDOSDataTable = New DS_V_REPORTE_HISTORICO_PEDIDOS.V_REPORTE_HISTORICO_PEDIDOSDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, False)>
        Public Overloads Overridable Function FillByEstadoPedido(ByVal dataTable As DS_V_REPORTE_HISTORICO_PEDIDOS.V_REPORTE_HISTORICO_PEDIDOSDataTable, ByVal p_estado As String) As Integer
            ' The select command is switched before the null check. A throw here still leaves the
            ' adapter pointing at command 2.
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            ' The check runs before the table is cleared, so a Nothing state throws
            ' ArgumentNullException and leaves the caller's rows untouched.
            If (p_estado Is Nothing) Then
                Throw New System.ArgumentNullException("p_estado")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(p_estado, String)
            End If
            ' Clearing happens only after the parameter is set, so a bad argument never empties
            ' the caller's table.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], False)>
        Public Overloads Overridable Function GetDataByEstadoPedido(ByVal p_estado As String) As DS_V_REPORTE_HISTORICO_PEDIDOS.V_REPORTE_HISTORICO_PEDIDOSDataTable
            ' Same flow as FillByEstadoPedido, but into a new table. Nothing raises
            ' ArgumentNullException before any query runs.
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (p_estado Is Nothing) Then
                Throw New System.ArgumentNullException("p_estado")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(p_estado, String)
            End If
            ' A state that matches nothing still returns an empty table, never Nothing.
            Dim dataTable As DS_V_REPORTE_HISTORICO_PEDIDOS.V_REPORTE_HISTORICO_PEDIDOSDataTable = New DS_V_REPORTE_HISTORICO_PEDIDOS.V_REPORTE_HISTORICO_PEDIDOSDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
#End Region
    End Class

End Namespace
