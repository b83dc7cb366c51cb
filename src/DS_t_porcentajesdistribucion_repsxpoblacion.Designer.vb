Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_t_porcentajesdistribucion_repsxpoblacion"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DS_t_porcentajesdistribucion_repsxpoblacion
    Inherits Global.System.Data.DataSet
    
    Private tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION As T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONDataTable
    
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
            If (Not (ds.Tables("T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION")) Is Nothing) Then
                MyBase.Tables.Add(New T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONDataTable(ds.Tables("T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION")))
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
    Public ReadOnly Property T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION() As T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONDataTable
        Get
            Return Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION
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
        Dim cln As DS_t_porcentajesdistribucion_repsxpoblacion = CType(MyBase.Clone,DS_t_porcentajesdistribucion_repsxpoblacion)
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
            If (Not (ds.Tables("T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION")) Is Nothing) Then
                MyBase.Tables.Add(New T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONDataTable(ds.Tables("T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION")))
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
        Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION = CType(MyBase.Tables("T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION"),T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION) Is Nothing) Then
                Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_t_porcentajesdistribucion_repsxpoblacion"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_t_porcentajesdistribucion_repsxpoblacion.xsd"
        Me.EnforceConstraints = false
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION = New T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONDataTable()
        MyBase.Tables.Add(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION() As Boolean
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
        Dim ds As DS_t_porcentajesdistribucion_repsxpoblacion = New DS_t_porcentajesdistribucion_repsxpoblacion()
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
    Public Delegate Sub T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRowChangeEventHandler(ByVal sender As Object, ByVal e As T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow)
        
        Private columnANIO As Global.System.Data.DataColumn
        
        Private columnMES As Global.System.Data.DataColumn
        
        Private columnCOD_LINEA As Global.System.Data.DataColumn
        
        Private columnCOD_SEG As Global.System.Data.DataColumn
        
        Private columnCOD_POBL As Global.System.Data.DataColumn
        
        Private columnCOD_COLAB As Global.System.Data.DataColumn
        
        Private columnCOD_SUP As Global.System.Data.DataColumn
        
        Private columnCOD_LINEA_QUEAPOYA As Global.System.Data.DataColumn
        
        Private columnCOD_SEG_QUEAPOYA As Global.System.Data.DataColumn
        
        Private columnTIPO As Global.System.Data.DataColumn
        
        Private columnFACTOR_ORIGINAL As Global.System.Data.DataColumn
        
        Private columnPORCENTAJE_ORIGINAL As Global.System.Data.DataColumn
        
        Private columnPORCENTAJE_AJUSTADO As Global.System.Data.DataColumn
        
        Private columnVALIDACION As Global.System.Data.DataColumn
        
        Private columnUSUARIO As Global.System.Data.DataColumn
        
        Private columnOBSERVACION As Global.System.Data.DataColumn
        
        Private columnFECHATRANSACCION As Global.System.Data.DataColumn
        
        Private columnEXCLUSION_RX As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION"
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
        Public ReadOnly Property COD_POBLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_POBL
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
        Public ReadOnly Property COD_SUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_SUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COD_LINEA_QUEAPOYAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_LINEA_QUEAPOYA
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
        Public ReadOnly Property TIPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FACTOR_ORIGINALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFACTOR_ORIGINAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PORCENTAJE_ORIGINALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPORCENTAJE_ORIGINAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PORCENTAJE_AJUSTADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPORCENTAJE_AJUSTADO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VALIDACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALIDACION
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
        Public ReadOnly Property OBSERVACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBSERVACION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FECHATRANSACCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHATRANSACCION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EXCLUSION_RXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXCLUSION_RX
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow
            Get
                Return CType(Me.Rows(index),T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRowChanging As T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRowChanged As T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRowDeleting As T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRowDeleted As T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddT_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow(ByVal row As T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddT_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow(ByVal ANIO As Integer, ByVal MES As String, ByVal COD_LINEA As String, ByVal COD_SEG As Integer, ByVal COD_POBL As String, ByVal COD_COLAB As Integer, ByVal COD_SUP As Integer, ByVal COD_LINEA_QUEAPOYA As String, ByVal COD_SEG_QUEAPOYA As Integer, ByVal TIPO As String, ByVal FACTOR_ORIGINAL As Long, ByVal PORCENTAJE_ORIGINAL As Decimal, ByVal PORCENTAJE_AJUSTADO As Decimal, ByVal VALIDACION As Integer, ByVal USUARIO As String, ByVal OBSERVACION As String, ByVal FECHATRANSACCION As Date, ByVal EXCLUSION_RX As Boolean) As T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow
            Dim rowT_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow As T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow = CType(Me.NewRow,T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow)
            Dim columnValuesArray() As Object = New Object() {ANIO, MES, COD_LINEA, COD_SEG, COD_POBL, COD_COLAB, COD_SUP, COD_LINEA_QUEAPOYA, COD_SEG_QUEAPOYA, TIPO, FACTOR_ORIGINAL, PORCENTAJE_ORIGINAL, PORCENTAJE_AJUSTADO, VALIDACION, USUARIO, OBSERVACION, FECHATRANSACCION, EXCLUSION_RX}
            rowT_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow)
            Return rowT_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONDataTable = CType(MyBase.Clone,T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnANIO = MyBase.Columns("ANIO")
            Me.columnMES = MyBase.Columns("MES")
            Me.columnCOD_LINEA = MyBase.Columns("COD_LINEA")
            Me.columnCOD_SEG = MyBase.Columns("COD_SEG")
            Me.columnCOD_POBL = MyBase.Columns("COD_POBL")
            Me.columnCOD_COLAB = MyBase.Columns("COD_COLAB")
            Me.columnCOD_SUP = MyBase.Columns("COD_SUP")
            Me.columnCOD_LINEA_QUEAPOYA = MyBase.Columns("COD_LINEA_QUEAPOYA")
            Me.columnCOD_SEG_QUEAPOYA = MyBase.Columns("COD_SEG_QUEAPOYA")
            Me.columnTIPO = MyBase.Columns("TIPO")
            Me.columnFACTOR_ORIGINAL = MyBase.Columns("FACTOR_ORIGINAL")
            Me.columnPORCENTAJE_ORIGINAL = MyBase.Columns("PORCENTAJE_ORIGINAL")
            Me.columnPORCENTAJE_AJUSTADO = MyBase.Columns("PORCENTAJE_AJUSTADO")
            Me.columnVALIDACION = MyBase.Columns("VALIDACION")
            Me.columnUSUARIO = MyBase.Columns("USUARIO")
            Me.columnOBSERVACION = MyBase.Columns("OBSERVACION")
            Me.columnFECHATRANSACCION = MyBase.Columns("FECHATRANSACCION")
            Me.columnEXCLUSION_RX = MyBase.Columns("EXCLUSION_RX")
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
            Me.columnCOD_POBL = New Global.System.Data.DataColumn("COD_POBL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_POBL)
            Me.columnCOD_COLAB = New Global.System.Data.DataColumn("COD_COLAB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_COLAB)
            Me.columnCOD_SUP = New Global.System.Data.DataColumn("COD_SUP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_SUP)
            Me.columnCOD_LINEA_QUEAPOYA = New Global.System.Data.DataColumn("COD_LINEA_QUEAPOYA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_LINEA_QUEAPOYA)
            Me.columnCOD_SEG_QUEAPOYA = New Global.System.Data.DataColumn("COD_SEG_QUEAPOYA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_SEG_QUEAPOYA)
            Me.columnTIPO = New Global.System.Data.DataColumn("TIPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPO)
            Me.columnFACTOR_ORIGINAL = New Global.System.Data.DataColumn("FACTOR_ORIGINAL", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFACTOR_ORIGINAL)
            Me.columnPORCENTAJE_ORIGINAL = New Global.System.Data.DataColumn("PORCENTAJE_ORIGINAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPORCENTAJE_ORIGINAL)
            Me.columnPORCENTAJE_AJUSTADO = New Global.System.Data.DataColumn("PORCENTAJE_AJUSTADO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPORCENTAJE_AJUSTADO)
            Me.columnVALIDACION = New Global.System.Data.DataColumn("VALIDACION", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVALIDACION)
            Me.columnUSUARIO = New Global.System.Data.DataColumn("USUARIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSUARIO)
            Me.columnOBSERVACION = New Global.System.Data.DataColumn("OBSERVACION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBSERVACION)
            Me.columnFECHATRANSACCION = New Global.System.Data.DataColumn("FECHATRANSACCION", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHATRANSACCION)
            Me.columnEXCLUSION_RX = New Global.System.Data.DataColumn("EXCLUSION_RX", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXCLUSION_RX)
            Me.columnANIO.AllowDBNull = false
            Me.columnMES.AllowDBNull = false
            Me.columnMES.MaxLength = 12
            Me.columnCOD_LINEA.AllowDBNull = false
            Me.columnCOD_LINEA.MaxLength = 5
            Me.columnCOD_SEG.AllowDBNull = false
            Me.columnCOD_POBL.AllowDBNull = false
            Me.columnCOD_POBL.MaxLength = 12
            Me.columnCOD_COLAB.AllowDBNull = false
            Me.columnCOD_SUP.AllowDBNull = false
            Me.columnCOD_LINEA_QUEAPOYA.MaxLength = 5
            Me.columnTIPO.MaxLength = 4
            Me.columnUSUARIO.MaxLength = 12
            Me.columnOBSERVACION.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewT_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow() As T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow
            Return CType(Me.NewRow,T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRowChanged(Me, New T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRowChangeEvent(CType(e.Row,T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRowChanging(Me, New T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRowChangeEvent(CType(e.Row,T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRowDeleted(Me, New T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRowChangeEvent(CType(e.Row,T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRowDeleting(Me, New T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRowChangeEvent(CType(e.Row,T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveT_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow(ByVal row As T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_t_porcentajesdistribucion_repsxpoblacion = New DS_t_porcentajesdistribucion_repsxpoblacion()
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
            attribute2.FixedValue = "T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONDataTable"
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
    Public Class T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION As T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION = CType(Me.Table,T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ANIO() As Integer
            Get
                Return CType(Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.ANIOColumn),Integer)
            End Get
            Set
                Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.ANIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MES() As String
            Get
                Return CType(Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.MESColumn),String)
            End Get
            Set
                Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.MESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COD_LINEA() As String
            Get
                Return CType(Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_LINEAColumn),String)
            End Get
            Set
                Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_LINEAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COD_SEG() As Integer
            Get
                Return CType(Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_SEGColumn),Integer)
            End Get
            Set
                Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_SEGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COD_POBL() As String
            Get
                Return CType(Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_POBLColumn),String)
            End Get
            Set
                Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_POBLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COD_COLAB() As Integer
            Get
                Return CType(Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_COLABColumn),Integer)
            End Get
            Set
                Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_COLABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COD_SUP() As Integer
            Get
                Return CType(Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_SUPColumn),Integer)
            End Get
            Set
                Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_SUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COD_LINEA_QUEAPOYA() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_LINEA_QUEAPOYAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COD_LINEA_QUEAPOYA' de la tabla 'T_PORCENTAJESDISTRIBUCION_RE"& _ 
                            "PSXPOBLACION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_LINEA_QUEAPOYAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COD_SEG_QUEAPOYA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_SEG_QUEAPOYAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COD_SEG_QUEAPOYA' de la tabla 'T_PORCENTAJESDISTRIBUCION_REPS"& _ 
                            "XPOBLACION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_SEG_QUEAPOYAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.TIPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO' de la tabla 'T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.TIPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FACTOR_ORIGINAL() As Long
            Get
                Try 
                    Return CType(Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.FACTOR_ORIGINALColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FACTOR_ORIGINAL' de la tabla 'T_PORCENTAJESDISTRIBUCION_REPSXP"& _ 
                            "OBLACION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.FACTOR_ORIGINALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PORCENTAJE_ORIGINAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.PORCENTAJE_ORIGINALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PORCENTAJE_ORIGINAL' de la tabla 'T_PORCENTAJESDISTRIBUCION_RE"& _ 
                            "PSXPOBLACION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.PORCENTAJE_ORIGINALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PORCENTAJE_AJUSTADO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.PORCENTAJE_AJUSTADOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PORCENTAJE_AJUSTADO' de la tabla 'T_PORCENTAJESDISTRIBUCION_REP"& _ 
                            "SXPOBLACION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.PORCENTAJE_AJUSTADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VALIDACION() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.VALIDACIONColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VALIDACION' de la tabla 'T_PORCENTAJESDISTRIBUCION_REPSXPOBLACI"& _ 
                            "ON' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.VALIDACIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property USUARIO() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.USUARIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'USUARIO' de la tabla 'T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.USUARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OBSERVACION() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.OBSERVACIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'OBSERVACION' de la tabla 'T_PORCENTAJESDISTRIBUCION_REPSXPOBLACI"& _ 
                            "ON' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.OBSERVACIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FECHATRANSACCION() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.FECHATRANSACCIONColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FECHATRANSACCION' de la tabla 'T_PORCENTAJESDISTRIBUCION_REPSX"& _ 
                            "POBLACION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.FECHATRANSACCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EXCLUSION_RX() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.EXCLUSION_RXColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXCLUSION_RX' de la tabla 'T_PORCENTAJESDISTRIBUCION_REPSXPOB"& _ 
                            "LACION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.EXCLUSION_RXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOD_LINEA_QUEAPOYANull() As Boolean
            Return Me.IsNull(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_LINEA_QUEAPOYAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOD_LINEA_QUEAPOYANull()
            Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_LINEA_QUEAPOYAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOD_SEG_QUEAPOYANull() As Boolean
            Return Me.IsNull(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_SEG_QUEAPOYAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOD_SEG_QUEAPOYANull()
            Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.COD_SEG_QUEAPOYAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTIPONull() As Boolean
            Return Me.IsNull(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.TIPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTIPONull()
            Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.TIPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFACTOR_ORIGINALNull() As Boolean
            Return Me.IsNull(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.FACTOR_ORIGINALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFACTOR_ORIGINALNull()
            Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.FACTOR_ORIGINALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPORCENTAJE_ORIGINALNull() As Boolean
            Return Me.IsNull(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.PORCENTAJE_ORIGINALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPORCENTAJE_ORIGINALNull()
            Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.PORCENTAJE_ORIGINALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPORCENTAJE_AJUSTADONull() As Boolean
            Return Me.IsNull(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.PORCENTAJE_AJUSTADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPORCENTAJE_AJUSTADONull()
            Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.PORCENTAJE_AJUSTADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVALIDACIONNull() As Boolean
            Return Me.IsNull(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.VALIDACIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVALIDACIONNull()
            Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.VALIDACIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUSUARIONull() As Boolean
            Return Me.IsNull(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.USUARIOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUSUARIONull()
            Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.USUARIOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOBSERVACIONNull() As Boolean
            Return Me.IsNull(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.OBSERVACIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOBSERVACIONNull()
            Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.OBSERVACIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFECHATRANSACCIONNull() As Boolean
            Return Me.IsNull(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.FECHATRANSACCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFECHATRANSACCIONNull()
            Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.FECHATRANSACCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEXCLUSION_RXNull() As Boolean
            Return Me.IsNull(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.EXCLUSION_RXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEXCLUSION_RXNull()
            Me(Me.tableT_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.EXCLUSION_RXColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONRow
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
