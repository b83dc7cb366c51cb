'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_V_APP_COLABORADOR360_PESOSCOMISIONES"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DS_V_APP_COLABORADOR360_PESOSCOMISIONES
    Inherits Global.System.Data.DataSet
    
    Private tableV_APP_COLABORADOR360_PESOSCOMISIONES As V_APP_COLABORADOR360_PESOSCOMISIONESDataTable
    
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
            If (Not (ds.Tables("V_APP_COLABORADOR360_PESOSCOMISIONES")) Is Nothing) Then
                MyBase.Tables.Add(New V_APP_COLABORADOR360_PESOSCOMISIONESDataTable(ds.Tables("V_APP_COLABORADOR360_PESOSCOMISIONES")))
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
    Public ReadOnly Property V_APP_COLABORADOR360_PESOSCOMISIONES() As V_APP_COLABORADOR360_PESOSCOMISIONESDataTable
        Get
            Return Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES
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
        Dim cln As DS_V_APP_COLABORADOR360_PESOSCOMISIONES = CType(MyBase.Clone,DS_V_APP_COLABORADOR360_PESOSCOMISIONES)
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
            If (Not (ds.Tables("V_APP_COLABORADOR360_PESOSCOMISIONES")) Is Nothing) Then
                MyBase.Tables.Add(New V_APP_COLABORADOR360_PESOSCOMISIONESDataTable(ds.Tables("V_APP_COLABORADOR360_PESOSCOMISIONES")))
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
        Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES = CType(MyBase.Tables("V_APP_COLABORADOR360_PESOSCOMISIONES"),V_APP_COLABORADOR360_PESOSCOMISIONESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES) Is Nothing) Then
                Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_V_APP_COLABORADOR360_PESOSCOMISIONES"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_V_APP_COLABORADOR360_PESOSCOMISIONES.xsd"
        Me.EnforceConstraints = false
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES = New V_APP_COLABORADOR360_PESOSCOMISIONESDataTable()
        MyBase.Tables.Add(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeV_APP_COLABORADOR360_PESOSCOMISIONES() As Boolean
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
        Dim ds As DS_V_APP_COLABORADOR360_PESOSCOMISIONES = New DS_V_APP_COLABORADOR360_PESOSCOMISIONES()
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
    Public Delegate Sub V_APP_COLABORADOR360_PESOSCOMISIONESRowChangeEventHandler(ByVal sender As Object, ByVal e As V_APP_COLABORADOR360_PESOSCOMISIONESRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class V_APP_COLABORADOR360_PESOSCOMISIONESDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_APP_COLABORADOR360_PESOSCOMISIONESRow)
        
        Private columnANIO As Global.System.Data.DataColumn
        
        Private columnMES As Global.System.Data.DataColumn
        
        Private columnCOD_LINEA As Global.System.Data.DataColumn
        
        Private columnCOD_SEG As Global.System.Data.DataColumn
        
        Private columnCOD_COLAB As Global.System.Data.DataColumn
        
        Private columnLINEA As Global.System.Data.DataColumn
        
        Private columnSEGMENTO As Global.System.Data.DataColumn
        
        Private columnCOLABORADOR As Global.System.Data.DataColumn
        
        Private columnPESO_RELATIVO_VENTA_BASE_NORMAL As Global.System.Data.DataColumn
        
        Private columnPESO_RELATIVO_VENTA_GIRA_NORMAL As Global.System.Data.DataColumn
        
        Private columnPESO_RELATIVO_RXoMDO_NORMAL As Global.System.Data.DataColumn
        
        Private columnPESO_RELATIVO_VENTA_BASE As Global.System.Data.DataColumn
        
        Private columnPESO_RELATIVO_VENTA_GIRA As Global.System.Data.DataColumn
        
        Private columnPESO_RELATIVO_AUDITORIA_RX As Global.System.Data.DataColumn
        
        Private columnPESO_RELATIVO_AUDITORIA_MDO As Global.System.Data.DataColumn
        
        Private columnCOD_SUP As Global.System.Data.DataColumn
        
        Private columnSUPERVISOR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "V_APP_COLABORADOR360_PESOSCOMISIONES"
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
        Public ReadOnly Property ANIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnANIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COD_LINEAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_LINEA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COD_SEGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_SEG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COD_COLABColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_COLAB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LINEAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLINEA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEGMENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEGMENTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COLABORADORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLABORADOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PESO_RELATIVO_VENTA_BASE_NORMALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPESO_RELATIVO_VENTA_BASE_NORMAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PESO_RELATIVO_VENTA_GIRA_NORMALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPESO_RELATIVO_VENTA_GIRA_NORMAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PESO_RELATIVO_RXoMDO_NORMALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPESO_RELATIVO_RXoMDO_NORMAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PESO_RELATIVO_VENTA_BASEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPESO_RELATIVO_VENTA_BASE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PESO_RELATIVO_VENTA_GIRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPESO_RELATIVO_VENTA_GIRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PESO_RELATIVO_AUDITORIA_RXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPESO_RELATIVO_AUDITORIA_RX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PESO_RELATIVO_AUDITORIA_MDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPESO_RELATIVO_AUDITORIA_MDO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COD_SUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_SUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUPERVISORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUPERVISOR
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As V_APP_COLABORADOR360_PESOSCOMISIONESRow
            Get
                Return CType(Me.Rows(index),V_APP_COLABORADOR360_PESOSCOMISIONESRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event V_APP_COLABORADOR360_PESOSCOMISIONESRowChanging As V_APP_COLABORADOR360_PESOSCOMISIONESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event V_APP_COLABORADOR360_PESOSCOMISIONESRowChanged As V_APP_COLABORADOR360_PESOSCOMISIONESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event V_APP_COLABORADOR360_PESOSCOMISIONESRowDeleting As V_APP_COLABORADOR360_PESOSCOMISIONESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event V_APP_COLABORADOR360_PESOSCOMISIONESRowDeleted As V_APP_COLABORADOR360_PESOSCOMISIONESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddV_APP_COLABORADOR360_PESOSCOMISIONESRow(ByVal row As V_APP_COLABORADOR360_PESOSCOMISIONESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddV_APP_COLABORADOR360_PESOSCOMISIONESRow( _
                    ByVal ANIO As Integer,  _
                    ByVal MES As String,  _
                    ByVal COD_LINEA As String,  _
                    ByVal COD_SEG As Integer,  _
                    ByVal COD_COLAB As Integer,  _
                    ByVal LINEA As String,  _
                    ByVal SEGMENTO As String,  _
                    ByVal COLABORADOR As String,  _
                    ByVal PESO_RELATIVO_VENTA_BASE_NORMAL As Decimal,  _
                    ByVal PESO_RELATIVO_VENTA_GIRA_NORMAL As Decimal,  _
                    ByVal PESO_RELATIVO_RXoMDO_NORMAL As Decimal,  _
                    ByVal PESO_RELATIVO_VENTA_BASE As Decimal,  _
                    ByVal PESO_RELATIVO_VENTA_GIRA As Decimal,  _
                    ByVal PESO_RELATIVO_AUDITORIA_RX As Decimal,  _
                    ByVal PESO_RELATIVO_AUDITORIA_MDO As Decimal,  _
                    ByVal COD_SUP As Integer,  _
                    ByVal SUPERVISOR As String) As V_APP_COLABORADOR360_PESOSCOMISIONESRow
            Dim rowV_APP_COLABORADOR360_PESOSCOMISIONESRow As V_APP_COLABORADOR360_PESOSCOMISIONESRow = CType(Me.NewRow,V_APP_COLABORADOR360_PESOSCOMISIONESRow)
            Dim columnValuesArray() As Object = New Object() {ANIO, MES, COD_LINEA, COD_SEG, COD_COLAB, LINEA, SEGMENTO, COLABORADOR, PESO_RELATIVO_VENTA_BASE_NORMAL, PESO_RELATIVO_VENTA_GIRA_NORMAL, PESO_RELATIVO_RXoMDO_NORMAL, PESO_RELATIVO_VENTA_BASE, PESO_RELATIVO_VENTA_GIRA, PESO_RELATIVO_AUDITORIA_RX, PESO_RELATIVO_AUDITORIA_MDO, COD_SUP, SUPERVISOR}
            rowV_APP_COLABORADOR360_PESOSCOMISIONESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_APP_COLABORADOR360_PESOSCOMISIONESRow)
            Return rowV_APP_COLABORADOR360_PESOSCOMISIONESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByANIOMESCOD_SEGCOD_COLAB(ByVal ANIO As Integer, ByVal MES As String, ByVal COD_SEG As Integer, ByVal COD_COLAB As Integer) As V_APP_COLABORADOR360_PESOSCOMISIONESRow
            Return CType(Me.Rows.Find(New Object() {ANIO, MES, COD_SEG, COD_COLAB}),V_APP_COLABORADOR360_PESOSCOMISIONESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_APP_COLABORADOR360_PESOSCOMISIONESDataTable = CType(MyBase.Clone,V_APP_COLABORADOR360_PESOSCOMISIONESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_APP_COLABORADOR360_PESOSCOMISIONESDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnANIO = MyBase.Columns("ANIO")
            Me.columnMES = MyBase.Columns("MES")
            Me.columnCOD_LINEA = MyBase.Columns("COD_LINEA")
            Me.columnCOD_SEG = MyBase.Columns("COD_SEG")
            Me.columnCOD_COLAB = MyBase.Columns("COD_COLAB")
            Me.columnLINEA = MyBase.Columns("LINEA")
            Me.columnSEGMENTO = MyBase.Columns("SEGMENTO")
            Me.columnCOLABORADOR = MyBase.Columns("COLABORADOR")
            Me.columnPESO_RELATIVO_VENTA_BASE_NORMAL = MyBase.Columns("PESO_RELATIVO_VENTA_BASE_NORMAL")
            Me.columnPESO_RELATIVO_VENTA_GIRA_NORMAL = MyBase.Columns("PESO_RELATIVO_VENTA_GIRA_NORMAL")
            Me.columnPESO_RELATIVO_RXoMDO_NORMAL = MyBase.Columns("PESO_RELATIVO_RXoMDO_NORMAL")
            Me.columnPESO_RELATIVO_VENTA_BASE = MyBase.Columns("PESO_RELATIVO_VENTA_BASE")
            Me.columnPESO_RELATIVO_VENTA_GIRA = MyBase.Columns("PESO_RELATIVO_VENTA_GIRA")
            Me.columnPESO_RELATIVO_AUDITORIA_RX = MyBase.Columns("PESO_RELATIVO_AUDITORIA_RX")
            Me.columnPESO_RELATIVO_AUDITORIA_MDO = MyBase.Columns("PESO_RELATIVO_AUDITORIA_MDO")
            Me.columnCOD_SUP = MyBase.Columns("COD_SUP")
            Me.columnSUPERVISOR = MyBase.Columns("SUPERVISOR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnANIO = New Global.System.Data.DataColumn("ANIO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnANIO)
            Me.columnMES = New Global.System.Data.DataColumn("MES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMES)
            Me.columnCOD_LINEA = New Global.System.Data.DataColumn("COD_LINEA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_LINEA)
            Me.columnCOD_SEG = New Global.System.Data.DataColumn("COD_SEG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_SEG)
            Me.columnCOD_COLAB = New Global.System.Data.DataColumn("COD_COLAB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_COLAB)
            Me.columnLINEA = New Global.System.Data.DataColumn("LINEA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINEA)
            Me.columnSEGMENTO = New Global.System.Data.DataColumn("SEGMENTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEGMENTO)
            Me.columnCOLABORADOR = New Global.System.Data.DataColumn("COLABORADOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLABORADOR)
            Me.columnPESO_RELATIVO_VENTA_BASE_NORMAL = New Global.System.Data.DataColumn("PESO_RELATIVO_VENTA_BASE_NORMAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO_RELATIVO_VENTA_BASE_NORMAL)
            Me.columnPESO_RELATIVO_VENTA_GIRA_NORMAL = New Global.System.Data.DataColumn("PESO_RELATIVO_VENTA_GIRA_NORMAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO_RELATIVO_VENTA_GIRA_NORMAL)
            Me.columnPESO_RELATIVO_RXoMDO_NORMAL = New Global.System.Data.DataColumn("PESO_RELATIVO_RXoMDO_NORMAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO_RELATIVO_RXoMDO_NORMAL)
            Me.columnPESO_RELATIVO_VENTA_BASE = New Global.System.Data.DataColumn("PESO_RELATIVO_VENTA_BASE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO_RELATIVO_VENTA_BASE)
            Me.columnPESO_RELATIVO_VENTA_GIRA = New Global.System.Data.DataColumn("PESO_RELATIVO_VENTA_GIRA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO_RELATIVO_VENTA_GIRA)
            Me.columnPESO_RELATIVO_AUDITORIA_RX = New Global.System.Data.DataColumn("PESO_RELATIVO_AUDITORIA_RX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO_RELATIVO_AUDITORIA_RX)
            Me.columnPESO_RELATIVO_AUDITORIA_MDO = New Global.System.Data.DataColumn("PESO_RELATIVO_AUDITORIA_MDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO_RELATIVO_AUDITORIA_MDO)
            Me.columnCOD_SUP = New Global.System.Data.DataColumn("COD_SUP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_SUP)
            Me.columnSUPERVISOR = New Global.System.Data.DataColumn("SUPERVISOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUPERVISOR)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnANIO, Me.columnMES, Me.columnCOD_SEG, Me.columnCOD_COLAB}, true))
            Me.columnANIO.AllowDBNull = false
            Me.columnMES.AllowDBNull = false
            Me.columnMES.MaxLength = 10
            Me.columnCOD_LINEA.MaxLength = 5
            Me.columnCOD_SEG.AllowDBNull = false
            Me.columnCOD_COLAB.AllowDBNull = false
            Me.columnLINEA.MaxLength = 30
            Me.columnSEGMENTO.MaxLength = 50
            Me.columnCOLABORADOR.MaxLength = 50
            Me.columnSUPERVISOR.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewV_APP_COLABORADOR360_PESOSCOMISIONESRow() As V_APP_COLABORADOR360_PESOSCOMISIONESRow
            Return CType(Me.NewRow,V_APP_COLABORADOR360_PESOSCOMISIONESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V_APP_COLABORADOR360_PESOSCOMISIONESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V_APP_COLABORADOR360_PESOSCOMISIONESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent V_APP_COLABORADOR360_PESOSCOMISIONESRowChanged(Me, New V_APP_COLABORADOR360_PESOSCOMISIONESRowChangeEvent(CType(e.Row,V_APP_COLABORADOR360_PESOSCOMISIONESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent V_APP_COLABORADOR360_PESOSCOMISIONESRowChanging(Me, New V_APP_COLABORADOR360_PESOSCOMISIONESRowChangeEvent(CType(e.Row,V_APP_COLABORADOR360_PESOSCOMISIONESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent V_APP_COLABORADOR360_PESOSCOMISIONESRowDeleted(Me, New V_APP_COLABORADOR360_PESOSCOMISIONESRowChangeEvent(CType(e.Row,V_APP_COLABORADOR360_PESOSCOMISIONESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent V_APP_COLABORADOR360_PESOSCOMISIONESRowDeleting(Me, New V_APP_COLABORADOR360_PESOSCOMISIONESRowChangeEvent(CType(e.Row,V_APP_COLABORADOR360_PESOSCOMISIONESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveV_APP_COLABORADOR360_PESOSCOMISIONESRow(ByVal row As V_APP_COLABORADOR360_PESOSCOMISIONESRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_V_APP_COLABORADOR360_PESOSCOMISIONES = New DS_V_APP_COLABORADOR360_PESOSCOMISIONES()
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
            attribute2.FixedValue = "V_APP_COLABORADOR360_PESOSCOMISIONESDataTable"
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
    Public Class V_APP_COLABORADOR360_PESOSCOMISIONESRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_APP_COLABORADOR360_PESOSCOMISIONES As V_APP_COLABORADOR360_PESOSCOMISIONESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES = CType(Me.Table,V_APP_COLABORADOR360_PESOSCOMISIONESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ANIO() As Integer
            Get
                Return CType(Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.ANIOColumn),Integer)
            End Get
            Set
                Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.ANIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MES() As String
            Get
                Return CType(Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.MESColumn),String)
            End Get
            Set
                Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.MESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COD_LINEA() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.COD_LINEAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COD_LINEA' de la tabla 'V_APP_COLABORADOR360_PESOSCOMIS"& _ 
                            "IONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.COD_LINEAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COD_SEG() As Integer
            Get
                Return CType(Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.COD_SEGColumn),Integer)
            End Get
            Set
                Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.COD_SEGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COD_COLAB() As Integer
            Get
                Return CType(Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.COD_COLABColumn),Integer)
            End Get
            Set
                Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.COD_COLABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LINEA() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.LINEAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LINEA' de la tabla 'V_APP_COLABORADOR360_PESOSCOMISIONES"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.LINEAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEGMENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.SEGMENTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SEGMENTO' de la tabla 'V_APP_COLABORADOR360_PESOSCOMISI"& _ 
                            "ONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.SEGMENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COLABORADOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.COLABORADORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COLABORADOR' de la tabla 'V_APP_COLABORADOR360_PESOS"& _ 
                            "COMISIONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.COLABORADORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PESO_RELATIVO_VENTA_BASE_NORMAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_VENTA_BASE_NORMALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO_RELATIVO_VENTA_BASE_NORMAL' de la tabla 'V_APP_COL"& _ 
                            "ABORADOR360_PESOSCOMISIONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_VENTA_BASE_NORMALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PESO_RELATIVO_VENTA_GIRA_NORMAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_VENTA_GIRA_NORMALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO_RELATIVO_VENTA_GIRA_NORMAL' de la tabla 'V_APP_COLA"& _ 
                            "BORADOR360_PESOSCOMISIONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_VENTA_GIRA_NORMALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PESO_RELATIVO_RXoMDO_NORMAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_RXoMDO_NORMALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO_RELATIVO_RXoMDO_NORMAL' de la tabla 'V_APP_COLABOR"& _ 
                            "ADOR360_PESOSCOMISIONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_RXoMDO_NORMALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PESO_RELATIVO_VENTA_BASE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_VENTA_BASEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO_RELATIVO_VENTA_BASE' de la tabla 'V_APP_COLABORADOR"& _ 
                            "360_PESOSCOMISIONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_VENTA_BASEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PESO_RELATIVO_VENTA_GIRA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_VENTA_GIRAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO_RELATIVO_VENTA_GIRA' de la tabla 'V_APP_COLABORADOR3"& _ 
                            "60_PESOSCOMISIONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_VENTA_GIRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PESO_RELATIVO_AUDITORIA_RX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_AUDITORIA_RXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO_RELATIVO_AUDITORIA_RX' de la tabla 'V_APP_COLABORAD"& _ 
                            "OR360_PESOSCOMISIONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_AUDITORIA_RXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PESO_RELATIVO_AUDITORIA_MDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_AUDITORIA_MDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO_RELATIVO_AUDITORIA_MDO' de la tabla 'V_APP_COLABORADO"& _ 
                            "R360_PESOSCOMISIONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_AUDITORIA_MDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COD_SUP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.COD_SUPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COD_SUP' de la tabla 'V_APP_COLABORADOR360_PESOSCOMISION"& _ 
                            "ES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.COD_SUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUPERVISOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.SUPERVISORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SUPERVISOR' de la tabla 'V_APP_COLABORADOR360_PESOSCOMIS"& _ 
                            "IONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.SUPERVISORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOD_LINEANull() As Boolean
            Return Me.IsNull(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.COD_LINEAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOD_LINEANull()
            Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.COD_LINEAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLINEANull() As Boolean
            Return Me.IsNull(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.LINEAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLINEANull()
            Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.LINEAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSEGMENTONull() As Boolean
            Return Me.IsNull(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.SEGMENTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSEGMENTONull()
            Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.SEGMENTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOLABORADORNull() As Boolean
            Return Me.IsNull(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.COLABORADORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOLABORADORNull()
            Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.COLABORADORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPESO_RELATIVO_VENTA_BASE_NORMALNull() As Boolean
            Return Me.IsNull(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_VENTA_BASE_NORMALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPESO_RELATIVO_VENTA_BASE_NORMALNull()
            Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_VENTA_BASE_NORMALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPESO_RELATIVO_VENTA_GIRA_NORMALNull() As Boolean
            Return Me.IsNull(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_VENTA_GIRA_NORMALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPESO_RELATIVO_VENTA_GIRA_NORMALNull()
            Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_VENTA_GIRA_NORMALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPESO_RELATIVO_RXoMDO_NORMALNull() As Boolean
            Return Me.IsNull(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_RXoMDO_NORMALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPESO_RELATIVO_RXoMDO_NORMALNull()
            Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_RXoMDO_NORMALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPESO_RELATIVO_VENTA_BASENull() As Boolean
            Return Me.IsNull(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_VENTA_BASEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPESO_RELATIVO_VENTA_BASENull()
            Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_VENTA_BASEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPESO_RELATIVO_VENTA_GIRANull() As Boolean
            Return Me.IsNull(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_VENTA_GIRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPESO_RELATIVO_VENTA_GIRANull()
            Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_VENTA_GIRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPESO_RELATIVO_AUDITORIA_RXNull() As Boolean
            Return Me.IsNull(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_AUDITORIA_RXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPESO_RELATIVO_AUDITORIA_RXNull()
            Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_AUDITORIA_RXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPESO_RELATIVO_AUDITORIA_MDONull() As Boolean
            Return Me.IsNull(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_AUDITORIA_MDOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPESO_RELATIVO_AUDITORIA_MDONull()
            Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.PESO_RELATIVO_AUDITORIA_MDOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOD_SUPNull() As Boolean
            Return Me.IsNull(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.COD_SUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOD_SUPNull()
            Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.COD_SUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSUPERVISORNull() As Boolean
            Return Me.IsNull(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.SUPERVISORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSUPERVISORNull()
            Me(Me.tableV_APP_COLABORADOR360_PESOSCOMISIONES.SUPERVISORColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class V_APP_COLABORADOR360_PESOSCOMISIONESRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As V_APP_COLABORADOR360_PESOSCOMISIONESRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As V_APP_COLABORADOR360_PESOSCOMISIONESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As V_APP_COLABORADOR360_PESOSCOMISIONESRow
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
