'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_SP_GetFactReporteSELLINPeriodos"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DS_SP_GetFactReporteSELLINPeriodos
    Inherits Global.System.Data.DataSet
    
    Private tableSP_GetFactReporteSELLINPeriodos As SP_GetFactReporteSELLINPeriodosDataTable
    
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
            If (Not (ds.Tables("SP_GetFactReporteSELLINPeriodos")) Is Nothing) Then
                MyBase.Tables.Add(New SP_GetFactReporteSELLINPeriodosDataTable(ds.Tables("SP_GetFactReporteSELLINPeriodos")))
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
    Public ReadOnly Property SP_GetFactReporteSELLINPeriodos() As SP_GetFactReporteSELLINPeriodosDataTable
        Get
            Return Me.tableSP_GetFactReporteSELLINPeriodos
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
        Dim cln As DS_SP_GetFactReporteSELLINPeriodos = CType(MyBase.Clone,DS_SP_GetFactReporteSELLINPeriodos)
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
            If (Not (ds.Tables("SP_GetFactReporteSELLINPeriodos")) Is Nothing) Then
                MyBase.Tables.Add(New SP_GetFactReporteSELLINPeriodosDataTable(ds.Tables("SP_GetFactReporteSELLINPeriodos")))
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
        Me.tableSP_GetFactReporteSELLINPeriodos = CType(MyBase.Tables("SP_GetFactReporteSELLINPeriodos"),SP_GetFactReporteSELLINPeriodosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSP_GetFactReporteSELLINPeriodos) Is Nothing) Then
                Me.tableSP_GetFactReporteSELLINPeriodos.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_SP_GetFactReporteSELLINPeriodos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_SP_GetFactReporteSELLINPeriodos.xsd"
        Me.EnforceConstraints = false
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSP_GetFactReporteSELLINPeriodos = New SP_GetFactReporteSELLINPeriodosDataTable()
        MyBase.Tables.Add(Me.tableSP_GetFactReporteSELLINPeriodos)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSP_GetFactReporteSELLINPeriodos() As Boolean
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
        Dim ds As DS_SP_GetFactReporteSELLINPeriodos = New DS_SP_GetFactReporteSELLINPeriodos()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    Public Delegate Sub SP_GetFactReporteSELLINPeriodosRowChangeEventHandler(ByVal sender As Object, ByVal e As SP_GetFactReporteSELLINPeriodosRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SP_GetFactReporteSELLINPeriodosDataTable
        Inherits Global.System.Data.TypedTableBase(Of SP_GetFactReporteSELLINPeriodosRow)
        
        Private columnfecha_ord As Global.System.Data.DataColumn
        
        Private columnanio As Global.System.Data.DataColumn
        
        Private columnmes As Global.System.Data.DataColumn
        
        Private columnlin_cod As Global.System.Data.DataColumn
        
        Private columnlinea As Global.System.Data.DataColumn
        
        Private columnproducto As Global.System.Data.DataColumn
        
        Private columnitem_id As Global.System.Data.DataColumn
        
        Private columnitem As Global.System.Data.DataColumn
        
        Private columnpais As Global.System.Data.DataColumn
        
        Private columnregion As Global.System.Data.DataColumn
        
        Private columnprovincia As Global.System.Data.DataColumn
        
        Private columnciudad As Global.System.Data.DataColumn
        
        Private columnpobl_cod As Global.System.Data.DataColumn
        
        Private columnpoblacion As Global.System.Data.DataColumn
        
        Private columncod_clidistrib As Global.System.Data.DataColumn
        
        Private columncliente As Global.System.Data.DataColumn
        
        Private columngrupo_cliente As Global.System.Data.DataColumn
        
        Private columncategoria_cliente As Global.System.Data.DataColumn
        
        Private columnvalor_venta As Global.System.Data.DataColumn
        
        Private columnvalor_venta_neto As Global.System.Data.DataColumn
        
        Private columnvalor_plan As Global.System.Data.DataColumn
        
        Private columnvalor_descuento As Global.System.Data.DataColumn
        
        Private columnvalor_venta_anterior As Global.System.Data.DataColumn
        
        Private columnvalor_venta_neto_anterior As Global.System.Data.DataColumn
        
        Private columnvalor_plan_anterior As Global.System.Data.DataColumn
        
        Private columnvalor_descuento_anterior As Global.System.Data.DataColumn
        
        Private columnvalor_venta_mtd As Global.System.Data.DataColumn
        
        Private columnvalor_venta_neto_mtd As Global.System.Data.DataColumn
        
        Private columnunidades_mtd As Global.System.Data.DataColumn
        
        Private columnvalor_plan_mtd As Global.System.Data.DataColumn
        
        Private columnvalor_descuento_mtd As Global.System.Data.DataColumn
        
        Private columnvalor_venta_mtd_anterior As Global.System.Data.DataColumn
        
        Private columnvalor_venta_neto_mtd_anterior As Global.System.Data.DataColumn
        
        Private columnvalor_plan_mtd_anterior As Global.System.Data.DataColumn
        
        Private columnvalor_descuento_mtd_anterior As Global.System.Data.DataColumn
        
        Private columnvalor_venta_anio_actual As Global.System.Data.DataColumn
        
        Private columnvalor_venta_neto_anio_actual As Global.System.Data.DataColumn
        
        Private columnvalor_plan_anio_actual As Global.System.Data.DataColumn
        
        Private columnvalor_descuento_anio_actual As Global.System.Data.DataColumn
        
        Private columnperiodo As Global.System.Data.DataColumn
        
        Private columnunidades_plan_mtd As Global.System.Data.DataColumn
        
        Private columnunidades_mtd_anterior As Global.System.Data.DataColumn
        
        Private columnunidades As Global.System.Data.DataColumn
        
        Private columnunidades_plan As Global.System.Data.DataColumn
        
        Private columnunidades_anterior As Global.System.Data.DataColumn
        
        Private columnunidades_plan_anio_actual As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SP_GetFactReporteSELLINPeriodos"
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
        Public ReadOnly Property fecha_ordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha_ord
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property anioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property lin_codColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlin_cod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property lineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlinea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property productoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property item_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnitem_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property itemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnitem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property paisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpais
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property regionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property provinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprovincia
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
        Public ReadOnly Property pobl_codColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpobl_cod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property poblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpoblacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_clidistribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_clidistrib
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
        Public ReadOnly Property valor_ventaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_venta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valor_venta_netoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_venta_neto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valor_planColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_plan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valor_descuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_descuento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valor_venta_anteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_venta_anterior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valor_venta_neto_anteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_venta_neto_anterior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valor_plan_anteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_plan_anterior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valor_descuento_anteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_descuento_anterior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valor_venta_mtdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_venta_mtd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valor_venta_neto_mtdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_venta_neto_mtd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property unidades_mtdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunidades_mtd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valor_plan_mtdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_plan_mtd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valor_descuento_mtdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_descuento_mtd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valor_venta_mtd_anteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_venta_mtd_anterior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valor_venta_neto_mtd_anteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_venta_neto_mtd_anterior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valor_plan_mtd_anteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_plan_mtd_anterior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valor_descuento_mtd_anteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_descuento_mtd_anterior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valor_venta_anio_actualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_venta_anio_actual
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valor_venta_neto_anio_actualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_venta_neto_anio_actual
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valor_plan_anio_actualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_plan_anio_actual
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valor_descuento_anio_actualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_descuento_anio_actual
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property periodoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperiodo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property unidades_plan_mtdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunidades_plan_mtd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property unidades_mtd_anteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunidades_mtd_anterior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property unidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunidades
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property unidades_planColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunidades_plan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property unidades_anteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunidades_anterior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property unidades_plan_anio_actualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunidades_plan_anio_actual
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SP_GetFactReporteSELLINPeriodosRow
            Get
                Return CType(Me.Rows(index),SP_GetFactReporteSELLINPeriodosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SP_GetFactReporteSELLINPeriodosRowChanging As SP_GetFactReporteSELLINPeriodosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SP_GetFactReporteSELLINPeriodosRowChanged As SP_GetFactReporteSELLINPeriodosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SP_GetFactReporteSELLINPeriodosRowDeleting As SP_GetFactReporteSELLINPeriodosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SP_GetFactReporteSELLINPeriodosRowDeleted As SP_GetFactReporteSELLINPeriodosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSP_GetFactReporteSELLINPeriodosRow(ByVal row As SP_GetFactReporteSELLINPeriodosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSP_GetFactReporteSELLINPeriodosRow( _
                    ByVal fecha_ord As Date,  _
                    ByVal anio As Integer,  _
                    ByVal mes As String,  _
                    ByVal lin_cod As String,  _
                    ByVal linea As String,  _
                    ByVal producto As String,  _
                    ByVal item_id As String,  _
                    ByVal item As String,  _
                    ByVal pais As String,  _
                    ByVal _region As String,  _
                    ByVal provincia As String,  _
                    ByVal ciudad As String,  _
                    ByVal pobl_cod As String,  _
                    ByVal poblacion As String,  _
                    ByVal cod_clidistrib As String,  _
                    ByVal cliente As String,  _
                    ByVal grupo_cliente As String,  _
                    ByVal categoria_cliente As String,  _
                    ByVal valor_venta As Decimal,  _
                    ByVal valor_venta_neto As Decimal,  _
                    ByVal valor_plan As Decimal,  _
                    ByVal valor_descuento As Decimal,  _
                    ByVal valor_venta_anterior As Decimal,  _
                    ByVal valor_venta_neto_anterior As Decimal,  _
                    ByVal valor_plan_anterior As Decimal,  _
                    ByVal valor_descuento_anterior As Decimal,  _
                    ByVal valor_venta_mtd As Decimal,  _
                    ByVal valor_venta_neto_mtd As Decimal,  _
                    ByVal unidades_mtd As Decimal,  _
                    ByVal valor_plan_mtd As Decimal,  _
                    ByVal valor_descuento_mtd As Decimal,  _
                    ByVal valor_venta_mtd_anterior As Decimal,  _
                    ByVal valor_venta_neto_mtd_anterior As Decimal,  _
                    ByVal valor_plan_mtd_anterior As Decimal,  _
                    ByVal valor_descuento_mtd_anterior As Decimal,  _
                    ByVal valor_venta_anio_actual As Decimal,  _
                    ByVal valor_venta_neto_anio_actual As Decimal,  _
                    ByVal valor_plan_anio_actual As Decimal,  _
                    ByVal valor_descuento_anio_actual As Decimal,  _
                    ByVal periodo As String,  _
                    ByVal unidades_plan_mtd As Decimal,  _
                    ByVal unidades_mtd_anterior As Decimal,  _
                    ByVal unidades As Decimal,  _
                    ByVal unidades_plan As Decimal,  _
                    ByVal unidades_anterior As Decimal,  _
                    ByVal unidades_plan_anio_actual As Decimal) As SP_GetFactReporteSELLINPeriodosRow
            Dim rowSP_GetFactReporteSELLINPeriodosRow As SP_GetFactReporteSELLINPeriodosRow = CType(Me.NewRow,SP_GetFactReporteSELLINPeriodosRow)
            Dim columnValuesArray() As Object = New Object() {fecha_ord, anio, mes, lin_cod, linea, producto, item_id, item, pais, _region, provincia, ciudad, pobl_cod, poblacion, cod_clidistrib, cliente, grupo_cliente, categoria_cliente, valor_venta, valor_venta_neto, valor_plan, valor_descuento, valor_venta_anterior, valor_venta_neto_anterior, valor_plan_anterior, valor_descuento_anterior, valor_venta_mtd, valor_venta_neto_mtd, unidades_mtd, valor_plan_mtd, valor_descuento_mtd, valor_venta_mtd_anterior, valor_venta_neto_mtd_anterior, valor_plan_mtd_anterior, valor_descuento_mtd_anterior, valor_venta_anio_actual, valor_venta_neto_anio_actual, valor_plan_anio_actual, valor_descuento_anio_actual, periodo, unidades_plan_mtd, unidades_mtd_anterior, unidades, unidades_plan, unidades_anterior, unidades_plan_anio_actual}
            rowSP_GetFactReporteSELLINPeriodosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSP_GetFactReporteSELLINPeriodosRow)
            Return rowSP_GetFactReporteSELLINPeriodosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SP_GetFactReporteSELLINPeriodosDataTable = CType(MyBase.Clone,SP_GetFactReporteSELLINPeriodosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SP_GetFactReporteSELLINPeriodosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnfecha_ord = MyBase.Columns("fecha_ord")
            Me.columnanio = MyBase.Columns("anio")
            Me.columnmes = MyBase.Columns("mes")
            Me.columnlin_cod = MyBase.Columns("lin_cod")
            Me.columnlinea = MyBase.Columns("linea")
            Me.columnproducto = MyBase.Columns("producto")
            Me.columnitem_id = MyBase.Columns("item_id")
            Me.columnitem = MyBase.Columns("item")
            Me.columnpais = MyBase.Columns("pais")
            Me.columnregion = MyBase.Columns("region")
            Me.columnprovincia = MyBase.Columns("provincia")
            Me.columnciudad = MyBase.Columns("ciudad")
            Me.columnpobl_cod = MyBase.Columns("pobl_cod")
            Me.columnpoblacion = MyBase.Columns("poblacion")
            Me.columncod_clidistrib = MyBase.Columns("cod_clidistrib")
            Me.columncliente = MyBase.Columns("cliente")
            Me.columngrupo_cliente = MyBase.Columns("grupo_cliente")
            Me.columncategoria_cliente = MyBase.Columns("categoria_cliente")
            Me.columnvalor_venta = MyBase.Columns("valor_venta")
            Me.columnvalor_venta_neto = MyBase.Columns("valor_venta_neto")
            Me.columnvalor_plan = MyBase.Columns("valor_plan")
            Me.columnvalor_descuento = MyBase.Columns("valor_descuento")
            Me.columnvalor_venta_anterior = MyBase.Columns("valor_venta_anterior")
            Me.columnvalor_venta_neto_anterior = MyBase.Columns("valor_venta_neto_anterior")
            Me.columnvalor_plan_anterior = MyBase.Columns("valor_plan_anterior")
            Me.columnvalor_descuento_anterior = MyBase.Columns("valor_descuento_anterior")
            Me.columnvalor_venta_mtd = MyBase.Columns("valor_venta_mtd")
            Me.columnvalor_venta_neto_mtd = MyBase.Columns("valor_venta_neto_mtd")
            Me.columnunidades_mtd = MyBase.Columns("unidades_mtd")
            Me.columnvalor_plan_mtd = MyBase.Columns("valor_plan_mtd")
            Me.columnvalor_descuento_mtd = MyBase.Columns("valor_descuento_mtd")
            Me.columnvalor_venta_mtd_anterior = MyBase.Columns("valor_venta_mtd_anterior")
            Me.columnvalor_venta_neto_mtd_anterior = MyBase.Columns("valor_venta_neto_mtd_anterior")
            Me.columnvalor_plan_mtd_anterior = MyBase.Columns("valor_plan_mtd_anterior")
            Me.columnvalor_descuento_mtd_anterior = MyBase.Columns("valor_descuento_mtd_anterior")
            Me.columnvalor_venta_anio_actual = MyBase.Columns("valor_venta_anio_actual")
            Me.columnvalor_venta_neto_anio_actual = MyBase.Columns("valor_venta_neto_anio_actual")
            Me.columnvalor_plan_anio_actual = MyBase.Columns("valor_plan_anio_actual")
            Me.columnvalor_descuento_anio_actual = MyBase.Columns("valor_descuento_anio_actual")
            Me.columnperiodo = MyBase.Columns("periodo")
            Me.columnunidades_plan_mtd = MyBase.Columns("unidades_plan_mtd")
            Me.columnunidades_mtd_anterior = MyBase.Columns("unidades_mtd_anterior")
            Me.columnunidades = MyBase.Columns("unidades")
            Me.columnunidades_plan = MyBase.Columns("unidades_plan")
            Me.columnunidades_anterior = MyBase.Columns("unidades_anterior")
            Me.columnunidades_plan_anio_actual = MyBase.Columns("unidades_plan_anio_actual")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnfecha_ord = New Global.System.Data.DataColumn("fecha_ord", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_ord)
            Me.columnanio = New Global.System.Data.DataColumn("anio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanio)
            Me.columnmes = New Global.System.Data.DataColumn("mes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmes)
            Me.columnlin_cod = New Global.System.Data.DataColumn("lin_cod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlin_cod)
            Me.columnlinea = New Global.System.Data.DataColumn("linea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlinea)
            Me.columnproducto = New Global.System.Data.DataColumn("producto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproducto)
            Me.columnitem_id = New Global.System.Data.DataColumn("item_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitem_id)
            Me.columnitem = New Global.System.Data.DataColumn("item", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitem)
            Me.columnpais = New Global.System.Data.DataColumn("pais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpais)
            Me.columnregion = New Global.System.Data.DataColumn("region", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnregion.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "regionColumn")
            Me.columnregion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnregion")
            Me.columnregion.ExtendedProperties.Add("Generator_UserColumnName", "region")
            MyBase.Columns.Add(Me.columnregion)
            Me.columnprovincia = New Global.System.Data.DataColumn("provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprovincia)
            Me.columnciudad = New Global.System.Data.DataColumn("ciudad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnciudad)
            Me.columnpobl_cod = New Global.System.Data.DataColumn("pobl_cod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpobl_cod)
            Me.columnpoblacion = New Global.System.Data.DataColumn("poblacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpoblacion)
            Me.columncod_clidistrib = New Global.System.Data.DataColumn("cod_clidistrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_clidistrib)
            Me.columncliente = New Global.System.Data.DataColumn("cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliente)
            Me.columngrupo_cliente = New Global.System.Data.DataColumn("grupo_cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrupo_cliente)
            Me.columncategoria_cliente = New Global.System.Data.DataColumn("categoria_cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncategoria_cliente)
            Me.columnvalor_venta = New Global.System.Data.DataColumn("valor_venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_venta)
            Me.columnvalor_venta_neto = New Global.System.Data.DataColumn("valor_venta_neto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_venta_neto)
            Me.columnvalor_plan = New Global.System.Data.DataColumn("valor_plan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_plan)
            Me.columnvalor_descuento = New Global.System.Data.DataColumn("valor_descuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_descuento)
            Me.columnvalor_venta_anterior = New Global.System.Data.DataColumn("valor_venta_anterior", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_venta_anterior)
            Me.columnvalor_venta_neto_anterior = New Global.System.Data.DataColumn("valor_venta_neto_anterior", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_venta_neto_anterior)
            Me.columnvalor_plan_anterior = New Global.System.Data.DataColumn("valor_plan_anterior", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_plan_anterior)
            Me.columnvalor_descuento_anterior = New Global.System.Data.DataColumn("valor_descuento_anterior", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_descuento_anterior)
            Me.columnvalor_venta_mtd = New Global.System.Data.DataColumn("valor_venta_mtd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_venta_mtd)
            Me.columnvalor_venta_neto_mtd = New Global.System.Data.DataColumn("valor_venta_neto_mtd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_venta_neto_mtd)
            Me.columnunidades_mtd = New Global.System.Data.DataColumn("unidades_mtd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunidades_mtd)
            Me.columnvalor_plan_mtd = New Global.System.Data.DataColumn("valor_plan_mtd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_plan_mtd)
            Me.columnvalor_descuento_mtd = New Global.System.Data.DataColumn("valor_descuento_mtd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_descuento_mtd)
            Me.columnvalor_venta_mtd_anterior = New Global.System.Data.DataColumn("valor_venta_mtd_anterior", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_venta_mtd_anterior)
            Me.columnvalor_venta_neto_mtd_anterior = New Global.System.Data.DataColumn("valor_venta_neto_mtd_anterior", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_venta_neto_mtd_anterior)
            Me.columnvalor_plan_mtd_anterior = New Global.System.Data.DataColumn("valor_plan_mtd_anterior", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_plan_mtd_anterior)
            Me.columnvalor_descuento_mtd_anterior = New Global.System.Data.DataColumn("valor_descuento_mtd_anterior", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_descuento_mtd_anterior)
            Me.columnvalor_venta_anio_actual = New Global.System.Data.DataColumn("valor_venta_anio_actual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_venta_anio_actual)
            Me.columnvalor_venta_neto_anio_actual = New Global.System.Data.DataColumn("valor_venta_neto_anio_actual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_venta_neto_anio_actual)
            Me.columnvalor_plan_anio_actual = New Global.System.Data.DataColumn("valor_plan_anio_actual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_plan_anio_actual)
            Me.columnvalor_descuento_anio_actual = New Global.System.Data.DataColumn("valor_descuento_anio_actual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_descuento_anio_actual)
            Me.columnperiodo = New Global.System.Data.DataColumn("periodo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperiodo)
            Me.columnunidades_plan_mtd = New Global.System.Data.DataColumn("unidades_plan_mtd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunidades_plan_mtd)
            Me.columnunidades_mtd_anterior = New Global.System.Data.DataColumn("unidades_mtd_anterior", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunidades_mtd_anterior)
            Me.columnunidades = New Global.System.Data.DataColumn("unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunidades)
            Me.columnunidades_plan = New Global.System.Data.DataColumn("unidades_plan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunidades_plan)
            Me.columnunidades_anterior = New Global.System.Data.DataColumn("unidades_anterior", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunidades_anterior)
            Me.columnunidades_plan_anio_actual = New Global.System.Data.DataColumn("unidades_plan_anio_actual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunidades_plan_anio_actual)
            Me.columnfecha_ord.AllowDBNull = false
            Me.columnanio.AllowDBNull = false
            Me.columnmes.AllowDBNull = false
            Me.columnmes.MaxLength = 10
            Me.columnlin_cod.AllowDBNull = false
            Me.columnlin_cod.MaxLength = 5
            Me.columnlinea.AllowDBNull = false
            Me.columnlinea.MaxLength = 30
            Me.columnproducto.AllowDBNull = false
            Me.columnproducto.MaxLength = 100
            Me.columnitem_id.AllowDBNull = false
            Me.columnitem_id.MaxLength = 20
            Me.columnitem.AllowDBNull = false
            Me.columnitem.MaxLength = 100
            Me.columnpais.AllowDBNull = false
            Me.columnpais.MaxLength = 20
            Me.columnregion.AllowDBNull = false
            Me.columnregion.MaxLength = 20
            Me.columnprovincia.AllowDBNull = false
            Me.columnprovincia.MaxLength = 40
            Me.columnciudad.AllowDBNull = false
            Me.columnciudad.MaxLength = 30
            Me.columnpobl_cod.AllowDBNull = false
            Me.columnpobl_cod.MaxLength = 12
            Me.columnpoblacion.AllowDBNull = false
            Me.columnpoblacion.MaxLength = 40
            Me.columncod_clidistrib.AllowDBNull = false
            Me.columncod_clidistrib.MaxLength = 20
            Me.columncliente.AllowDBNull = false
            Me.columncliente.MaxLength = 80
            Me.columngrupo_cliente.MaxLength = 25
            Me.columncategoria_cliente.MaxLength = 25
            Me.columnvalor_venta.ReadOnly = true
            Me.columnvalor_venta_neto.ReadOnly = true
            Me.columnvalor_plan.ReadOnly = true
            Me.columnvalor_descuento.ReadOnly = true
            Me.columnvalor_venta_anterior.ReadOnly = true
            Me.columnvalor_venta_neto_anterior.ReadOnly = true
            Me.columnvalor_plan_anterior.ReadOnly = true
            Me.columnvalor_descuento_anterior.ReadOnly = true
            Me.columnvalor_venta_mtd.ReadOnly = true
            Me.columnvalor_venta_neto_mtd.ReadOnly = true
            Me.columnunidades_mtd.ReadOnly = true
            Me.columnvalor_plan_mtd.ReadOnly = true
            Me.columnvalor_descuento_mtd.ReadOnly = true
            Me.columnvalor_venta_mtd_anterior.ReadOnly = true
            Me.columnvalor_venta_neto_mtd_anterior.ReadOnly = true
            Me.columnvalor_plan_mtd_anterior.ReadOnly = true
            Me.columnvalor_descuento_mtd_anterior.ReadOnly = true
            Me.columnvalor_venta_anio_actual.ReadOnly = true
            Me.columnvalor_venta_neto_anio_actual.ReadOnly = true
            Me.columnvalor_plan_anio_actual.ReadOnly = true
            Me.columnvalor_descuento_anio_actual.ReadOnly = true
            Me.columnperiodo.ReadOnly = true
            Me.columnperiodo.MaxLength = 3
            Me.columnunidades_plan_mtd.ReadOnly = true
            Me.columnunidades_mtd_anterior.ReadOnly = true
            Me.columnunidades.ReadOnly = true
            Me.columnunidades_plan.ReadOnly = true
            Me.columnunidades_anterior.ReadOnly = true
            Me.columnunidades_plan_anio_actual.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSP_GetFactReporteSELLINPeriodosRow() As SP_GetFactReporteSELLINPeriodosRow
            Return CType(Me.NewRow,SP_GetFactReporteSELLINPeriodosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SP_GetFactReporteSELLINPeriodosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SP_GetFactReporteSELLINPeriodosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SP_GetFactReporteSELLINPeriodosRowChangedEvent) Is Nothing) Then
                RaiseEvent SP_GetFactReporteSELLINPeriodosRowChanged(Me, New SP_GetFactReporteSELLINPeriodosRowChangeEvent(CType(e.Row,SP_GetFactReporteSELLINPeriodosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SP_GetFactReporteSELLINPeriodosRowChangingEvent) Is Nothing) Then
                RaiseEvent SP_GetFactReporteSELLINPeriodosRowChanging(Me, New SP_GetFactReporteSELLINPeriodosRowChangeEvent(CType(e.Row,SP_GetFactReporteSELLINPeriodosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SP_GetFactReporteSELLINPeriodosRowDeletedEvent) Is Nothing) Then
                RaiseEvent SP_GetFactReporteSELLINPeriodosRowDeleted(Me, New SP_GetFactReporteSELLINPeriodosRowChangeEvent(CType(e.Row,SP_GetFactReporteSELLINPeriodosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SP_GetFactReporteSELLINPeriodosRowDeletingEvent) Is Nothing) Then
                RaiseEvent SP_GetFactReporteSELLINPeriodosRowDeleting(Me, New SP_GetFactReporteSELLINPeriodosRowChangeEvent(CType(e.Row,SP_GetFactReporteSELLINPeriodosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSP_GetFactReporteSELLINPeriodosRow(ByVal row As SP_GetFactReporteSELLINPeriodosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_SP_GetFactReporteSELLINPeriodos = New DS_SP_GetFactReporteSELLINPeriodos()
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
            attribute2.FixedValue = "SP_GetFactReporteSELLINPeriodosDataTable"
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
    Partial Public Class SP_GetFactReporteSELLINPeriodosRow
        Inherits Global.System.Data.DataRow
        
        Private tableSP_GetFactReporteSELLINPeriodos As SP_GetFactReporteSELLINPeriodosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSP_GetFactReporteSELLINPeriodos = CType(Me.Table,SP_GetFactReporteSELLINPeriodosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fecha_ord() As Date
            Get
                Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.fecha_ordColumn),Date)
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.fecha_ordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property anio() As Integer
            Get
                Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.anioColumn),Integer)
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.anioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mes() As String
            Get
                Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.mesColumn),String)
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.mesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lin_cod() As String
            Get
                Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.lin_codColumn),String)
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.lin_codColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property linea() As String
            Get
                Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.lineaColumn),String)
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.lineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property producto() As String
            Get
                Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.productoColumn),String)
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.productoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property item_id() As String
            Get
                Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.item_idColumn),String)
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.item_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property item() As String
            Get
                Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.itemColumn),String)
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.itemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pais() As String
            Get
                Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.paisColumn),String)
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.paisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _region() As String
            Get
                Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.regionColumn),String)
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.regionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property provincia() As String
            Get
                Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.provinciaColumn),String)
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.provinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ciudad() As String
            Get
                Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.ciudadColumn),String)
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.ciudadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pobl_cod() As String
            Get
                Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.pobl_codColumn),String)
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.pobl_codColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property poblacion() As String
            Get
                Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.poblacionColumn),String)
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.poblacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_clidistrib() As String
            Get
                Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.cod_clidistribColumn),String)
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.cod_clidistribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cliente() As String
            Get
                Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.clienteColumn),String)
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.clienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grupo_cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.grupo_clienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'grupo_cliente' de la tabla 'SP_GetFactReporteSELLINPeriodos' es" & _
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.grupo_clienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property categoria_cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.categoria_clienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'categoria_cliente' de la tabla 'SP_GetFactReporteSELLINPeri" & _
                            "odos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.categoria_clienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_ventaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valor_venta' de la tabla 'SP_GetFactReporteSELLINPeriodos' es" & _
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_ventaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_venta_neto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_netoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valor_venta_neto' de la tabla 'SP_GetFactReporteSELLINPeriod" & _
                            "os' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_netoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_plan() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_planColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valor_plan' de la tabla 'SP_GetFactReporteSELLINPeriodos' es " & _
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_planColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_descuento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_descuentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valor_descuento' de la tabla 'SP_GetFactReporteSELLINPeriodos" & _
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_descuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_venta_anterior() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_anteriorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valor_venta_anterior' de la tabla 'SP_GetFactReporteSELLINP" & _
                            "eriodos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_anteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_venta_neto_anterior() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_neto_anteriorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valor_venta_neto_anterior' de la tabla 'SP_GetFactReporteSE" & _
                            "LLINPeriodos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_neto_anteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_plan_anterior() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_plan_anteriorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valor_plan_anterior' de la tabla 'SP_GetFactReporteSELLINPe" & _
                            "riodos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_plan_anteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_descuento_anterior() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_descuento_anteriorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valor_descuento_anterior' de la tabla 'SP_GetFactReporteSELL" & _
                            "INPeriodos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_descuento_anteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_venta_mtd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_mtdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valor_venta_mtd' de la tabla 'SP_GetFactReporteSELLINPeriodo" & _
                            "s' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_mtdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_venta_neto_mtd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_neto_mtdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valor_venta_neto_mtd' de la tabla 'SP_GetFactReporteSELLINPe" & _
                            "riodos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_neto_mtdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property unidades_mtd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.unidades_mtdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'unidades_mtd' de la tabla 'SP_GetFactReporteSELLINPeriodos'" & _
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.unidades_mtdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_plan_mtd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_plan_mtdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valor_plan_mtd' de la tabla 'SP_GetFactReporteSELLINPeriodos'" & _
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_plan_mtdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_descuento_mtd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_descuento_mtdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valor_descuento_mtd' de la tabla 'SP_GetFactReporteSELLINPeri" & _
                            "odos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_descuento_mtdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_venta_mtd_anterior() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_mtd_anteriorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valor_venta_mtd_anterior' de la tabla 'SP_GetFactReporteSELLI" & _
                            "NPeriodos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_mtd_anteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_venta_neto_mtd_anterior() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_neto_mtd_anteriorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valor_venta_neto_mtd_anterior' de la tabla 'SP_GetFactReporte" & _
                            "SELLINPeriodos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_neto_mtd_anteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_plan_mtd_anterior() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_plan_mtd_anteriorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valor_plan_mtd_anterior' de la tabla 'SP_GetFactReporteSELLIN" & _
                            "Periodos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_plan_mtd_anteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_descuento_mtd_anterior() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_descuento_mtd_anteriorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valor_descuento_mtd_anterior' de la tabla 'SP_GetFactReporteS" & _
                            "ELLINPeriodos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_descuento_mtd_anteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_venta_anio_actual() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_anio_actualColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valor_venta_anio_actual' de la tabla 'SP_GetFactReporteSELLINP" & _
                            "eriodos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_anio_actualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_venta_neto_anio_actual() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_neto_anio_actualColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valor_venta_neto_anio_actual' de la tabla 'SP_GetFactReporteSE" & _
                            "LLINPeriodos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_neto_anio_actualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_plan_anio_actual() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_plan_anio_actualColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valor_plan_anio_actual' de la tabla 'SP_GetFactReporteSELLINPe" & _
                            "riodos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_plan_anio_actualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_descuento_anio_actual() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_descuento_anio_actualColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valor_descuento_anio_actual' de la tabla 'SP_GetFactReporteSE" & _
                            "LLINPeriodos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_descuento_anio_actualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property periodo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.periodoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'periodo' de la tabla 'SP_GetFactReporteSELLINPeriodos' es D" & _
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.periodoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property unidades_plan_mtd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.unidades_plan_mtdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'unidades_plan_mtd' de la tabla 'SP_GetFactReporteSELLINPerio" & _
                            "dos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.unidades_plan_mtdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property unidades_mtd_anterior() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.unidades_mtd_anteriorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'unidades_mtd_anterior' de la tabla 'SP_GetFactReporteSELLIN" & _
                            "Periodos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.unidades_mtd_anteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.unidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'unidades' de la tabla 'SP_GetFactReporteSELLINPeriodos' es " & _
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.unidadesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property unidades_plan() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.unidades_planColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'unidades_plan' de la tabla 'SP_GetFactReporteSELLINPeriodos'" & _
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.unidades_planColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property unidades_anterior() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.unidades_anteriorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'unidades_anterior' de la tabla 'SP_GetFactReporteSELLINPeri" & _
                            "odos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.unidades_anteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property unidades_plan_anio_actual() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactReporteSELLINPeriodos.unidades_plan_anio_actualColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'unidades_plan_anio_actual' de la tabla 'SP_GetFactReporteSE" & _
                            "LLINPeriodos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactReporteSELLINPeriodos.unidades_plan_anio_actualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isgrupo_clienteNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.grupo_clienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setgrupo_clienteNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.grupo_clienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscategoria_clienteNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.categoria_clienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcategoria_clienteNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.categoria_clienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_ventaNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.valor_ventaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_ventaNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_ventaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_venta_netoNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_netoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_venta_netoNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_netoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_planNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.valor_planColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_planNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_planColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_descuentoNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.valor_descuentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_descuentoNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_descuentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_venta_anteriorNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_anteriorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_venta_anteriorNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_anteriorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_venta_neto_anteriorNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_neto_anteriorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_venta_neto_anteriorNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_neto_anteriorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_plan_anteriorNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.valor_plan_anteriorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_plan_anteriorNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_plan_anteriorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_descuento_anteriorNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.valor_descuento_anteriorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_descuento_anteriorNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_descuento_anteriorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_venta_mtdNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_mtdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_venta_mtdNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_mtdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_venta_neto_mtdNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_neto_mtdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_venta_neto_mtdNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_neto_mtdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isunidades_mtdNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.unidades_mtdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setunidades_mtdNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.unidades_mtdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_plan_mtdNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.valor_plan_mtdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_plan_mtdNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_plan_mtdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_descuento_mtdNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.valor_descuento_mtdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_descuento_mtdNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_descuento_mtdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_venta_mtd_anteriorNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_mtd_anteriorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_venta_mtd_anteriorNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_mtd_anteriorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_venta_neto_mtd_anteriorNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_neto_mtd_anteriorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_venta_neto_mtd_anteriorNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_neto_mtd_anteriorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_plan_mtd_anteriorNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.valor_plan_mtd_anteriorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_plan_mtd_anteriorNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_plan_mtd_anteriorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_descuento_mtd_anteriorNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.valor_descuento_mtd_anteriorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_descuento_mtd_anteriorNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_descuento_mtd_anteriorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_venta_anio_actualNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_anio_actualColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_venta_anio_actualNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_anio_actualColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_venta_neto_anio_actualNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_neto_anio_actualColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_venta_neto_anio_actualNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_venta_neto_anio_actualColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_plan_anio_actualNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.valor_plan_anio_actualColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_plan_anio_actualNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_plan_anio_actualColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvalor_descuento_anio_actualNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.valor_descuento_anio_actualColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvalor_descuento_anio_actualNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.valor_descuento_anio_actualColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsperiodoNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.periodoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetperiodoNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.periodoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isunidades_plan_mtdNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.unidades_plan_mtdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setunidades_plan_mtdNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.unidades_plan_mtdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isunidades_mtd_anteriorNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.unidades_mtd_anteriorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setunidades_mtd_anteriorNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.unidades_mtd_anteriorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsunidadesNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.unidadesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetunidadesNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.unidadesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isunidades_planNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.unidades_planColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setunidades_planNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.unidades_planColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isunidades_anteriorNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.unidades_anteriorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setunidades_anteriorNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.unidades_anteriorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isunidades_plan_anio_actualNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactReporteSELLINPeriodos.unidades_plan_anio_actualColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setunidades_plan_anio_actualNull()
            Me(Me.tableSP_GetFactReporteSELLINPeriodos.unidades_plan_anio_actualColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class SP_GetFactReporteSELLINPeriodosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SP_GetFactReporteSELLINPeriodosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As SP_GetFactReporteSELLINPeriodosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As SP_GetFactReporteSELLINPeriodosRow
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
