'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_T_FORECAST_ACCURACY_METRICS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DS_T_FORECAST_ACCURACY_METRICS
    Inherits Global.System.Data.DataSet
    
    Private tableT_FORECAST_ACCURACY_METRICS As T_FORECAST_ACCURACY_METRICSDataTable
    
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
            If (Not (ds.Tables("T_FORECAST_ACCURACY_METRICS")) Is Nothing) Then
                MyBase.Tables.Add(New T_FORECAST_ACCURACY_METRICSDataTable(ds.Tables("T_FORECAST_ACCURACY_METRICS")))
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
    Public ReadOnly Property T_FORECAST_ACCURACY_METRICS() As T_FORECAST_ACCURACY_METRICSDataTable
        Get
            Return Me.tableT_FORECAST_ACCURACY_METRICS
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
        Dim cln As DS_T_FORECAST_ACCURACY_METRICS = CType(MyBase.Clone,DS_T_FORECAST_ACCURACY_METRICS)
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
            If (Not (ds.Tables("T_FORECAST_ACCURACY_METRICS")) Is Nothing) Then
                MyBase.Tables.Add(New T_FORECAST_ACCURACY_METRICSDataTable(ds.Tables("T_FORECAST_ACCURACY_METRICS")))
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
        Me.tableT_FORECAST_ACCURACY_METRICS = CType(MyBase.Tables("T_FORECAST_ACCURACY_METRICS"),T_FORECAST_ACCURACY_METRICSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_FORECAST_ACCURACY_METRICS) Is Nothing) Then
                Me.tableT_FORECAST_ACCURACY_METRICS.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_T_FORECAST_ACCURACY_METRICS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_T_FORECAST_ACCURACY_METRICS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_FORECAST_ACCURACY_METRICS = New T_FORECAST_ACCURACY_METRICSDataTable()
        MyBase.Tables.Add(Me.tableT_FORECAST_ACCURACY_METRICS)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeT_FORECAST_ACCURACY_METRICS() As Boolean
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
        Dim ds As DS_T_FORECAST_ACCURACY_METRICS = New DS_T_FORECAST_ACCURACY_METRICS()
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
    Public Delegate Sub T_FORECAST_ACCURACY_METRICSRowChangeEventHandler(ByVal sender As Object, ByVal e As T_FORECAST_ACCURACY_METRICSRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class T_FORECAST_ACCURACY_METRICSDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_FORECAST_ACCURACY_METRICSRow)
        
        Private columnforecast_id As Global.System.Data.DataColumn
        
        Private columnfecha_ord As Global.System.Data.DataColumn
        
        Private columnitem_id As Global.System.Data.DataColumn
        
        Private columnforecast_unidades_sellin As Global.System.Data.DataColumn
        
        Private columnforecast_unidades_auditoria_ventas As Global.System.Data.DataColumn
        
        Private columnforecast_unidades_sugerido As Global.System.Data.DataColumn
        
        Private columnforecast_diferencial_del_sugerido As Global.System.Data.DataColumn
        
        Private columnforecast_accuracy_del_sugerido As Global.System.Data.DataColumn
        
        Private columnforecast_accuracy_valoracion_del_sugerido As Global.System.Data.DataColumn
        
        Private columnforecast_unidades_ajustado As Global.System.Data.DataColumn
        
        Private columnforecast_diferencial_del_ajustado As Global.System.Data.DataColumn
        
        Private columnforecast_accuracy_del_ajustado As Global.System.Data.DataColumn
        
        Private columnforecast_accuracy_valoracion_del_ajustado As Global.System.Data.DataColumn
        
        Private columnforecast_cambiado As Global.System.Data.DataColumn
        
        Private columnforecast_recalculado As Global.System.Data.DataColumn
        
        Private columnobservaciones As Global.System.Data.DataColumn
        
        Private columnfechaTransaccion As Global.System.Data.DataColumn
        
        Private columnfecha_ajuste_pronostico As Global.System.Data.DataColumn
        
        Private columnusuario As Global.System.Data.DataColumn
        
        Private columnusuario_ajuste_pronostico As Global.System.Data.DataColumn
        
        Private columnforecast_accuracy_decil_del_sugerido As Global.System.Data.DataColumn
        
        Private columnforecast_accuracy_decil_del_ajustado As Global.System.Data.DataColumn
        
        Private columnforecast_excepcion As Global.System.Data.DataColumn
        
        Private columnforecast_excepcion_motivo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_FORECAST_ACCURACY_METRICS"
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
        Public ReadOnly Property forecast_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnforecast_id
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
        Public ReadOnly Property item_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnitem_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property forecast_unidades_sellinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnforecast_unidades_sellin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property forecast_unidades_auditoria_ventasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnforecast_unidades_auditoria_ventas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property forecast_unidades_sugeridoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnforecast_unidades_sugerido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property forecast_diferencial_del_sugeridoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnforecast_diferencial_del_sugerido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property forecast_accuracy_del_sugeridoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnforecast_accuracy_del_sugerido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property forecast_accuracy_valoracion_del_sugeridoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnforecast_accuracy_valoracion_del_sugerido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property forecast_unidades_ajustadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnforecast_unidades_ajustado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property forecast_diferencial_del_ajustadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnforecast_diferencial_del_ajustado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property forecast_accuracy_del_ajustadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnforecast_accuracy_del_ajustado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property forecast_accuracy_valoracion_del_ajustadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnforecast_accuracy_valoracion_del_ajustado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property forecast_cambiadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnforecast_cambiado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property forecast_recalculadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnforecast_recalculado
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
        Public ReadOnly Property fechaTransaccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfechaTransaccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fecha_ajuste_pronosticoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha_ajuste_pronostico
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
        Public ReadOnly Property usuario_ajuste_pronosticoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusuario_ajuste_pronostico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property forecast_accuracy_decil_del_sugeridoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnforecast_accuracy_decil_del_sugerido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property forecast_accuracy_decil_del_ajustadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnforecast_accuracy_decil_del_ajustado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property forecast_excepcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnforecast_excepcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property forecast_excepcion_motivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnforecast_excepcion_motivo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_FORECAST_ACCURACY_METRICSRow
            Get
                Return CType(Me.Rows(index),T_FORECAST_ACCURACY_METRICSRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T_FORECAST_ACCURACY_METRICSRowChanging As T_FORECAST_ACCURACY_METRICSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T_FORECAST_ACCURACY_METRICSRowChanged As T_FORECAST_ACCURACY_METRICSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T_FORECAST_ACCURACY_METRICSRowDeleting As T_FORECAST_ACCURACY_METRICSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T_FORECAST_ACCURACY_METRICSRowDeleted As T_FORECAST_ACCURACY_METRICSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddT_FORECAST_ACCURACY_METRICSRow(ByVal row As T_FORECAST_ACCURACY_METRICSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddT_FORECAST_ACCURACY_METRICSRow( _
                    ByVal forecast_id As Integer,  _
                    ByVal fecha_ord As Date,  _
                    ByVal item_id As String,  _
                    ByVal forecast_unidades_sellin As Integer,  _
                    ByVal forecast_unidades_auditoria_ventas As Integer,  _
                    ByVal forecast_unidades_sugerido As Integer,  _
                    ByVal forecast_diferencial_del_sugerido As Decimal,  _
                    ByVal forecast_accuracy_del_sugerido As Boolean,  _
                    ByVal forecast_accuracy_valoracion_del_sugerido As Decimal,  _
                    ByVal forecast_unidades_ajustado As Integer,  _
                    ByVal forecast_diferencial_del_ajustado As Decimal,  _
                    ByVal forecast_accuracy_del_ajustado As Boolean,  _
                    ByVal forecast_accuracy_valoracion_del_ajustado As Decimal,  _
                    ByVal forecast_cambiado As Boolean,  _
                    ByVal forecast_recalculado As Boolean,  _
                    ByVal observaciones As String,  _
                    ByVal fechaTransaccion As Date,  _
                    ByVal fecha_ajuste_pronostico As Date,  _
                    ByVal usuario As String,  _
                    ByVal usuario_ajuste_pronostico As String,  _
                    ByVal forecast_accuracy_decil_del_sugerido As Integer,  _
                    ByVal forecast_accuracy_decil_del_ajustado As Integer,  _
                    ByVal forecast_excepcion As Boolean,  _
                    ByVal forecast_excepcion_motivo As String) As T_FORECAST_ACCURACY_METRICSRow
            Dim rowT_FORECAST_ACCURACY_METRICSRow As T_FORECAST_ACCURACY_METRICSRow = CType(Me.NewRow,T_FORECAST_ACCURACY_METRICSRow)
            Dim columnValuesArray() As Object = New Object() {forecast_id, fecha_ord, item_id, forecast_unidades_sellin, forecast_unidades_auditoria_ventas, forecast_unidades_sugerido, forecast_diferencial_del_sugerido, forecast_accuracy_del_sugerido, forecast_accuracy_valoracion_del_sugerido, forecast_unidades_ajustado, forecast_diferencial_del_ajustado, forecast_accuracy_del_ajustado, forecast_accuracy_valoracion_del_ajustado, forecast_cambiado, forecast_recalculado, observaciones, fechaTransaccion, fecha_ajuste_pronostico, usuario, usuario_ajuste_pronostico, forecast_accuracy_decil_del_sugerido, forecast_accuracy_decil_del_ajustado, forecast_excepcion, forecast_excepcion_motivo}
            rowT_FORECAST_ACCURACY_METRICSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_FORECAST_ACCURACY_METRICSRow)
            Return rowT_FORECAST_ACCURACY_METRICSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByforecast_idfecha_orditem_id(ByVal forecast_id As Integer, ByVal fecha_ord As Date, ByVal item_id As String) As T_FORECAST_ACCURACY_METRICSRow
            Return CType(Me.Rows.Find(New Object() {forecast_id, fecha_ord, item_id}),T_FORECAST_ACCURACY_METRICSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_FORECAST_ACCURACY_METRICSDataTable = CType(MyBase.Clone,T_FORECAST_ACCURACY_METRICSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_FORECAST_ACCURACY_METRICSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnforecast_id = MyBase.Columns("forecast_id")
            Me.columnfecha_ord = MyBase.Columns("fecha_ord")
            Me.columnitem_id = MyBase.Columns("item_id")
            Me.columnforecast_unidades_sellin = MyBase.Columns("forecast_unidades_sellin")
            Me.columnforecast_unidades_auditoria_ventas = MyBase.Columns("forecast_unidades_auditoria_ventas")
            Me.columnforecast_unidades_sugerido = MyBase.Columns("forecast_unidades_sugerido")
            Me.columnforecast_diferencial_del_sugerido = MyBase.Columns("forecast_diferencial_del_sugerido")
            Me.columnforecast_accuracy_del_sugerido = MyBase.Columns("forecast_accuracy_del_sugerido")
            Me.columnforecast_accuracy_valoracion_del_sugerido = MyBase.Columns("forecast_accuracy_valoracion_del_sugerido")
            Me.columnforecast_unidades_ajustado = MyBase.Columns("forecast_unidades_ajustado")
            Me.columnforecast_diferencial_del_ajustado = MyBase.Columns("forecast_diferencial_del_ajustado")
            Me.columnforecast_accuracy_del_ajustado = MyBase.Columns("forecast_accuracy_del_ajustado")
            Me.columnforecast_accuracy_valoracion_del_ajustado = MyBase.Columns("forecast_accuracy_valoracion_del_ajustado")
            Me.columnforecast_cambiado = MyBase.Columns("forecast_cambiado")
            Me.columnforecast_recalculado = MyBase.Columns("forecast_recalculado")
            Me.columnobservaciones = MyBase.Columns("observaciones")
            Me.columnfechaTransaccion = MyBase.Columns("fechaTransaccion")
            Me.columnfecha_ajuste_pronostico = MyBase.Columns("fecha_ajuste_pronostico")
            Me.columnusuario = MyBase.Columns("usuario")
            Me.columnusuario_ajuste_pronostico = MyBase.Columns("usuario_ajuste_pronostico")
            Me.columnforecast_accuracy_decil_del_sugerido = MyBase.Columns("forecast_accuracy_decil_del_sugerido")
            Me.columnforecast_accuracy_decil_del_ajustado = MyBase.Columns("forecast_accuracy_decil_del_ajustado")
            Me.columnforecast_excepcion = MyBase.Columns("forecast_excepcion")
            Me.columnforecast_excepcion_motivo = MyBase.Columns("forecast_excepcion_motivo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnforecast_id = New Global.System.Data.DataColumn("forecast_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnforecast_id)
            Me.columnfecha_ord = New Global.System.Data.DataColumn("fecha_ord", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_ord)
            Me.columnitem_id = New Global.System.Data.DataColumn("item_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitem_id)
            Me.columnforecast_unidades_sellin = New Global.System.Data.DataColumn("forecast_unidades_sellin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnforecast_unidades_sellin)
            Me.columnforecast_unidades_auditoria_ventas = New Global.System.Data.DataColumn("forecast_unidades_auditoria_ventas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnforecast_unidades_auditoria_ventas)
            Me.columnforecast_unidades_sugerido = New Global.System.Data.DataColumn("forecast_unidades_sugerido", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnforecast_unidades_sugerido)
            Me.columnforecast_diferencial_del_sugerido = New Global.System.Data.DataColumn("forecast_diferencial_del_sugerido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnforecast_diferencial_del_sugerido)
            Me.columnforecast_accuracy_del_sugerido = New Global.System.Data.DataColumn("forecast_accuracy_del_sugerido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnforecast_accuracy_del_sugerido)
            Me.columnforecast_accuracy_valoracion_del_sugerido = New Global.System.Data.DataColumn("forecast_accuracy_valoracion_del_sugerido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnforecast_accuracy_valoracion_del_sugerido)
            Me.columnforecast_unidades_ajustado = New Global.System.Data.DataColumn("forecast_unidades_ajustado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnforecast_unidades_ajustado)
            Me.columnforecast_diferencial_del_ajustado = New Global.System.Data.DataColumn("forecast_diferencial_del_ajustado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnforecast_diferencial_del_ajustado)
            Me.columnforecast_accuracy_del_ajustado = New Global.System.Data.DataColumn("forecast_accuracy_del_ajustado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnforecast_accuracy_del_ajustado)
            Me.columnforecast_accuracy_valoracion_del_ajustado = New Global.System.Data.DataColumn("forecast_accuracy_valoracion_del_ajustado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnforecast_accuracy_valoracion_del_ajustado)
            Me.columnforecast_cambiado = New Global.System.Data.DataColumn("forecast_cambiado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnforecast_cambiado)
            Me.columnforecast_recalculado = New Global.System.Data.DataColumn("forecast_recalculado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnforecast_recalculado)
            Me.columnobservaciones = New Global.System.Data.DataColumn("observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobservaciones)
            Me.columnfechaTransaccion = New Global.System.Data.DataColumn("fechaTransaccion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfechaTransaccion)
            Me.columnfecha_ajuste_pronostico = New Global.System.Data.DataColumn("fecha_ajuste_pronostico", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_ajuste_pronostico)
            Me.columnusuario = New Global.System.Data.DataColumn("usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusuario)
            Me.columnusuario_ajuste_pronostico = New Global.System.Data.DataColumn("usuario_ajuste_pronostico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusuario_ajuste_pronostico)
            Me.columnforecast_accuracy_decil_del_sugerido = New Global.System.Data.DataColumn("forecast_accuracy_decil_del_sugerido", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnforecast_accuracy_decil_del_sugerido)
            Me.columnforecast_accuracy_decil_del_ajustado = New Global.System.Data.DataColumn("forecast_accuracy_decil_del_ajustado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnforecast_accuracy_decil_del_ajustado)
            Me.columnforecast_excepcion = New Global.System.Data.DataColumn("forecast_excepcion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnforecast_excepcion)
            Me.columnforecast_excepcion_motivo = New Global.System.Data.DataColumn("forecast_excepcion_motivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnforecast_excepcion_motivo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnforecast_id, Me.columnfecha_ord, Me.columnitem_id}, true))
            Me.columnforecast_id.AllowDBNull = false
            Me.columnfecha_ord.AllowDBNull = false
            Me.columnitem_id.AllowDBNull = false
            Me.columnitem_id.MaxLength = 20
            Me.columnforecast_cambiado.AllowDBNull = false
            Me.columnforecast_recalculado.AllowDBNull = false
            Me.columnobservaciones.MaxLength = 400
            Me.columnusuario.MaxLength = 12
            Me.columnusuario_ajuste_pronostico.MaxLength = 12
            Me.columnforecast_excepcion.AllowDBNull = false
            Me.columnforecast_excepcion_motivo.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewT_FORECAST_ACCURACY_METRICSRow() As T_FORECAST_ACCURACY_METRICSRow
            Return CType(Me.NewRow,T_FORECAST_ACCURACY_METRICSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_FORECAST_ACCURACY_METRICSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_FORECAST_ACCURACY_METRICSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_FORECAST_ACCURACY_METRICSRowChangedEvent) Is Nothing) Then
                RaiseEvent T_FORECAST_ACCURACY_METRICSRowChanged(Me, New T_FORECAST_ACCURACY_METRICSRowChangeEvent(CType(e.Row,T_FORECAST_ACCURACY_METRICSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_FORECAST_ACCURACY_METRICSRowChangingEvent) Is Nothing) Then
                RaiseEvent T_FORECAST_ACCURACY_METRICSRowChanging(Me, New T_FORECAST_ACCURACY_METRICSRowChangeEvent(CType(e.Row,T_FORECAST_ACCURACY_METRICSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_FORECAST_ACCURACY_METRICSRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_FORECAST_ACCURACY_METRICSRowDeleted(Me, New T_FORECAST_ACCURACY_METRICSRowChangeEvent(CType(e.Row,T_FORECAST_ACCURACY_METRICSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_FORECAST_ACCURACY_METRICSRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_FORECAST_ACCURACY_METRICSRowDeleting(Me, New T_FORECAST_ACCURACY_METRICSRowChangeEvent(CType(e.Row,T_FORECAST_ACCURACY_METRICSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveT_FORECAST_ACCURACY_METRICSRow(ByVal row As T_FORECAST_ACCURACY_METRICSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_T_FORECAST_ACCURACY_METRICS = New DS_T_FORECAST_ACCURACY_METRICS()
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
            attribute2.FixedValue = "T_FORECAST_ACCURACY_METRICSDataTable"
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
    Partial Public Class T_FORECAST_ACCURACY_METRICSRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_FORECAST_ACCURACY_METRICS As T_FORECAST_ACCURACY_METRICSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_FORECAST_ACCURACY_METRICS = CType(Me.Table,T_FORECAST_ACCURACY_METRICSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property forecast_id() As Integer
            Get
                Return CType(Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_idColumn),Integer)
            End Get
            Set
                Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fecha_ord() As Date
            Get
                Return CType(Me(Me.tableT_FORECAST_ACCURACY_METRICS.fecha_ordColumn),Date)
            End Get
            Set
                Me(Me.tableT_FORECAST_ACCURACY_METRICS.fecha_ordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property item_id() As String
            Get
                Return CType(Me(Me.tableT_FORECAST_ACCURACY_METRICS.item_idColumn),String)
            End Get
            Set
                Me(Me.tableT_FORECAST_ACCURACY_METRICS.item_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property forecast_unidades_sellin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_unidades_sellinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'forecast_unidades_sellin' de la tabla 'T_FORECAST_ACCURACY_" & _ 
                            "METRICS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_unidades_sellinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property forecast_unidades_auditoria_ventas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_unidades_auditoria_ventasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'forecast_unidades_auditoria_ventas' de la tabla 'T_FORECAST_A" & _ 
                            "CCURACY_METRICS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_unidades_auditoria_ventasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property forecast_unidades_sugerido() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_unidades_sugeridoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'forecast_unidades_sugerido' de la tabla 'T_FORECAST_ACCURACY_" & _ 
                            "METRICS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_unidades_sugeridoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property forecast_diferencial_del_sugerido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_diferencial_del_sugeridoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'forecast_diferencial_del_sugerido' de la tabla 'T_FORECAST_ACC" & _ 
                            "URACY_METRICS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_diferencial_del_sugeridoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property forecast_accuracy_del_sugerido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_accuracy_del_sugeridoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'forecast_accuracy_del_sugerido' de la tabla 'T_FORECAST_ACCURAC" & _ 
                            "Y_METRICS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_accuracy_del_sugeridoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property forecast_accuracy_valoracion_del_sugerido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_accuracy_valoracion_del_sugeridoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'forecast_accuracy_valoracion_del_sugerido' de la tabla 'T_FOREC" & _ 
                            "AST_ACCURACY_METRICS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_accuracy_valoracion_del_sugeridoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property forecast_unidades_ajustado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_unidades_ajustadoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'forecast_unidades_ajustado' de la tabla 'T_FORECAST_ACCURACY_M" & _ 
                            "ETRICS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_unidades_ajustadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property forecast_diferencial_del_ajustado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_diferencial_del_ajustadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'forecast_diferencial_del_ajustado' de la tabla 'T_FORECAST_ACCU" & _ 
                            "RACY_METRICS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_diferencial_del_ajustadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property forecast_accuracy_del_ajustado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_accuracy_del_ajustadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'forecast_accuracy_del_ajustado' de la tabla 'T_FORECAST_ACCURAC" & _ 
                            "Y_METRICS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_accuracy_del_ajustadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property forecast_accuracy_valoracion_del_ajustado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_accuracy_valoracion_del_ajustadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'forecast_accuracy_valoracion_del_ajustado' de la tabla 'T_FOREC" & _ 
                            "AST_ACCURACY_METRICS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_accuracy_valoracion_del_ajustadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property forecast_cambiado() As Boolean
            Get
                Return CType(Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_cambiadoColumn),Boolean)
            End Get
            Set
                Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_cambiadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property forecast_recalculado() As Boolean
            Get
                Return CType(Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_recalculadoColumn),Boolean)
            End Get
            Set
                Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_recalculadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_FORECAST_ACCURACY_METRICS.observacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'observaciones' de la tabla 'T_FORECAST_ACCURACY_METRICS' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_FORECAST_ACCURACY_METRICS.observacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fechaTransaccion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_FORECAST_ACCURACY_METRICS.fechaTransaccionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fechaTransaccion' de la tabla 'T_FORECAST_ACCURACY_METRICS' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_FORECAST_ACCURACY_METRICS.fechaTransaccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fecha_ajuste_pronostico() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_FORECAST_ACCURACY_METRICS.fecha_ajuste_pronosticoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha_ajuste_pronostico' de la tabla 'T_FORECAST_ACCURACY_MET"& _ 
                            "RICS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_FORECAST_ACCURACY_METRICS.fecha_ajuste_pronosticoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property usuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_FORECAST_ACCURACY_METRICS.usuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'usuario' de la tabla 'T_FORECAST_ACCURACY_METRICS' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableT_FORECAST_ACCURACY_METRICS.usuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property usuario_ajuste_pronostico() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_FORECAST_ACCURACY_METRICS.usuario_ajuste_pronosticoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'usuario_ajuste_pronostico' de la tabla 'T_FORECAST_ACCURACY_M"& _ 
                            "ETRICS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_FORECAST_ACCURACY_METRICS.usuario_ajuste_pronosticoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property forecast_accuracy_decil_del_sugerido() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_accuracy_decil_del_sugeridoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'forecast_accuracy_decil_del_sugerido' de la tabla 'T_FORECAST_"& _ 
                            "ACCURACY_METRICS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_accuracy_decil_del_sugeridoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property forecast_accuracy_decil_del_ajustado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_accuracy_decil_del_ajustadoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'forecast_accuracy_decil_del_ajustado' de la tabla 'T_FORECAST_"& _ 
                            "ACCURACY_METRICS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_accuracy_decil_del_ajustadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property forecast_excepcion() As Boolean
            Get
                Return CType(Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_excepcionColumn),Boolean)
            End Get
            Set
                Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_excepcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property forecast_excepcion_motivo() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_excepcion_motivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'forecast_excepcion_motivo' de la tabla 'T_FORECAST_ACCURACY_M"& _ 
                            "ETRICS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_excepcion_motivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isforecast_unidades_sellinNull() As Boolean
            Return Me.IsNull(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_unidades_sellinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setforecast_unidades_sellinNull()
            Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_unidades_sellinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isforecast_unidades_auditoria_ventasNull() As Boolean
            Return Me.IsNull(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_unidades_auditoria_ventasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setforecast_unidades_auditoria_ventasNull()
            Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_unidades_auditoria_ventasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isforecast_unidades_sugeridoNull() As Boolean
            Return Me.IsNull(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_unidades_sugeridoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setforecast_unidades_sugeridoNull()
            Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_unidades_sugeridoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isforecast_diferencial_del_sugeridoNull() As Boolean
            Return Me.IsNull(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_diferencial_del_sugeridoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setforecast_diferencial_del_sugeridoNull()
            Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_diferencial_del_sugeridoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isforecast_accuracy_del_sugeridoNull() As Boolean
            Return Me.IsNull(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_accuracy_del_sugeridoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setforecast_accuracy_del_sugeridoNull()
            Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_accuracy_del_sugeridoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isforecast_accuracy_valoracion_del_sugeridoNull() As Boolean
            Return Me.IsNull(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_accuracy_valoracion_del_sugeridoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setforecast_accuracy_valoracion_del_sugeridoNull()
            Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_accuracy_valoracion_del_sugeridoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isforecast_unidades_ajustadoNull() As Boolean
            Return Me.IsNull(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_unidades_ajustadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setforecast_unidades_ajustadoNull()
            Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_unidades_ajustadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isforecast_diferencial_del_ajustadoNull() As Boolean
            Return Me.IsNull(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_diferencial_del_ajustadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setforecast_diferencial_del_ajustadoNull()
            Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_diferencial_del_ajustadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isforecast_accuracy_del_ajustadoNull() As Boolean
            Return Me.IsNull(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_accuracy_del_ajustadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setforecast_accuracy_del_ajustadoNull()
            Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_accuracy_del_ajustadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isforecast_accuracy_valoracion_del_ajustadoNull() As Boolean
            Return Me.IsNull(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_accuracy_valoracion_del_ajustadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setforecast_accuracy_valoracion_del_ajustadoNull()
            Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_accuracy_valoracion_del_ajustadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsobservacionesNull() As Boolean
            Return Me.IsNull(Me.tableT_FORECAST_ACCURACY_METRICS.observacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetobservacionesNull()
            Me(Me.tableT_FORECAST_ACCURACY_METRICS.observacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsfechaTransaccionNull() As Boolean
            Return Me.IsNull(Me.tableT_FORECAST_ACCURACY_METRICS.fechaTransaccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetfechaTransaccionNull()
            Me(Me.tableT_FORECAST_ACCURACY_METRICS.fechaTransaccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfecha_ajuste_pronosticoNull() As Boolean
            Return Me.IsNull(Me.tableT_FORECAST_ACCURACY_METRICS.fecha_ajuste_pronosticoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfecha_ajuste_pronosticoNull()
            Me(Me.tableT_FORECAST_ACCURACY_METRICS.fecha_ajuste_pronosticoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsusuarioNull() As Boolean
            Return Me.IsNull(Me.tableT_FORECAST_ACCURACY_METRICS.usuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetusuarioNull()
            Me(Me.tableT_FORECAST_ACCURACY_METRICS.usuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isusuario_ajuste_pronosticoNull() As Boolean
            Return Me.IsNull(Me.tableT_FORECAST_ACCURACY_METRICS.usuario_ajuste_pronosticoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setusuario_ajuste_pronosticoNull()
            Me(Me.tableT_FORECAST_ACCURACY_METRICS.usuario_ajuste_pronosticoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isforecast_accuracy_decil_del_sugeridoNull() As Boolean
            Return Me.IsNull(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_accuracy_decil_del_sugeridoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setforecast_accuracy_decil_del_sugeridoNull()
            Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_accuracy_decil_del_sugeridoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isforecast_accuracy_decil_del_ajustadoNull() As Boolean
            Return Me.IsNull(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_accuracy_decil_del_ajustadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setforecast_accuracy_decil_del_ajustadoNull()
            Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_accuracy_decil_del_ajustadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isforecast_excepcion_motivoNull() As Boolean
            Return Me.IsNull(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_excepcion_motivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setforecast_excepcion_motivoNull()
            Me(Me.tableT_FORECAST_ACCURACY_METRICS.forecast_excepcion_motivoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class T_FORECAST_ACCURACY_METRICSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_FORECAST_ACCURACY_METRICSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As T_FORECAST_ACCURACY_METRICSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As T_FORECAST_ACCURACY_METRICSRow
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
