Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_V_APP_PLAN_VENTAS_SIN_DISTRIBUIR"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DS_V_APP_PLAN_VENTAS_SIN_DISTRIBUIR
    Inherits Global.System.Data.DataSet
    
    Private tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR As V_APP_PLAN_VENTAS_SIN_DISTRIBUIRDataTable
    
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
            If (Not (ds.Tables("V_APP_PLAN_VENTAS_SIN_DISTRIBUIR")) Is Nothing) Then
                MyBase.Tables.Add(New V_APP_PLAN_VENTAS_SIN_DISTRIBUIRDataTable(ds.Tables("V_APP_PLAN_VENTAS_SIN_DISTRIBUIR")))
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
    Public ReadOnly Property V_APP_PLAN_VENTAS_SIN_DISTRIBUIR() As V_APP_PLAN_VENTAS_SIN_DISTRIBUIRDataTable
        Get
            Return Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR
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
        Dim cln As DS_V_APP_PLAN_VENTAS_SIN_DISTRIBUIR = CType(MyBase.Clone,DS_V_APP_PLAN_VENTAS_SIN_DISTRIBUIR)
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
            If (Not (ds.Tables("V_APP_PLAN_VENTAS_SIN_DISTRIBUIR")) Is Nothing) Then
                MyBase.Tables.Add(New V_APP_PLAN_VENTAS_SIN_DISTRIBUIRDataTable(ds.Tables("V_APP_PLAN_VENTAS_SIN_DISTRIBUIR")))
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
        Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR = CType(MyBase.Tables("V_APP_PLAN_VENTAS_SIN_DISTRIBUIR"),V_APP_PLAN_VENTAS_SIN_DISTRIBUIRDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR) Is Nothing) Then
                Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_V_APP_PLAN_VENTAS_SIN_DISTRIBUIR"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_V_APP_PLAN_VENTAS_SIN_DISTRIBUIR.xsd"
        Me.EnforceConstraints = false
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR = New V_APP_PLAN_VENTAS_SIN_DISTRIBUIRDataTable()
        MyBase.Tables.Add(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeV_APP_PLAN_VENTAS_SIN_DISTRIBUIR() As Boolean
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
        Dim ds As DS_V_APP_PLAN_VENTAS_SIN_DISTRIBUIR = New DS_V_APP_PLAN_VENTAS_SIN_DISTRIBUIR()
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
    Public Delegate Sub V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRowChangeEventHandler(ByVal sender As Object, ByVal e As V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class V_APP_PLAN_VENTAS_SIN_DISTRIBUIRDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow)
        
        Private columnPLAN As Global.System.Data.DataColumn
        
        Private columnANIO As Global.System.Data.DataColumn
        
        Private columnMES As Global.System.Data.DataColumn
        
        Private columnITM_COD As Global.System.Data.DataColumn
        
        Private columnLINEA As Global.System.Data.DataColumn
        
        Private columnPRODUCTO As Global.System.Data.DataColumn
        
        Private columnITEM As Global.System.Data.DataColumn
        
        Private columnQTY As Global.System.Data.DataColumn
        
        Private columnNUR As Global.System.Data.DataColumn
        
        Private columnUSD As Global.System.Data.DataColumn
        
        Private columnQTY_AJUSTADO As Global.System.Data.DataColumn
        
        Private columnUSD_AJUSTADO As Global.System.Data.DataColumn
        
        Private columnMETODO_AJUSTE As Global.System.Data.DataColumn
        
        Private columnAJUSTADO As Global.System.Data.DataColumn
        
        Private columnPRESUPUESTO_COSTO_VENTAS As Global.System.Data.DataColumn
        
        Private columnPRESUPUESTO_COSTO_VENTAS_AJUSTADO As Global.System.Data.DataColumn
        
        Private columnFECHA_ORD As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "V_APP_PLAN_VENTAS_SIN_DISTRIBUIR"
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
        Public ReadOnly Property PLANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLAN
            End Get
        End Property
        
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
        Public ReadOnly Property ITM_CODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITM_COD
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
        Public ReadOnly Property PRODUCTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRODUCTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITEMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property USDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_AJUSTADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_AJUSTADO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property USD_AJUSTADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSD_AJUSTADO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property METODO_AJUSTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMETODO_AJUSTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AJUSTADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAJUSTADO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRESUPUESTO_COSTO_VENTASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRESUPUESTO_COSTO_VENTAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRESUPUESTO_COSTO_VENTAS_AJUSTADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRESUPUESTO_COSTO_VENTAS_AJUSTADO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FECHA_ORDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA_ORD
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow
            Get
                Return CType(Me.Rows(index),V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRowChanging As V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRowChanged As V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRowDeleting As V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRowDeleted As V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddV_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow(ByVal row As V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddV_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow(ByVal PLAN As String, ByVal ANIO As Integer, ByVal MES As String, ByVal ITM_COD As String, ByVal LINEA As String, ByVal PRODUCTO As String, ByVal ITEM As String, ByVal QTY As Decimal, ByVal NUR As Decimal, ByVal USD As Decimal, ByVal QTY_AJUSTADO As Decimal, ByVal USD_AJUSTADO As Decimal, ByVal METODO_AJUSTE As String, ByVal AJUSTADO As Boolean, ByVal PRESUPUESTO_COSTO_VENTAS As Decimal, ByVal PRESUPUESTO_COSTO_VENTAS_AJUSTADO As Decimal, ByVal FECHA_ORD As Date) As V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow
            Dim rowV_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow As V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow = CType(Me.NewRow,V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow)
            Dim columnValuesArray() As Object = New Object() {PLAN, ANIO, MES, ITM_COD, LINEA, PRODUCTO, ITEM, QTY, NUR, USD, QTY_AJUSTADO, USD_AJUSTADO, METODO_AJUSTE, AJUSTADO, PRESUPUESTO_COSTO_VENTAS, PRESUPUESTO_COSTO_VENTAS_AJUSTADO, FECHA_ORD}
            rowV_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow)
            Return rowV_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByPLANANIOMESITM_CODFECHA_ORD(ByVal PLAN As String, ByVal ANIO As Integer, ByVal MES As String, ByVal ITM_COD As String, ByVal FECHA_ORD As Date) As V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow
            Return CType(Me.Rows.Find(New Object() {PLAN, ANIO, MES, ITM_COD, FECHA_ORD}),V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_APP_PLAN_VENTAS_SIN_DISTRIBUIRDataTable = CType(MyBase.Clone,V_APP_PLAN_VENTAS_SIN_DISTRIBUIRDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_APP_PLAN_VENTAS_SIN_DISTRIBUIRDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPLAN = MyBase.Columns("PLAN")
            Me.columnANIO = MyBase.Columns("ANIO")
            Me.columnMES = MyBase.Columns("MES")
            Me.columnITM_COD = MyBase.Columns("ITM_COD")
            Me.columnLINEA = MyBase.Columns("LINEA")
            Me.columnPRODUCTO = MyBase.Columns("PRODUCTO")
            Me.columnITEM = MyBase.Columns("ITEM")
            Me.columnQTY = MyBase.Columns("QTY")
            Me.columnNUR = MyBase.Columns("NUR")
            Me.columnUSD = MyBase.Columns("USD")
            Me.columnQTY_AJUSTADO = MyBase.Columns("QTY_AJUSTADO")
            Me.columnUSD_AJUSTADO = MyBase.Columns("USD_AJUSTADO")
            Me.columnMETODO_AJUSTE = MyBase.Columns("METODO_AJUSTE")
            Me.columnAJUSTADO = MyBase.Columns("AJUSTADO")
            Me.columnPRESUPUESTO_COSTO_VENTAS = MyBase.Columns("PRESUPUESTO_COSTO_VENTAS")
            Me.columnPRESUPUESTO_COSTO_VENTAS_AJUSTADO = MyBase.Columns("PRESUPUESTO_COSTO_VENTAS_AJUSTADO")
            Me.columnFECHA_ORD = MyBase.Columns("FECHA_ORD")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPLAN = New Global.System.Data.DataColumn("PLAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLAN)
            Me.columnANIO = New Global.System.Data.DataColumn("ANIO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnANIO)
            Me.columnMES = New Global.System.Data.DataColumn("MES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMES)
            Me.columnITM_COD = New Global.System.Data.DataColumn("ITM_COD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITM_COD)
            Me.columnLINEA = New Global.System.Data.DataColumn("LINEA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINEA)
            Me.columnPRODUCTO = New Global.System.Data.DataColumn("PRODUCTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRODUCTO)
            Me.columnITEM = New Global.System.Data.DataColumn("ITEM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM)
            Me.columnQTY = New Global.System.Data.DataColumn("QTY", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY)
            Me.columnNUR = New Global.System.Data.DataColumn("NUR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUR)
            Me.columnUSD = New Global.System.Data.DataColumn("USD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSD)
            Me.columnQTY_AJUSTADO = New Global.System.Data.DataColumn("QTY_AJUSTADO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_AJUSTADO)
            Me.columnUSD_AJUSTADO = New Global.System.Data.DataColumn("USD_AJUSTADO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSD_AJUSTADO)
            Me.columnMETODO_AJUSTE = New Global.System.Data.DataColumn("METODO_AJUSTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMETODO_AJUSTE)
            Me.columnAJUSTADO = New Global.System.Data.DataColumn("AJUSTADO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAJUSTADO)
            Me.columnPRESUPUESTO_COSTO_VENTAS = New Global.System.Data.DataColumn("PRESUPUESTO_COSTO_VENTAS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRESUPUESTO_COSTO_VENTAS)
            Me.columnPRESUPUESTO_COSTO_VENTAS_AJUSTADO = New Global.System.Data.DataColumn("PRESUPUESTO_COSTO_VENTAS_AJUSTADO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRESUPUESTO_COSTO_VENTAS_AJUSTADO)
            Me.columnFECHA_ORD = New Global.System.Data.DataColumn("FECHA_ORD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA_ORD)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPLAN, Me.columnANIO, Me.columnMES, Me.columnITM_COD, Me.columnFECHA_ORD}, true))
            Me.columnPLAN.AllowDBNull = false
            Me.columnPLAN.MaxLength = 20
            Me.columnANIO.AllowDBNull = false
            Me.columnMES.AllowDBNull = false
            Me.columnMES.MaxLength = 12
            Me.columnITM_COD.AllowDBNull = false
            Me.columnITM_COD.MaxLength = 20
            Me.columnLINEA.MaxLength = 50
            Me.columnPRODUCTO.MaxLength = 200
            Me.columnITEM.MaxLength = 200
            Me.columnQTY.ReadOnly = true
            Me.columnNUR.ReadOnly = true
            Me.columnUSD.ReadOnly = true
            Me.columnMETODO_AJUSTE.MaxLength = 30
            Me.columnFECHA_ORD.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewV_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow() As V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow
            Return CType(Me.NewRow,V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRowChangedEvent) Is Nothing) Then
                RaiseEvent V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRowChanged(Me, New V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRowChangeEvent(CType(e.Row,V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRowChangingEvent) Is Nothing) Then
                RaiseEvent V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRowChanging(Me, New V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRowChangeEvent(CType(e.Row,V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRowDeletedEvent) Is Nothing) Then
                RaiseEvent V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRowDeleted(Me, New V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRowChangeEvent(CType(e.Row,V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRowDeletingEvent) Is Nothing) Then
                RaiseEvent V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRowDeleting(Me, New V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRowChangeEvent(CType(e.Row,V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveV_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow(ByVal row As V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_V_APP_PLAN_VENTAS_SIN_DISTRIBUIR = New DS_V_APP_PLAN_VENTAS_SIN_DISTRIBUIR()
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
            attribute2.FixedValue = "V_APP_PLAN_VENTAS_SIN_DISTRIBUIRDataTable"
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
    Public Class V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR As V_APP_PLAN_VENTAS_SIN_DISTRIBUIRDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR = CType(Me.Table,V_APP_PLAN_VENTAS_SIN_DISTRIBUIRDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PLAN() As String
            Get
                Return CType(Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.PLANColumn),String)
            End Get
            Set
                Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.PLANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ANIO() As Integer
            Get
                Return CType(Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.ANIOColumn),Integer)
            End Get
            Set
                Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.ANIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MES() As String
            Get
                Return CType(Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.MESColumn),String)
            End Get
            Set
                Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.MESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITM_COD() As String
            Get
                Return CType(Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.ITM_CODColumn),String)
            End Get
            Set
                Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.ITM_CODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LINEA() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.LINEAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LINEA' de la tabla 'V_APP_PLAN_VENTAS_SIN_DISTRIBUIR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.LINEAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRODUCTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.PRODUCTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PRODUCTO' de la tabla 'V_APP_PLAN_VENTAS_SIN_DISTRIBUIR'" & _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.PRODUCTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITEM() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.ITEMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ITEM' de la tabla 'V_APP_PLAN_VENTAS_SIN_DISTRIBUIR' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.ITEMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.QTYColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'QTY' de la tabla 'V_APP_PLAN_VENTAS_SIN_DISTRIBUIR' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NUR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.NURColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NUR' de la tabla 'V_APP_PLAN_VENTAS_SIN_DISTRIBUIR' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.NURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property USD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.USDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'USD' de la tabla 'V_APP_PLAN_VENTAS_SIN_DISTRIBUIR' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.USDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_AJUSTADO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.QTY_AJUSTADOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'QTY_AJUSTADO' de la tabla 'V_APP_PLAN_VENTAS_SIN_DISTRI"& _ 
                            "BUIR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.QTY_AJUSTADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property USD_AJUSTADO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.USD_AJUSTADOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'USD_AJUSTADO' de la tabla 'V_APP_PLAN_VENTAS_SIN_DISTRI"& _ 
                            "BUIR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.USD_AJUSTADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property METODO_AJUSTE() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.METODO_AJUSTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'METODO_AJUSTE' de la tabla 'V_APP_PLAN_VENTAS_SIN_DISTRI"& _ 
                            "BUIR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.METODO_AJUSTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AJUSTADO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.AJUSTADOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AJUSTADO' de la tabla 'V_APP_PLAN_VENTAS_SIN_DISTRIBUIR"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.AJUSTADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRESUPUESTO_COSTO_VENTAS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.PRESUPUESTO_COSTO_VENTASColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PRESUPUESTO_COSTO_VENTAS' de la tabla 'V_APP_PLAN_VENT"& _ 
                            "AS_SIN_DISTRIBUIR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.PRESUPUESTO_COSTO_VENTASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRESUPUESTO_COSTO_VENTAS_AJUSTADO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.PRESUPUESTO_COSTO_VENTAS_AJUSTADOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PRESUPUESTO_COSTO_VENTAS_AJUSTADO' de la tabla 'V_APP_"& _ 
                            "PLAN_VENTAS_SIN_DISTRIBUIR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.PRESUPUESTO_COSTO_VENTAS_AJUSTADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FECHA_ORD() As Date
            Get
                Return CType(Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.FECHA_ORDColumn),Date)
            End Get
            Set
                Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.FECHA_ORDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLINEANull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.LINEAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLINEANull()
            Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.LINEAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRODUCTONull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.PRODUCTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRODUCTONull()
            Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.PRODUCTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsITEMNull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.ITEMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetITEMNull()
            Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.ITEMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTYNull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.QTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTYNull()
            Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.QTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNURNull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.NURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNURNull()
            Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.NURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUSDNull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.USDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUSDNull()
            Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.USDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_AJUSTADONull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.QTY_AJUSTADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_AJUSTADONull()
            Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.QTY_AJUSTADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUSD_AJUSTADONull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.USD_AJUSTADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUSD_AJUSTADONull()
            Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.USD_AJUSTADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMETODO_AJUSTENull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.METODO_AJUSTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMETODO_AJUSTENull()
            Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.METODO_AJUSTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAJUSTADONull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.AJUSTADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAJUSTADONull()
            Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.AJUSTADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRESUPUESTO_COSTO_VENTASNull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.PRESUPUESTO_COSTO_VENTASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRESUPUESTO_COSTO_VENTASNull()
            Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.PRESUPUESTO_COSTO_VENTASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRESUPUESTO_COSTO_VENTAS_AJUSTADONull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.PRESUPUESTO_COSTO_VENTAS_AJUSTADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRESUPUESTO_COSTO_VENTAS_AJUSTADONull()
            Me(Me.tableV_APP_PLAN_VENTAS_SIN_DISTRIBUIR.PRESUPUESTO_COSTO_VENTAS_AJUSTADOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As V_APP_PLAN_VENTAS_SIN_DISTRIBUIRRow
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
