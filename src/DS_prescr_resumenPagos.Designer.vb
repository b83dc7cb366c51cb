Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_prescr_resumenPagos"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DS_prescr_resumenPagos
    Inherits Global.System.Data.DataSet
    
    Private tableV_APP_PRESCRIPCIONES_RESUMIDO As V_APP_PRESCRIPCIONES_RESUMIDODataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("V_APP_PRESCRIPCIONES_RESUMIDO")) Is Nothing) Then
                MyBase.Tables.Add(New V_APP_PRESCRIPCIONES_RESUMIDODataTable(ds.Tables("V_APP_PRESCRIPCIONES_RESUMIDO")))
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
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property V_APP_PRESCRIPCIONES_RESUMIDO() As V_APP_PRESCRIPCIONES_RESUMIDODataTable
        Get
            Return Me.tableV_APP_PRESCRIPCIONES_RESUMIDO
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
        Dim cln As DS_prescr_resumenPagos = CType(MyBase.Clone,DS_prescr_resumenPagos)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("V_APP_PRESCRIPCIONES_RESUMIDO")) Is Nothing) Then
                MyBase.Tables.Add(New V_APP_PRESCRIPCIONES_RESUMIDODataTable(ds.Tables("V_APP_PRESCRIPCIONES_RESUMIDO")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableV_APP_PRESCRIPCIONES_RESUMIDO = CType(MyBase.Tables("V_APP_PRESCRIPCIONES_RESUMIDO"),V_APP_PRESCRIPCIONES_RESUMIDODataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_APP_PRESCRIPCIONES_RESUMIDO) Is Nothing) Then
                Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_prescr_resumenPagos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_prescr_resumenPagos.xsd"
        Me.EnforceConstraints = false
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableV_APP_PRESCRIPCIONES_RESUMIDO = New V_APP_PRESCRIPCIONES_RESUMIDODataTable
        MyBase.Tables.Add(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeV_APP_PRESCRIPCIONES_RESUMIDO() As Boolean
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
        Dim ds As DS_prescr_resumenPagos = New DS_prescr_resumenPagos
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Delegate Sub V_APP_PRESCRIPCIONES_RESUMIDORowChangeEventHandler(ByVal sender As Object, ByVal e As V_APP_PRESCRIPCIONES_RESUMIDORowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class V_APP_PRESCRIPCIONES_RESUMIDODataTable
        Inherits Global.System.Data.TypedTableBase(Of V_APP_PRESCRIPCIONES_RESUMIDORow)
        
        Private columnMes As Global.System.Data.DataColumn
        
        Private columnSegmento As Global.System.Data.DataColumn
        
        Private columnPosicionProducto As Global.System.Data.DataColumn
        
        Private columnTipocolaborador As Global.System.Data.DataColumn
        
        Private columnCodColab As Global.System.Data.DataColumn
        
        Private columnColaborador As Global.System.Data.DataColumn
        
        Private columnFuncion As Global.System.Data.DataColumn
        
        Private columnLQ_0 As Global.System.Data.DataColumn
        
        Private columnMQ_0 As Global.System.Data.DataColumn
        
        Private columnLQ_1 As Global.System.Data.DataColumn
        
        Private columnMQ_1 As Global.System.Data.DataColumn
        
        Private columnValidacionRegistro As Global.System.Data.DataColumn
        
        Private columnAnio As Global.System.Data.DataColumn
        
        Private columnCrecimientoMercado As Global.System.Data.DataColumn
        
        Private columnCrecimientoLaboratorio As Global.System.Data.DataColumn
        
        Private columnie As Global.System.Data.DataColumn
        
        Private columnIncentivo As Global.System.Data.DataColumn
        
        Private columnLINEA As Global.System.Data.DataColumn
        
        Private columntipoPago As Global.System.Data.DataColumn
        
        Private columncod_segm As Global.System.Data.DataColumn
        
        Private columnCrecimientoMercado1 As Global.System.Data.DataColumn
        
        Private columnCrecimientoLaboratorio1 As Global.System.Data.DataColumn
        
        Private columnie1 As Global.System.Data.DataColumn
        
        Private columnIncentivo1 As Global.System.Data.DataColumn
        
        Private columnCOD_SUP As Global.System.Data.DataColumn
        
        Private columnSupervisor As Global.System.Data.DataColumn
        
        Private columnFuncionSupervisor As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "V_APP_PRESCRIPCIONES_RESUMIDO"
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
        Public ReadOnly Property MesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SegmentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSegmento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PosicionProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicionProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipocolaboradorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipocolaborador
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodColabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodColab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ColaboradorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColaborador
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FuncionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFuncion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LQ_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLQ_0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MQ_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMQ_0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LQ_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLQ_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MQ_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMQ_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValidacionRegistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidacionRegistro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AnioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrecimientoMercadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrecimientoMercado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrecimientoLaboratorioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrecimientoLaboratorio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IncentivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncentivo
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
        Public ReadOnly Property tipoPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipoPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_segmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_segm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrecimientoMercado1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrecimientoMercado1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrecimientoLaboratorio1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrecimientoLaboratorio1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ie1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnie1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Incentivo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncentivo1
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
        Public ReadOnly Property SupervisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupervisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FuncionSupervisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFuncionSupervisor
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As V_APP_PRESCRIPCIONES_RESUMIDORow
            Get
                Return CType(Me.Rows(index),V_APP_PRESCRIPCIONES_RESUMIDORow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event V_APP_PRESCRIPCIONES_RESUMIDORowChanging As V_APP_PRESCRIPCIONES_RESUMIDORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event V_APP_PRESCRIPCIONES_RESUMIDORowChanged As V_APP_PRESCRIPCIONES_RESUMIDORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event V_APP_PRESCRIPCIONES_RESUMIDORowDeleting As V_APP_PRESCRIPCIONES_RESUMIDORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event V_APP_PRESCRIPCIONES_RESUMIDORowDeleted As V_APP_PRESCRIPCIONES_RESUMIDORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddV_APP_PRESCRIPCIONES_RESUMIDORow(ByVal row As V_APP_PRESCRIPCIONES_RESUMIDORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddV_APP_PRESCRIPCIONES_RESUMIDORow( _
                    ByVal Mes As String,  _
                    ByVal Segmento As String,  _
                    ByVal PosicionProducto As Integer,  _
                    ByVal Tipocolaborador As String,  _
                    ByVal CodColab As String,  _
                    ByVal Colaborador As String,  _
                    ByVal Funcion As String,  _
                    ByVal LQ_0 As Double,  _
                    ByVal MQ_0 As Double,  _
                    ByVal LQ_1 As Double,  _
                    ByVal MQ_1 As Double,  _
                    ByVal ValidacionRegistro As String,  _
                    ByVal Anio As Integer,  _
                    ByVal CrecimientoMercado As Integer,  _
                    ByVal CrecimientoLaboratorio As Integer,  _
                    ByVal ie As Integer,  _
                    ByVal Incentivo As Integer,  _
                    ByVal LINEA As String,  _
                    ByVal tipoPago As String,  _
                    ByVal cod_segm As String,  _
                    ByVal CrecimientoMercado1 As Double,  _
                    ByVal CrecimientoLaboratorio1 As Double,  _
                    ByVal ie1 As Double,  _
                    ByVal Incentivo1 As Double,  _
                    ByVal COD_SUP As String,  _
                    ByVal Supervisor As String,  _
                    ByVal FuncionSupervisor As String) As V_APP_PRESCRIPCIONES_RESUMIDORow
            Dim rowV_APP_PRESCRIPCIONES_RESUMIDORow As V_APP_PRESCRIPCIONES_RESUMIDORow = CType(Me.NewRow,V_APP_PRESCRIPCIONES_RESUMIDORow)
            Dim columnValuesArray() As Object = New Object() {Mes, Segmento, PosicionProducto, Tipocolaborador, CodColab, Colaborador, Funcion, LQ_0, MQ_0, LQ_1, MQ_1, ValidacionRegistro, Anio, CrecimientoMercado, CrecimientoLaboratorio, ie, Incentivo, LINEA, tipoPago, cod_segm, CrecimientoMercado1, CrecimientoLaboratorio1, ie1, Incentivo1, COD_SUP, Supervisor, FuncionSupervisor}
            rowV_APP_PRESCRIPCIONES_RESUMIDORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_APP_PRESCRIPCIONES_RESUMIDORow)
            Return rowV_APP_PRESCRIPCIONES_RESUMIDORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAnioMescod_segmPosicionProductoCodColab(ByVal Anio As Integer, ByVal Mes As String, ByVal cod_segm As String, ByVal PosicionProducto As Integer, ByVal CodColab As String) As V_APP_PRESCRIPCIONES_RESUMIDORow
            Return CType(Me.Rows.Find(New Object() {Anio, Mes, cod_segm, PosicionProducto, CodColab}),V_APP_PRESCRIPCIONES_RESUMIDORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_APP_PRESCRIPCIONES_RESUMIDODataTable = CType(MyBase.Clone,V_APP_PRESCRIPCIONES_RESUMIDODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_APP_PRESCRIPCIONES_RESUMIDODataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMes = MyBase.Columns("Mes")
            Me.columnSegmento = MyBase.Columns("Segmento")
            Me.columnPosicionProducto = MyBase.Columns("PosicionProducto")
            Me.columnTipocolaborador = MyBase.Columns("Tipocolaborador")
            Me.columnCodColab = MyBase.Columns("CodColab")
            Me.columnColaborador = MyBase.Columns("Colaborador")
            Me.columnFuncion = MyBase.Columns("Funcion")
            Me.columnLQ_0 = MyBase.Columns("LQ_0")
            Me.columnMQ_0 = MyBase.Columns("MQ_0")
            Me.columnLQ_1 = MyBase.Columns("LQ_1")
            Me.columnMQ_1 = MyBase.Columns("MQ_1")
            Me.columnValidacionRegistro = MyBase.Columns("ValidacionRegistro")
            Me.columnAnio = MyBase.Columns("Anio")
            Me.columnCrecimientoMercado = MyBase.Columns("CrecimientoMercado")
            Me.columnCrecimientoLaboratorio = MyBase.Columns("CrecimientoLaboratorio")
            Me.columnie = MyBase.Columns("ie")
            Me.columnIncentivo = MyBase.Columns("Incentivo")
            Me.columnLINEA = MyBase.Columns("LINEA")
            Me.columntipoPago = MyBase.Columns("tipoPago")
            Me.columncod_segm = MyBase.Columns("cod_segm")
            Me.columnCrecimientoMercado1 = MyBase.Columns("CrecimientoMercado1")
            Me.columnCrecimientoLaboratorio1 = MyBase.Columns("CrecimientoLaboratorio1")
            Me.columnie1 = MyBase.Columns("ie1")
            Me.columnIncentivo1 = MyBase.Columns("Incentivo1")
            Me.columnCOD_SUP = MyBase.Columns("COD_SUP")
            Me.columnSupervisor = MyBase.Columns("Supervisor")
            Me.columnFuncionSupervisor = MyBase.Columns("FuncionSupervisor")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMes = New Global.System.Data.DataColumn("Mes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMes)
            Me.columnSegmento = New Global.System.Data.DataColumn("Segmento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSegmento)
            Me.columnPosicionProducto = New Global.System.Data.DataColumn("PosicionProducto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicionProducto)
            Me.columnTipocolaborador = New Global.System.Data.DataColumn("Tipocolaborador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipocolaborador)
            Me.columnCodColab = New Global.System.Data.DataColumn("CodColab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodColab)
            Me.columnColaborador = New Global.System.Data.DataColumn("Colaborador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColaborador)
            Me.columnFuncion = New Global.System.Data.DataColumn("Funcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuncion)
            Me.columnLQ_0 = New Global.System.Data.DataColumn("LQ_0", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLQ_0)
            Me.columnMQ_0 = New Global.System.Data.DataColumn("MQ_0", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMQ_0)
            Me.columnLQ_1 = New Global.System.Data.DataColumn("LQ_1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLQ_1)
            Me.columnMQ_1 = New Global.System.Data.DataColumn("MQ_1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMQ_1)
            Me.columnValidacionRegistro = New Global.System.Data.DataColumn("ValidacionRegistro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidacionRegistro)
            Me.columnAnio = New Global.System.Data.DataColumn("Anio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnio)
            Me.columnCrecimientoMercado = New Global.System.Data.DataColumn("CrecimientoMercado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrecimientoMercado)
            Me.columnCrecimientoLaboratorio = New Global.System.Data.DataColumn("CrecimientoLaboratorio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrecimientoLaboratorio)
            Me.columnie = New Global.System.Data.DataColumn("ie", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnie)
            Me.columnIncentivo = New Global.System.Data.DataColumn("Incentivo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncentivo)
            Me.columnLINEA = New Global.System.Data.DataColumn("LINEA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINEA)
            Me.columntipoPago = New Global.System.Data.DataColumn("tipoPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipoPago)
            Me.columncod_segm = New Global.System.Data.DataColumn("cod_segm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_segm)
            Me.columnCrecimientoMercado1 = New Global.System.Data.DataColumn("CrecimientoMercado1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrecimientoMercado1)
            Me.columnCrecimientoLaboratorio1 = New Global.System.Data.DataColumn("CrecimientoLaboratorio1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrecimientoLaboratorio1)
            Me.columnie1 = New Global.System.Data.DataColumn("ie1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnie1)
            Me.columnIncentivo1 = New Global.System.Data.DataColumn("Incentivo1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncentivo1)
            Me.columnCOD_SUP = New Global.System.Data.DataColumn("COD_SUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_SUP)
            Me.columnSupervisor = New Global.System.Data.DataColumn("Supervisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupervisor)
            Me.columnFuncionSupervisor = New Global.System.Data.DataColumn("FuncionSupervisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuncionSupervisor)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAnio, Me.columnMes, Me.columncod_segm, Me.columnPosicionProducto, Me.columnCodColab}, true))
            Me.columnMes.AllowDBNull = false
            Me.columnMes.ReadOnly = true
            Me.columnMes.MaxLength = 12
            Me.columnSegmento.ReadOnly = true
            Me.columnSegmento.MaxLength = 20
            Me.columnPosicionProducto.AllowDBNull = false
            Me.columnPosicionProducto.ReadOnly = true
            Me.columnTipocolaborador.ReadOnly = true
            Me.columnTipocolaborador.MaxLength = 10
            Me.columnCodColab.AllowDBNull = false
            Me.columnCodColab.MaxLength = 7
            Me.columnColaborador.ReadOnly = true
            Me.columnColaborador.MaxLength = 50
            Me.columnFuncion.ReadOnly = true
            Me.columnFuncion.MaxLength = 150
            Me.columnValidacionRegistro.ReadOnly = true
            Me.columnValidacionRegistro.MaxLength = 13
            Me.columnAnio.AllowDBNull = false
            Me.columnCrecimientoMercado.ReadOnly = true
            Me.columnCrecimientoLaboratorio.ReadOnly = true
            Me.columnie.ReadOnly = true
            Me.columnIncentivo.ReadOnly = true
            Me.columnLINEA.MaxLength = 12
            Me.columntipoPago.MaxLength = 12
            Me.columncod_segm.AllowDBNull = false
            Me.columncod_segm.MaxLength = 12
            Me.columnCrecimientoMercado1.Caption = "CrecimientoMercado"
            Me.columnCrecimientoLaboratorio1.Caption = "CrecimientoLaboratorio"
            Me.columnie1.Caption = "ie"
            Me.columnIncentivo1.Caption = "Incentivo"
            Me.columnCOD_SUP.ReadOnly = true
            Me.columnCOD_SUP.MaxLength = 30
            Me.columnSupervisor.ReadOnly = true
            Me.columnSupervisor.MaxLength = 50
            Me.columnFuncionSupervisor.ReadOnly = true
            Me.columnFuncionSupervisor.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewV_APP_PRESCRIPCIONES_RESUMIDORow() As V_APP_PRESCRIPCIONES_RESUMIDORow
            Return CType(Me.NewRow,V_APP_PRESCRIPCIONES_RESUMIDORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V_APP_PRESCRIPCIONES_RESUMIDORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V_APP_PRESCRIPCIONES_RESUMIDORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.V_APP_PRESCRIPCIONES_RESUMIDORowChangedEvent) Is Nothing) Then
                RaiseEvent V_APP_PRESCRIPCIONES_RESUMIDORowChanged(Me, New V_APP_PRESCRIPCIONES_RESUMIDORowChangeEvent(CType(e.Row,V_APP_PRESCRIPCIONES_RESUMIDORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.V_APP_PRESCRIPCIONES_RESUMIDORowChangingEvent) Is Nothing) Then
                RaiseEvent V_APP_PRESCRIPCIONES_RESUMIDORowChanging(Me, New V_APP_PRESCRIPCIONES_RESUMIDORowChangeEvent(CType(e.Row,V_APP_PRESCRIPCIONES_RESUMIDORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.V_APP_PRESCRIPCIONES_RESUMIDORowDeletedEvent) Is Nothing) Then
                RaiseEvent V_APP_PRESCRIPCIONES_RESUMIDORowDeleted(Me, New V_APP_PRESCRIPCIONES_RESUMIDORowChangeEvent(CType(e.Row,V_APP_PRESCRIPCIONES_RESUMIDORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.V_APP_PRESCRIPCIONES_RESUMIDORowDeletingEvent) Is Nothing) Then
                RaiseEvent V_APP_PRESCRIPCIONES_RESUMIDORowDeleting(Me, New V_APP_PRESCRIPCIONES_RESUMIDORowChangeEvent(CType(e.Row,V_APP_PRESCRIPCIONES_RESUMIDORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveV_APP_PRESCRIPCIONES_RESUMIDORow(ByVal row As V_APP_PRESCRIPCIONES_RESUMIDORow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DS_prescr_resumenPagos = New DS_prescr_resumenPagos
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "V_APP_PRESCRIPCIONES_RESUMIDODataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class V_APP_PRESCRIPCIONES_RESUMIDORow
        Inherits Global.System.Data.DataRow
        
        Private tableV_APP_PRESCRIPCIONES_RESUMIDO As V_APP_PRESCRIPCIONES_RESUMIDODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_APP_PRESCRIPCIONES_RESUMIDO = CType(Me.Table,V_APP_PRESCRIPCIONES_RESUMIDODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Mes() As String
            Get
                Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.MesColumn),String)
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.MesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Segmento() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.SegmentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Segmento' de la tabla 'V_APP_PRESCRIPCIONES_RESUMIDO' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.SegmentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PosicionProducto() As Integer
            Get
                Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.PosicionProductoColumn),Integer)
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.PosicionProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tipocolaborador() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.TipocolaboradorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Tipocolaborador' de la tabla 'V_APP_PRESCRIPCIONES_RESUMI"& _ 
                            "DO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.TipocolaboradorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodColab() As String
            Get
                Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.CodColabColumn),String)
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.CodColabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Colaborador() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.ColaboradorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Colaborador' de la tabla 'V_APP_PRESCRIPCIONES_RESUMIDO' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.ColaboradorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Funcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.FuncionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Funcion' de la tabla 'V_APP_PRESCRIPCIONES_RESUMIDO' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.FuncionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LQ_0() As Double
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.LQ_0Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LQ_0' de la tabla 'V_APP_PRESCRIPCIONES_RESUMIDO' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.LQ_0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MQ_0() As Double
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.MQ_0Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MQ_0' de la tabla 'V_APP_PRESCRIPCIONES_RESUMIDO' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.MQ_0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LQ_1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.LQ_1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LQ_1' de la tabla 'V_APP_PRESCRIPCIONES_RESUMIDO' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.LQ_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MQ_1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.MQ_1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MQ_1' de la tabla 'V_APP_PRESCRIPCIONES_RESUMIDO' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.MQ_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValidacionRegistro() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.ValidacionRegistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ValidacionRegistro' de la tabla 'V_APP_PRESCRIPCIONES_RES"& _ 
                            "UMIDO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.ValidacionRegistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Anio() As Integer
            Get
                Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.AnioColumn),Integer)
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.AnioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrecimientoMercado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.CrecimientoMercadoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CrecimientoMercado' de la tabla 'V_APP_PRESCRIPCIONES_RESU"& _ 
                            "MIDO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.CrecimientoMercadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrecimientoLaboratorio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.CrecimientoLaboratorioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CrecimientoLaboratorio' de la tabla 'V_APP_PRESCRIPCIONES_"& _ 
                            "RESUMIDO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.CrecimientoLaboratorioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ie() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.ieColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ie' de la tabla 'V_APP_PRESCRIPCIONES_RESUMIDO' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.ieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Incentivo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.IncentivoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Incentivo' de la tabla 'V_APP_PRESCRIPCIONES_RESUMIDO' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.IncentivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LINEA() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.LINEAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LINEA' de la tabla 'V_APP_PRESCRIPCIONES_RESUMIDO' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.LINEAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tipoPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.tipoPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipoPago' de la tabla 'V_APP_PRESCRIPCIONES_RESUMIDO' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.tipoPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_segm() As String
            Get
                Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.cod_segmColumn),String)
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.cod_segmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrecimientoMercado1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.CrecimientoMercado1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CrecimientoMercado1' de la tabla 'V_APP_PRESCRIPCIONES_RE"& _ 
                            "SUMIDO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.CrecimientoMercado1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrecimientoLaboratorio1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.CrecimientoLaboratorio1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CrecimientoLaboratorio1' de la tabla 'V_APP_PRESCRIPCIONE"& _ 
                            "S_RESUMIDO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.CrecimientoLaboratorio1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ie1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.ie1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ie1' de la tabla 'V_APP_PRESCRIPCIONES_RESUMIDO' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.ie1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Incentivo1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.Incentivo1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Incentivo1' de la tabla 'V_APP_PRESCRIPCIONES_RESUMIDO' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.Incentivo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COD_SUP() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.COD_SUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COD_SUP' de la tabla 'V_APP_PRESCRIPCIONES_RESUMIDO' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.COD_SUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Supervisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.SupervisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Supervisor' de la tabla 'V_APP_PRESCRIPCIONES_RESUMIDO' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.SupervisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FuncionSupervisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.FuncionSupervisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FuncionSupervisor' de la tabla 'V_APP_PRESCRIPCIONES_RESUM"& _ 
                            "IDO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.FuncionSupervisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSegmentoNull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.SegmentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSegmentoNull()
            Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.SegmentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTipocolaboradorNull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.TipocolaboradorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTipocolaboradorNull()
            Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.TipocolaboradorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsColaboradorNull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.ColaboradorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetColaboradorNull()
            Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.ColaboradorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFuncionNull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.FuncionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFuncionNull()
            Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.FuncionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLQ_0Null() As Boolean
            Return Me.IsNull(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.LQ_0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLQ_0Null()
            Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.LQ_0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMQ_0Null() As Boolean
            Return Me.IsNull(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.MQ_0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMQ_0Null()
            Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.MQ_0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLQ_1Null() As Boolean
            Return Me.IsNull(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.LQ_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLQ_1Null()
            Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.LQ_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMQ_1Null() As Boolean
            Return Me.IsNull(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.MQ_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMQ_1Null()
            Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.MQ_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValidacionRegistroNull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.ValidacionRegistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValidacionRegistroNull()
            Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.ValidacionRegistroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCrecimientoMercadoNull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.CrecimientoMercadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCrecimientoMercadoNull()
            Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.CrecimientoMercadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCrecimientoLaboratorioNull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.CrecimientoLaboratorioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCrecimientoLaboratorioNull()
            Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.CrecimientoLaboratorioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsieNull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.ieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetieNull()
            Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.ieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIncentivoNull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.IncentivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIncentivoNull()
            Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.IncentivoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLINEANull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.LINEAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLINEANull()
            Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.LINEAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstipoPagoNull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.tipoPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettipoPagoNull()
            Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.tipoPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCrecimientoMercado1Null() As Boolean
            Return Me.IsNull(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.CrecimientoMercado1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCrecimientoMercado1Null()
            Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.CrecimientoMercado1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCrecimientoLaboratorio1Null() As Boolean
            Return Me.IsNull(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.CrecimientoLaboratorio1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCrecimientoLaboratorio1Null()
            Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.CrecimientoLaboratorio1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isie1Null() As Boolean
            Return Me.IsNull(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.ie1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setie1Null()
            Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.ie1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIncentivo1Null() As Boolean
            Return Me.IsNull(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.Incentivo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIncentivo1Null()
            Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.Incentivo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOD_SUPNull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.COD_SUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOD_SUPNull()
            Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.COD_SUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSupervisorNull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.SupervisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSupervisorNull()
            Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.SupervisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFuncionSupervisorNull() As Boolean
            Return Me.IsNull(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.FuncionSupervisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFuncionSupervisorNull()
            Me(Me.tableV_APP_PRESCRIPCIONES_RESUMIDO.FuncionSupervisorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class V_APP_PRESCRIPCIONES_RESUMIDORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As V_APP_PRESCRIPCIONES_RESUMIDORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As V_APP_PRESCRIPCIONES_RESUMIDORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As V_APP_PRESCRIPCIONES_RESUMIDORow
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
