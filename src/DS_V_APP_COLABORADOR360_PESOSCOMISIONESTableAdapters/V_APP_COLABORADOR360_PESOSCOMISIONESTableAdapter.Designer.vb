Option Strict Off
Option Explicit On

Namespace DS_V_APP_COLABORADOR360_PESOSCOMISIONESTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class V_APP_COLABORADOR360_PESOSCOMISIONESTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "V_APP_COLABORADOR360_PESOSCOMISIONES"
            tableMapping.ColumnMappings.Add("ANIO", "ANIO")
            tableMapping.ColumnMappings.Add("MES", "MES")
            tableMapping.ColumnMappings.Add("COD_LINEA", "COD_LINEA")
            tableMapping.ColumnMappings.Add("COD_SEG", "COD_SEG")
            tableMapping.ColumnMappings.Add("COD_COLAB", "COD_COLAB")
            tableMapping.ColumnMappings.Add("LINEA", "LINEA")
            tableMapping.ColumnMappings.Add("SEGMENTO", "SEGMENTO")
            tableMapping.ColumnMappings.Add("COLABORADOR", "COLABORADOR")
            tableMapping.ColumnMappings.Add("PESO_RELATIVO_VENTA_BASE_NORMAL", "PESO_RELATIVO_VENTA_BASE_NORMAL")
            tableMapping.ColumnMappings.Add("PESO_RELATIVO_VENTA_GIRA_NORMAL", "PESO_RELATIVO_VENTA_GIRA_NORMAL")
            tableMapping.ColumnMappings.Add("PESO_RELATIVO_RXoMDO_NORMAL", "PESO_RELATIVO_RXoMDO_NORMAL")
            tableMapping.ColumnMappings.Add("PESO_RELATIVO_VENTA_BASE", "PESO_RELATIVO_VENTA_BASE")
            tableMapping.ColumnMappings.Add("PESO_RELATIVO_VENTA_GIRA", "PESO_RELATIVO_VENTA_GIRA")
            tableMapping.ColumnMappings.Add("PESO_RELATIVO_AUDITORIA_RX", "PESO_RELATIVO_AUDITORIA_RX")
            tableMapping.ColumnMappings.Add("PESO_RELATIVO_AUDITORIA_MDO", "PESO_RELATIVO_AUDITORIA_MDO")
            tableMapping.ColumnMappings.Add("COD_SUP", "COD_SUP")
            tableMapping.ColumnMappings.Add("SUPERVISOR", "SUPERVISOR")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.Settings.Pharma360ConnectionStringProduccion
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ANIO, MES, COD_LINEA, COD_SEG, COD_COLAB, LINEA, SEGMENTO, COLABORADOR, P"& _ 
                "ESO_RELATIVO_VENTA_BASE_NORMAL, PESO_RELATIVO_VENTA_GIRA_NORMAL, PESO_RELATIVO_R"& _ 
                "XoMDO_NORMAL, PESO_RELATIVO_VENTA_BASE, PESO_RELATIVO_VENTA_GIRA, PESO_RELATIVO_"& _ 
                "AUDITORIA_RX, PESO_RELATIVO_AUDITORIA_MDO, COD_SUP, SUPERVISOR FROM dbo.V_APP_CO"& _ 
                "LABORADOR360_PESOSCOMISIONES"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT ANIO, MES, COD_LINEA, COD_SEG, COD_COLAB, LINEA, SEGMENTO, COLABORADOR, P"& _ 
                "ESO_RELATIVO_VENTA_BASE_NORMAL, PESO_RELATIVO_VENTA_GIRA_NORMAL, PESO_RELATIVO_R"& _ 
                "XoMDO_NORMAL, PESO_RELATIVO_VENTA_BASE, PESO_RELATIVO_VENTA_GIRA, PESO_RELATIVO_"& _ 
                "AUDITORIA_RX, PESO_RELATIVO_AUDITORIA_MDO, COD_SUP, SUPERVISOR FROM dbo.V_APP_CO"& _ 
                "LABORADOR360_PESOSCOMISIONES WHERE COD_COLAB = @COD_COLAB AND ANIO = @ANIO AND M"& _ 
                "ES = @MES"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_COLAB", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_COLAB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ANIO", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ANIO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MES", Global.System.Data.SqlDbType.VarChar, 12, Global.System.Data.ParameterDirection.Input, 0, 0, "MES", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT ANIO, MES, COD_LINEA, COD_SEG, COD_COLAB, LINEA, SEGMENTO, COLABORADOR, P"& _ 
                "ESO_RELATIVO_VENTA_BASE_NORMAL, PESO_RELATIVO_VENTA_GIRA_NORMAL, PESO_RELATIVO_R"& _ 
                "XoMDO_NORMAL, PESO_RELATIVO_VENTA_BASE, PESO_RELATIVO_VENTA_GIRA, PESO_RELATIVO_"& _ 
                "AUDITORIA_RX, PESO_RELATIVO_AUDITORIA_MDO, COD_SUP, SUPERVISOR FROM dbo.V_APP_CO"& _ 
                "LABORADOR360_PESOSCOMISIONES WHERE COD_SUP = @COD_SUP AND ANIO = @ANIO AND MES ="& _ 
                " @MES"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_SUP", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_SUP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ANIO", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ANIO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MES", Global.System.Data.SqlDbType.VarChar, 12, Global.System.Data.ParameterDirection.Input, 0, 0, "MES", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DS_V_APP_COLABORADOR360_PESOSCOMISIONES.V_APP_COLABORADOR360_PESOSCOMISIONESDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DS_V_APP_COLABORADOR360_PESOSCOMISIONES.V_APP_COLABORADOR360_PESOSCOMISIONESDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DS_V_APP_COLABORADOR360_PESOSCOMISIONES.V_APP_COLABORADOR360_PESOSCOMISIONESDataTable = New DS_V_APP_COLABORADOR360_PESOSCOMISIONES.V_APP_COLABORADOR360_PESOSCOMISIONESDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByColab(ByVal dataTable As DS_V_APP_COLABORADOR360_PESOSCOMISIONES.V_APP_COLABORADOR360_PESOSCOMISIONESDataTable, ByVal COD_COLAB As Integer, ByVal ANIO As Integer, ByVal MES As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(COD_COLAB,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(ANIO,Integer)
            If (MES Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(MES,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByColab(ByVal COD_COLAB As Integer, ByVal ANIO As Integer, ByVal MES As String) As DS_V_APP_COLABORADOR360_PESOSCOMISIONES.V_APP_COLABORADOR360_PESOSCOMISIONESDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(COD_COLAB,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(ANIO,Integer)
            If (MES Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(MES,String)
            End If
            Dim dataTable As DS_V_APP_COLABORADOR360_PESOSCOMISIONES.V_APP_COLABORADOR360_PESOSCOMISIONESDataTable = New DS_V_APP_COLABORADOR360_PESOSCOMISIONES.V_APP_COLABORADOR360_PESOSCOMISIONESDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySup(ByVal dataTable As DS_V_APP_COLABORADOR360_PESOSCOMISIONES.V_APP_COLABORADOR360_PESOSCOMISIONESDataTable, ByVal COD_SUP As Integer, ByVal ANIO As Integer, ByVal MES As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(COD_SUP,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(ANIO,Integer)
            If (MES Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(MES,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBySup(ByVal COD_SUP As Integer, ByVal ANIO As Integer, ByVal MES As String) As DS_V_APP_COLABORADOR360_PESOSCOMISIONES.V_APP_COLABORADOR360_PESOSCOMISIONESDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(COD_SUP,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(ANIO,Integer)
            If (MES Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(MES,String)
            End If
            Dim dataTable As DS_V_APP_COLABORADOR360_PESOSCOMISIONES.V_APP_COLABORADOR360_PESOSCOMISIONESDataTable = New DS_V_APP_COLABORADOR360_PESOSCOMISIONES.V_APP_COLABORADOR360_PESOSCOMISIONESDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
    End Class
End Namespace
