Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_pesos_relativos_incentivos_colaboradorxsegmento"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DS_pesos_relativos_incentivos_colaboradorxsegmento
    Inherits Global.System.Data.DataSet
    
    Private tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO As T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTODataTable
    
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
            If (Not (ds.Tables("T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO")) Is Nothing) Then
                MyBase.Tables.Add(New T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTODataTable(ds.Tables("T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO")))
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
    Public ReadOnly Property T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO() As T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTODataTable
        Get
            Return Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO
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
        Dim cln As DS_pesos_relativos_incentivos_colaboradorxsegmento = CType(MyBase.Clone,DS_pesos_relativos_incentivos_colaboradorxsegmento)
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
            If (Not (ds.Tables("T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO")) Is Nothing) Then
                MyBase.Tables.Add(New T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTODataTable(ds.Tables("T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO")))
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
        Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO = CType(MyBase.Tables("T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO"),T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTODataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO) Is Nothing) Then
                Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_pesos_relativos_incentivos_colaboradorxsegmento"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_pesos_relativos_incentivos_colaboradorxsegmento.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO = New T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTODataTable()
        MyBase.Tables.Add(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO() As Boolean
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
        Dim ds As DS_pesos_relativos_incentivos_colaboradorxsegmento = New DS_pesos_relativos_incentivos_colaboradorxsegmento()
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
    Public Delegate Sub T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORowChangeEventHandler(ByVal sender As Object, ByVal e As T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTODataTable
        Inherits Global.System.Data.TypedTableBase(Of T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow)
        
        Private columnANIO As Global.System.Data.DataColumn
        
        Private columnMES As Global.System.Data.DataColumn
        
        Private columnCOD_COLAB As Global.System.Data.DataColumn
        
        Private columnCOD_PRODUCTO As Global.System.Data.DataColumn
        
        Private columnPESO_RELATIVO_VENTA_BASE As Global.System.Data.DataColumn
        
        Private columnPESO_RELATIVO_VENTA_GIRA As Global.System.Data.DataColumn
        
        Private columnPESO_RELATIVO_AUDITORIA_RX As Global.System.Data.DataColumn
        
        Private columnPESO_RELATIVO_AUDITORIA_MDO As Global.System.Data.DataColumn
        
        Private columnUSUARIO As Global.System.Data.DataColumn
        
        Private columnPESO_RELATIVO_VENTA_BASE_NORMAL As Global.System.Data.DataColumn
        
        Private columnPESO_RELATIVO_VENTA_GIRA_NORMAL As Global.System.Data.DataColumn
        
        Private columnPESO_RELATIVO_RXoMDO_NORMAL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO"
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
        Public ReadOnly Property COD_COLABColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_COLAB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COD_PRODUCTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_PRODUCTO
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
        Public ReadOnly Property USUARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSUARIO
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow
            Get
                Return CType(Me.Rows(index),T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORowChanging As T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORowChanged As T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORowDeleting As T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORowDeleted As T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow(ByVal row As T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow(ByVal ANIO As Integer, ByVal MES As String, ByVal COD_COLAB As Integer, ByVal COD_PRODUCTO As Integer, ByVal PESO_RELATIVO_VENTA_BASE As Decimal, ByVal PESO_RELATIVO_VENTA_GIRA As Decimal, ByVal PESO_RELATIVO_AUDITORIA_RX As Decimal, ByVal PESO_RELATIVO_AUDITORIA_MDO As Decimal, ByVal USUARIO As String, ByVal PESO_RELATIVO_VENTA_BASE_NORMAL As Decimal, ByVal PESO_RELATIVO_VENTA_GIRA_NORMAL As Decimal, ByVal PESO_RELATIVO_RXoMDO_NORMAL As Decimal) As T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow
            Dim rowT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow As T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow = CType(Me.NewRow,T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow)
            Dim columnValuesArray() As Object = New Object() {ANIO, MES, COD_COLAB, COD_PRODUCTO, PESO_RELATIVO_VENTA_BASE, PESO_RELATIVO_VENTA_GIRA, PESO_RELATIVO_AUDITORIA_RX, PESO_RELATIVO_AUDITORIA_MDO, USUARIO, PESO_RELATIVO_VENTA_BASE_NORMAL, PESO_RELATIVO_VENTA_GIRA_NORMAL, PESO_RELATIVO_RXoMDO_NORMAL}
            rowT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow)
            Return rowT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByANIOMESCOD_COLABCOD_PRODUCTO(ByVal ANIO As Integer, ByVal MES As String, ByVal COD_COLAB As Integer, ByVal COD_PRODUCTO As Integer) As T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow
            Return CType(Me.Rows.Find(New Object() {ANIO, MES, COD_COLAB, COD_PRODUCTO}),T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTODataTable = CType(MyBase.Clone,T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnANIO = MyBase.Columns("ANIO")
            Me.columnMES = MyBase.Columns("MES")
            Me.columnCOD_COLAB = MyBase.Columns("COD_COLAB")
            Me.columnCOD_PRODUCTO = MyBase.Columns("COD_PRODUCTO")
            Me.columnPESO_RELATIVO_VENTA_BASE = MyBase.Columns("PESO_RELATIVO_VENTA_BASE")
            Me.columnPESO_RELATIVO_VENTA_GIRA = MyBase.Columns("PESO_RELATIVO_VENTA_GIRA")
            Me.columnPESO_RELATIVO_AUDITORIA_RX = MyBase.Columns("PESO_RELATIVO_AUDITORIA_RX")
            Me.columnPESO_RELATIVO_AUDITORIA_MDO = MyBase.Columns("PESO_RELATIVO_AUDITORIA_MDO")
            Me.columnUSUARIO = MyBase.Columns("USUARIO")
            Me.columnPESO_RELATIVO_VENTA_BASE_NORMAL = MyBase.Columns("PESO_RELATIVO_VENTA_BASE_NORMAL")
            Me.columnPESO_RELATIVO_VENTA_GIRA_NORMAL = MyBase.Columns("PESO_RELATIVO_VENTA_GIRA_NORMAL")
            Me.columnPESO_RELATIVO_RXoMDO_NORMAL = MyBase.Columns("PESO_RELATIVO_RXoMDO_NORMAL")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnANIO = New Global.System.Data.DataColumn("ANIO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnANIO)
            Me.columnMES = New Global.System.Data.DataColumn("MES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMES)
            Me.columnCOD_COLAB = New Global.System.Data.DataColumn("COD_COLAB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_COLAB)
            Me.columnCOD_PRODUCTO = New Global.System.Data.DataColumn("COD_PRODUCTO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_PRODUCTO)
            Me.columnPESO_RELATIVO_VENTA_BASE = New Global.System.Data.DataColumn("PESO_RELATIVO_VENTA_BASE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO_RELATIVO_VENTA_BASE)
            Me.columnPESO_RELATIVO_VENTA_GIRA = New Global.System.Data.DataColumn("PESO_RELATIVO_VENTA_GIRA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO_RELATIVO_VENTA_GIRA)
            Me.columnPESO_RELATIVO_AUDITORIA_RX = New Global.System.Data.DataColumn("PESO_RELATIVO_AUDITORIA_RX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO_RELATIVO_AUDITORIA_RX)
            Me.columnPESO_RELATIVO_AUDITORIA_MDO = New Global.System.Data.DataColumn("PESO_RELATIVO_AUDITORIA_MDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO_RELATIVO_AUDITORIA_MDO)
            Me.columnUSUARIO = New Global.System.Data.DataColumn("USUARIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSUARIO)
            Me.columnPESO_RELATIVO_VENTA_BASE_NORMAL = New Global.System.Data.DataColumn("PESO_RELATIVO_VENTA_BASE_NORMAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO_RELATIVO_VENTA_BASE_NORMAL)
            Me.columnPESO_RELATIVO_VENTA_GIRA_NORMAL = New Global.System.Data.DataColumn("PESO_RELATIVO_VENTA_GIRA_NORMAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO_RELATIVO_VENTA_GIRA_NORMAL)
            Me.columnPESO_RELATIVO_RXoMDO_NORMAL = New Global.System.Data.DataColumn("PESO_RELATIVO_RXoMDO_NORMAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO_RELATIVO_RXoMDO_NORMAL)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnANIO, Me.columnMES, Me.columnCOD_COLAB, Me.columnCOD_PRODUCTO}, true))
            Me.columnANIO.AllowDBNull = false
            Me.columnMES.AllowDBNull = false
            Me.columnMES.MaxLength = 10
            Me.columnCOD_COLAB.AllowDBNull = false
            Me.columnCOD_PRODUCTO.AllowDBNull = false
            Me.columnUSUARIO.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow() As T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow
            Return CType(Me.NewRow,T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORowChangedEvent) Is Nothing) Then
                RaiseEvent T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORowChanged(Me, New T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORowChangeEvent(CType(e.Row,T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORowChangingEvent) Is Nothing) Then
                RaiseEvent T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORowChanging(Me, New T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORowChangeEvent(CType(e.Row,T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORowDeletedEvent) Is Nothing) Then
                RaiseEvent T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORowDeleted(Me, New T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORowChangeEvent(CType(e.Row,T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORowDeletingEvent) Is Nothing) Then
                RaiseEvent T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORowDeleting(Me, New T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORowChangeEvent(CType(e.Row,T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow(ByVal row As T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_pesos_relativos_incentivos_colaboradorxsegmento = New DS_pesos_relativos_incentivos_colaboradorxsegmento()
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
            attribute2.FixedValue = "T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTODataTable"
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
    Public Class T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow
        Inherits Global.System.Data.DataRow
        
        Private tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO As T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO = CType(Me.Table,T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ANIO() As Integer
            Get
                Return CType(Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.ANIOColumn),Integer)
            End Get
            Set
                Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.ANIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MES() As String
            Get
                Return CType(Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.MESColumn),String)
            End Get
            Set
                Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.MESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COD_COLAB() As Integer
            Get
                Return CType(Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.COD_COLABColumn),Integer)
            End Get
            Set
                Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.COD_COLABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COD_PRODUCTO() As Integer
            Get
                Return CType(Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.COD_PRODUCTOColumn),Integer)
            End Get
            Set
                Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.COD_PRODUCTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PESO_RELATIVO_VENTA_BASE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_VENTA_BASEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO_RELATIVO_VENTA_BASE' de la tabla 'T_PESOS_RELATIVOS_INCENT"& _ 
                            "IVOS_COLABORADORXSEGMENTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_VENTA_BASEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PESO_RELATIVO_VENTA_GIRA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_VENTA_GIRAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO_RELATIVO_VENTA_GIRA' de la tabla 'T_PESOS_RELATIVOS_INCENT"& _ 
                            "IVOS_COLABORADORXSEGMENTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_VENTA_GIRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PESO_RELATIVO_AUDITORIA_RX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_AUDITORIA_RXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO_RELATIVO_AUDITORIA_RX' de la tabla 'T_PESOS_RELATIVOS_INC"& _ 
                            "ENTIVOS_COLABORADORXSEGMENTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_AUDITORIA_RXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PESO_RELATIVO_AUDITORIA_MDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_AUDITORIA_MDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO_RELATIVO_AUDITORIA_MDO' de la tabla 'T_PESOS_RELATIVOS_INC"& _ 
                            "ENTIVOS_COLABORADORXSEGMENTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_AUDITORIA_MDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property USUARIO() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.USUARIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'USUARIO' de la tabla 'T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXS"& _ 
                            "EGMENTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.USUARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PESO_RELATIVO_VENTA_BASE_NORMAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_VENTA_BASE_NORMALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO_RELATIVO_VENTA_BASE_NORMAL' de la tabla 'T_PESOS_RELATIVO"& _ 
                            "S_INCENTIVOS_COLABORADORXSEGMENTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_VENTA_BASE_NORMALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PESO_RELATIVO_VENTA_GIRA_NORMAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_VENTA_GIRA_NORMALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO_RELATIVO_VENTA_GIRA_NORMAL' de la tabla 'T_PESOS_RELATIVO"& _ 
                            "S_INCENTIVOS_COLABORADORXSEGMENTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_VENTA_GIRA_NORMALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PESO_RELATIVO_RXoMDO_NORMAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_RXoMDO_NORMALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO_RELATIVO_RXoMDO_NORMAL' de la tabla 'T_PESOS_RELATIVOS_INCE"& _ 
                            "NTIVOS_COLABORADORXSEGMENTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_RXoMDO_NORMALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPESO_RELATIVO_VENTA_BASENull() As Boolean
            Return Me.IsNull(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_VENTA_BASEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPESO_RELATIVO_VENTA_BASENull()
            Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_VENTA_BASEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPESO_RELATIVO_VENTA_GIRANull() As Boolean
            Return Me.IsNull(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_VENTA_GIRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPESO_RELATIVO_VENTA_GIRANull()
            Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_VENTA_GIRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPESO_RELATIVO_AUDITORIA_RXNull() As Boolean
            Return Me.IsNull(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_AUDITORIA_RXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPESO_RELATIVO_AUDITORIA_RXNull()
            Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_AUDITORIA_RXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPESO_RELATIVO_AUDITORIA_MDONull() As Boolean
            Return Me.IsNull(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_AUDITORIA_MDOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPESO_RELATIVO_AUDITORIA_MDONull()
            Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_AUDITORIA_MDOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUSUARIONull() As Boolean
            Return Me.IsNull(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.USUARIOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUSUARIONull()
            Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.USUARIOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPESO_RELATIVO_VENTA_BASE_NORMALNull() As Boolean
            Return Me.IsNull(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_VENTA_BASE_NORMALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPESO_RELATIVO_VENTA_BASE_NORMALNull()
            Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_VENTA_BASE_NORMALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPESO_RELATIVO_VENTA_GIRA_NORMALNull() As Boolean
            Return Me.IsNull(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_VENTA_GIRA_NORMALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPESO_RELATIVO_VENTA_GIRA_NORMALNull()
            Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_VENTA_GIRA_NORMALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPESO_RELATIVO_RXoMDO_NORMALNull() As Boolean
            Return Me.IsNull(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_RXoMDO_NORMALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPESO_RELATIVO_RXoMDO_NORMALNull()
            Me(Me.tableT_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO.PESO_RELATIVO_RXoMDO_NORMALColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTORow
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
