'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_V_NEGOCIO"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DS_V_NEGOCIO
    Inherits Global.System.Data.DataSet
    
    Private tableV_NEGOCIO As V_NEGOCIODataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so the table and its constraint are added to the
        ' set as a single initialization batch.
        Me.BeginInit
        Me.InitClass
        ' One handler serves both the Tables and Relations collections, and SchemaChanged only
        ' reacts to removals. It is attached after InitClass has run, so adding the table there
        ' does not reach this handler.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing False tells the base constructor not to build the schema itself. The code below
        ' builds it, choosing between the binary path and the XML path.
        MyBase.New(info, context, false)
        ' On the binary path the base has already restored the tables. InitVars(False) only
        ' re-reads the table reference, because the table's own deserialization constructor
        ' re-binds its column fields.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' On the XML path the schema arrives as a string stored under the "XmlSchema" entry. Both
        ' branches below parse it with an XmlTextReader over a StringReader.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema goes into a scratch DataSet first. The V_NEGOCIO table is
        ' rebuilt from it as the typed class, and the set-level settings are copied over. The
        ' Merge then brings in the columns and any other tables. Otherwise the schema is read
        ' straight into this set.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the schema has no table of that name, nothing is added, and the InitVars call
            ' below leaves tableV_NEGOCIO as Nothing.
            If (Not (ds.Tables("V_NEGOCIO")) Is Nothing) Then
                ' The copy constructor takes over only table-level settings and creates no
                ' columns. The columns come in through the Merge that follows, because
                ' MissingSchemaAction.Add adds whatever this set lacks.
                MyBase.Tables.Add(New V_NEGOCIODataTable(ds.Tables("V_NEGOCIO")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The second argument, False, means incoming values do not preserve existing changes.
            ' This set is empty at this point anyway, so the merge in effect fills it from the
            ' scratch schema.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars() calls InitVars(True), so the typed table also re-binds its column fields.
            ' This matters because those columns only exist after the Merge above.
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' GetSerializationData reads the row data out of info into the schema built above. It must
        ' come after the schema setup, or the incoming rows would have no columns to land in.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so the table additions made earlier in this constructor
        ' never trigger SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property V_NEGOCIO() As V_NEGOCIODataTable
        Get
            ' Returns the cached field, not a fresh lookup. It can be Nothing when the set was
            ' loaded from a schema without a V_NEGOCIO table, or after that table was removed.
            Return Me.tableV_NEGOCIO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' The value lives in this class's own field, which is why Clone has to copy it across
            ' explicitly.
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Returns the base collection unchanged. The Hidden attribute keeps designers from
            ' writing it out, and the typed table is reached through the V_NEGOCIO property.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Rebuilds the default schema the same way the public constructor does, but without
        ' attaching the SchemaChanged handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone produces an instance of this type holding the schema but no rows.
        ' InitVars then re-reads the table and column references from the clone's own collections,
        ' so the clone's typed accessors point at its table rather than at this one's.
        Dim cln As DS_V_NEGOCIO = CType(MyBase.Clone,DS_V_NEGOCIO)
        cln.InitVars
        ' Copied by hand because the base Clone knows nothing about the _schemaSerializationMode
        ' field.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False stops designer serialization of the collections. The table is recreated
        ' by InitClass whenever an instance is constructed.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Entry point when this set is read through XML serialization. In IncludeSchema mode the
        ' reader supplies both schema and data, so the set is reset and rebuilt from a scratch
        ' DataSet. Otherwise the data is read into the schema that already exists.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset discards the table InitClass created. Without it, the Add below would fail
            ' because a table named V_NEGOCIO would already be in the collection.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Reads schema and rows together. The rows reach this set through the Merge that
            ' follows, after the typed table has been added.
            ds.ReadXml(reader)
            If (Not (ds.Tables("V_NEGOCIO")) Is Nothing) Then
                MyBase.Tables.Add(New V_NEGOCIODataTable(ds.Tables("V_NEGOCIO")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merges with preserveChanges set to False and MissingSchemaAction.Add. The typed
            ' table picks up its columns and rows here, and any further tables in the XML are
            ' added as plain tables.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' No Reset in this branch, so the rows are read into the existing typed table and must
            ' fit its columns and constraints.
            Me.ReadXml(reader)
            ' Re-binds the cached references in case the read changed the tables.
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Serializes this set's schema into memory and parses it back as an XmlSchema object, so
        ' callers get the schema as a separate object model.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream so the reader starts at the first byte written. Without this the
        ' reader would begin at the end and find nothing to parse.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' Shorthand for InitVars(True), which also re-binds the table's column fields.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' If no table of that name exists, the lookup yields Nothing and so does the cast. A table
        ' of that name that is not a V_NEGOCIODataTable makes CType throw InvalidCastException.
        Me.tableV_NEGOCIO = CType(MyBase.Tables("V_NEGOCIO"),V_NEGOCIODataTable)
        ' When initTable is False, the table's column fields are left alone. The binary
        ' deserialization path uses this.
        If (initTable = true) Then
            If (Not (Me.tableV_NEGOCIO) Is Nothing) Then
                Me.tableV_NEGOCIO.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Sub InitClass()
        ' This namespace also becomes the xs:any namespace in GetTypedDataSetSchema and the fixed
        ' "namespace" attribute in GetTypedTableSchema.
        Me.DataSetName = "DS_V_NEGOCIO"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_V_NEGOCIO.xsd"
        ' With EnforceConstraints on, the unique key on COD_NEGOCIO and the non-null rules are
        ' checked as rows are added or changed.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Creates the single typed table. Its own InitClass defines the four columns and the
        ' primary key before it is added here.
        Me.tableV_NEGOCIO = New V_NEGOCIODataTable()
        MyBase.Tables.Add(Me.tableV_NEGOCIO)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeV_NEGOCIO() As Boolean
        ' Returning False keeps designers from serializing the V_NEGOCIO property.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals are handled. Removing the table would otherwise leave tableV_NEGOCIO
        ' pointing at a detached table, so InitVars re-reads it and sets Nothing. A table added
        ' later is picked up only at the next InitVars call.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' XML serialization calls this through the XmlSchemaProviderAttribute on the class. It
        ' describes the set as a sequence holding one xs:any in the set's namespace, and makes
        ' sure the set's full schema is registered in xs. A fresh instance is used, so the schema
        ' always comes from InitClass and not from any loaded data.
        Dim ds As DS_V_NEGOCIO = New DS_V_NEGOCIO()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If xs already holds schemas for this target namespace, each one is compared with
        ' dsSchema by its serialized bytes. When a comparison counts as a match, the type is
        ' returned without adding anything to xs.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2 so it can be reused for each candidate schema in
                    ' turn.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Candidates whose serialized length differs from s1 are skipped without any
                    ' byte comparison.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Advances both streams one byte at a time. The loop stops when s1 is
                        ' exhausted or when a pair of bytes read differs. Ending with s1 at its
                        ' end is treated as a match at the check below.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both streams whether the method returns early on a
                ' match or falls through.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs had no schema for this namespace or none counted as a match. Adding
        ' dsSchema gives the xs:any content a schema to resolve against.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events. The argument carries the affected row as a
    ''' V_NEGOCIORow, together with the DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub V_NEGOCIORowChangeEventHandler(ByVal sender As Object, ByVal e As V_NEGOCIORowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class V_NEGOCIODataTable
        Inherits Global.System.Data.TypedTableBase(Of V_NEGOCIORow)
        
        ''' <summary>
        ''' The four column fields are set by InitClass when the table is built. InitVars re-reads
        ''' them by name after cloning or deserialization.
        ''' </summary>
        Private columnCOD_NEGOCIO As Global.System.Data.DataColumn
        
        Private columnNEGOCIO As Global.System.Data.DataColumn
        
        Private columnCOD_EMPRESA As Global.System.Data.DataColumn
        
        Private columnEMPRESA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass runs. Both the set's InitClass and CreateInstance
            ' construct the table through this constructor.
            Me.TableName = "V_NEGOCIO"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Builds an empty typed table from the settings of an untyped table read from XML. The
            ' columns and rows are added later, when the owning set merges the source. The source
            ' must belong to a DataSet, because table.DataSet is dereferenced below.
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when they differ from the
            ' source's own DataSet. Otherwise they are left to be inherited from whichever set
            ' this table joins. The locale comparison uses the culture names.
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores the columns and data from info. InitVars then re-binds the column
            ' fields to those restored columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property COD_NEGOCIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_NEGOCIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property NEGOCIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNEGOCIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property COD_EMPRESAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_EMPRESA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property EMPRESAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPRESA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count also counts rows that are marked Deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As V_NEGOCIORow
            Get
                ' An index outside 0 to Count - 1 makes the Rows indexer throw. The cast relies on
                ' NewRowFromBuilder creating each row as a V_NEGOCIORow.
                Return CType(Me.Rows(index),V_NEGOCIORow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging after the base DataTable has run its own RowChanging handlers.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event V_NEGOCIORowChanging As V_NEGOCIORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event V_NEGOCIORowChanged As V_NEGOCIORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event V_NEGOCIORowDeleting As V_NEGOCIORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event V_NEGOCIORowDeleted As V_NEGOCIORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddV_NEGOCIORow(ByVal row As V_NEGOCIORow)
            ' The row should come from NewV_NEGOCIORow on this table. Rows.Add rejects a row that
            ' already belongs to a table, and it applies the key and null constraints.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddV_NEGOCIORow(ByVal COD_NEGOCIO As Integer, ByVal NEGOCIO As String, ByVal COD_EMPRESA As String, ByVal EMPRESA As String) As V_NEGOCIORow
            Dim rowV_NEGOCIORow As V_NEGOCIORow = CType(Me.NewRow,V_NEGOCIORow)
            ' The value order must match the column order set up in InitClass. For example,
            ' AddV_NEGOCIORow(7, "A", "E1", "B") sets COD_NEGOCIO to 7, NEGOCIO to "A",
            ' COD_EMPRESA to "E1" and EMPRESA to "B". A second row with 7 fails the unique key,
            ' and strings longer than 50, 10 or 300 characters are rejected.
            Dim columnValuesArray() As Object = New Object() {COD_NEGOCIO, NEGOCIO, COD_EMPRESA, EMPRESA}
            rowV_NEGOCIORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_NEGOCIORow)
            Return rowV_NEGOCIORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByCOD_NEGOCIO(ByVal COD_NEGOCIO As Integer) As V_NEGOCIORow
            ' Rows.Find works on the primary key that InitClass sets through Constraint1, which is
            ' COD_NEGOCIO alone. It returns Nothing when no row has that value.
            Return CType(Me.Rows.Find(New Object() {COD_NEGOCIO}),V_NEGOCIORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a new instance made by CreateInstance.
            ' InitVars then points the clone's column fields at the clone's own columns.
            Dim cln As V_NEGOCIODataTable = CType(MyBase.Clone,V_NEGOCIODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base DataTable calls this when it needs a new instance, for example in Clone, so
            ' that copies stay of the typed class.
            Return New V_NEGOCIODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            ' A lookup by a name that is not present yields Nothing, leaving that field and its
            ' typed property unusable.
            Me.columnCOD_NEGOCIO = MyBase.Columns("COD_NEGOCIO")
            Me.columnNEGOCIO = MyBase.Columns("NEGOCIO")
            Me.columnCOD_EMPRESA = MyBase.Columns("COD_EMPRESA")
            Me.columnEMPRESA = MyBase.Columns("EMPRESA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the order COD_NEGOCIO, NEGOCIO, COD_EMPRESA, EMPRESA. ItemArray
            ' positions, and so the parameter order of AddV_NEGOCIORow, follow this order.
            Me.columnCOD_NEGOCIO = New Global.System.Data.DataColumn("COD_NEGOCIO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_NEGOCIO)
            Me.columnNEGOCIO = New Global.System.Data.DataColumn("NEGOCIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNEGOCIO)
            Me.columnCOD_EMPRESA = New Global.System.Data.DataColumn("COD_EMPRESA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_EMPRESA)
            Me.columnEMPRESA = New Global.System.Data.DataColumn("EMPRESA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPRESA)
            ' The True argument makes this constraint the primary key, which FindByCOD_NEGOCIO
            ' depends on. The AllowDBNull and Unique settings that follow describe the same
            ' column.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCOD_NEGOCIO}, true))
            Me.columnCOD_NEGOCIO.AllowDBNull = false
            Me.columnCOD_NEGOCIO.Unique = true
            ' NEGOCIO and COD_EMPRESA keep AllowDBNull at its default, which is why the row class
            ' offers IsNull and SetNull helpers only for those two. EMPRESA must always hold a
            ' value.
            Me.columnNEGOCIO.MaxLength = 50
            Me.columnCOD_EMPRESA.MaxLength = 10
            Me.columnEMPRESA.AllowDBNull = false
            Me.columnEMPRESA.MaxLength = 300
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewV_NEGOCIORow() As V_NEGOCIORow
            ' Returns a detached row carrying the column defaults. It joins the table only once it
            ' is passed to AddV_NEGOCIORow.
            Return CType(Me.NewRow,V_NEGOCIORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow goes through this override, which is how rows of this table get created as
            ' V_NEGOCIORow.
            Return New V_NEGOCIORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base which row class this table holds.
            Return GetType(V_NEGOCIORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Each of these four overrides calls the base first, so ordinary RowChanged handlers
            ' run before the typed event. The typed argument wraps the same row and action.
            MyBase.OnRowChanged(e)
            RaiseEvent V_NEGOCIORowChanged(Me, New V_NEGOCIORowChangeEvent(CType(e.Row,V_NEGOCIORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent V_NEGOCIORowChanging(Me, New V_NEGOCIORowChangeEvent(CType(e.Row,V_NEGOCIORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent V_NEGOCIORowDeleted(Me, New V_NEGOCIORowChangeEvent(CType(e.Row,V_NEGOCIORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent V_NEGOCIORowDeleting(Me, New V_NEGOCIORowChangeEvent(CType(e.Row,V_NEGOCIORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveV_NEGOCIORow(ByVal row As V_NEGOCIORow)
            ' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so
            ' no pending deletion is left to process later.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_V_NEGOCIO = New DS_V_NEGOCIO()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs, so any number
            ' of schema elements may come before the diffgram.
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
            attribute2.FixedValue = "V_NEGOCIODataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The same check as in GetTypedDataSetSchema applies here: when a schema already
            ' registered for the target namespace counts as a byte-for-byte match, the type is
            ' returned without adding dsSchema again.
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
    Public Class V_NEGOCIORow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, captured once when the row is built. Every property accessor
        ''' reads its column fields.
        ''' </summary>
        Private tableV_NEGOCIO As V_NEGOCIODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is the table whose NewRow produced the builder. That is always a
            ' V_NEGOCIODataTable here, so the cast holds.
            Me.tableV_NEGOCIO = CType(Me.Table,V_NEGOCIODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property COD_NEGOCIO() As Integer
            Get
                ' A new row that has not yet been given a COD_NEGOCIO holds DBNull. The cast then
                ' throws InvalidCastException directly, without the StrongTypingException wrapping
                ' used for NEGOCIO.
                Return CType(Me(Me.tableV_NEGOCIO.COD_NEGOCIOColumn),Integer)
            End Get
            Set
                Me(Me.tableV_NEGOCIO.COD_NEGOCIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property NEGOCIO() As String
            Get
                ' When NEGOCIO is DBNull, the cast to String fails, and the InvalidCastException
                ' is rethrown as a StrongTypingException. Call IsNEGOCIONull before reading to
                ' avoid this.
                Try 
                    Return CType(Me(Me.tableV_NEGOCIO.NEGOCIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NEGOCIO' de la tabla 'V_NEGOCIO' es DBNull.", e)
                End Try
            End Get
            Set
                ' Values longer than the column's MaxLength of 50 are rejected by the column. To
                ' clear the value, use SetNEGOCIONull.
                Me(Me.tableV_NEGOCIO.NEGOCIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property COD_EMPRESA() As String
            Get
                Try 
                    ' The same DBNull handling as for NEGOCIO applies, so check IsCOD_EMPRESANull
                    ' first.
                    Return CType(Me(Me.tableV_NEGOCIO.COD_EMPRESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COD_EMPRESA' de la tabla 'V_NEGOCIO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_NEGOCIO.COD_EMPRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property EMPRESA() As String
            Get
                ' EMPRESA does not allow DBNull in the table, so no null wrapping is applied. On a
                ' new row that has not been filled in, the cast can still fail.
                Return CType(Me(Me.tableV_NEGOCIO.EMPRESAColumn),String)
            End Get
            Set
                Me(Me.tableV_NEGOCIO.EMPRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsNEGOCIONull() As Boolean
            ' IsNull checks the current version of the value, so this is the check to make before
            ' reading the NEGOCIO property.
            Return Me.IsNull(Me.tableV_NEGOCIO.NEGOCIOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetNEGOCIONull()
            ' Writes DBNull through the row indexer, which the column accepts because NEGOCIO
            ' allows nulls.
            Me(Me.tableV_NEGOCIO.NEGOCIOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsCOD_EMPRESANull() As Boolean
            Return Me.IsNull(Me.tableV_NEGOCIO.COD_EMPRESAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetCOD_EMPRESANull()
            ' Writes DBNull into COD_EMPRESA. After this, reading the COD_EMPRESA property throws
            ' until a string is assigned again.
            Me(Me.tableV_NEGOCIO.COD_EMPRESAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Class V_NEGOCIORowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and action are set once in the constructor and exposed only through the
        ''' read-only properties below.
        ''' </summary>
        Private eventRow As V_NEGOCIORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New(ByVal row As V_NEGOCIORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property Row() As V_NEGOCIORow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
