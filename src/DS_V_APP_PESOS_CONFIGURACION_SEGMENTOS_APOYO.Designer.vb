Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DS_V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO
    Inherits Global.System.Data.DataSet
    
    Private tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO As V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYODataTable
    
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
            If (Not (ds.Tables("V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO")) Is Nothing) Then
                MyBase.Tables.Add(New V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYODataTable(ds.Tables("V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO")))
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
    Public ReadOnly Property V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO() As V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYODataTable
        Get
            Return Me.tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO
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
        Dim cln As DS_V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO = CType(MyBase.Clone,DS_V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO)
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
            If (Not (ds.Tables("V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO")) Is Nothing) Then
                MyBase.Tables.Add(New V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYODataTable(ds.Tables("V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO")))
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
        Me.tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO = CType(MyBase.Tables("V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO"),V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYODataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO) Is Nothing) Then
                Me.tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO.xsd"
        Me.EnforceConstraints = false
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO = New V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYODataTable()
        MyBase.Tables.Add(Me.tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO() As Boolean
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
        Dim ds As DS_V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO = New DS_V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO()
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
    Public Delegate Sub V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORowChangeEventHandler(ByVal sender As Object, ByVal e As V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYODataTable
        Inherits Global.System.Data.TypedTableBase(Of V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow)
        
        Private columnTIPOAPOYO As Global.System.Data.DataColumn
        
        Private columnCOD_SEG_QUEAPOYA As Global.System.Data.DataColumn
        
        Private columnDESC_SEG_QUEAPOYA As Global.System.Data.DataColumn
        
        Private columnCOD_SEG_APOYADO As Global.System.Data.DataColumn
        
        Private columnDESC_SEG_APOYADO As Global.System.Data.DataColumn
        
        Private columnPESO_LINEA_APOYO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO"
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
        Public ReadOnly Property TIPOAPOYOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPOAPOYO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COD_SEG_QUEAPOYAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_SEG_QUEAPOYA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DESC_SEG_QUEAPOYAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESC_SEG_QUEAPOYA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COD_SEG_APOYADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_SEG_APOYADO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DESC_SEG_APOYADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESC_SEG_APOYADO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PESO_LINEA_APOYOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPESO_LINEA_APOYO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow
            Get
                Return CType(Me.Rows(index),V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORowChanging As V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORowChanged As V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORowDeleting As V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORowDeleted As V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow(ByVal row As V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow(ByVal TIPOAPOYO As String, ByVal COD_SEG_QUEAPOYA As Integer, ByVal DESC_SEG_QUEAPOYA As String, ByVal COD_SEG_APOYADO As Integer, ByVal DESC_SEG_APOYADO As String, ByVal PESO_LINEA_APOYO As Decimal) As V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow
            Dim rowV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow As V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow = CType(Me.NewRow,V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow)
            Dim columnValuesArray() As Object = New Object() {TIPOAPOYO, COD_SEG_QUEAPOYA, DESC_SEG_QUEAPOYA, COD_SEG_APOYADO, DESC_SEG_APOYADO, PESO_LINEA_APOYO}
            rowV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow)
            Return rowV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYODataTable = CType(MyBase.Clone,V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTIPOAPOYO = MyBase.Columns("TIPOAPOYO")
            Me.columnCOD_SEG_QUEAPOYA = MyBase.Columns("COD_SEG_QUEAPOYA")
            Me.columnDESC_SEG_QUEAPOYA = MyBase.Columns("DESC_SEG_QUEAPOYA")
            Me.columnCOD_SEG_APOYADO = MyBase.Columns("COD_SEG_APOYADO")
            Me.columnDESC_SEG_APOYADO = MyBase.Columns("DESC_SEG_APOYADO")
            Me.columnPESO_LINEA_APOYO = MyBase.Columns("PESO_LINEA_APOYO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTIPOAPOYO = New Global.System.Data.DataColumn("TIPOAPOYO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPOAPOYO)
            Me.columnCOD_SEG_QUEAPOYA = New Global.System.Data.DataColumn("COD_SEG_QUEAPOYA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_SEG_QUEAPOYA)
            Me.columnDESC_SEG_QUEAPOYA = New Global.System.Data.DataColumn("DESC_SEG_QUEAPOYA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_SEG_QUEAPOYA)
            Me.columnCOD_SEG_APOYADO = New Global.System.Data.DataColumn("COD_SEG_APOYADO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_SEG_APOYADO)
            Me.columnDESC_SEG_APOYADO = New Global.System.Data.DataColumn("DESC_SEG_APOYADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_SEG_APOYADO)
            Me.columnPESO_LINEA_APOYO = New Global.System.Data.DataColumn("PESO_LINEA_APOYO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO_LINEA_APOYO)
            Me.columnTIPOAPOYO.AllowDBNull = false
            Me.columnTIPOAPOYO.MaxLength = 5
            Me.columnCOD_SEG_QUEAPOYA.AllowDBNull = false
            Me.columnDESC_SEG_QUEAPOYA.MaxLength = 20
            Me.columnCOD_SEG_APOYADO.AllowDBNull = false
            Me.columnDESC_SEG_APOYADO.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow() As V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow
            Return CType(Me.NewRow,V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORowChangedEvent) Is Nothing) Then
                RaiseEvent V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORowChanged(Me, New V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORowChangeEvent(CType(e.Row,V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORowChangingEvent) Is Nothing) Then
                RaiseEvent V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORowChanging(Me, New V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORowChangeEvent(CType(e.Row,V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORowDeletedEvent) Is Nothing) Then
                RaiseEvent V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORowDeleted(Me, New V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORowChangeEvent(CType(e.Row,V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORowDeletingEvent) Is Nothing) Then
                RaiseEvent V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORowDeleting(Me, New V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORowChangeEvent(CType(e.Row,V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow(ByVal row As V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO = New DS_V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO()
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
            attribute2.FixedValue = "V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYODataTable"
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
    Public Class V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow
        Inherits Global.System.Data.DataRow
        
        Private tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO As V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO = CType(Me.Table,V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIPOAPOYO() As String
            Get
                Return CType(Me(Me.tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO.TIPOAPOYOColumn),String)
            End Get
            Set
                Me(Me.tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO.TIPOAPOYOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COD_SEG_QUEAPOYA() As Integer
            Get
                Return CType(Me(Me.tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO.COD_SEG_QUEAPOYAColumn),Integer)
            End Get
            Set
                Me(Me.tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO.COD_SEG_QUEAPOYAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DESC_SEG_QUEAPOYA() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO.DESC_SEG_QUEAPOYAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESC_SEG_QUEAPOYA' de la tabla 'V_APP_PESOS_CONFIGURAC"& _ 
                            "ION_SEGMENTOS_APOYO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO.DESC_SEG_QUEAPOYAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COD_SEG_APOYADO() As Integer
            Get
                Return CType(Me(Me.tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO.COD_SEG_APOYADOColumn),Integer)
            End Get
            Set
                Me(Me.tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO.COD_SEG_APOYADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DESC_SEG_APOYADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO.DESC_SEG_APOYADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESC_SEG_APOYADO' de la tabla 'V_APP_PESOS_CONFIGURACI"& _ 
                            "ON_SEGMENTOS_APOYO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO.DESC_SEG_APOYADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PESO_LINEA_APOYO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO.PESO_LINEA_APOYOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO_LINEA_APOYO' de la tabla 'V_APP_PESOS_CONFIGURACIO"& _ 
                            "N_SEGMENTOS_APOYO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO.PESO_LINEA_APOYOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDESC_SEG_QUEAPOYANull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO.DESC_SEG_QUEAPOYAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDESC_SEG_QUEAPOYANull()
            Me(Me.tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO.DESC_SEG_QUEAPOYAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDESC_SEG_APOYADONull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO.DESC_SEG_APOYADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDESC_SEG_APOYADONull()
            Me(Me.tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO.DESC_SEG_APOYADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPESO_LINEA_APOYONull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO.PESO_LINEA_APOYOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPESO_LINEA_APOYONull()
            Me(Me.tableV_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO.PESO_LINEA_APOYOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYORow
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
