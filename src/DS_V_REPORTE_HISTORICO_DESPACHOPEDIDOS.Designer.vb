'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS
    Inherits Global.System.Data.DataSet
    
    Private tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS As V_REPORTE_HISTORICO_DESPACHOPEDIDOSDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("V_REPORTE_HISTORICO_DESPACHOPEDIDOS")) Is Nothing) Then
                MyBase.Tables.Add(New V_REPORTE_HISTORICO_DESPACHOPEDIDOSDataTable(ds.Tables("V_REPORTE_HISTORICO_DESPACHOPEDIDOS")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property V_REPORTE_HISTORICO_DESPACHOPEDIDOS() As V_REPORTE_HISTORICO_DESPACHOPEDIDOSDataTable
        Get
            Return Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS = CType(MyBase.Clone,DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("V_REPORTE_HISTORICO_DESPACHOPEDIDOS")) Is Nothing) Then
                MyBase.Tables.Add(New V_REPORTE_HISTORICO_DESPACHOPEDIDOSDataTable(ds.Tables("V_REPORTE_HISTORICO_DESPACHOPEDIDOS")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS = CType(MyBase.Tables("V_REPORTE_HISTORICO_DESPACHOPEDIDOS"),V_REPORTE_HISTORICO_DESPACHOPEDIDOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS) Is Nothing) Then
                Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS = New V_REPORTE_HISTORICO_DESPACHOPEDIDOSDataTable()
        MyBase.Tables.Add(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeV_REPORTE_HISTORICO_DESPACHOPEDIDOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS = New DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub V_REPORTE_HISTORICO_DESPACHOPEDIDOSRowChangeEventHandler(ByVal sender As Object, ByVal e As V_REPORTE_HISTORICO_DESPACHOPEDIDOSRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class V_REPORTE_HISTORICO_DESPACHOPEDIDOSDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_REPORTE_HISTORICO_DESPACHOPEDIDOSRow)
        
        Private columncod_cliente As Global.System.Data.DataColumn
        
        Private columncod_pedido As Global.System.Data.DataColumn
        
        Private columnestado_pedido As Global.System.Data.DataColumn
        
        Private columnfecha_pedido As Global.System.Data.DataColumn
        
        Private columnfecha_entrega_pedido As Global.System.Data.DataColumn
        
        Private columndespachador_pedido As Global.System.Data.DataColumn
        
        Private columncliente As Global.System.Data.DataColumn
        
        Private columntipo_visitado As Global.System.Data.DataColumn
        
        Private columngrupo_cliente As Global.System.Data.DataColumn
        
        Private columncategoria_cliente As Global.System.Data.DataColumn
        
        Private columncadena_cliente As Global.System.Data.DataColumn
        
        Private columnciudad As Global.System.Data.DataColumn
        
        Private columndireccion As Global.System.Data.DataColumn
        
        Private columnnombre_contacto As Global.System.Data.DataColumn
        
        Private columnsupervisor As Global.System.Data.DataColumn
        
        Private columncolaborador As Global.System.Data.DataColumn
        
        Private columnobservaciones As Global.System.Data.DataColumn
        
        Private columnlatitud As Global.System.Data.DataColumn
        
        Private columnlongitud As Global.System.Data.DataColumn
        
        Private columnpedido_unidades_reales As Global.System.Data.DataColumn
        
        Private columnpedido_unidades_bonificadas As Global.System.Data.DataColumn
        
        Private columnunidades_reales_despachadas As Global.System.Data.DataColumn
        
        Private columnunidades_bonificadas_despachadas As Global.System.Data.DataColumn
        
        Private columnsaldo_unidades As Global.System.Data.DataColumn
        
        Private columnsaldo_bonificaciones As Global.System.Data.DataColumn
        
        Private columnpedido_valor_venta_pvf As Global.System.Data.DataColumn
        
        Private columnpedido_valor_venta_pvp As Global.System.Data.DataColumn
        
        Private columnpedido_valor_descuento As Global.System.Data.DataColumn
        
        Private columnsubtotal_pedido_valor_venta_pvf As Global.System.Data.DataColumn
        
        Private columnsubtotal_pedido_valor_venta_pvp As Global.System.Data.DataColumn
        
        Private columnsubtotal_pedido_valor_descuento As Global.System.Data.DataColumn
        
        Private columnDESPACHOS_PEDIDO_cod_despacho As Global.System.Data.DataColumn
        
        Private columnDESPACHOS_PEDIDO_CUD As Global.System.Data.DataColumn
        
        Private columnDESPACHOS_PEDIDO_cod_item As Global.System.Data.DataColumn
        
        Private columnDESPACHOS_PEDIDO_item As Global.System.Data.DataColumn
        
        Private columnDESPACHOS_PEDIDO_producto As Global.System.Data.DataColumn
        
        Private columnDESPACHOS_PEDIDO_linea As Global.System.Data.DataColumn
        
        Private columnDESPACHOS_PEDIDO_marca As Global.System.Data.DataColumn
        
        Private columnDESPACHOS_PEDIDO_categoria As Global.System.Data.DataColumn
        
        Private columnDESPACHOS_PEDIDO_numero_lote As Global.System.Data.DataColumn
        
        Private columnDESPACHOS_PEDIDO_vida_util As Global.System.Data.DataColumn
        
        Private columnDESPACHOS_PEDIDO_numero_factura As Global.System.Data.DataColumn
        
        Private columnDESPACHOS_PEDIDO_fecha_vencimiento_lote As Global.System.Data.DataColumn
        
        Private columnDESPACHOS_PEDIDO_unidades_reales_despachadas As Global.System.Data.DataColumn
        
        Private columnDESPACHOS_PEDIDO_unidades_bonificadas_despachadas As Global.System.Data.DataColumn
        
        Private columnDESPACHOS_PEDIDO_fecha_despacho As Global.System.Data.DataColumn
        
        Private columnDESPACHOS_PEDIDO_estado_despacho As Global.System.Data.DataColumn
        
        Private columnDESPACHOS_PEDIDO_observaciones As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "V_REPORTE_HISTORICO_DESPACHOPEDIDOS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_clienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_cliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_pedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_pedido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property estado_pedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestado_pedido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fecha_pedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha_pedido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fecha_entrega_pedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha_entrega_pedido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property despachador_pedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndespachador_pedido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property clienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tipo_visitadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo_visitado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property grupo_clienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrupo_cliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property categoria_clienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncategoria_cliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cadena_clienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncadena_cliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ciudadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnciudad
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
        Public ReadOnly Property supervisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupervisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property colaboradorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolaborador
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
        Public ReadOnly Property pedido_unidades_realesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpedido_unidades_reales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pedido_unidades_bonificadasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpedido_unidades_bonificadas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property unidades_reales_despachadasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunidades_reales_despachadas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property unidades_bonificadas_despachadasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunidades_bonificadas_despachadas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property saldo_unidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaldo_unidades
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property saldo_bonificacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaldo_bonificaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pedido_valor_venta_pvfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpedido_valor_venta_pvf
            End Get
        End Property
        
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
        Public ReadOnly Property DESPACHOS_PEDIDO_cod_despachoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESPACHOS_PEDIDO_cod_despacho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DESPACHOS_PEDIDO_CUDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESPACHOS_PEDIDO_CUD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DESPACHOS_PEDIDO_cod_itemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESPACHOS_PEDIDO_cod_item
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DESPACHOS_PEDIDO_itemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESPACHOS_PEDIDO_item
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DESPACHOS_PEDIDO_productoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESPACHOS_PEDIDO_producto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DESPACHOS_PEDIDO_lineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESPACHOS_PEDIDO_linea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DESPACHOS_PEDIDO_marcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESPACHOS_PEDIDO_marca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DESPACHOS_PEDIDO_categoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESPACHOS_PEDIDO_categoria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DESPACHOS_PEDIDO_numero_loteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESPACHOS_PEDIDO_numero_lote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DESPACHOS_PEDIDO_vida_utilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESPACHOS_PEDIDO_vida_util
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DESPACHOS_PEDIDO_numero_facturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESPACHOS_PEDIDO_numero_factura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DESPACHOS_PEDIDO_fecha_vencimiento_loteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESPACHOS_PEDIDO_fecha_vencimiento_lote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DESPACHOS_PEDIDO_unidades_reales_despachadasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESPACHOS_PEDIDO_unidades_reales_despachadas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DESPACHOS_PEDIDO_unidades_bonificadas_despachadasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESPACHOS_PEDIDO_unidades_bonificadas_despachadas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DESPACHOS_PEDIDO_fecha_despachoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESPACHOS_PEDIDO_fecha_despacho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DESPACHOS_PEDIDO_estado_despachoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESPACHOS_PEDIDO_estado_despacho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DESPACHOS_PEDIDO_observacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESPACHOS_PEDIDO_observaciones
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As V_REPORTE_HISTORICO_DESPACHOPEDIDOSRow
            Get
                Return CType(Me.Rows(index),V_REPORTE_HISTORICO_DESPACHOPEDIDOSRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event V_REPORTE_HISTORICO_DESPACHOPEDIDOSRowChanging As V_REPORTE_HISTORICO_DESPACHOPEDIDOSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event V_REPORTE_HISTORICO_DESPACHOPEDIDOSRowChanged As V_REPORTE_HISTORICO_DESPACHOPEDIDOSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event V_REPORTE_HISTORICO_DESPACHOPEDIDOSRowDeleting As V_REPORTE_HISTORICO_DESPACHOPEDIDOSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event V_REPORTE_HISTORICO_DESPACHOPEDIDOSRowDeleted As V_REPORTE_HISTORICO_DESPACHOPEDIDOSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddV_REPORTE_HISTORICO_DESPACHOPEDIDOSRow(ByVal row As V_REPORTE_HISTORICO_DESPACHOPEDIDOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddV_REPORTE_HISTORICO_DESPACHOPEDIDOSRow( _
                    ByVal cod_cliente As String,  _
                    ByVal cod_pedido As Integer,  _
                    ByVal estado_pedido As String,  _
                    ByVal fecha_pedido As Date,  _
                    ByVal fecha_entrega_pedido As Date,  _
                    ByVal despachador_pedido As String,  _
                    ByVal cliente As String,  _
                    ByVal tipo_visitado As String,  _
                    ByVal grupo_cliente As String,  _
                    ByVal categoria_cliente As String,  _
                    ByVal cadena_cliente As String,  _
                    ByVal ciudad As String,  _
                    ByVal direccion As String,  _
                    ByVal nombre_contacto As String,  _
                    ByVal supervisor As String,  _
                    ByVal colaborador As String,  _
                    ByVal observaciones As String,  _
                    ByVal latitud As Double,  _
                    ByVal longitud As Double,  _
                    ByVal pedido_unidades_reales As Integer,  _
                    ByVal pedido_unidades_bonificadas As Integer,  _
                    ByVal unidades_reales_despachadas As Integer,  _
                    ByVal unidades_bonificadas_despachadas As Integer,  _
                    ByVal saldo_unidades As Integer,  _
                    ByVal saldo_bonificaciones As Integer,  _
                    ByVal pedido_valor_venta_pvf As Decimal,  _
                    ByVal pedido_valor_venta_pvp As Decimal,  _
                    ByVal pedido_valor_descuento As Decimal,  _
                    ByVal subtotal_pedido_valor_venta_pvf As Decimal,  _
                    ByVal subtotal_pedido_valor_venta_pvp As Decimal,  _
                    ByVal subtotal_pedido_valor_descuento As Decimal,  _
                    ByVal DESPACHOS_PEDIDO_cod_despacho As Integer,  _
                    ByVal DESPACHOS_PEDIDO_CUD As String,  _
                    ByVal DESPACHOS_PEDIDO_cod_item As String,  _
                    ByVal DESPACHOS_PEDIDO_item As String,  _
                    ByVal DESPACHOS_PEDIDO_producto As String,  _
                    ByVal DESPACHOS_PEDIDO_linea As String,  _
                    ByVal DESPACHOS_PEDIDO_marca As String,  _
                    ByVal DESPACHOS_PEDIDO_categoria As String,  _
                    ByVal DESPACHOS_PEDIDO_numero_lote As String,  _
                    ByVal DESPACHOS_PEDIDO_vida_util As Integer,  _
                    ByVal DESPACHOS_PEDIDO_numero_factura As String,  _
                    ByVal DESPACHOS_PEDIDO_fecha_vencimiento_lote As Date,  _
                    ByVal DESPACHOS_PEDIDO_unidades_reales_despachadas As Integer,  _
                    ByVal DESPACHOS_PEDIDO_unidades_bonificadas_despachadas As Integer,  _
                    ByVal DESPACHOS_PEDIDO_fecha_despacho As Date,  _
                    ByVal DESPACHOS_PEDIDO_estado_despacho As String,  _
                    ByVal DESPACHOS_PEDIDO_observaciones As String) As V_REPORTE_HISTORICO_DESPACHOPEDIDOSRow
            Dim rowV_REPORTE_HISTORICO_DESPACHOPEDIDOSRow As V_REPORTE_HISTORICO_DESPACHOPEDIDOSRow = CType(Me.NewRow,V_REPORTE_HISTORICO_DESPACHOPEDIDOSRow)
            Dim columnValuesArray() As Object = New Object() {cod_cliente, cod_pedido, estado_pedido, fecha_pedido, fecha_entrega_pedido, despachador_pedido, cliente, tipo_visitado, grupo_cliente, categoria_cliente, cadena_cliente, ciudad, direccion, nombre_contacto, supervisor, colaborador, observaciones, latitud, longitud, pedido_unidades_reales, pedido_unidades_bonificadas, unidades_reales_despachadas, unidades_bonificadas_despachadas, saldo_unidades, saldo_bonificaciones, pedido_valor_venta_pvf, pedido_valor_venta_pvp, pedido_valor_descuento, subtotal_pedido_valor_venta_pvf, subtotal_pedido_valor_venta_pvp, subtotal_pedido_valor_descuento, DESPACHOS_PEDIDO_cod_despacho, DESPACHOS_PEDIDO_CUD, DESPACHOS_PEDIDO_cod_item, DESPACHOS_PEDIDO_item, DESPACHOS_PEDIDO_producto, DESPACHOS_PEDIDO_linea, DESPACHOS_PEDIDO_marca, DESPACHOS_PEDIDO_categoria, DESPACHOS_PEDIDO_numero_lote, DESPACHOS_PEDIDO_vida_util, DESPACHOS_PEDIDO_numero_factura, DESPACHOS_PEDIDO_fecha_vencimiento_lote, DESPACHOS_PEDIDO_unidades_reales_despachadas, DESPACHOS_PEDIDO_unidades_bonificadas_despachadas, DESPACHOS_PEDIDO_fecha_despacho, DESPACHOS_PEDIDO_estado_despacho, DESPACHOS_PEDIDO_observaciones}
            rowV_REPORTE_HISTORICO_DESPACHOPEDIDOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_REPORTE_HISTORICO_DESPACHOPEDIDOSRow)
            Return rowV_REPORTE_HISTORICO_DESPACHOPEDIDOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_REPORTE_HISTORICO_DESPACHOPEDIDOSDataTable = CType(MyBase.Clone,V_REPORTE_HISTORICO_DESPACHOPEDIDOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_REPORTE_HISTORICO_DESPACHOPEDIDOSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncod_cliente = MyBase.Columns("cod_cliente")
            Me.columncod_pedido = MyBase.Columns("cod_pedido")
            Me.columnestado_pedido = MyBase.Columns("estado_pedido")
            Me.columnfecha_pedido = MyBase.Columns("fecha_pedido")
            Me.columnfecha_entrega_pedido = MyBase.Columns("fecha_entrega_pedido")
            Me.columndespachador_pedido = MyBase.Columns("despachador_pedido")
            Me.columncliente = MyBase.Columns("cliente")
            Me.columntipo_visitado = MyBase.Columns("tipo_visitado")
            Me.columngrupo_cliente = MyBase.Columns("grupo_cliente")
            Me.columncategoria_cliente = MyBase.Columns("categoria_cliente")
            Me.columncadena_cliente = MyBase.Columns("cadena_cliente")
            Me.columnciudad = MyBase.Columns("ciudad")
            Me.columndireccion = MyBase.Columns("direccion")
            Me.columnnombre_contacto = MyBase.Columns("nombre_contacto")
            Me.columnsupervisor = MyBase.Columns("supervisor")
            Me.columncolaborador = MyBase.Columns("colaborador")
            Me.columnobservaciones = MyBase.Columns("observaciones")
            Me.columnlatitud = MyBase.Columns("latitud")
            Me.columnlongitud = MyBase.Columns("longitud")
            Me.columnpedido_unidades_reales = MyBase.Columns("pedido_unidades_reales")
            Me.columnpedido_unidades_bonificadas = MyBase.Columns("pedido_unidades_bonificadas")
            Me.columnunidades_reales_despachadas = MyBase.Columns("unidades_reales_despachadas")
            Me.columnunidades_bonificadas_despachadas = MyBase.Columns("unidades_bonificadas_despachadas")
            Me.columnsaldo_unidades = MyBase.Columns("saldo_unidades")
            Me.columnsaldo_bonificaciones = MyBase.Columns("saldo_bonificaciones")
            Me.columnpedido_valor_venta_pvf = MyBase.Columns("pedido_valor_venta_pvf")
            Me.columnpedido_valor_venta_pvp = MyBase.Columns("pedido_valor_venta_pvp")
            Me.columnpedido_valor_descuento = MyBase.Columns("pedido_valor_descuento")
            Me.columnsubtotal_pedido_valor_venta_pvf = MyBase.Columns("subtotal_pedido_valor_venta_pvf")
            Me.columnsubtotal_pedido_valor_venta_pvp = MyBase.Columns("subtotal_pedido_valor_venta_pvp")
            Me.columnsubtotal_pedido_valor_descuento = MyBase.Columns("subtotal_pedido_valor_descuento")
            Me.columnDESPACHOS_PEDIDO_cod_despacho = MyBase.Columns("DESPACHOS_PEDIDO_cod_despacho")
            Me.columnDESPACHOS_PEDIDO_CUD = MyBase.Columns("DESPACHOS_PEDIDO_CUD")
            Me.columnDESPACHOS_PEDIDO_cod_item = MyBase.Columns("DESPACHOS_PEDIDO_cod_item")
            Me.columnDESPACHOS_PEDIDO_item = MyBase.Columns("DESPACHOS_PEDIDO_item")
            Me.columnDESPACHOS_PEDIDO_producto = MyBase.Columns("DESPACHOS_PEDIDO_producto")
            Me.columnDESPACHOS_PEDIDO_linea = MyBase.Columns("DESPACHOS_PEDIDO_linea")
            Me.columnDESPACHOS_PEDIDO_marca = MyBase.Columns("DESPACHOS_PEDIDO_marca")
            Me.columnDESPACHOS_PEDIDO_categoria = MyBase.Columns("DESPACHOS_PEDIDO_categoria")
            Me.columnDESPACHOS_PEDIDO_numero_lote = MyBase.Columns("DESPACHOS_PEDIDO_numero_lote")
            Me.columnDESPACHOS_PEDIDO_vida_util = MyBase.Columns("DESPACHOS_PEDIDO_vida_util")
            Me.columnDESPACHOS_PEDIDO_numero_factura = MyBase.Columns("DESPACHOS_PEDIDO_numero_factura")
            Me.columnDESPACHOS_PEDIDO_fecha_vencimiento_lote = MyBase.Columns("DESPACHOS_PEDIDO_fecha_vencimiento_lote")
            Me.columnDESPACHOS_PEDIDO_unidades_reales_despachadas = MyBase.Columns("DESPACHOS_PEDIDO_unidades_reales_despachadas")
            Me.columnDESPACHOS_PEDIDO_unidades_bonificadas_despachadas = MyBase.Columns("DESPACHOS_PEDIDO_unidades_bonificadas_despachadas")
            Me.columnDESPACHOS_PEDIDO_fecha_despacho = MyBase.Columns("DESPACHOS_PEDIDO_fecha_despacho")
            Me.columnDESPACHOS_PEDIDO_estado_despacho = MyBase.Columns("DESPACHOS_PEDIDO_estado_despacho")
            Me.columnDESPACHOS_PEDIDO_observaciones = MyBase.Columns("DESPACHOS_PEDIDO_observaciones")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columncod_cliente = New Global.System.Data.DataColumn("cod_cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_cliente)
            Me.columncod_pedido = New Global.System.Data.DataColumn("cod_pedido", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_pedido)
            Me.columnestado_pedido = New Global.System.Data.DataColumn("estado_pedido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestado_pedido)
            Me.columnfecha_pedido = New Global.System.Data.DataColumn("fecha_pedido", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_pedido)
            Me.columnfecha_entrega_pedido = New Global.System.Data.DataColumn("fecha_entrega_pedido", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_entrega_pedido)
            Me.columndespachador_pedido = New Global.System.Data.DataColumn("despachador_pedido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndespachador_pedido)
            Me.columncliente = New Global.System.Data.DataColumn("cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliente)
            Me.columntipo_visitado = New Global.System.Data.DataColumn("tipo_visitado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo_visitado)
            Me.columngrupo_cliente = New Global.System.Data.DataColumn("grupo_cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrupo_cliente)
            Me.columncategoria_cliente = New Global.System.Data.DataColumn("categoria_cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncategoria_cliente)
            Me.columncadena_cliente = New Global.System.Data.DataColumn("cadena_cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncadena_cliente)
            Me.columnciudad = New Global.System.Data.DataColumn("ciudad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnciudad)
            Me.columndireccion = New Global.System.Data.DataColumn("direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndireccion)
            Me.columnnombre_contacto = New Global.System.Data.DataColumn("nombre_contacto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombre_contacto)
            Me.columnsupervisor = New Global.System.Data.DataColumn("supervisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupervisor)
            Me.columncolaborador = New Global.System.Data.DataColumn("colaborador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolaborador)
            Me.columnobservaciones = New Global.System.Data.DataColumn("observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobservaciones)
            Me.columnlatitud = New Global.System.Data.DataColumn("latitud", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlatitud)
            Me.columnlongitud = New Global.System.Data.DataColumn("longitud", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlongitud)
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
            Me.columnsubtotal_pedido_valor_venta_pvf = New Global.System.Data.DataColumn("subtotal_pedido_valor_venta_pvf", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsubtotal_pedido_valor_venta_pvf)
            Me.columnsubtotal_pedido_valor_venta_pvp = New Global.System.Data.DataColumn("subtotal_pedido_valor_venta_pvp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsubtotal_pedido_valor_venta_pvp)
            Me.columnsubtotal_pedido_valor_descuento = New Global.System.Data.DataColumn("subtotal_pedido_valor_descuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsubtotal_pedido_valor_descuento)
            Me.columnDESPACHOS_PEDIDO_cod_despacho = New Global.System.Data.DataColumn("DESPACHOS_PEDIDO_cod_despacho", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESPACHOS_PEDIDO_cod_despacho)
            Me.columnDESPACHOS_PEDIDO_CUD = New Global.System.Data.DataColumn("DESPACHOS_PEDIDO_CUD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESPACHOS_PEDIDO_CUD)
            Me.columnDESPACHOS_PEDIDO_cod_item = New Global.System.Data.DataColumn("DESPACHOS_PEDIDO_cod_item", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESPACHOS_PEDIDO_cod_item)
            Me.columnDESPACHOS_PEDIDO_item = New Global.System.Data.DataColumn("DESPACHOS_PEDIDO_item", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESPACHOS_PEDIDO_item)
            Me.columnDESPACHOS_PEDIDO_producto = New Global.System.Data.DataColumn("DESPACHOS_PEDIDO_producto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESPACHOS_PEDIDO_producto)
            Me.columnDESPACHOS_PEDIDO_linea = New Global.System.Data.DataColumn("DESPACHOS_PEDIDO_linea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESPACHOS_PEDIDO_linea)
            Me.columnDESPACHOS_PEDIDO_marca = New Global.System.Data.DataColumn("DESPACHOS_PEDIDO_marca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESPACHOS_PEDIDO_marca)
            Me.columnDESPACHOS_PEDIDO_categoria = New Global.System.Data.DataColumn("DESPACHOS_PEDIDO_categoria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESPACHOS_PEDIDO_categoria)
            Me.columnDESPACHOS_PEDIDO_numero_lote = New Global.System.Data.DataColumn("DESPACHOS_PEDIDO_numero_lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESPACHOS_PEDIDO_numero_lote)
            Me.columnDESPACHOS_PEDIDO_vida_util = New Global.System.Data.DataColumn("DESPACHOS_PEDIDO_vida_util", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESPACHOS_PEDIDO_vida_util)
            Me.columnDESPACHOS_PEDIDO_numero_factura = New Global.System.Data.DataColumn("DESPACHOS_PEDIDO_numero_factura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESPACHOS_PEDIDO_numero_factura)
            Me.columnDESPACHOS_PEDIDO_fecha_vencimiento_lote = New Global.System.Data.DataColumn("DESPACHOS_PEDIDO_fecha_vencimiento_lote", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESPACHOS_PEDIDO_fecha_vencimiento_lote)
            Me.columnDESPACHOS_PEDIDO_unidades_reales_despachadas = New Global.System.Data.DataColumn("DESPACHOS_PEDIDO_unidades_reales_despachadas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESPACHOS_PEDIDO_unidades_reales_despachadas)
            Me.columnDESPACHOS_PEDIDO_unidades_bonificadas_despachadas = New Global.System.Data.DataColumn("DESPACHOS_PEDIDO_unidades_bonificadas_despachadas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESPACHOS_PEDIDO_unidades_bonificadas_despachadas)
            Me.columnDESPACHOS_PEDIDO_fecha_despacho = New Global.System.Data.DataColumn("DESPACHOS_PEDIDO_fecha_despacho", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESPACHOS_PEDIDO_fecha_despacho)
            Me.columnDESPACHOS_PEDIDO_estado_despacho = New Global.System.Data.DataColumn("DESPACHOS_PEDIDO_estado_despacho", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESPACHOS_PEDIDO_estado_despacho)
            Me.columnDESPACHOS_PEDIDO_observaciones = New Global.System.Data.DataColumn("DESPACHOS_PEDIDO_observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESPACHOS_PEDIDO_observaciones)
            Me.columncod_cliente.AllowDBNull = false
            Me.columncod_cliente.MaxLength = 50
            Me.columncod_pedido.AllowDBNull = false
            Me.columnestado_pedido.AllowDBNull = false
            Me.columnestado_pedido.MaxLength = 10
            Me.columnfecha_pedido.AllowDBNull = false
            Me.columndespachador_pedido.MaxLength = 4000
            Me.columncliente.MaxLength = 80
            Me.columntipo_visitado.AllowDBNull = false
            Me.columntipo_visitado.MaxLength = 1
            Me.columngrupo_cliente.MaxLength = 25
            Me.columncategoria_cliente.MaxLength = 50
            Me.columncadena_cliente.MaxLength = 40
            Me.columnciudad.MaxLength = 30
            Me.columndireccion.MaxLength = 300
            Me.columnnombre_contacto.MaxLength = 150
            Me.columnsupervisor.MaxLength = 50
            Me.columncolaborador.MaxLength = 83
            Me.columnobservaciones.MaxLength = 400
            Me.columnlatitud.AllowDBNull = false
            Me.columnlongitud.AllowDBNull = false
            Me.columnpedido_valor_venta_pvf.ReadOnly = true
            Me.columnpedido_valor_venta_pvp.ReadOnly = true
            Me.columnpedido_valor_descuento.ReadOnly = true
            Me.columnsubtotal_pedido_valor_venta_pvf.ReadOnly = true
            Me.columnsubtotal_pedido_valor_venta_pvp.ReadOnly = true
            Me.columnsubtotal_pedido_valor_descuento.ReadOnly = true
            Me.columnDESPACHOS_PEDIDO_CUD.MaxLength = 12
            Me.columnDESPACHOS_PEDIDO_cod_item.MaxLength = 20
            Me.columnDESPACHOS_PEDIDO_item.ReadOnly = true
            Me.columnDESPACHOS_PEDIDO_item.MaxLength = 158
            Me.columnDESPACHOS_PEDIDO_producto.ReadOnly = true
            Me.columnDESPACHOS_PEDIDO_producto.MaxLength = 50
            Me.columnDESPACHOS_PEDIDO_linea.ReadOnly = true
            Me.columnDESPACHOS_PEDIDO_linea.MaxLength = 30
            Me.columnDESPACHOS_PEDIDO_marca.MaxLength = 80
            Me.columnDESPACHOS_PEDIDO_categoria.MaxLength = 80
            Me.columnDESPACHOS_PEDIDO_numero_lote.MaxLength = 50
            Me.columnDESPACHOS_PEDIDO_numero_factura.MaxLength = 50
            Me.columnDESPACHOS_PEDIDO_estado_despacho.MaxLength = 20
            Me.columnDESPACHOS_PEDIDO_observaciones.MaxLength = 400
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewV_REPORTE_HISTORICO_DESPACHOPEDIDOSRow() As V_REPORTE_HISTORICO_DESPACHOPEDIDOSRow
            Return CType(Me.NewRow,V_REPORTE_HISTORICO_DESPACHOPEDIDOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V_REPORTE_HISTORICO_DESPACHOPEDIDOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V_REPORTE_HISTORICO_DESPACHOPEDIDOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent V_REPORTE_HISTORICO_DESPACHOPEDIDOSRowChanged(Me, New V_REPORTE_HISTORICO_DESPACHOPEDIDOSRowChangeEvent(CType(e.Row,V_REPORTE_HISTORICO_DESPACHOPEDIDOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent V_REPORTE_HISTORICO_DESPACHOPEDIDOSRowChanging(Me, New V_REPORTE_HISTORICO_DESPACHOPEDIDOSRowChangeEvent(CType(e.Row,V_REPORTE_HISTORICO_DESPACHOPEDIDOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent V_REPORTE_HISTORICO_DESPACHOPEDIDOSRowDeleted(Me, New V_REPORTE_HISTORICO_DESPACHOPEDIDOSRowChangeEvent(CType(e.Row,V_REPORTE_HISTORICO_DESPACHOPEDIDOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent V_REPORTE_HISTORICO_DESPACHOPEDIDOSRowDeleting(Me, New V_REPORTE_HISTORICO_DESPACHOPEDIDOSRowChangeEvent(CType(e.Row,V_REPORTE_HISTORICO_DESPACHOPEDIDOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveV_REPORTE_HISTORICO_DESPACHOPEDIDOSRow(ByVal row As V_REPORTE_HISTORICO_DESPACHOPEDIDOSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS = New DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS()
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
            attribute2.FixedValue = "V_REPORTE_HISTORICO_DESPACHOPEDIDOSDataTable"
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
    Public Class V_REPORTE_HISTORICO_DESPACHOPEDIDOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS As V_REPORTE_HISTORICO_DESPACHOPEDIDOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS = CType(Me.Table,V_REPORTE_HISTORICO_DESPACHOPEDIDOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_cliente() As String
            Get
                Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.cod_clienteColumn),String)
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.cod_clienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_pedido() As Integer
            Get
                Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.cod_pedidoColumn),Integer)
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.cod_pedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property estado_pedido() As String
            Get
                Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.estado_pedidoColumn),String)
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.estado_pedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fecha_pedido() As Date
            Get
                Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.fecha_pedidoColumn),Date)
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.fecha_pedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fecha_entrega_pedido() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.fecha_entrega_pedidoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha_entrega_pedido' de la tabla 'V_REPORTE_HISTORICO_DES"& _ 
                            "PACHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.fecha_entrega_pedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property despachador_pedido() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.despachador_pedidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'despachador_pedido' de la tabla 'V_REPORTE_HISTORICO_DESPA"& _ 
                            "CHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.despachador_pedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.clienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cliente' de la tabla 'V_REPORTE_HISTORICO_DESPACHOPEDIDOS' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.clienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tipo_visitado() As String
            Get
                Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.tipo_visitadoColumn),String)
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.tipo_visitadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grupo_cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.grupo_clienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'grupo_cliente' de la tabla 'V_REPORTE_HISTORICO_DESPACHOPED"& _ 
                            "IDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.grupo_clienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property categoria_cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.categoria_clienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'categoria_cliente' de la tabla 'V_REPORTE_HISTORICO_DESPACHOP"& _ 
                            "EDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.categoria_clienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cadena_cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.cadena_clienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cadena_cliente' de la tabla 'V_REPORTE_HISTORICO_DESPACHOPEDI"& _ 
                            "DOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.cadena_clienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ciudad() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.ciudadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ciudad' de la tabla 'V_REPORTE_HISTORICO_DESPACHOPEDIDOS' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.ciudadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.direccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'direccion' de la tabla 'V_REPORTE_HISTORICO_DESPACHOPEDIDOS'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.direccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nombre_contacto() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.nombre_contactoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nombre_contacto' de la tabla 'V_REPORTE_HISTORICO_DESPACHOP"& _ 
                            "EDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.nombre_contactoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property supervisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.supervisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'supervisor' de la tabla 'V_REPORTE_HISTORICO_DESPACHOPEDIDOS"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.supervisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property colaborador() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.colaboradorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'colaborador' de la tabla 'V_REPORTE_HISTORICO_DESPACHOPEDID"& _ 
                            "OS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.colaboradorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.observacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'observaciones' de la tabla 'V_REPORTE_HISTORICO_DESPACHOPE"& _ 
                            "DIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.observacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property latitud() As Double
            Get
                Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.latitudColumn),Double)
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.latitudColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property longitud() As Double
            Get
                Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.longitudColumn),Double)
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.longitudColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pedido_unidades_reales() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.pedido_unidades_realesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pedido_unidades_reales' de la tabla 'V_REPORTE_HISTORICO_DESP"& _ 
                            "ACHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.pedido_unidades_realesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pedido_unidades_bonificadas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.pedido_unidades_bonificadasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pedido_unidades_bonificadas' de la tabla 'V_REPORTE_HISTORI"& _ 
                            "CO_DESPACHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.pedido_unidades_bonificadasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property unidades_reales_despachadas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.unidades_reales_despachadasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'unidades_reales_despachadas' de la tabla 'V_REPORTE_HISTORI"& _ 
                            "CO_DESPACHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.unidades_reales_despachadasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property unidades_bonificadas_despachadas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.unidades_bonificadas_despachadasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'unidades_bonificadas_despachadas' de la tabla 'V_REPORTE_HI"& _ 
                            "STORICO_DESPACHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.unidades_bonificadas_despachadasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saldo_unidades() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.saldo_unidadesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saldo_unidades' de la tabla 'V_REPORTE_HISTORICO_DESPACHOPED"& _ 
                            "IDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.saldo_unidadesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saldo_bonificaciones() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.saldo_bonificacionesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saldo_bonificaciones' de la tabla 'V_REPORTE_HISTORICO_DESPAC"& _ 
                            "HOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.saldo_bonificacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pedido_valor_venta_pvf() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.pedido_valor_venta_pvfColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pedido_valor_venta_pvf' de la tabla 'V_REPORTE_HISTORICO_DESP"& _ 
                            "ACHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.pedido_valor_venta_pvfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pedido_valor_venta_pvp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.pedido_valor_venta_pvpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pedido_valor_venta_pvp' de la tabla 'V_REPORTE_HISTORICO_DESP"& _ 
                            "ACHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.pedido_valor_venta_pvpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pedido_valor_descuento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.pedido_valor_descuentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pedido_valor_descuento' de la tabla 'V_REPORTE_HISTORICO_DES"& _ 
                            "PACHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.pedido_valor_descuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property subtotal_pedido_valor_venta_pvf() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.subtotal_pedido_valor_venta_pvfColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'subtotal_pedido_valor_venta_pvf' de la tabla 'V_REPORTE_HISTO"& _ 
                            "RICO_DESPACHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.subtotal_pedido_valor_venta_pvfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property subtotal_pedido_valor_venta_pvp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.subtotal_pedido_valor_venta_pvpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'subtotal_pedido_valor_venta_pvp' de la tabla 'V_REPORTE_HISTO"& _ 
                            "RICO_DESPACHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.subtotal_pedido_valor_venta_pvpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property subtotal_pedido_valor_descuento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.subtotal_pedido_valor_descuentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'subtotal_pedido_valor_descuento' de la tabla 'V_REPORTE_HISTO"& _ 
                            "RICO_DESPACHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.subtotal_pedido_valor_descuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DESPACHOS_PEDIDO_cod_despacho() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_cod_despachoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESPACHOS_PEDIDO_cod_despacho' de la tabla 'V_REPORTE_HISTOR"& _ 
                            "ICO_DESPACHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_cod_despachoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DESPACHOS_PEDIDO_CUD() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_CUDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESPACHOS_PEDIDO_CUD' de la tabla 'V_REPORTE_HISTORICO_DESPAC"& _ 
                            "HOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_CUDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DESPACHOS_PEDIDO_cod_item() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_cod_itemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESPACHOS_PEDIDO_cod_item' de la tabla 'V_REPORTE_HISTORICO_DE"& _ 
                            "SPACHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_cod_itemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DESPACHOS_PEDIDO_item() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_itemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESPACHOS_PEDIDO_item' de la tabla 'V_REPORTE_HISTORICO_DESPAC"& _ 
                            "HOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_itemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DESPACHOS_PEDIDO_producto() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_productoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESPACHOS_PEDIDO_producto' de la tabla 'V_REPORTE_HISTORICO_D"& _ 
                            "ESPACHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_productoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DESPACHOS_PEDIDO_linea() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_lineaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESPACHOS_PEDIDO_linea' de la tabla 'V_REPORTE_HISTORICO_DESP"& _ 
                            "ACHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_lineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DESPACHOS_PEDIDO_marca() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_marcaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESPACHOS_PEDIDO_marca' de la tabla 'V_REPORTE_HISTORICO_DESPA"& _ 
                            "CHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_marcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DESPACHOS_PEDIDO_categoria() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_categoriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESPACHOS_PEDIDO_categoria' de la tabla 'V_REPORTE_HISTORICO_"& _ 
                            "DESPACHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_categoriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DESPACHOS_PEDIDO_numero_lote() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_numero_loteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESPACHOS_PEDIDO_numero_lote' de la tabla 'V_REPORTE_HISTORIC"& _ 
                            "O_DESPACHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_numero_loteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DESPACHOS_PEDIDO_vida_util() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_vida_utilColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESPACHOS_PEDIDO_vida_util' de la tabla 'V_REPORTE_HISTORICO_"& _ 
                            "DESPACHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_vida_utilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DESPACHOS_PEDIDO_numero_factura() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_numero_facturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESPACHOS_PEDIDO_numero_factura' de la tabla 'V_REPORTE_HISTO"& _ 
                            "RICO_DESPACHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_numero_facturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DESPACHOS_PEDIDO_fecha_vencimiento_lote() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_fecha_vencimiento_loteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESPACHOS_PEDIDO_fecha_vencimiento_lote' de la tabla 'V_REPORT"& _ 
                            "E_HISTORICO_DESPACHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_fecha_vencimiento_loteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DESPACHOS_PEDIDO_unidades_reales_despachadas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_unidades_reales_despachadasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESPACHOS_PEDIDO_unidades_reales_despachadas' de la tabla 'V_RE"& _ 
                            "PORTE_HISTORICO_DESPACHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_unidades_reales_despachadasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DESPACHOS_PEDIDO_unidades_bonificadas_despachadas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_unidades_bonificadas_despachadasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESPACHOS_PEDIDO_unidades_bonificadas_despachadas' de la tabla"& _ 
                            " 'V_REPORTE_HISTORICO_DESPACHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_unidades_bonificadas_despachadasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DESPACHOS_PEDIDO_fecha_despacho() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_fecha_despachoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESPACHOS_PEDIDO_fecha_despacho' de la tabla 'V_REPORTE_HISTOR"& _ 
                            "ICO_DESPACHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_fecha_despachoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DESPACHOS_PEDIDO_estado_despacho() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_estado_despachoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESPACHOS_PEDIDO_estado_despacho' de la tabla 'V_REPORTE_HISTO"& _ 
                            "RICO_DESPACHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_estado_despachoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DESPACHOS_PEDIDO_observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_observacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESPACHOS_PEDIDO_observaciones' de la tabla 'V_REPORTE_HISTOR"& _ 
                            "ICO_DESPACHOPEDIDOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_observacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfecha_entrega_pedidoNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.fecha_entrega_pedidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfecha_entrega_pedidoNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.fecha_entrega_pedidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdespachador_pedidoNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.despachador_pedidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdespachador_pedidoNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.despachador_pedidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsclienteNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.clienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetclienteNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.clienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isgrupo_clienteNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.grupo_clienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setgrupo_clienteNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.grupo_clienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscategoria_clienteNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.categoria_clienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcategoria_clienteNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.categoria_clienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscadena_clienteNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.cadena_clienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcadena_clienteNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.cadena_clienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsciudadNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.ciudadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetciudadNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.ciudadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdireccionNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.direccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdireccionNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.direccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnombre_contactoNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.nombre_contactoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnombre_contactoNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.nombre_contactoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssupervisorNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.supervisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsupervisorNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.supervisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscolaboradorNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.colaboradorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcolaboradorNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.colaboradorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsobservacionesNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.observacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetobservacionesNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.observacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ispedido_unidades_realesNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.pedido_unidades_realesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setpedido_unidades_realesNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.pedido_unidades_realesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ispedido_unidades_bonificadasNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.pedido_unidades_bonificadasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setpedido_unidades_bonificadasNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.pedido_unidades_bonificadasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isunidades_reales_despachadasNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.unidades_reales_despachadasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setunidades_reales_despachadasNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.unidades_reales_despachadasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isunidades_bonificadas_despachadasNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.unidades_bonificadas_despachadasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setunidades_bonificadas_despachadasNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.unidades_bonificadas_despachadasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issaldo_unidadesNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.saldo_unidadesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsaldo_unidadesNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.saldo_unidadesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issaldo_bonificacionesNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.saldo_bonificacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsaldo_bonificacionesNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.saldo_bonificacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ispedido_valor_venta_pvfNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.pedido_valor_venta_pvfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setpedido_valor_venta_pvfNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.pedido_valor_venta_pvfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ispedido_valor_venta_pvpNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.pedido_valor_venta_pvpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setpedido_valor_venta_pvpNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.pedido_valor_venta_pvpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ispedido_valor_descuentoNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.pedido_valor_descuentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setpedido_valor_descuentoNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.pedido_valor_descuentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issubtotal_pedido_valor_venta_pvfNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.subtotal_pedido_valor_venta_pvfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsubtotal_pedido_valor_venta_pvfNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.subtotal_pedido_valor_venta_pvfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issubtotal_pedido_valor_venta_pvpNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.subtotal_pedido_valor_venta_pvpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsubtotal_pedido_valor_venta_pvpNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.subtotal_pedido_valor_venta_pvpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issubtotal_pedido_valor_descuentoNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.subtotal_pedido_valor_descuentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsubtotal_pedido_valor_descuentoNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.subtotal_pedido_valor_descuentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDESPACHOS_PEDIDO_cod_despachoNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_cod_despachoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDESPACHOS_PEDIDO_cod_despachoNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_cod_despachoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDESPACHOS_PEDIDO_CUDNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_CUDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDESPACHOS_PEDIDO_CUDNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_CUDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDESPACHOS_PEDIDO_cod_itemNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_cod_itemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDESPACHOS_PEDIDO_cod_itemNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_cod_itemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDESPACHOS_PEDIDO_itemNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_itemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDESPACHOS_PEDIDO_itemNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_itemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDESPACHOS_PEDIDO_productoNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_productoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDESPACHOS_PEDIDO_productoNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_productoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDESPACHOS_PEDIDO_lineaNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_lineaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDESPACHOS_PEDIDO_lineaNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_lineaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDESPACHOS_PEDIDO_marcaNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_marcaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDESPACHOS_PEDIDO_marcaNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_marcaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDESPACHOS_PEDIDO_categoriaNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_categoriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDESPACHOS_PEDIDO_categoriaNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_categoriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDESPACHOS_PEDIDO_numero_loteNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_numero_loteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDESPACHOS_PEDIDO_numero_loteNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_numero_loteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDESPACHOS_PEDIDO_vida_utilNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_vida_utilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDESPACHOS_PEDIDO_vida_utilNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_vida_utilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDESPACHOS_PEDIDO_numero_facturaNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_numero_facturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDESPACHOS_PEDIDO_numero_facturaNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_numero_facturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDESPACHOS_PEDIDO_fecha_vencimiento_loteNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_fecha_vencimiento_loteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDESPACHOS_PEDIDO_fecha_vencimiento_loteNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_fecha_vencimiento_loteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDESPACHOS_PEDIDO_unidades_reales_despachadasNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_unidades_reales_despachadasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDESPACHOS_PEDIDO_unidades_reales_despachadasNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_unidades_reales_despachadasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDESPACHOS_PEDIDO_unidades_bonificadas_despachadasNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_unidades_bonificadas_despachadasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDESPACHOS_PEDIDO_unidades_bonificadas_despachadasNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_unidades_bonificadas_despachadasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDESPACHOS_PEDIDO_fecha_despachoNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_fecha_despachoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDESPACHOS_PEDIDO_fecha_despachoNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_fecha_despachoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDESPACHOS_PEDIDO_estado_despachoNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_estado_despachoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDESPACHOS_PEDIDO_estado_despachoNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_estado_despachoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDESPACHOS_PEDIDO_observacionesNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_observacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDESPACHOS_PEDIDO_observacionesNull()
            Me(Me.tableV_REPORTE_HISTORICO_DESPACHOPEDIDOS.DESPACHOS_PEDIDO_observacionesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class V_REPORTE_HISTORICO_DESPACHOPEDIDOSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As V_REPORTE_HISTORICO_DESPACHOPEDIDOSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As V_REPORTE_HISTORICO_DESPACHOPEDIDOSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As V_REPORTE_HISTORICO_DESPACHOPEDIDOSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
