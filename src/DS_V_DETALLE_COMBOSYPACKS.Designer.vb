'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_V_DETALLE_COMBOSYPACKS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DS_V_DETALLE_COMBOSYPACKS
    Inherits Global.System.Data.DataSet
    
    Private tableV_DETALLE_COMBOSYPACKS As V_DETALLE_COMBOSYPACKSDataTable
    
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
            If (Not (ds.Tables("V_DETALLE_COMBOSYPACKS")) Is Nothing) Then
                MyBase.Tables.Add(New V_DETALLE_COMBOSYPACKSDataTable(ds.Tables("V_DETALLE_COMBOSYPACKS")))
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
    Public ReadOnly Property V_DETALLE_COMBOSYPACKS() As V_DETALLE_COMBOSYPACKSDataTable
        Get
            Return Me.tableV_DETALLE_COMBOSYPACKS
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
        Dim cln As DS_V_DETALLE_COMBOSYPACKS = CType(MyBase.Clone,DS_V_DETALLE_COMBOSYPACKS)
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
            If (Not (ds.Tables("V_DETALLE_COMBOSYPACKS")) Is Nothing) Then
                MyBase.Tables.Add(New V_DETALLE_COMBOSYPACKSDataTable(ds.Tables("V_DETALLE_COMBOSYPACKS")))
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
        Me.tableV_DETALLE_COMBOSYPACKS = CType(MyBase.Tables("V_DETALLE_COMBOSYPACKS"),V_DETALLE_COMBOSYPACKSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_DETALLE_COMBOSYPACKS) Is Nothing) Then
                Me.tableV_DETALLE_COMBOSYPACKS.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_V_DETALLE_COMBOSYPACKS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_V_DETALLE_COMBOSYPACKS.xsd"
        Me.EnforceConstraints = false
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableV_DETALLE_COMBOSYPACKS = New V_DETALLE_COMBOSYPACKSDataTable()
        MyBase.Tables.Add(Me.tableV_DETALLE_COMBOSYPACKS)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeV_DETALLE_COMBOSYPACKS() As Boolean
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
        Dim ds As DS_V_DETALLE_COMBOSYPACKS = New DS_V_DETALLE_COMBOSYPACKS()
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
    Public Delegate Sub V_DETALLE_COMBOSYPACKSRowChangeEventHandler(ByVal sender As Object, ByVal e As V_DETALLE_COMBOSYPACKSRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class V_DETALLE_COMBOSYPACKSDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_DETALLE_COMBOSYPACKSRow)
        
        Private columnCOMBOPACK_ITEM_ID As Global.System.Data.DataColumn
        
        Private columnCOMBOPACK_ITEM_COD_ALTERNO As Global.System.Data.DataColumn
        
        Private columnCOMBOPACK_NOMBRE_ITEM As Global.System.Data.DataColumn
        
        Private columnCOMBOPACK_PRODUCTO As Global.System.Data.DataColumn
        
        Private columnCOMBOPACK_LINEA As Global.System.Data.DataColumn
        
        Private columnITEMSCOMPONENTE_ITEM_ID As Global.System.Data.DataColumn
        
        Private columnITEMSCOMPONENTE_ITEM_COD_ALTERNO As Global.System.Data.DataColumn
        
        Private columnITEMSCOMPONENTE_NOMBRE_ITEM As Global.System.Data.DataColumn
        
        Private columnITEMSCOMPONENTE_PRODUCTO As Global.System.Data.DataColumn
        
        Private columnITEMSCOMPONENTE_LINEA As Global.System.Data.DataColumn
        
        Private columnCANTIDAD As Global.System.Data.DataColumn
        
        Private columnCOMBOPACK_DES_COD As Global.System.Data.DataColumn
        
        Private columnPESO As Global.System.Data.DataColumn
        
        Private columnSUTOTAL_PESO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "V_DETALLE_COMBOSYPACKS"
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
        Public ReadOnly Property COMBOPACK_ITEM_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMBOPACK_ITEM_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMBOPACK_ITEM_COD_ALTERNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMBOPACK_ITEM_COD_ALTERNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMBOPACK_NOMBRE_ITEMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMBOPACK_NOMBRE_ITEM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMBOPACK_PRODUCTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMBOPACK_PRODUCTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMBOPACK_LINEAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMBOPACK_LINEA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITEMSCOMPONENTE_ITEM_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEMSCOMPONENTE_ITEM_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITEMSCOMPONENTE_ITEM_COD_ALTERNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEMSCOMPONENTE_ITEM_COD_ALTERNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITEMSCOMPONENTE_NOMBRE_ITEMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEMSCOMPONENTE_NOMBRE_ITEM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITEMSCOMPONENTE_PRODUCTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEMSCOMPONENTE_PRODUCTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITEMSCOMPONENTE_LINEAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEMSCOMPONENTE_LINEA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CANTIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCANTIDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMBOPACK_DES_CODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMBOPACK_DES_COD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PESOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPESO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUTOTAL_PESOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUTOTAL_PESO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As V_DETALLE_COMBOSYPACKSRow
            Get
                Return CType(Me.Rows(index),V_DETALLE_COMBOSYPACKSRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event V_DETALLE_COMBOSYPACKSRowChanging As V_DETALLE_COMBOSYPACKSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event V_DETALLE_COMBOSYPACKSRowChanged As V_DETALLE_COMBOSYPACKSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event V_DETALLE_COMBOSYPACKSRowDeleting As V_DETALLE_COMBOSYPACKSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event V_DETALLE_COMBOSYPACKSRowDeleted As V_DETALLE_COMBOSYPACKSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddV_DETALLE_COMBOSYPACKSRow(ByVal row As V_DETALLE_COMBOSYPACKSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddV_DETALLE_COMBOSYPACKSRow( _
                    ByVal COMBOPACK_ITEM_ID As String,  _
                    ByVal COMBOPACK_ITEM_COD_ALTERNO As String,  _
                    ByVal COMBOPACK_NOMBRE_ITEM As String,  _
                    ByVal COMBOPACK_PRODUCTO As String,  _
                    ByVal COMBOPACK_LINEA As String,  _
                    ByVal ITEMSCOMPONENTE_ITEM_ID As String,  _
                    ByVal ITEMSCOMPONENTE_ITEM_COD_ALTERNO As String,  _
                    ByVal ITEMSCOMPONENTE_NOMBRE_ITEM As String,  _
                    ByVal ITEMSCOMPONENTE_PRODUCTO As String,  _
                    ByVal ITEMSCOMPONENTE_LINEA As String,  _
                    ByVal CANTIDAD As Integer,  _
                    ByVal COMBOPACK_DES_COD As String,  _
                    ByVal PESO As Decimal,  _
                    ByVal SUTOTAL_PESO As Decimal) As V_DETALLE_COMBOSYPACKSRow
            Dim rowV_DETALLE_COMBOSYPACKSRow As V_DETALLE_COMBOSYPACKSRow = CType(Me.NewRow,V_DETALLE_COMBOSYPACKSRow)
            Dim columnValuesArray() As Object = New Object() {COMBOPACK_ITEM_ID, COMBOPACK_ITEM_COD_ALTERNO, COMBOPACK_NOMBRE_ITEM, COMBOPACK_PRODUCTO, COMBOPACK_LINEA, ITEMSCOMPONENTE_ITEM_ID, ITEMSCOMPONENTE_ITEM_COD_ALTERNO, ITEMSCOMPONENTE_NOMBRE_ITEM, ITEMSCOMPONENTE_PRODUCTO, ITEMSCOMPONENTE_LINEA, CANTIDAD, COMBOPACK_DES_COD, PESO, SUTOTAL_PESO}
            rowV_DETALLE_COMBOSYPACKSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_DETALLE_COMBOSYPACKSRow)
            Return rowV_DETALLE_COMBOSYPACKSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_DETALLE_COMBOSYPACKSDataTable = CType(MyBase.Clone,V_DETALLE_COMBOSYPACKSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_DETALLE_COMBOSYPACKSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCOMBOPACK_ITEM_ID = MyBase.Columns("COMBOPACK_ITEM_ID")
            Me.columnCOMBOPACK_ITEM_COD_ALTERNO = MyBase.Columns("COMBOPACK_ITEM_COD_ALTERNO")
            Me.columnCOMBOPACK_NOMBRE_ITEM = MyBase.Columns("COMBOPACK_NOMBRE_ITEM")
            Me.columnCOMBOPACK_PRODUCTO = MyBase.Columns("COMBOPACK_PRODUCTO")
            Me.columnCOMBOPACK_LINEA = MyBase.Columns("COMBOPACK_LINEA")
            Me.columnITEMSCOMPONENTE_ITEM_ID = MyBase.Columns("ITEMSCOMPONENTE_ITEM_ID")
            Me.columnITEMSCOMPONENTE_ITEM_COD_ALTERNO = MyBase.Columns("ITEMSCOMPONENTE_ITEM_COD_ALTERNO")
            Me.columnITEMSCOMPONENTE_NOMBRE_ITEM = MyBase.Columns("ITEMSCOMPONENTE_NOMBRE_ITEM")
            Me.columnITEMSCOMPONENTE_PRODUCTO = MyBase.Columns("ITEMSCOMPONENTE_PRODUCTO")
            Me.columnITEMSCOMPONENTE_LINEA = MyBase.Columns("ITEMSCOMPONENTE_LINEA")
            Me.columnCANTIDAD = MyBase.Columns("CANTIDAD")
            Me.columnCOMBOPACK_DES_COD = MyBase.Columns("COMBOPACK_DES_COD")
            Me.columnPESO = MyBase.Columns("PESO")
            Me.columnSUTOTAL_PESO = MyBase.Columns("SUTOTAL_PESO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCOMBOPACK_ITEM_ID = New Global.System.Data.DataColumn("COMBOPACK_ITEM_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMBOPACK_ITEM_ID)
            Me.columnCOMBOPACK_ITEM_COD_ALTERNO = New Global.System.Data.DataColumn("COMBOPACK_ITEM_COD_ALTERNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMBOPACK_ITEM_COD_ALTERNO)
            Me.columnCOMBOPACK_NOMBRE_ITEM = New Global.System.Data.DataColumn("COMBOPACK_NOMBRE_ITEM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMBOPACK_NOMBRE_ITEM)
            Me.columnCOMBOPACK_PRODUCTO = New Global.System.Data.DataColumn("COMBOPACK_PRODUCTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMBOPACK_PRODUCTO)
            Me.columnCOMBOPACK_LINEA = New Global.System.Data.DataColumn("COMBOPACK_LINEA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMBOPACK_LINEA)
            Me.columnITEMSCOMPONENTE_ITEM_ID = New Global.System.Data.DataColumn("ITEMSCOMPONENTE_ITEM_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEMSCOMPONENTE_ITEM_ID)
            Me.columnITEMSCOMPONENTE_ITEM_COD_ALTERNO = New Global.System.Data.DataColumn("ITEMSCOMPONENTE_ITEM_COD_ALTERNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEMSCOMPONENTE_ITEM_COD_ALTERNO)
            Me.columnITEMSCOMPONENTE_NOMBRE_ITEM = New Global.System.Data.DataColumn("ITEMSCOMPONENTE_NOMBRE_ITEM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEMSCOMPONENTE_NOMBRE_ITEM)
            Me.columnITEMSCOMPONENTE_PRODUCTO = New Global.System.Data.DataColumn("ITEMSCOMPONENTE_PRODUCTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEMSCOMPONENTE_PRODUCTO)
            Me.columnITEMSCOMPONENTE_LINEA = New Global.System.Data.DataColumn("ITEMSCOMPONENTE_LINEA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEMSCOMPONENTE_LINEA)
            Me.columnCANTIDAD = New Global.System.Data.DataColumn("CANTIDAD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCANTIDAD)
            Me.columnCOMBOPACK_DES_COD = New Global.System.Data.DataColumn("COMBOPACK_DES_COD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMBOPACK_DES_COD)
            Me.columnPESO = New Global.System.Data.DataColumn("PESO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO)
            Me.columnSUTOTAL_PESO = New Global.System.Data.DataColumn("SUTOTAL_PESO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUTOTAL_PESO)
            Me.columnCOMBOPACK_ITEM_ID.AllowDBNull = false
            Me.columnCOMBOPACK_ITEM_ID.MaxLength = 20
            Me.columnCOMBOPACK_ITEM_COD_ALTERNO.MaxLength = 20
            Me.columnCOMBOPACK_NOMBRE_ITEM.MaxLength = 100
            Me.columnCOMBOPACK_PRODUCTO.ReadOnly = true
            Me.columnCOMBOPACK_PRODUCTO.MaxLength = 50
            Me.columnCOMBOPACK_LINEA.ReadOnly = true
            Me.columnCOMBOPACK_LINEA.MaxLength = 30
            Me.columnITEMSCOMPONENTE_ITEM_ID.AllowDBNull = false
            Me.columnITEMSCOMPONENTE_ITEM_ID.MaxLength = 20
            Me.columnITEMSCOMPONENTE_ITEM_COD_ALTERNO.MaxLength = 20
            Me.columnITEMSCOMPONENTE_NOMBRE_ITEM.MaxLength = 100
            Me.columnITEMSCOMPONENTE_PRODUCTO.ReadOnly = true
            Me.columnITEMSCOMPONENTE_PRODUCTO.MaxLength = 50
            Me.columnITEMSCOMPONENTE_LINEA.ReadOnly = true
            Me.columnITEMSCOMPONENTE_LINEA.MaxLength = 30
            Me.columnCANTIDAD.AllowDBNull = false
            Me.columnCOMBOPACK_DES_COD.ReadOnly = true
            Me.columnCOMBOPACK_DES_COD.MaxLength = 20
            Me.columnPESO.AllowDBNull = false
            Me.columnSUTOTAL_PESO.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewV_DETALLE_COMBOSYPACKSRow() As V_DETALLE_COMBOSYPACKSRow
            Return CType(Me.NewRow,V_DETALLE_COMBOSYPACKSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V_DETALLE_COMBOSYPACKSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V_DETALLE_COMBOSYPACKSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent V_DETALLE_COMBOSYPACKSRowChanged(Me, New V_DETALLE_COMBOSYPACKSRowChangeEvent(CType(e.Row,V_DETALLE_COMBOSYPACKSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent V_DETALLE_COMBOSYPACKSRowChanging(Me, New V_DETALLE_COMBOSYPACKSRowChangeEvent(CType(e.Row,V_DETALLE_COMBOSYPACKSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent V_DETALLE_COMBOSYPACKSRowDeleted(Me, New V_DETALLE_COMBOSYPACKSRowChangeEvent(CType(e.Row,V_DETALLE_COMBOSYPACKSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent V_DETALLE_COMBOSYPACKSRowDeleting(Me, New V_DETALLE_COMBOSYPACKSRowChangeEvent(CType(e.Row,V_DETALLE_COMBOSYPACKSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveV_DETALLE_COMBOSYPACKSRow(ByVal row As V_DETALLE_COMBOSYPACKSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_V_DETALLE_COMBOSYPACKS = New DS_V_DETALLE_COMBOSYPACKS()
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
            attribute2.FixedValue = "V_DETALLE_COMBOSYPACKSDataTable"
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
    Public Class V_DETALLE_COMBOSYPACKSRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_DETALLE_COMBOSYPACKS As V_DETALLE_COMBOSYPACKSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_DETALLE_COMBOSYPACKS = CType(Me.Table,V_DETALLE_COMBOSYPACKSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMBOPACK_ITEM_ID() As String
            Get
                Return CType(Me(Me.tableV_DETALLE_COMBOSYPACKS.COMBOPACK_ITEM_IDColumn),String)
            End Get
            Set
                Me(Me.tableV_DETALLE_COMBOSYPACKS.COMBOPACK_ITEM_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMBOPACK_ITEM_COD_ALTERNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_DETALLE_COMBOSYPACKS.COMBOPACK_ITEM_COD_ALTERNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COMBOPACK_ITEM_COD_ALTERNO' de la tabla 'V_DETALLE_COMBOSY"& _ 
                            "PACKS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_DETALLE_COMBOSYPACKS.COMBOPACK_ITEM_COD_ALTERNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMBOPACK_NOMBRE_ITEM() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_DETALLE_COMBOSYPACKS.COMBOPACK_NOMBRE_ITEMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COMBOPACK_NOMBRE_ITEM' de la tabla 'V_DETALLE_COMBOSYPACKS"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_DETALLE_COMBOSYPACKS.COMBOPACK_NOMBRE_ITEMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMBOPACK_PRODUCTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_DETALLE_COMBOSYPACKS.COMBOPACK_PRODUCTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COMBOPACK_PRODUCTO' de la tabla 'V_DETALLE_COMBOSYPACKS' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_DETALLE_COMBOSYPACKS.COMBOPACK_PRODUCTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMBOPACK_LINEA() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_DETALLE_COMBOSYPACKS.COMBOPACK_LINEAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COMBOPACK_LINEA' de la tabla 'V_DETALLE_COMBOSYPACKS' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_DETALLE_COMBOSYPACKS.COMBOPACK_LINEAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITEMSCOMPONENTE_ITEM_ID() As String
            Get
                Return CType(Me(Me.tableV_DETALLE_COMBOSYPACKS.ITEMSCOMPONENTE_ITEM_IDColumn),String)
            End Get
            Set
                Me(Me.tableV_DETALLE_COMBOSYPACKS.ITEMSCOMPONENTE_ITEM_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITEMSCOMPONENTE_ITEM_COD_ALTERNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_DETALLE_COMBOSYPACKS.ITEMSCOMPONENTE_ITEM_COD_ALTERNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ITEMSCOMPONENTE_ITEM_COD_ALTERNO' de la tabla 'V_DETALLE_CO"& _ 
                            "MBOSYPACKS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_DETALLE_COMBOSYPACKS.ITEMSCOMPONENTE_ITEM_COD_ALTERNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITEMSCOMPONENTE_NOMBRE_ITEM() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_DETALLE_COMBOSYPACKS.ITEMSCOMPONENTE_NOMBRE_ITEMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ITEMSCOMPONENTE_NOMBRE_ITEM' de la tabla 'V_DETALLE_COMBOSY"& _ 
                            "PACKS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_DETALLE_COMBOSYPACKS.ITEMSCOMPONENTE_NOMBRE_ITEMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITEMSCOMPONENTE_PRODUCTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_DETALLE_COMBOSYPACKS.ITEMSCOMPONENTE_PRODUCTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ITEMSCOMPONENTE_PRODUCTO' de la tabla 'V_DETALLE_COMBOSYPACK"& _ 
                            "S' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_DETALLE_COMBOSYPACKS.ITEMSCOMPONENTE_PRODUCTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITEMSCOMPONENTE_LINEA() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_DETALLE_COMBOSYPACKS.ITEMSCOMPONENTE_LINEAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ITEMSCOMPONENTE_LINEA' de la tabla 'V_DETALLE_COMBOSYPACKS'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_DETALLE_COMBOSYPACKS.ITEMSCOMPONENTE_LINEAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CANTIDAD() As Integer
            Get
                Return CType(Me(Me.tableV_DETALLE_COMBOSYPACKS.CANTIDADColumn),Integer)
            End Get
            Set
                Me(Me.tableV_DETALLE_COMBOSYPACKS.CANTIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMBOPACK_DES_COD() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_DETALLE_COMBOSYPACKS.COMBOPACK_DES_CODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COMBOPACK_DES_COD' de la tabla 'V_DETALLE_COMBOSYPACKS' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_DETALLE_COMBOSYPACKS.COMBOPACK_DES_CODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PESO() As Decimal
            Get
                Return CType(Me(Me.tableV_DETALLE_COMBOSYPACKS.PESOColumn),Decimal)
            End Get
            Set
                Me(Me.tableV_DETALLE_COMBOSYPACKS.PESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUTOTAL_PESO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_DETALLE_COMBOSYPACKS.SUTOTAL_PESOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SUTOTAL_PESO' de la tabla 'V_DETALLE_COMBOSYPACKS' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_DETALLE_COMBOSYPACKS.SUTOTAL_PESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMBOPACK_ITEM_COD_ALTERNONull() As Boolean
            Return Me.IsNull(Me.tableV_DETALLE_COMBOSYPACKS.COMBOPACK_ITEM_COD_ALTERNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMBOPACK_ITEM_COD_ALTERNONull()
            Me(Me.tableV_DETALLE_COMBOSYPACKS.COMBOPACK_ITEM_COD_ALTERNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMBOPACK_NOMBRE_ITEMNull() As Boolean
            Return Me.IsNull(Me.tableV_DETALLE_COMBOSYPACKS.COMBOPACK_NOMBRE_ITEMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMBOPACK_NOMBRE_ITEMNull()
            Me(Me.tableV_DETALLE_COMBOSYPACKS.COMBOPACK_NOMBRE_ITEMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMBOPACK_PRODUCTONull() As Boolean
            Return Me.IsNull(Me.tableV_DETALLE_COMBOSYPACKS.COMBOPACK_PRODUCTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMBOPACK_PRODUCTONull()
            Me(Me.tableV_DETALLE_COMBOSYPACKS.COMBOPACK_PRODUCTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMBOPACK_LINEANull() As Boolean
            Return Me.IsNull(Me.tableV_DETALLE_COMBOSYPACKS.COMBOPACK_LINEAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMBOPACK_LINEANull()
            Me(Me.tableV_DETALLE_COMBOSYPACKS.COMBOPACK_LINEAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsITEMSCOMPONENTE_ITEM_COD_ALTERNONull() As Boolean
            Return Me.IsNull(Me.tableV_DETALLE_COMBOSYPACKS.ITEMSCOMPONENTE_ITEM_COD_ALTERNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetITEMSCOMPONENTE_ITEM_COD_ALTERNONull()
            Me(Me.tableV_DETALLE_COMBOSYPACKS.ITEMSCOMPONENTE_ITEM_COD_ALTERNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsITEMSCOMPONENTE_NOMBRE_ITEMNull() As Boolean
            Return Me.IsNull(Me.tableV_DETALLE_COMBOSYPACKS.ITEMSCOMPONENTE_NOMBRE_ITEMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetITEMSCOMPONENTE_NOMBRE_ITEMNull()
            Me(Me.tableV_DETALLE_COMBOSYPACKS.ITEMSCOMPONENTE_NOMBRE_ITEMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsITEMSCOMPONENTE_PRODUCTONull() As Boolean
            Return Me.IsNull(Me.tableV_DETALLE_COMBOSYPACKS.ITEMSCOMPONENTE_PRODUCTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetITEMSCOMPONENTE_PRODUCTONull()
            Me(Me.tableV_DETALLE_COMBOSYPACKS.ITEMSCOMPONENTE_PRODUCTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsITEMSCOMPONENTE_LINEANull() As Boolean
            Return Me.IsNull(Me.tableV_DETALLE_COMBOSYPACKS.ITEMSCOMPONENTE_LINEAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetITEMSCOMPONENTE_LINEANull()
            Me(Me.tableV_DETALLE_COMBOSYPACKS.ITEMSCOMPONENTE_LINEAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMBOPACK_DES_CODNull() As Boolean
            Return Me.IsNull(Me.tableV_DETALLE_COMBOSYPACKS.COMBOPACK_DES_CODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMBOPACK_DES_CODNull()
            Me(Me.tableV_DETALLE_COMBOSYPACKS.COMBOPACK_DES_CODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSUTOTAL_PESONull() As Boolean
            Return Me.IsNull(Me.tableV_DETALLE_COMBOSYPACKS.SUTOTAL_PESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSUTOTAL_PESONull()
            Me(Me.tableV_DETALLE_COMBOSYPACKS.SUTOTAL_PESOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class V_DETALLE_COMBOSYPACKSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As V_DETALLE_COMBOSYPACKSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As V_DETALLE_COMBOSYPACKSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As V_DETALLE_COMBOSYPACKSRow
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
