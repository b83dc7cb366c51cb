'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_SP_GetFactP360MIX"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DS_SP_GetFactP360MIX
    Inherits Global.System.Data.DataSet
    
    Private tableSP_GetFactP360MIX As SP_GetFactP360MIXDataTable
    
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
            If (Not (ds.Tables("SP_GetFactP360MIX")) Is Nothing) Then
                MyBase.Tables.Add(New SP_GetFactP360MIXDataTable(ds.Tables("SP_GetFactP360MIX")))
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
    Public ReadOnly Property SP_GetFactP360MIX() As SP_GetFactP360MIXDataTable
        Get
            Return Me.tableSP_GetFactP360MIX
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
        Dim cln As DS_SP_GetFactP360MIX = CType(MyBase.Clone,DS_SP_GetFactP360MIX)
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
            If (Not (ds.Tables("SP_GetFactP360MIX")) Is Nothing) Then
                MyBase.Tables.Add(New SP_GetFactP360MIXDataTable(ds.Tables("SP_GetFactP360MIX")))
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
        Me.tableSP_GetFactP360MIX = CType(MyBase.Tables("SP_GetFactP360MIX"),SP_GetFactP360MIXDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSP_GetFactP360MIX) Is Nothing) Then
                Me.tableSP_GetFactP360MIX.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_SP_GetFactP360MIX"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_SP_GetFactP360MIX.xsd"
        Me.EnforceConstraints = false
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSP_GetFactP360MIX = New SP_GetFactP360MIXDataTable()
        MyBase.Tables.Add(Me.tableSP_GetFactP360MIX)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSP_GetFactP360MIX() As Boolean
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
        Dim ds As DS_SP_GetFactP360MIX = New DS_SP_GetFactP360MIX()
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
    Public Delegate Sub SP_GetFactP360MIXRowChangeEventHandler(ByVal sender As Object, ByVal e As SP_GetFactP360MIXRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class SP_GetFactP360MIXDataTable
        Inherits Global.System.Data.TypedTableBase(Of SP_GetFactP360MIXRow)
        
        Private columnfuente As Global.System.Data.DataColumn
        
        Private columnfecha_ord As Global.System.Data.DataColumn
        
        Private columnanio As Global.System.Data.DataColumn
        
        Private columnmes As Global.System.Data.DataColumn
        
        Private columncod_linea As Global.System.Data.DataColumn
        
        Private columnproducto As Global.System.Data.DataColumn
        
        Private columncod_colab As Global.System.Data.DataColumn
        
        Private columncod_seg As Global.System.Data.DataColumn
        
        Private columnlaboratorio As Global.System.Data.DataColumn
        
        Private columnlinea As Global.System.Data.DataColumn
        
        Private columncolaborador As Global.System.Data.DataColumn
        
        Private columnsupervisor As Global.System.Data.DataColumn
        
        Private columnsegmento As Global.System.Data.DataColumn
        
        Private columnregion As Global.System.Data.DataColumn
        
        Private columnauditventas_lab_act_unidades As Global.System.Data.DataColumn
        
        Private columnauditventas_mdo_act_unidades As Global.System.Data.DataColumn
        
        Private columnauditventas_lab_ant_unidades As Global.System.Data.DataColumn
        
        Private columnauditventas_mdo_ant_unidades As Global.System.Data.DataColumn
        
        Private columnauditventas_lab_act_valores As Global.System.Data.DataColumn
        
        Private columnauditventas_mdo_act_valores As Global.System.Data.DataColumn
        
        Private columnauditventas_lab_ant_valores As Global.System.Data.DataColumn
        
        Private columnauditventas_mdo_ant_valores As Global.System.Data.DataColumn
        
        Private columnauditrx_lab_act_unidades As Global.System.Data.DataColumn
        
        Private columnauditrx_mdo_act_unidades As Global.System.Data.DataColumn
        
        Private columnauditrx_lab_ant_unidades As Global.System.Data.DataColumn
        
        Private columnauditrx_mdo_ant_unidades As Global.System.Data.DataColumn
        
        Private columnsellin_vta_act_unidades As Global.System.Data.DataColumn
        
        Private columnsellin_plan_act_unidades As Global.System.Data.DataColumn
        
        Private columnsellin_vta_ant_unidades As Global.System.Data.DataColumn
        
        Private columnsellin_plan_ant_unidades As Global.System.Data.DataColumn
        
        Private columnsellin_vta_act_valores As Global.System.Data.DataColumn
        
        Private columnsellin_plan_act_valores As Global.System.Data.DataColumn
        
        Private columnsellin_vta_ant_valores As Global.System.Data.DataColumn
        
        Private columnsellin_plan_ant_valores As Global.System.Data.DataColumn
        
        Private columnsellout_rot_act_unidades As Global.System.Data.DataColumn
        
        Private columnsellout_plan_act_unidades As Global.System.Data.DataColumn
        
        Private columnsellout_rot_ant_unidades As Global.System.Data.DataColumn
        
        Private columnsellout_plan_ant_unidades As Global.System.Data.DataColumn
        
        Private columnsellout_rot_act_valores As Global.System.Data.DataColumn
        
        Private columnsellout_plan_act_valores As Global.System.Data.DataColumn
        
        Private columnsellout_rot_ant_valores As Global.System.Data.DataColumn
        
        Private columnsellout_plan_ant_valores As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SP_GetFactP360MIX"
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
        Public ReadOnly Property fuenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfuente
            End Get
        End Property
        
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
        Public ReadOnly Property cod_lineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_linea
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
        Public ReadOnly Property cod_colabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_colab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_segColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_seg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property laboratorioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlaboratorio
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
        Public ReadOnly Property colaboradorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolaborador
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
        Public ReadOnly Property segmentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsegmento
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
        Public ReadOnly Property auditventas_lab_act_unidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauditventas_lab_act_unidades
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property auditventas_mdo_act_unidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauditventas_mdo_act_unidades
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property auditventas_lab_ant_unidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauditventas_lab_ant_unidades
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property auditventas_mdo_ant_unidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauditventas_mdo_ant_unidades
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property auditventas_lab_act_valoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauditventas_lab_act_valores
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property auditventas_mdo_act_valoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauditventas_mdo_act_valores
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property auditventas_lab_ant_valoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauditventas_lab_ant_valores
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property auditventas_mdo_ant_valoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauditventas_mdo_ant_valores
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property auditrx_lab_act_unidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauditrx_lab_act_unidades
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property auditrx_mdo_act_unidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauditrx_mdo_act_unidades
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property auditrx_lab_ant_unidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauditrx_lab_ant_unidades
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property auditrx_mdo_ant_unidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauditrx_mdo_ant_unidades
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sellin_vta_act_unidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsellin_vta_act_unidades
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sellin_plan_act_unidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsellin_plan_act_unidades
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sellin_vta_ant_unidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsellin_vta_ant_unidades
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sellin_plan_ant_unidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsellin_plan_ant_unidades
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sellin_vta_act_valoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsellin_vta_act_valores
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sellin_plan_act_valoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsellin_plan_act_valores
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sellin_vta_ant_valoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsellin_vta_ant_valores
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sellin_plan_ant_valoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsellin_plan_ant_valores
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sellout_rot_act_unidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsellout_rot_act_unidades
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sellout_plan_act_unidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsellout_plan_act_unidades
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sellout_rot_ant_unidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsellout_rot_ant_unidades
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sellout_plan_ant_unidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsellout_plan_ant_unidades
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sellout_rot_act_valoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsellout_rot_act_valores
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sellout_plan_act_valoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsellout_plan_act_valores
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sellout_rot_ant_valoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsellout_rot_ant_valores
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sellout_plan_ant_valoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsellout_plan_ant_valores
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SP_GetFactP360MIXRow
            Get
                Return CType(Me.Rows(index),SP_GetFactP360MIXRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SP_GetFactP360MIXRowChanging As SP_GetFactP360MIXRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SP_GetFactP360MIXRowChanged As SP_GetFactP360MIXRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SP_GetFactP360MIXRowDeleting As SP_GetFactP360MIXRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SP_GetFactP360MIXRowDeleted As SP_GetFactP360MIXRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSP_GetFactP360MIXRow(ByVal row As SP_GetFactP360MIXRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSP_GetFactP360MIXRow( _
                    ByVal fuente As String,  _
                    ByVal fecha_ord As Date,  _
                    ByVal anio As Integer,  _
                    ByVal mes As String,  _
                    ByVal cod_linea As String,  _
                    ByVal producto As String,  _
                    ByVal cod_colab As String,  _
                    ByVal cod_seg As String,  _
                    ByVal laboratorio As String,  _
                    ByVal linea As String,  _
                    ByVal colaborador As String,  _
                    ByVal supervisor As String,  _
                    ByVal segmento As String,  _
                    ByVal _region As String,  _
                    ByVal auditventas_lab_act_unidades As Decimal,  _
                    ByVal auditventas_mdo_act_unidades As Decimal,  _
                    ByVal auditventas_lab_ant_unidades As Decimal,  _
                    ByVal auditventas_mdo_ant_unidades As Decimal,  _
                    ByVal auditventas_lab_act_valores As Decimal,  _
                    ByVal auditventas_mdo_act_valores As Decimal,  _
                    ByVal auditventas_lab_ant_valores As Decimal,  _
                    ByVal auditventas_mdo_ant_valores As Decimal,  _
                    ByVal auditrx_lab_act_unidades As Decimal,  _
                    ByVal auditrx_mdo_act_unidades As Decimal,  _
                    ByVal auditrx_lab_ant_unidades As Decimal,  _
                    ByVal auditrx_mdo_ant_unidades As Decimal,  _
                    ByVal sellin_vta_act_unidades As Decimal,  _
                    ByVal sellin_plan_act_unidades As Decimal,  _
                    ByVal sellin_vta_ant_unidades As Decimal,  _
                    ByVal sellin_plan_ant_unidades As Decimal,  _
                    ByVal sellin_vta_act_valores As Decimal,  _
                    ByVal sellin_plan_act_valores As Decimal,  _
                    ByVal sellin_vta_ant_valores As Decimal,  _
                    ByVal sellin_plan_ant_valores As Decimal,  _
                    ByVal sellout_rot_act_unidades As Decimal,  _
                    ByVal sellout_plan_act_unidades As Decimal,  _
                    ByVal sellout_rot_ant_unidades As Decimal,  _
                    ByVal sellout_plan_ant_unidades As Decimal,  _
                    ByVal sellout_rot_act_valores As Decimal,  _
                    ByVal sellout_plan_act_valores As Decimal,  _
                    ByVal sellout_rot_ant_valores As Decimal,  _
                    ByVal sellout_plan_ant_valores As Decimal) As SP_GetFactP360MIXRow
            Dim rowSP_GetFactP360MIXRow As SP_GetFactP360MIXRow = CType(Me.NewRow,SP_GetFactP360MIXRow)
            Dim columnValuesArray() As Object = New Object() {fuente, fecha_ord, anio, mes, cod_linea, producto, cod_colab, cod_seg, laboratorio, linea, colaborador, supervisor, segmento, _region, auditventas_lab_act_unidades, auditventas_mdo_act_unidades, auditventas_lab_ant_unidades, auditventas_mdo_ant_unidades, auditventas_lab_act_valores, auditventas_mdo_act_valores, auditventas_lab_ant_valores, auditventas_mdo_ant_valores, auditrx_lab_act_unidades, auditrx_mdo_act_unidades, auditrx_lab_ant_unidades, auditrx_mdo_ant_unidades, sellin_vta_act_unidades, sellin_plan_act_unidades, sellin_vta_ant_unidades, sellin_plan_ant_unidades, sellin_vta_act_valores, sellin_plan_act_valores, sellin_vta_ant_valores, sellin_plan_ant_valores, sellout_rot_act_unidades, sellout_plan_act_unidades, sellout_rot_ant_unidades, sellout_plan_ant_unidades, sellout_rot_act_valores, sellout_plan_act_valores, sellout_rot_ant_valores, sellout_plan_ant_valores}
            rowSP_GetFactP360MIXRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSP_GetFactP360MIXRow)
            Return rowSP_GetFactP360MIXRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SP_GetFactP360MIXDataTable = CType(MyBase.Clone,SP_GetFactP360MIXDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SP_GetFactP360MIXDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnfuente = MyBase.Columns("fuente")
            Me.columnfecha_ord = MyBase.Columns("fecha_ord")
            Me.columnanio = MyBase.Columns("anio")
            Me.columnmes = MyBase.Columns("mes")
            Me.columncod_linea = MyBase.Columns("cod_linea")
            Me.columnproducto = MyBase.Columns("producto")
            Me.columncod_colab = MyBase.Columns("cod_colab")
            Me.columncod_seg = MyBase.Columns("cod_seg")
            Me.columnlaboratorio = MyBase.Columns("laboratorio")
            Me.columnlinea = MyBase.Columns("linea")
            Me.columncolaborador = MyBase.Columns("colaborador")
            Me.columnsupervisor = MyBase.Columns("supervisor")
            Me.columnsegmento = MyBase.Columns("segmento")
            Me.columnregion = MyBase.Columns("region")
            Me.columnauditventas_lab_act_unidades = MyBase.Columns("auditventas_lab_act_unidades")
            Me.columnauditventas_mdo_act_unidades = MyBase.Columns("auditventas_mdo_act_unidades")
            Me.columnauditventas_lab_ant_unidades = MyBase.Columns("auditventas_lab_ant_unidades")
            Me.columnauditventas_mdo_ant_unidades = MyBase.Columns("auditventas_mdo_ant_unidades")
            Me.columnauditventas_lab_act_valores = MyBase.Columns("auditventas_lab_act_valores")
            Me.columnauditventas_mdo_act_valores = MyBase.Columns("auditventas_mdo_act_valores")
            Me.columnauditventas_lab_ant_valores = MyBase.Columns("auditventas_lab_ant_valores")
            Me.columnauditventas_mdo_ant_valores = MyBase.Columns("auditventas_mdo_ant_valores")
            Me.columnauditrx_lab_act_unidades = MyBase.Columns("auditrx_lab_act_unidades")
            Me.columnauditrx_mdo_act_unidades = MyBase.Columns("auditrx_mdo_act_unidades")
            Me.columnauditrx_lab_ant_unidades = MyBase.Columns("auditrx_lab_ant_unidades")
            Me.columnauditrx_mdo_ant_unidades = MyBase.Columns("auditrx_mdo_ant_unidades")
            Me.columnsellin_vta_act_unidades = MyBase.Columns("sellin_vta_act_unidades")
            Me.columnsellin_plan_act_unidades = MyBase.Columns("sellin_plan_act_unidades")
            Me.columnsellin_vta_ant_unidades = MyBase.Columns("sellin_vta_ant_unidades")
            Me.columnsellin_plan_ant_unidades = MyBase.Columns("sellin_plan_ant_unidades")
            Me.columnsellin_vta_act_valores = MyBase.Columns("sellin_vta_act_valores")
            Me.columnsellin_plan_act_valores = MyBase.Columns("sellin_plan_act_valores")
            Me.columnsellin_vta_ant_valores = MyBase.Columns("sellin_vta_ant_valores")
            Me.columnsellin_plan_ant_valores = MyBase.Columns("sellin_plan_ant_valores")
            Me.columnsellout_rot_act_unidades = MyBase.Columns("sellout_rot_act_unidades")
            Me.columnsellout_plan_act_unidades = MyBase.Columns("sellout_plan_act_unidades")
            Me.columnsellout_rot_ant_unidades = MyBase.Columns("sellout_rot_ant_unidades")
            Me.columnsellout_plan_ant_unidades = MyBase.Columns("sellout_plan_ant_unidades")
            Me.columnsellout_rot_act_valores = MyBase.Columns("sellout_rot_act_valores")
            Me.columnsellout_plan_act_valores = MyBase.Columns("sellout_plan_act_valores")
            Me.columnsellout_rot_ant_valores = MyBase.Columns("sellout_rot_ant_valores")
            Me.columnsellout_plan_ant_valores = MyBase.Columns("sellout_plan_ant_valores")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnfuente = New Global.System.Data.DataColumn("fuente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfuente)
            Me.columnfecha_ord = New Global.System.Data.DataColumn("fecha_ord", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_ord)
            Me.columnanio = New Global.System.Data.DataColumn("anio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanio)
            Me.columnmes = New Global.System.Data.DataColumn("mes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmes)
            Me.columncod_linea = New Global.System.Data.DataColumn("cod_linea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_linea)
            Me.columnproducto = New Global.System.Data.DataColumn("producto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproducto)
            Me.columncod_colab = New Global.System.Data.DataColumn("cod_colab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_colab)
            Me.columncod_seg = New Global.System.Data.DataColumn("cod_seg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_seg)
            Me.columnlaboratorio = New Global.System.Data.DataColumn("laboratorio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlaboratorio)
            Me.columnlinea = New Global.System.Data.DataColumn("linea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlinea)
            Me.columncolaborador = New Global.System.Data.DataColumn("colaborador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolaborador)
            Me.columnsupervisor = New Global.System.Data.DataColumn("supervisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupervisor)
            Me.columnsegmento = New Global.System.Data.DataColumn("segmento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsegmento)
            Me.columnregion = New Global.System.Data.DataColumn("region", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnregion.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "regionColumn")
            Me.columnregion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnregion")
            Me.columnregion.ExtendedProperties.Add("Generator_UserColumnName", "region")
            MyBase.Columns.Add(Me.columnregion)
            Me.columnauditventas_lab_act_unidades = New Global.System.Data.DataColumn("auditventas_lab_act_unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauditventas_lab_act_unidades)
            Me.columnauditventas_mdo_act_unidades = New Global.System.Data.DataColumn("auditventas_mdo_act_unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauditventas_mdo_act_unidades)
            Me.columnauditventas_lab_ant_unidades = New Global.System.Data.DataColumn("auditventas_lab_ant_unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauditventas_lab_ant_unidades)
            Me.columnauditventas_mdo_ant_unidades = New Global.System.Data.DataColumn("auditventas_mdo_ant_unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauditventas_mdo_ant_unidades)
            Me.columnauditventas_lab_act_valores = New Global.System.Data.DataColumn("auditventas_lab_act_valores", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauditventas_lab_act_valores)
            Me.columnauditventas_mdo_act_valores = New Global.System.Data.DataColumn("auditventas_mdo_act_valores", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauditventas_mdo_act_valores)
            Me.columnauditventas_lab_ant_valores = New Global.System.Data.DataColumn("auditventas_lab_ant_valores", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauditventas_lab_ant_valores)
            Me.columnauditventas_mdo_ant_valores = New Global.System.Data.DataColumn("auditventas_mdo_ant_valores", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauditventas_mdo_ant_valores)
            Me.columnauditrx_lab_act_unidades = New Global.System.Data.DataColumn("auditrx_lab_act_unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauditrx_lab_act_unidades)
            Me.columnauditrx_mdo_act_unidades = New Global.System.Data.DataColumn("auditrx_mdo_act_unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauditrx_mdo_act_unidades)
            Me.columnauditrx_lab_ant_unidades = New Global.System.Data.DataColumn("auditrx_lab_ant_unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauditrx_lab_ant_unidades)
            Me.columnauditrx_mdo_ant_unidades = New Global.System.Data.DataColumn("auditrx_mdo_ant_unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauditrx_mdo_ant_unidades)
            Me.columnsellin_vta_act_unidades = New Global.System.Data.DataColumn("sellin_vta_act_unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsellin_vta_act_unidades)
            Me.columnsellin_plan_act_unidades = New Global.System.Data.DataColumn("sellin_plan_act_unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsellin_plan_act_unidades)
            Me.columnsellin_vta_ant_unidades = New Global.System.Data.DataColumn("sellin_vta_ant_unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsellin_vta_ant_unidades)
            Me.columnsellin_plan_ant_unidades = New Global.System.Data.DataColumn("sellin_plan_ant_unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsellin_plan_ant_unidades)
            Me.columnsellin_vta_act_valores = New Global.System.Data.DataColumn("sellin_vta_act_valores", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsellin_vta_act_valores)
            Me.columnsellin_plan_act_valores = New Global.System.Data.DataColumn("sellin_plan_act_valores", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsellin_plan_act_valores)
            Me.columnsellin_vta_ant_valores = New Global.System.Data.DataColumn("sellin_vta_ant_valores", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsellin_vta_ant_valores)
            Me.columnsellin_plan_ant_valores = New Global.System.Data.DataColumn("sellin_plan_ant_valores", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsellin_plan_ant_valores)
            Me.columnsellout_rot_act_unidades = New Global.System.Data.DataColumn("sellout_rot_act_unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsellout_rot_act_unidades)
            Me.columnsellout_plan_act_unidades = New Global.System.Data.DataColumn("sellout_plan_act_unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsellout_plan_act_unidades)
            Me.columnsellout_rot_ant_unidades = New Global.System.Data.DataColumn("sellout_rot_ant_unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsellout_rot_ant_unidades)
            Me.columnsellout_plan_ant_unidades = New Global.System.Data.DataColumn("sellout_plan_ant_unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsellout_plan_ant_unidades)
            Me.columnsellout_rot_act_valores = New Global.System.Data.DataColumn("sellout_rot_act_valores", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsellout_rot_act_valores)
            Me.columnsellout_plan_act_valores = New Global.System.Data.DataColumn("sellout_plan_act_valores", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsellout_plan_act_valores)
            Me.columnsellout_rot_ant_valores = New Global.System.Data.DataColumn("sellout_rot_ant_valores", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsellout_rot_ant_valores)
            Me.columnsellout_plan_ant_valores = New Global.System.Data.DataColumn("sellout_plan_ant_valores", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsellout_plan_ant_valores)
            Me.columnfuente.ReadOnly = true
            Me.columnfuente.MaxLength = 14
            Me.columnfecha_ord.ReadOnly = true
            Me.columnanio.ReadOnly = true
            Me.columnmes.ReadOnly = true
            Me.columnmes.MaxLength = 5
            Me.columncod_linea.ReadOnly = true
            Me.columncod_linea.MaxLength = 2
            Me.columnproducto.ReadOnly = true
            Me.columnproducto.MaxLength = 19
            Me.columncod_colab.ReadOnly = true
            Me.columncod_colab.MaxLength = 3
            Me.columncod_seg.ReadOnly = true
            Me.columncod_seg.MaxLength = 3
            Me.columnlaboratorio.ReadOnly = true
            Me.columnlaboratorio.MaxLength = 14
            Me.columnlinea.ReadOnly = true
            Me.columnlinea.MaxLength = 8
            Me.columncolaborador.ReadOnly = true
            Me.columncolaborador.MaxLength = 26
            Me.columnsupervisor.ReadOnly = true
            Me.columnsupervisor.MaxLength = 16
            Me.columnsegmento.ReadOnly = true
            Me.columnsegmento.MaxLength = 11
            Me.columnregion.ReadOnly = true
            Me.columnregion.MaxLength = 9
            Me.columnauditventas_lab_act_unidades.ReadOnly = true
            Me.columnauditventas_mdo_act_unidades.ReadOnly = true
            Me.columnauditventas_lab_ant_unidades.ReadOnly = true
            Me.columnauditventas_mdo_ant_unidades.ReadOnly = true
            Me.columnauditventas_lab_act_valores.ReadOnly = true
            Me.columnauditventas_mdo_act_valores.ReadOnly = true
            Me.columnauditventas_lab_ant_valores.ReadOnly = true
            Me.columnauditventas_mdo_ant_valores.ReadOnly = true
            Me.columnauditrx_lab_act_unidades.ReadOnly = true
            Me.columnauditrx_mdo_act_unidades.ReadOnly = true
            Me.columnauditrx_lab_ant_unidades.ReadOnly = true
            Me.columnauditrx_mdo_ant_unidades.ReadOnly = true
            Me.columnsellin_vta_act_unidades.ReadOnly = true
            Me.columnsellin_plan_act_unidades.ReadOnly = true
            Me.columnsellin_vta_ant_unidades.ReadOnly = true
            Me.columnsellin_plan_ant_unidades.ReadOnly = true
            Me.columnsellin_vta_act_valores.ReadOnly = true
            Me.columnsellin_plan_act_valores.ReadOnly = true
            Me.columnsellin_vta_ant_valores.ReadOnly = true
            Me.columnsellin_plan_ant_valores.ReadOnly = true
            Me.columnsellout_rot_act_unidades.ReadOnly = true
            Me.columnsellout_plan_act_unidades.ReadOnly = true
            Me.columnsellout_rot_ant_unidades.ReadOnly = true
            Me.columnsellout_plan_ant_unidades.ReadOnly = true
            Me.columnsellout_rot_act_valores.ReadOnly = true
            Me.columnsellout_plan_act_valores.ReadOnly = true
            Me.columnsellout_rot_ant_valores.ReadOnly = true
            Me.columnsellout_plan_ant_valores.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSP_GetFactP360MIXRow() As SP_GetFactP360MIXRow
            Return CType(Me.NewRow,SP_GetFactP360MIXRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SP_GetFactP360MIXRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SP_GetFactP360MIXRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SP_GetFactP360MIXRowChanged(Me, New SP_GetFactP360MIXRowChangeEvent(CType(e.Row,SP_GetFactP360MIXRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SP_GetFactP360MIXRowChanging(Me, New SP_GetFactP360MIXRowChangeEvent(CType(e.Row,SP_GetFactP360MIXRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SP_GetFactP360MIXRowDeleted(Me, New SP_GetFactP360MIXRowChangeEvent(CType(e.Row,SP_GetFactP360MIXRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SP_GetFactP360MIXRowDeleting(Me, New SP_GetFactP360MIXRowChangeEvent(CType(e.Row,SP_GetFactP360MIXRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSP_GetFactP360MIXRow(ByVal row As SP_GetFactP360MIXRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_SP_GetFactP360MIX = New DS_SP_GetFactP360MIX()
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
            attribute2.FixedValue = "SP_GetFactP360MIXDataTable"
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
    Public Class SP_GetFactP360MIXRow
        Inherits Global.System.Data.DataRow
        
        Private tableSP_GetFactP360MIX As SP_GetFactP360MIXDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSP_GetFactP360MIX = CType(Me.Table,SP_GetFactP360MIXDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fuente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.fuenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fuente' de la tabla 'SP_GetFactP360MIX' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.fuenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fecha_ord() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.fecha_ordColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha_ord' de la tabla 'SP_GetFactP360MIX' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.fecha_ordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property anio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.anioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'anio' de la tabla 'SP_GetFactP360MIX' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.anioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mes() As String
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.mesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'mes' de la tabla 'SP_GetFactP360MIX' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.mesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_linea() As String
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.cod_lineaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cod_linea' de la tabla 'SP_GetFactP360MIX' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.cod_lineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property producto() As String
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.productoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'producto' de la tabla 'SP_GetFactP360MIX' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.productoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_colab() As String
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.cod_colabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cod_colab' de la tabla 'SP_GetFactP360MIX' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.cod_colabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_seg() As String
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.cod_segColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cod_seg' de la tabla 'SP_GetFactP360MIX' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.cod_segColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property laboratorio() As String
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.laboratorioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'laboratorio' de la tabla 'SP_GetFactP360MIX' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.laboratorioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property linea() As String
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.lineaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'linea' de la tabla 'SP_GetFactP360MIX' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.lineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property colaborador() As String
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.colaboradorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'colaborador' de la tabla 'SP_GetFactP360MIX' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.colaboradorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property supervisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.supervisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'supervisor' de la tabla 'SP_GetFactP360MIX' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.supervisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property segmento() As String
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.segmentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'segmento' de la tabla 'SP_GetFactP360MIX' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.segmentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _region() As String
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.regionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'region' de la tabla 'SP_GetFactP360MIX' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.regionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property auditventas_lab_act_unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.auditventas_lab_act_unidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'auditventas_lab_act_unidades' de la tabla 'SP_GetFactP3"& _ 
                            "60MIX' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.auditventas_lab_act_unidadesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property auditventas_mdo_act_unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.auditventas_mdo_act_unidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'auditventas_mdo_act_unidades' de la tabla 'SP_GetFactP3"& _ 
                            "60MIX' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.auditventas_mdo_act_unidadesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property auditventas_lab_ant_unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.auditventas_lab_ant_unidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'auditventas_lab_ant_unidades' de la tabla 'SP_GetFactP3"& _ 
                            "60MIX' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.auditventas_lab_ant_unidadesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property auditventas_mdo_ant_unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.auditventas_mdo_ant_unidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'auditventas_mdo_ant_unidades' de la tabla 'SP_GetFactP3"& _ 
                            "60MIX' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.auditventas_mdo_ant_unidadesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property auditventas_lab_act_valores() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.auditventas_lab_act_valoresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'auditventas_lab_act_valores' de la tabla 'SP_GetFactP360M"& _ 
                            "IX' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.auditventas_lab_act_valoresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property auditventas_mdo_act_valores() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.auditventas_mdo_act_valoresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'auditventas_mdo_act_valores' de la tabla 'SP_GetFactP360M"& _ 
                            "IX' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.auditventas_mdo_act_valoresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property auditventas_lab_ant_valores() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.auditventas_lab_ant_valoresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'auditventas_lab_ant_valores' de la tabla 'SP_GetFactP360M"& _ 
                            "IX' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.auditventas_lab_ant_valoresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property auditventas_mdo_ant_valores() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.auditventas_mdo_ant_valoresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'auditventas_mdo_ant_valores' de la tabla 'SP_GetFactP360M"& _ 
                            "IX' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.auditventas_mdo_ant_valoresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property auditrx_lab_act_unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.auditrx_lab_act_unidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'auditrx_lab_act_unidades' de la tabla 'SP_GetFactP360MIX"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.auditrx_lab_act_unidadesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property auditrx_mdo_act_unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.auditrx_mdo_act_unidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'auditrx_mdo_act_unidades' de la tabla 'SP_GetFactP360MIX"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.auditrx_mdo_act_unidadesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property auditrx_lab_ant_unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.auditrx_lab_ant_unidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'auditrx_lab_ant_unidades' de la tabla 'SP_GetFactP360MIX"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.auditrx_lab_ant_unidadesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property auditrx_mdo_ant_unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.auditrx_mdo_ant_unidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'auditrx_mdo_ant_unidades' de la tabla 'SP_GetFactP360MIX"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.auditrx_mdo_ant_unidadesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sellin_vta_act_unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.sellin_vta_act_unidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sellin_vta_act_unidades' de la tabla 'SP_GetFactP360MIX'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.sellin_vta_act_unidadesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sellin_plan_act_unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.sellin_plan_act_unidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sellin_plan_act_unidades' de la tabla 'SP_GetFactP360MIX"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.sellin_plan_act_unidadesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sellin_vta_ant_unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.sellin_vta_ant_unidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sellin_vta_ant_unidades' de la tabla 'SP_GetFactP360MIX'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.sellin_vta_ant_unidadesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sellin_plan_ant_unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.sellin_plan_ant_unidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sellin_plan_ant_unidades' de la tabla 'SP_GetFactP360MIX"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.sellin_plan_ant_unidadesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sellin_vta_act_valores() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.sellin_vta_act_valoresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sellin_vta_act_valores' de la tabla 'SP_GetFactP360MIX' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.sellin_vta_act_valoresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sellin_plan_act_valores() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.sellin_plan_act_valoresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sellin_plan_act_valores' de la tabla 'SP_GetFactP360MIX' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.sellin_plan_act_valoresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sellin_vta_ant_valores() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.sellin_vta_ant_valoresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sellin_vta_ant_valores' de la tabla 'SP_GetFactP360MIX' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.sellin_vta_ant_valoresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sellin_plan_ant_valores() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.sellin_plan_ant_valoresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sellin_plan_ant_valores' de la tabla 'SP_GetFactP360MIX' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.sellin_plan_ant_valoresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sellout_rot_act_unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.sellout_rot_act_unidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sellout_rot_act_unidades' de la tabla 'SP_GetFactP360MIX"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.sellout_rot_act_unidadesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sellout_plan_act_unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.sellout_plan_act_unidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sellout_plan_act_unidades' de la tabla 'SP_GetFactP360MIX"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.sellout_plan_act_unidadesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sellout_rot_ant_unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.sellout_rot_ant_unidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sellout_rot_ant_unidades' de la tabla 'SP_GetFactP360MIX"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.sellout_rot_ant_unidadesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sellout_plan_ant_unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.sellout_plan_ant_unidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sellout_plan_ant_unidades' de la tabla 'SP_GetFactP360MIX"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.sellout_plan_ant_unidadesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sellout_rot_act_valores() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.sellout_rot_act_valoresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sellout_rot_act_valores' de la tabla 'SP_GetFactP360MIX' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.sellout_rot_act_valoresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sellout_plan_act_valores() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.sellout_plan_act_valoresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sellout_plan_act_valores' de la tabla 'SP_GetFactP360MIX'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.sellout_plan_act_valoresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sellout_rot_ant_valores() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.sellout_rot_ant_valoresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sellout_rot_ant_valores' de la tabla 'SP_GetFactP360MIX' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.sellout_rot_ant_valoresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sellout_plan_ant_valores() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactP360MIX.sellout_plan_ant_valoresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sellout_plan_ant_valores' de la tabla 'SP_GetFactP360MIX'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactP360MIX.sellout_plan_ant_valoresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsfuenteNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.fuenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetfuenteNull()
            Me(Me.tableSP_GetFactP360MIX.fuenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfecha_ordNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.fecha_ordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfecha_ordNull()
            Me(Me.tableSP_GetFactP360MIX.fecha_ordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsanioNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.anioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetanioNull()
            Me(Me.tableSP_GetFactP360MIX.anioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmesNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.mesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmesNull()
            Me(Me.tableSP_GetFactP360MIX.mesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscod_lineaNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.cod_lineaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcod_lineaNull()
            Me(Me.tableSP_GetFactP360MIX.cod_lineaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsproductoNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.productoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetproductoNull()
            Me(Me.tableSP_GetFactP360MIX.productoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscod_colabNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.cod_colabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcod_colabNull()
            Me(Me.tableSP_GetFactP360MIX.cod_colabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscod_segNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.cod_segColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcod_segNull()
            Me(Me.tableSP_GetFactP360MIX.cod_segColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IslaboratorioNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.laboratorioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetlaboratorioNull()
            Me(Me.tableSP_GetFactP360MIX.laboratorioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IslineaNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.lineaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetlineaNull()
            Me(Me.tableSP_GetFactP360MIX.lineaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscolaboradorNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.colaboradorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcolaboradorNull()
            Me(Me.tableSP_GetFactP360MIX.colaboradorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssupervisorNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.supervisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsupervisorNull()
            Me(Me.tableSP_GetFactP360MIX.supervisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssegmentoNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.segmentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsegmentoNull()
            Me(Me.tableSP_GetFactP360MIX.segmentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is_regionNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.regionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set_regionNull()
            Me(Me.tableSP_GetFactP360MIX.regionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isauditventas_lab_act_unidadesNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.auditventas_lab_act_unidadesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setauditventas_lab_act_unidadesNull()
            Me(Me.tableSP_GetFactP360MIX.auditventas_lab_act_unidadesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isauditventas_mdo_act_unidadesNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.auditventas_mdo_act_unidadesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setauditventas_mdo_act_unidadesNull()
            Me(Me.tableSP_GetFactP360MIX.auditventas_mdo_act_unidadesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isauditventas_lab_ant_unidadesNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.auditventas_lab_ant_unidadesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setauditventas_lab_ant_unidadesNull()
            Me(Me.tableSP_GetFactP360MIX.auditventas_lab_ant_unidadesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isauditventas_mdo_ant_unidadesNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.auditventas_mdo_ant_unidadesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setauditventas_mdo_ant_unidadesNull()
            Me(Me.tableSP_GetFactP360MIX.auditventas_mdo_ant_unidadesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isauditventas_lab_act_valoresNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.auditventas_lab_act_valoresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setauditventas_lab_act_valoresNull()
            Me(Me.tableSP_GetFactP360MIX.auditventas_lab_act_valoresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isauditventas_mdo_act_valoresNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.auditventas_mdo_act_valoresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setauditventas_mdo_act_valoresNull()
            Me(Me.tableSP_GetFactP360MIX.auditventas_mdo_act_valoresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isauditventas_lab_ant_valoresNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.auditventas_lab_ant_valoresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setauditventas_lab_ant_valoresNull()
            Me(Me.tableSP_GetFactP360MIX.auditventas_lab_ant_valoresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isauditventas_mdo_ant_valoresNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.auditventas_mdo_ant_valoresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setauditventas_mdo_ant_valoresNull()
            Me(Me.tableSP_GetFactP360MIX.auditventas_mdo_ant_valoresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isauditrx_lab_act_unidadesNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.auditrx_lab_act_unidadesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setauditrx_lab_act_unidadesNull()
            Me(Me.tableSP_GetFactP360MIX.auditrx_lab_act_unidadesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isauditrx_mdo_act_unidadesNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.auditrx_mdo_act_unidadesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setauditrx_mdo_act_unidadesNull()
            Me(Me.tableSP_GetFactP360MIX.auditrx_mdo_act_unidadesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isauditrx_lab_ant_unidadesNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.auditrx_lab_ant_unidadesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setauditrx_lab_ant_unidadesNull()
            Me(Me.tableSP_GetFactP360MIX.auditrx_lab_ant_unidadesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isauditrx_mdo_ant_unidadesNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.auditrx_mdo_ant_unidadesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setauditrx_mdo_ant_unidadesNull()
            Me(Me.tableSP_GetFactP360MIX.auditrx_mdo_ant_unidadesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issellin_vta_act_unidadesNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.sellin_vta_act_unidadesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsellin_vta_act_unidadesNull()
            Me(Me.tableSP_GetFactP360MIX.sellin_vta_act_unidadesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issellin_plan_act_unidadesNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.sellin_plan_act_unidadesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsellin_plan_act_unidadesNull()
            Me(Me.tableSP_GetFactP360MIX.sellin_plan_act_unidadesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issellin_vta_ant_unidadesNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.sellin_vta_ant_unidadesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsellin_vta_ant_unidadesNull()
            Me(Me.tableSP_GetFactP360MIX.sellin_vta_ant_unidadesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issellin_plan_ant_unidadesNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.sellin_plan_ant_unidadesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsellin_plan_ant_unidadesNull()
            Me(Me.tableSP_GetFactP360MIX.sellin_plan_ant_unidadesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issellin_vta_act_valoresNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.sellin_vta_act_valoresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsellin_vta_act_valoresNull()
            Me(Me.tableSP_GetFactP360MIX.sellin_vta_act_valoresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issellin_plan_act_valoresNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.sellin_plan_act_valoresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsellin_plan_act_valoresNull()
            Me(Me.tableSP_GetFactP360MIX.sellin_plan_act_valoresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issellin_vta_ant_valoresNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.sellin_vta_ant_valoresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsellin_vta_ant_valoresNull()
            Me(Me.tableSP_GetFactP360MIX.sellin_vta_ant_valoresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issellin_plan_ant_valoresNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.sellin_plan_ant_valoresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsellin_plan_ant_valoresNull()
            Me(Me.tableSP_GetFactP360MIX.sellin_plan_ant_valoresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issellout_rot_act_unidadesNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.sellout_rot_act_unidadesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsellout_rot_act_unidadesNull()
            Me(Me.tableSP_GetFactP360MIX.sellout_rot_act_unidadesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issellout_plan_act_unidadesNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.sellout_plan_act_unidadesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsellout_plan_act_unidadesNull()
            Me(Me.tableSP_GetFactP360MIX.sellout_plan_act_unidadesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issellout_rot_ant_unidadesNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.sellout_rot_ant_unidadesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsellout_rot_ant_unidadesNull()
            Me(Me.tableSP_GetFactP360MIX.sellout_rot_ant_unidadesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issellout_plan_ant_unidadesNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.sellout_plan_ant_unidadesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsellout_plan_ant_unidadesNull()
            Me(Me.tableSP_GetFactP360MIX.sellout_plan_ant_unidadesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issellout_rot_act_valoresNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.sellout_rot_act_valoresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsellout_rot_act_valoresNull()
            Me(Me.tableSP_GetFactP360MIX.sellout_rot_act_valoresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issellout_plan_act_valoresNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.sellout_plan_act_valoresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsellout_plan_act_valoresNull()
            Me(Me.tableSP_GetFactP360MIX.sellout_plan_act_valoresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issellout_rot_ant_valoresNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.sellout_rot_ant_valoresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsellout_rot_ant_valoresNull()
            Me(Me.tableSP_GetFactP360MIX.sellout_rot_ant_valoresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issellout_plan_ant_valoresNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactP360MIX.sellout_plan_ant_valoresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsellout_plan_ant_valoresNull()
            Me(Me.tableSP_GetFactP360MIX.sellout_plan_ant_valoresColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class SP_GetFactP360MIXRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SP_GetFactP360MIXRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As SP_GetFactP360MIXRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As SP_GetFactP360MIXRow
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
