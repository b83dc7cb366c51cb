'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_t_correspondencia_item_x_distribuidor"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DS_t_correspondencia_item_x_distribuidor
    Inherits Global.System.Data.DataSet
    
    Private tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR As T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORDataTable
    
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
            If (Not (ds.Tables("T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR")) Is Nothing) Then
                MyBase.Tables.Add(New T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORDataTable(ds.Tables("T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR")))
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
    Public ReadOnly Property T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR() As T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORDataTable
        Get
            Return Me.tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR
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
        Dim cln As DS_t_correspondencia_item_x_distribuidor = CType(MyBase.Clone,DS_t_correspondencia_item_x_distribuidor)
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
            If (Not (ds.Tables("T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR")) Is Nothing) Then
                MyBase.Tables.Add(New T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORDataTable(ds.Tables("T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR")))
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
        Me.tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR = CType(MyBase.Tables("T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR"),T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR) Is Nothing) Then
                Me.tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_t_correspondencia_item_x_distribuidor"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_t_correspondencia_item_x_distribuidor.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR = New T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORDataTable()
        MyBase.Tables.Add(Me.tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR() As Boolean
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
        Dim ds As DS_t_correspondencia_item_x_distribuidor = New DS_t_correspondencia_item_x_distribuidor()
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
    Public Delegate Sub T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRowChangeEventHandler(ByVal sender As Object, ByVal e As T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow)
        
        Private columnITEM_COD_DISTRIBUIDOR As Global.System.Data.DataColumn
        
        Private columnDISTRIBUIDOR As Global.System.Data.DataColumn
        
        Private columnITEM_COD As Global.System.Data.DataColumn
        
        Private columnITEM_DISTRIBUIDOR As Global.System.Data.DataColumn
        
        Private columnusuario As Global.System.Data.DataColumn
        
        Private columnITEM_COD_DISTRIBUIDOR_PEDIDOS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR"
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
        Public ReadOnly Property ITEM_COD_DISTRIBUIDORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_COD_DISTRIBUIDOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISTRIBUIDORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISTRIBUIDOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITEM_CODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_COD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITEM_DISTRIBUIDORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_DISTRIBUIDOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property usuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITEM_COD_DISTRIBUIDOR_PEDIDOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_COD_DISTRIBUIDOR_PEDIDOS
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow
            Get
                Return CType(Me.Rows(index),T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRowChanging As T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRowChanged As T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRowDeleting As T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRowDeleted As T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow(ByVal row As T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow(ByVal ITEM_COD_DISTRIBUIDOR As String, ByVal DISTRIBUIDOR As String, ByVal ITEM_COD As String, ByVal ITEM_DISTRIBUIDOR As String, ByVal usuario As String, ByVal ITEM_COD_DISTRIBUIDOR_PEDIDOS As String) As T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow
            Dim rowT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow As T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow = CType(Me.NewRow,T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow)
            Dim columnValuesArray() As Object = New Object() {ITEM_COD_DISTRIBUIDOR, DISTRIBUIDOR, ITEM_COD, ITEM_DISTRIBUIDOR, usuario, ITEM_COD_DISTRIBUIDOR_PEDIDOS}
            rowT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow)
            Return rowT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByITEM_COD_DISTRIBUIDORDISTRIBUIDORITEM_COD(ByVal ITEM_COD_DISTRIBUIDOR As String, ByVal DISTRIBUIDOR As String, ByVal ITEM_COD As String) As T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow
            Return CType(Me.Rows.Find(New Object() {ITEM_COD_DISTRIBUIDOR, DISTRIBUIDOR, ITEM_COD}),T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORDataTable = CType(MyBase.Clone,T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnITEM_COD_DISTRIBUIDOR = MyBase.Columns("ITEM_COD_DISTRIBUIDOR")
            Me.columnDISTRIBUIDOR = MyBase.Columns("DISTRIBUIDOR")
            Me.columnITEM_COD = MyBase.Columns("ITEM_COD")
            Me.columnITEM_DISTRIBUIDOR = MyBase.Columns("ITEM_DISTRIBUIDOR")
            Me.columnusuario = MyBase.Columns("usuario")
            Me.columnITEM_COD_DISTRIBUIDOR_PEDIDOS = MyBase.Columns("ITEM_COD_DISTRIBUIDOR_PEDIDOS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnITEM_COD_DISTRIBUIDOR = New Global.System.Data.DataColumn("ITEM_COD_DISTRIBUIDOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_COD_DISTRIBUIDOR)
            Me.columnDISTRIBUIDOR = New Global.System.Data.DataColumn("DISTRIBUIDOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISTRIBUIDOR)
            Me.columnITEM_COD = New Global.System.Data.DataColumn("ITEM_COD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_COD)
            Me.columnITEM_DISTRIBUIDOR = New Global.System.Data.DataColumn("ITEM_DISTRIBUIDOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_DISTRIBUIDOR)
            Me.columnusuario = New Global.System.Data.DataColumn("usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusuario)
            Me.columnITEM_COD_DISTRIBUIDOR_PEDIDOS = New Global.System.Data.DataColumn("ITEM_COD_DISTRIBUIDOR_PEDIDOS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_COD_DISTRIBUIDOR_PEDIDOS)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnITEM_COD_DISTRIBUIDOR, Me.columnDISTRIBUIDOR, Me.columnITEM_COD}, true))
            Me.columnITEM_COD_DISTRIBUIDOR.AllowDBNull = false
            Me.columnITEM_COD_DISTRIBUIDOR.MaxLength = 40
            Me.columnDISTRIBUIDOR.AllowDBNull = false
            Me.columnDISTRIBUIDOR.MaxLength = 40
            Me.columnITEM_COD.AllowDBNull = false
            Me.columnITEM_COD.MaxLength = 20
            Me.columnITEM_DISTRIBUIDOR.MaxLength = 200
            Me.columnusuario.MaxLength = 12
            Me.columnITEM_COD_DISTRIBUIDOR_PEDIDOS.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow() As T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow
            Return CType(Me.NewRow,T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRowChangedEvent) Is Nothing) Then
                RaiseEvent T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRowChanged(Me, New T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRowChangeEvent(CType(e.Row,T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRowChangingEvent) Is Nothing) Then
                RaiseEvent T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRowChanging(Me, New T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRowChangeEvent(CType(e.Row,T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRowDeleted(Me, New T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRowChangeEvent(CType(e.Row,T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRowDeleting(Me, New T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRowChangeEvent(CType(e.Row,T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow(ByVal row As T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_t_correspondencia_item_x_distribuidor = New DS_t_correspondencia_item_x_distribuidor()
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
            attribute2.FixedValue = "T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORDataTable"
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
    Public Class T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR As T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR = CType(Me.Table,T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITEM_COD_DISTRIBUIDOR() As String
            Get
                Return CType(Me(Me.tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR.ITEM_COD_DISTRIBUIDORColumn),String)
            End Get
            Set
                Me(Me.tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR.ITEM_COD_DISTRIBUIDORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISTRIBUIDOR() As String
            Get
                Return CType(Me(Me.tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR.DISTRIBUIDORColumn),String)
            End Get
            Set
                Me(Me.tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR.DISTRIBUIDORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITEM_COD() As String
            Get
                Return CType(Me(Me.tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR.ITEM_CODColumn),String)
            End Get
            Set
                Me(Me.tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR.ITEM_CODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITEM_DISTRIBUIDOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR.ITEM_DISTRIBUIDORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ITEM_DISTRIBUIDOR' de la tabla 'T_CORRESPONDENCIA_ITEM_X_DISTR"& _ 
                            "IBUIDOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR.ITEM_DISTRIBUIDORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property usuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR.usuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'usuario' de la tabla 'T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR.usuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITEM_COD_DISTRIBUIDOR_PEDIDOS() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR.ITEM_COD_DISTRIBUIDOR_PEDIDOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ITEM_COD_DISTRIBUIDOR_PEDIDOS' de la tabla 'T_CORRESPONDENCIA"& _ 
                            "_ITEM_X_DISTRIBUIDOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR.ITEM_COD_DISTRIBUIDOR_PEDIDOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsITEM_DISTRIBUIDORNull() As Boolean
            Return Me.IsNull(Me.tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR.ITEM_DISTRIBUIDORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetITEM_DISTRIBUIDORNull()
            Me(Me.tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR.ITEM_DISTRIBUIDORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsusuarioNull() As Boolean
            Return Me.IsNull(Me.tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR.usuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetusuarioNull()
            Me(Me.tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR.usuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsITEM_COD_DISTRIBUIDOR_PEDIDOSNull() As Boolean
            Return Me.IsNull(Me.tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR.ITEM_COD_DISTRIBUIDOR_PEDIDOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetITEM_COD_DISTRIBUIDOR_PEDIDOSNull()
            Me(Me.tableT_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR.ITEM_COD_DISTRIBUIDOR_PEDIDOSColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORRow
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
