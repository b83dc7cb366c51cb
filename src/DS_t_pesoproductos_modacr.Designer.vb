'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_t_pesoproductos_modacr"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DS_t_pesoproductos_modacr
    Inherits Global.System.Data.DataSet
    
    Private tableT_PESO_PRODUCTOS_MODACR As T_PESO_PRODUCTOS_MODACRDataTable
    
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
            If (Not (ds.Tables("T_PESO_PRODUCTOS_MODACR")) Is Nothing) Then
                MyBase.Tables.Add(New T_PESO_PRODUCTOS_MODACRDataTable(ds.Tables("T_PESO_PRODUCTOS_MODACR")))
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
    Public ReadOnly Property T_PESO_PRODUCTOS_MODACR() As T_PESO_PRODUCTOS_MODACRDataTable
        Get
            Return Me.tableT_PESO_PRODUCTOS_MODACR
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
        Dim cln As DS_t_pesoproductos_modacr = CType(MyBase.Clone,DS_t_pesoproductos_modacr)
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
            If (Not (ds.Tables("T_PESO_PRODUCTOS_MODACR")) Is Nothing) Then
                MyBase.Tables.Add(New T_PESO_PRODUCTOS_MODACRDataTable(ds.Tables("T_PESO_PRODUCTOS_MODACR")))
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
        Me.tableT_PESO_PRODUCTOS_MODACR = CType(MyBase.Tables("T_PESO_PRODUCTOS_MODACR"),T_PESO_PRODUCTOS_MODACRDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_PESO_PRODUCTOS_MODACR) Is Nothing) Then
                Me.tableT_PESO_PRODUCTOS_MODACR.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_t_pesoproductos_modacr"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_t_pesoproductos_modacr.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_PESO_PRODUCTOS_MODACR = New T_PESO_PRODUCTOS_MODACRDataTable()
        MyBase.Tables.Add(Me.tableT_PESO_PRODUCTOS_MODACR)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeT_PESO_PRODUCTOS_MODACR() As Boolean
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
        Dim ds As DS_t_pesoproductos_modacr = New DS_t_pesoproductos_modacr()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class T_PESO_PRODUCTOS_MODACRDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_PESO_PRODUCTOS_MODACRRow)
        
        Private columncod_versionpagos As Global.System.Data.DataColumn
        
        Private columncod_tablapagos As Global.System.Data.DataColumn
        
        Private columnbaseFijaIncentivos As Global.System.Data.DataColumn
        
        Private columnpesoPorcentual_Ventas As Global.System.Data.DataColumn
        
        Private columnpesoPorcentual_RX As Global.System.Data.DataColumn
        
        Private columnpesoPorcentual_MDO As Global.System.Data.DataColumn
        
        Private columnSubPesoPorcentualSede_Ventas As Global.System.Data.DataColumn
        
        Private columnSubPesoPorcentualGira_Ventas As Global.System.Data.DataColumn
        
        Private columnSubPesoPorcentualConsueloSede_Ventas As Global.System.Data.DataColumn
        
        Private columnSubPesoPorcentualConsueloGira_Ventas As Global.System.Data.DataColumn
        
        Private columnfechaTransaccion As Global.System.Data.DataColumn
        
        Private columnSubPesoPorcentualConsueloRX As Global.System.Data.DataColumn
        
        Private columnSubPesoPorcentualConsueloMDO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_PESO_PRODUCTOS_MODACR"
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
        Public ReadOnly Property cod_versionpagosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_versionpagos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_tablapagosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_tablapagos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property baseFijaIncentivosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbaseFijaIncentivos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pesoPorcentual_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpesoPorcentual_Ventas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pesoPorcentual_RXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpesoPorcentual_RX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pesoPorcentual_MDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpesoPorcentual_MDO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubPesoPorcentualSede_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubPesoPorcentualSede_Ventas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubPesoPorcentualGira_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubPesoPorcentualGira_Ventas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubPesoPorcentualConsueloSede_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubPesoPorcentualConsueloSede_Ventas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubPesoPorcentualConsueloGira_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubPesoPorcentualConsueloGira_Ventas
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
        Public ReadOnly Property SubPesoPorcentualConsueloRXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubPesoPorcentualConsueloRX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubPesoPorcentualConsueloMDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubPesoPorcentualConsueloMDO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_PESO_PRODUCTOS_MODACRRow
            Get
                Return CType(Me.Rows(index),T_PESO_PRODUCTOS_MODACRRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T_PESO_PRODUCTOS_MODACRRowChanging As T_PESO_PRODUCTOS_MODACRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T_PESO_PRODUCTOS_MODACRRowChanged As T_PESO_PRODUCTOS_MODACRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T_PESO_PRODUCTOS_MODACRRowDeleting As T_PESO_PRODUCTOS_MODACRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T_PESO_PRODUCTOS_MODACRRowDeleted As T_PESO_PRODUCTOS_MODACRRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddT_PESO_PRODUCTOS_MODACRRow(ByVal row As T_PESO_PRODUCTOS_MODACRRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddT_PESO_PRODUCTOS_MODACRRow(ByVal cod_versionpagos As Integer, ByVal cod_tablapagos As Integer, ByVal baseFijaIncentivos As Decimal, ByVal pesoPorcentual_Ventas As Decimal, ByVal pesoPorcentual_RX As Decimal, ByVal pesoPorcentual_MDO As Decimal, ByVal SubPesoPorcentualSede_Ventas As Decimal, ByVal SubPesoPorcentualGira_Ventas As Decimal, ByVal SubPesoPorcentualConsueloSede_Ventas As Decimal, ByVal SubPesoPorcentualConsueloGira_Ventas As Decimal, ByVal fechaTransaccion As Date, ByVal SubPesoPorcentualConsueloRX As Decimal, ByVal SubPesoPorcentualConsueloMDO As Decimal) As T_PESO_PRODUCTOS_MODACRRow
            Dim rowT_PESO_PRODUCTOS_MODACRRow As T_PESO_PRODUCTOS_MODACRRow = CType(Me.NewRow,T_PESO_PRODUCTOS_MODACRRow)
            Dim columnValuesArray() As Object = New Object() {cod_versionpagos, cod_tablapagos, baseFijaIncentivos, pesoPorcentual_Ventas, pesoPorcentual_RX, pesoPorcentual_MDO, SubPesoPorcentualSede_Ventas, SubPesoPorcentualGira_Ventas, SubPesoPorcentualConsueloSede_Ventas, SubPesoPorcentualConsueloGira_Ventas, fechaTransaccion, SubPesoPorcentualConsueloRX, SubPesoPorcentualConsueloMDO}
            rowT_PESO_PRODUCTOS_MODACRRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_PESO_PRODUCTOS_MODACRRow)
            Return rowT_PESO_PRODUCTOS_MODACRRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBycod_versionpagoscod_tablapagos(ByVal cod_versionpagos As Integer, ByVal cod_tablapagos As Integer) As T_PESO_PRODUCTOS_MODACRRow
            Return CType(Me.Rows.Find(New Object() {cod_versionpagos, cod_tablapagos}),T_PESO_PRODUCTOS_MODACRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_PESO_PRODUCTOS_MODACRDataTable = CType(MyBase.Clone,T_PESO_PRODUCTOS_MODACRDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_PESO_PRODUCTOS_MODACRDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncod_versionpagos = MyBase.Columns("cod_versionpagos")
            Me.columncod_tablapagos = MyBase.Columns("cod_tablapagos")
            Me.columnbaseFijaIncentivos = MyBase.Columns("baseFijaIncentivos")
            Me.columnpesoPorcentual_Ventas = MyBase.Columns("pesoPorcentual_Ventas")
            Me.columnpesoPorcentual_RX = MyBase.Columns("pesoPorcentual_RX")
            Me.columnpesoPorcentual_MDO = MyBase.Columns("pesoPorcentual_MDO")
            Me.columnSubPesoPorcentualSede_Ventas = MyBase.Columns("SubPesoPorcentualSede_Ventas")
            Me.columnSubPesoPorcentualGira_Ventas = MyBase.Columns("SubPesoPorcentualGira_Ventas")
            Me.columnSubPesoPorcentualConsueloSede_Ventas = MyBase.Columns("SubPesoPorcentualConsueloSede_Ventas")
            Me.columnSubPesoPorcentualConsueloGira_Ventas = MyBase.Columns("SubPesoPorcentualConsueloGira_Ventas")
            Me.columnfechaTransaccion = MyBase.Columns("fechaTransaccion")
            Me.columnSubPesoPorcentualConsueloRX = MyBase.Columns("SubPesoPorcentualConsueloRX")
            Me.columnSubPesoPorcentualConsueloMDO = MyBase.Columns("SubPesoPorcentualConsueloMDO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columncod_versionpagos = New Global.System.Data.DataColumn("cod_versionpagos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_versionpagos)
            Me.columncod_tablapagos = New Global.System.Data.DataColumn("cod_tablapagos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_tablapagos)
            Me.columnbaseFijaIncentivos = New Global.System.Data.DataColumn("baseFijaIncentivos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbaseFijaIncentivos)
            Me.columnpesoPorcentual_Ventas = New Global.System.Data.DataColumn("pesoPorcentual_Ventas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpesoPorcentual_Ventas)
            Me.columnpesoPorcentual_RX = New Global.System.Data.DataColumn("pesoPorcentual_RX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpesoPorcentual_RX)
            Me.columnpesoPorcentual_MDO = New Global.System.Data.DataColumn("pesoPorcentual_MDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpesoPorcentual_MDO)
            Me.columnSubPesoPorcentualSede_Ventas = New Global.System.Data.DataColumn("SubPesoPorcentualSede_Ventas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubPesoPorcentualSede_Ventas)
            Me.columnSubPesoPorcentualGira_Ventas = New Global.System.Data.DataColumn("SubPesoPorcentualGira_Ventas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubPesoPorcentualGira_Ventas)
            Me.columnSubPesoPorcentualConsueloSede_Ventas = New Global.System.Data.DataColumn("SubPesoPorcentualConsueloSede_Ventas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubPesoPorcentualConsueloSede_Ventas)
            Me.columnSubPesoPorcentualConsueloGira_Ventas = New Global.System.Data.DataColumn("SubPesoPorcentualConsueloGira_Ventas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubPesoPorcentualConsueloGira_Ventas)
            Me.columnfechaTransaccion = New Global.System.Data.DataColumn("fechaTransaccion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfechaTransaccion)
            Me.columnSubPesoPorcentualConsueloRX = New Global.System.Data.DataColumn("SubPesoPorcentualConsueloRX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubPesoPorcentualConsueloRX)
            Me.columnSubPesoPorcentualConsueloMDO = New Global.System.Data.DataColumn("SubPesoPorcentualConsueloMDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubPesoPorcentualConsueloMDO)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncod_versionpagos, Me.columncod_tablapagos}, true))
            Me.columncod_versionpagos.AllowDBNull = false
            Me.columncod_tablapagos.AllowDBNull = false
            Me.columnSubPesoPorcentualSede_Ventas.AllowDBNull = false
            Me.columnSubPesoPorcentualGira_Ventas.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewT_PESO_PRODUCTOS_MODACRRow() As T_PESO_PRODUCTOS_MODACRRow
            Return CType(Me.NewRow,T_PESO_PRODUCTOS_MODACRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_PESO_PRODUCTOS_MODACRRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_PESO_PRODUCTOS_MODACRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T_PESO_PRODUCTOS_MODACRRowChanged(Me, New T_PESO_PRODUCTOS_MODACRRowChangeEvent(CType(e.Row,T_PESO_PRODUCTOS_MODACRRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T_PESO_PRODUCTOS_MODACRRowChanging(Me, New T_PESO_PRODUCTOS_MODACRRowChangeEvent(CType(e.Row,T_PESO_PRODUCTOS_MODACRRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T_PESO_PRODUCTOS_MODACRRowDeleted(Me, New T_PESO_PRODUCTOS_MODACRRowChangeEvent(CType(e.Row,T_PESO_PRODUCTOS_MODACRRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T_PESO_PRODUCTOS_MODACRRowDeleting(Me, New T_PESO_PRODUCTOS_MODACRRowChangeEvent(CType(e.Row,T_PESO_PRODUCTOS_MODACRRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveT_PESO_PRODUCTOS_MODACRRow(ByVal row As T_PESO_PRODUCTOS_MODACRRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_t_pesoproductos_modacr = New DS_t_pesoproductos_modacr()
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
            attribute2.FixedValue = "T_PESO_PRODUCTOS_MODACRDataTable"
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
    Public Class T_PESO_PRODUCTOS_MODACRRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_PESO_PRODUCTOS_MODACR As T_PESO_PRODUCTOS_MODACRDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_PESO_PRODUCTOS_MODACR = CType(Me.Table,T_PESO_PRODUCTOS_MODACRDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_versionpagos() As Integer
            Get
                Return CType(Me(Me.tableT_PESO_PRODUCTOS_MODACR.cod_versionpagosColumn),Integer)
            End Get
            Set
                Me(Me.tableT_PESO_PRODUCTOS_MODACR.cod_versionpagosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_tablapagos() As Integer
            Get
                Return CType(Me(Me.tableT_PESO_PRODUCTOS_MODACR.cod_tablapagosColumn),Integer)
            End Get
            Set
                Me(Me.tableT_PESO_PRODUCTOS_MODACR.cod_tablapagosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property baseFijaIncentivos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_PESO_PRODUCTOS_MODACR.baseFijaIncentivosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'baseFijaIncentivos' de la tabla 'T_PESO_PRODUCTOS_MODACR' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PESO_PRODUCTOS_MODACR.baseFijaIncentivosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pesoPorcentual_Ventas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_PESO_PRODUCTOS_MODACR.pesoPorcentual_VentasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pesoPorcentual_Ventas' de la tabla 'T_PESO_PRODUCTOS_MODACR'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PESO_PRODUCTOS_MODACR.pesoPorcentual_VentasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pesoPorcentual_RX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_PESO_PRODUCTOS_MODACR.pesoPorcentual_RXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pesoPorcentual_RX' de la tabla 'T_PESO_PRODUCTOS_MODACR' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PESO_PRODUCTOS_MODACR.pesoPorcentual_RXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pesoPorcentual_MDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_PESO_PRODUCTOS_MODACR.pesoPorcentual_MDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pesoPorcentual_MDO' de la tabla 'T_PESO_PRODUCTOS_MODACR' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PESO_PRODUCTOS_MODACR.pesoPorcentual_MDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubPesoPorcentualSede_Ventas() As Decimal
            Get
                Return CType(Me(Me.tableT_PESO_PRODUCTOS_MODACR.SubPesoPorcentualSede_VentasColumn),Decimal)
            End Get
            Set
                Me(Me.tableT_PESO_PRODUCTOS_MODACR.SubPesoPorcentualSede_VentasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubPesoPorcentualGira_Ventas() As Decimal
            Get
                Return CType(Me(Me.tableT_PESO_PRODUCTOS_MODACR.SubPesoPorcentualGira_VentasColumn),Decimal)
            End Get
            Set
                Me(Me.tableT_PESO_PRODUCTOS_MODACR.SubPesoPorcentualGira_VentasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubPesoPorcentualConsueloSede_Ventas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_PESO_PRODUCTOS_MODACR.SubPesoPorcentualConsueloSede_VentasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubPesoPorcentualConsueloSede_Ventas' de la tabla 'T_PESO_PR"& _ 
                            "ODUCTOS_MODACR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PESO_PRODUCTOS_MODACR.SubPesoPorcentualConsueloSede_VentasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubPesoPorcentualConsueloGira_Ventas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_PESO_PRODUCTOS_MODACR.SubPesoPorcentualConsueloGira_VentasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubPesoPorcentualConsueloGira_Ventas' de la tabla 'T_PESO_PR"& _ 
                            "ODUCTOS_MODACR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PESO_PRODUCTOS_MODACR.SubPesoPorcentualConsueloGira_VentasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fechaTransaccion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_PESO_PRODUCTOS_MODACR.fechaTransaccionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fechaTransaccion' de la tabla 'T_PESO_PRODUCTOS_MODACR' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PESO_PRODUCTOS_MODACR.fechaTransaccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubPesoPorcentualConsueloRX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_PESO_PRODUCTOS_MODACR.SubPesoPorcentualConsueloRXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubPesoPorcentualConsueloRX' de la tabla 'T_PESO_PRODUCTOS_"& _ 
                            "MODACR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PESO_PRODUCTOS_MODACR.SubPesoPorcentualConsueloRXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubPesoPorcentualConsueloMDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_PESO_PRODUCTOS_MODACR.SubPesoPorcentualConsueloMDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubPesoPorcentualConsueloMDO' de la tabla 'T_PESO_PRODUCTOS"& _ 
                            "_MODACR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PESO_PRODUCTOS_MODACR.SubPesoPorcentualConsueloMDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbaseFijaIncentivosNull() As Boolean
            Return Me.IsNull(Me.tableT_PESO_PRODUCTOS_MODACR.baseFijaIncentivosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbaseFijaIncentivosNull()
            Me(Me.tableT_PESO_PRODUCTOS_MODACR.baseFijaIncentivosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspesoPorcentual_VentasNull() As Boolean
            Return Me.IsNull(Me.tableT_PESO_PRODUCTOS_MODACR.pesoPorcentual_VentasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpesoPorcentual_VentasNull()
            Me(Me.tableT_PESO_PRODUCTOS_MODACR.pesoPorcentual_VentasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspesoPorcentual_RXNull() As Boolean
            Return Me.IsNull(Me.tableT_PESO_PRODUCTOS_MODACR.pesoPorcentual_RXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpesoPorcentual_RXNull()
            Me(Me.tableT_PESO_PRODUCTOS_MODACR.pesoPorcentual_RXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspesoPorcentual_MDONull() As Boolean
            Return Me.IsNull(Me.tableT_PESO_PRODUCTOS_MODACR.pesoPorcentual_MDOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpesoPorcentual_MDONull()
            Me(Me.tableT_PESO_PRODUCTOS_MODACR.pesoPorcentual_MDOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSubPesoPorcentualConsueloSede_VentasNull() As Boolean
            Return Me.IsNull(Me.tableT_PESO_PRODUCTOS_MODACR.SubPesoPorcentualConsueloSede_VentasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSubPesoPorcentualConsueloSede_VentasNull()
            Me(Me.tableT_PESO_PRODUCTOS_MODACR.SubPesoPorcentualConsueloSede_VentasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSubPesoPorcentualConsueloGira_VentasNull() As Boolean
            Return Me.IsNull(Me.tableT_PESO_PRODUCTOS_MODACR.SubPesoPorcentualConsueloGira_VentasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSubPesoPorcentualConsueloGira_VentasNull()
            Me(Me.tableT_PESO_PRODUCTOS_MODACR.SubPesoPorcentualConsueloGira_VentasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsfechaTransaccionNull() As Boolean
            Return Me.IsNull(Me.tableT_PESO_PRODUCTOS_MODACR.fechaTransaccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetfechaTransaccionNull()
            Me(Me.tableT_PESO_PRODUCTOS_MODACR.fechaTransaccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSubPesoPorcentualConsueloRXNull() As Boolean
            Return Me.IsNull(Me.tableT_PESO_PRODUCTOS_MODACR.SubPesoPorcentualConsueloRXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSubPesoPorcentualConsueloRXNull()
            Me(Me.tableT_PESO_PRODUCTOS_MODACR.SubPesoPorcentualConsueloRXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSubPesoPorcentualConsueloMDONull() As Boolean
            Return Me.IsNull(Me.tableT_PESO_PRODUCTOS_MODACR.SubPesoPorcentualConsueloMDOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSubPesoPorcentualConsueloMDONull()
            Me(Me.tableT_PESO_PRODUCTOS_MODACR.SubPesoPorcentualConsueloMDOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class T_PESO_PRODUCTOS_MODACRRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_PESO_PRODUCTOS_MODACRRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As T_PESO_PRODUCTOS_MODACRRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As T_PESO_PRODUCTOS_MODACRRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T_PESO_PRODUCTOS_MODACRRowChangeEventHandler(ByVal sender As Object, ByVal e As T_PESO_PRODUCTOS_MODACRRowChangeEvent)
End Class
