Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_SP_GetFactAuditVTAReporteStandard"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DS_SP_GetFactAuditVTAReporteStandard
    Inherits Global.System.Data.DataSet
    
    Private tableSP_GetFactAuditVTAReporteStandard As SP_GetFactAuditVTAReporteStandardDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public ReadOnly Property SP_GetFactAuditVTAReporteStandard() As SP_GetFactAuditVTAReporteStandardDataTable
        Get
            Return Me.tableSP_GetFactAuditVTAReporteStandard
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DS_SP_GetFactAuditVTAReporteStandard = CType(MyBase.Clone,DS_SP_GetFactAuditVTAReporteStandard)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSP_GetFactAuditVTAReporteStandard = CType(MyBase.Tables("SP_GetFactAuditVTAReporteStandard"),SP_GetFactAuditVTAReporteStandardDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSP_GetFactAuditVTAReporteStandard) Is Nothing) Then
                Me.tableSP_GetFactAuditVTAReporteStandard.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_SP_GetFactAuditVTAReporteStandard"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_SP_GetFactAuditVTAReporteStandard.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSP_GetFactAuditVTAReporteStandard = New SP_GetFactAuditVTAReporteStandardDataTable()
        MyBase.Tables.Add(Me.tableSP_GetFactAuditVTAReporteStandard)
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub SP_GetFactAuditVTAReporteStandardRowChangeEventHandler(ByVal sender As Object, ByVal e As SP_GetFactAuditVTAReporteStandardRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SP_GetFactAuditVTAReporteStandardDataTable
        Inherits Global.System.Data.TypedTableBase(Of SP_GetFactAuditVTAReporteStandardRow)
        
        Private columnfecha_ord As Global.System.Data.DataColumn
        
        Private columncolaborador As Global.System.Data.DataColumn
        
        Private columnanio As Global.System.Data.DataColumn
        
        Private columnmes As Global.System.Data.DataColumn
        
        Private columnsegmento As Global.System.Data.DataColumn
        
        Private columnlq_0 As Global.System.Data.DataColumn
        
        Private columnmq_0 As Global.System.Data.DataColumn
        
        Private columnlq_1 As Global.System.Data.DataColumn
        
        Private columnmq_1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SP_GetFactAuditVTAReporteStandard"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property fecha_ordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha_ord
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property colaboradorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolaborador
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property anioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property mesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property segmentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsegmento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property lq_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlq_0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property mq_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmq_0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property lq_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlq_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property mq_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmq_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
         <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SP_GetFactAuditVTAReporteStandardRow
            Get
                Return CType(Me.Rows(index),SP_GetFactAuditVTAReporteStandardRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SP_GetFactAuditVTAReporteStandardRowChanging As SP_GetFactAuditVTAReporteStandardRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SP_GetFactAuditVTAReporteStandardRowChanged As SP_GetFactAuditVTAReporteStandardRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SP_GetFactAuditVTAReporteStandardRowDeleting As SP_GetFactAuditVTAReporteStandardRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SP_GetFactAuditVTAReporteStandardRowDeleted As SP_GetFactAuditVTAReporteStandardRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddSP_GetFactAuditVTAReporteStandardRow(ByVal row As SP_GetFactAuditVTAReporteStandardRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddSP_GetFactAuditVTAReporteStandardRow(ByVal fecha_ord As Date, ByVal colaborador As String, ByVal anio As Integer, ByVal mes As String, ByVal segmento As String, ByVal lq_0 As Decimal, ByVal mq_0 As Decimal, ByVal lq_1 As Decimal, ByVal mq_1 As Decimal) As SP_GetFactAuditVTAReporteStandardRow
            Dim rowSP_GetFactAuditVTAReporteStandardRow As SP_GetFactAuditVTAReporteStandardRow = CType(Me.NewRow,SP_GetFactAuditVTAReporteStandardRow)
            Dim columnValuesArray() As Object = New Object() {fecha_ord, colaborador, anio, mes, segmento, lq_0, mq_0, lq_1, mq_1}
            rowSP_GetFactAuditVTAReporteStandardRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSP_GetFactAuditVTAReporteStandardRow)
            Return rowSP_GetFactAuditVTAReporteStandardRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SP_GetFactAuditVTAReporteStandardDataTable = CType(MyBase.Clone,SP_GetFactAuditVTAReporteStandardDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SP_GetFactAuditVTAReporteStandardDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnfecha_ord = MyBase.Columns("fecha_ord")
            Me.columncolaborador = MyBase.Columns("colaborador")
            Me.columnanio = MyBase.Columns("anio")
            Me.columnmes = MyBase.Columns("mes")
            Me.columnsegmento = MyBase.Columns("segmento")
            Me.columnlq_0 = MyBase.Columns("lq_0")
            Me.columnmq_0 = MyBase.Columns("mq_0")
            Me.columnlq_1 = MyBase.Columns("lq_1")
            Me.columnmq_1 = MyBase.Columns("mq_1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnfecha_ord = New Global.System.Data.DataColumn("fecha_ord", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_ord)
            Me.columncolaborador = New Global.System.Data.DataColumn("colaborador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolaborador)
            Me.columnanio = New Global.System.Data.DataColumn("anio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanio)
            Me.columnmes = New Global.System.Data.DataColumn("mes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmes)
            Me.columnsegmento = New Global.System.Data.DataColumn("segmento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsegmento)
            Me.columnlq_0 = New Global.System.Data.DataColumn("lq_0", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlq_0)
            Me.columnmq_0 = New Global.System.Data.DataColumn("mq_0", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmq_0)
            Me.columnlq_1 = New Global.System.Data.DataColumn("lq_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlq_1)
            Me.columnmq_1 = New Global.System.Data.DataColumn("mq_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmq_1)
            Me.columnfecha_ord.AllowDBNull = false
            Me.columncolaborador.MaxLength = 50
            Me.columnanio.AllowDBNull = false
            Me.columnmes.AllowDBNull = false
            Me.columnmes.MaxLength = 10
            Me.columnsegmento.MaxLength = 50
            Me.columnlq_0.ReadOnly = true
            Me.columnmq_0.ReadOnly = true
            Me.columnlq_1.ReadOnly = true
            Me.columnmq_1.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewSP_GetFactAuditVTAReporteStandardRow() As SP_GetFactAuditVTAReporteStandardRow
            Return CType(Me.NewRow,SP_GetFactAuditVTAReporteStandardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SP_GetFactAuditVTAReporteStandardRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SP_GetFactAuditVTAReporteStandardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SP_GetFactAuditVTAReporteStandardRowChanged(Me, New SP_GetFactAuditVTAReporteStandardRowChangeEvent(CType(e.Row,SP_GetFactAuditVTAReporteStandardRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SP_GetFactAuditVTAReporteStandardRowChanging(Me, New SP_GetFactAuditVTAReporteStandardRowChangeEvent(CType(e.Row,SP_GetFactAuditVTAReporteStandardRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SP_GetFactAuditVTAReporteStandardRowDeleted(Me, New SP_GetFactAuditVTAReporteStandardRowChangeEvent(CType(e.Row,SP_GetFactAuditVTAReporteStandardRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SP_GetFactAuditVTAReporteStandardRowDeleting(Me, New SP_GetFactAuditVTAReporteStandardRowChangeEvent(CType(e.Row,SP_GetFactAuditVTAReporteStandardRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveSP_GetFactAuditVTAReporteStandardRow(ByVal row As SP_GetFactAuditVTAReporteStandardRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SP_GetFactAuditVTAReporteStandardRow
        Inherits Global.System.Data.DataRow
        
        Private tableSP_GetFactAuditVTAReporteStandard As SP_GetFactAuditVTAReporteStandardDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSP_GetFactAuditVTAReporteStandard = CType(Me.Table,SP_GetFactAuditVTAReporteStandardDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property fecha_ord() As Date
            Get
                Return CType(Me(Me.tableSP_GetFactAuditVTAReporteStandard.fecha_ordColumn),Date)
            End Get
            Set
                Me(Me.tableSP_GetFactAuditVTAReporteStandard.fecha_ordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property colaborador() As String
            Get
                If Me.IscolaboradorNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSP_GetFactAuditVTAReporteStandard.colaboradorColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSP_GetFactAuditVTAReporteStandard.colaboradorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property anio() As Integer
            Get
                Return CType(Me(Me.tableSP_GetFactAuditVTAReporteStandard.anioColumn),Integer)
            End Get
            Set
                Me(Me.tableSP_GetFactAuditVTAReporteStandard.anioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property mes() As String
            Get
                Return CType(Me(Me.tableSP_GetFactAuditVTAReporteStandard.mesColumn),String)
            End Get
            Set
                Me(Me.tableSP_GetFactAuditVTAReporteStandard.mesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property segmento() As String
            Get
                If Me.IssegmentoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSP_GetFactAuditVTAReporteStandard.segmentoColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSP_GetFactAuditVTAReporteStandard.segmentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property lq_0() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactAuditVTAReporteStandard.lq_0Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lq_0' in table 'SP_GetFactAuditVTAReporteStandard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactAuditVTAReporteStandard.lq_0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property mq_0() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactAuditVTAReporteStandard.mq_0Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mq_0' in table 'SP_GetFactAuditVTAReporteStandard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactAuditVTAReporteStandard.mq_0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property lq_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactAuditVTAReporteStandard.lq_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lq_1' in table 'SP_GetFactAuditVTAReporteStandard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactAuditVTAReporteStandard.lq_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property mq_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSP_GetFactAuditVTAReporteStandard.mq_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mq_1' in table 'SP_GetFactAuditVTAReporteStandard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSP_GetFactAuditVTAReporteStandard.mq_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IscolaboradorNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactAuditVTAReporteStandard.colaboradorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetcolaboradorNull()
            Me(Me.tableSP_GetFactAuditVTAReporteStandard.colaboradorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IssegmentoNull() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactAuditVTAReporteStandard.segmentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetsegmentoNull()
            Me(Me.tableSP_GetFactAuditVTAReporteStandard.segmentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Islq_0Null() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactAuditVTAReporteStandard.lq_0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Setlq_0Null()
            Me(Me.tableSP_GetFactAuditVTAReporteStandard.lq_0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Ismq_0Null() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactAuditVTAReporteStandard.mq_0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Setmq_0Null()
            Me(Me.tableSP_GetFactAuditVTAReporteStandard.mq_0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Islq_1Null() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactAuditVTAReporteStandard.lq_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Setlq_1Null()
            Me(Me.tableSP_GetFactAuditVTAReporteStandard.lq_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function Ismq_1Null() As Boolean
            Return Me.IsNull(Me.tableSP_GetFactAuditVTAReporteStandard.mq_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub Setmq_1Null()
            Me(Me.tableSP_GetFactAuditVTAReporteStandard.mq_1Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Class SP_GetFactAuditVTAReporteStandardRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SP_GetFactAuditVTAReporteStandardRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New(ByVal row As SP_GetFactAuditVTAReporteStandardRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property Row() As SP_GetFactAuditVTAReporteStandardRow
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
