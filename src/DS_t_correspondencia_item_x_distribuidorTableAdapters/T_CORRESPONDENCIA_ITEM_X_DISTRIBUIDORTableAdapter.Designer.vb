Option Strict Off
Option Explicit On

Namespace DS_t_correspondencia_item_x_distribuidorTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR"
            tableMapping.ColumnMappings.Add("ITEM_COD_DISTRIBUIDOR", "ITEM_COD_DISTRIBUIDOR")
            tableMapping.ColumnMappings.Add("DISTRIBUIDOR", "DISTRIBUIDOR")
            tableMapping.ColumnMappings.Add("ITEM_COD", "ITEM_COD")
            tableMapping.ColumnMappings.Add("ITEM_DISTRIBUIDOR", "ITEM_DISTRIBUIDOR")
            tableMapping.ColumnMappings.Add("usuario", "usuario")
            tableMapping.ColumnMappings.Add("ITEM_COD_DISTRIBUIDOR_PEDIDOS", "ITEM_COD_DISTRIBUIDOR_PEDIDOS")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR] WHERE (([ITEM_COD_DISTRIBUIDO"& _ 
                "R] = @Original_ITEM_COD_DISTRIBUIDOR) AND ([DISTRIBUIDOR] = @Original_DISTRIBUIDO"& _ 
                "R) AND ([ITEM_COD] = @Original_ITEM_COD))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ITEM_COD_DISTRIBUIDOR", Global.System.Data.SqlDbType.[VarChar], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ITEM_COD_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DISTRIBUIDOR", Global.System.Data.SqlDbType.[VarChar], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DISTRIBUIDOR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ITEM_COD", Global.System.Data.SqlDbType.[VarChar], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ITEM_COD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR] ([ITEM_COD_DISTRIBUIDOR], [IT"& _ 
                "EM_DISTRIBUIDOR], [DISTRIBUIDOR], [ITEM_COD], [usuario], [ITEM_COD_DISTRIBUIDOR_"& _ 
                "PEDIDOS]) VALUES (@ITEM_COD_DISTRIBUIDOR, @ITEM_DISTRIBUIDOR, @DISTRIBUIDOR, @IT"& _ 
                "EM_COD, @usuario, @ITEM_COD_DISTRIBUIDOR_PEDIDOS)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ITEM_COD_DISTRIBUIDOR", Global.System.Data.SqlDbType.[VarChar], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ITEM_COD_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ITEM_DISTRIBUIDOR", Global.System.Data.SqlDbType.[VarChar], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ITEM_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DISTRIBUIDOR", Global.System.Data.SqlDbType.[VarChar], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DISTRIBUIDOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ITEM_COD", Global.System.Data.SqlDbType.[VarChar], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ITEM_COD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@usuario", Global.System.Data.SqlDbType.[VarChar], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ITEM_COD_DISTRIBUIDOR_PEDIDOS", Global.System.Data.SqlDbType.[VarChar], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ITEM_COD_DISTRIBUIDOR_PEDIDOS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR] SET [ITEM_COD_DISTRIBUIDOR] = @ITEM"& _ 
                "_COD_DISTRIBUIDOR, [ITEM_DISTRIBUIDOR] = @ITEM_DISTRIBUIDOR, [DISTRIBUIDOR] = @DI"& _ 
                "STRIBUIDOR, [ITEM_COD] = @ITEM_COD, [usuario] = @usuario, [ITEM_COD_DISTRIBUIDOR_"& _ 
                "PEDIDOS] = @ITEM_COD_DISTRIBUIDOR_PEDIDOS WHERE (([ITEM_COD_DISTRIBUIDOR] = @Orig"& _ 
                "inal_ITEM_COD_DISTRIBUIDOR) AND ([DISTRIBUIDOR] = @Original_DISTRIBUIDOR) AND (["& _ 
                "ITEM_COD] = @Original_ITEM_COD))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ITEM_COD_DISTRIBUIDOR", Global.System.Data.SqlDbType.[VarChar], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ITEM_COD_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ITEM_DISTRIBUIDOR", Global.System.Data.SqlDbType.[VarChar], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ITEM_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DISTRIBUIDOR", Global.System.Data.SqlDbType.[VarChar], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DISTRIBUIDOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ITEM_COD", Global.System.Data.SqlDbType.[VarChar], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ITEM_COD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@usuario", Global.System.Data.SqlDbType.[VarChar], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ITEM_COD_DISTRIBUIDOR_PEDIDOS", Global.System.Data.SqlDbType.[VarChar], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ITEM_COD_DISTRIBUIDOR_PEDIDOS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ITEM_COD_DISTRIBUIDOR", Global.System.Data.SqlDbType.[VarChar], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ITEM_COD_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DISTRIBUIDOR", Global.System.Data.SqlDbType.[VarChar], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DISTRIBUIDOR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ITEM_COD", Global.System.Data.SqlDbType.[VarChar], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ITEM_COD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.Pharma360.My.MySettings.Default.Pharma360ConnectionStringProduccion
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        ITEM_COD_DISTRIBUIDOR, ITEM_DISTRIBUIDOR, DISTRIBUIDOR, ITEM_COD, usuar"& _ 
                "io, ITEM_COD_DISTRIBUIDOR_PEDIDOS"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            T_CORRESPONDENCIA_ITEM_X_"& _ 
                "DISTRIBUIDOR"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT ITEM_COD_DISTRIBUIDOR, ITEM_DISTRIBUIDOR, DISTRIBUIDOR, ITEM_COD, usuario"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE ITEM"& _ 
                "_COD='9999'"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DS_t_correspondencia_item_x_distribuidor.T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DS_t_correspondencia_item_x_distribuidor.T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DS_t_correspondencia_item_x_distribuidor.T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORDataTable = New DS_t_correspondencia_item_x_distribuidor.T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillNoConfigurados(ByVal dataTable As DS_t_correspondencia_item_x_distribuidor.T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataNoConfigurados() As DS_t_correspondencia_item_x_distribuidor.T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Dim dataTable As DS_t_correspondencia_item_x_distribuidor.T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORDataTable = New DS_t_correspondencia_item_x_distribuidor.T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DS_t_correspondencia_item_x_distribuidor.T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DS_t_correspondencia_item_x_distribuidor) As Integer
            Return Me.Adapter.Update(dataSet, "T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_ITEM_COD_DISTRIBUIDOR As String, ByVal Original_DISTRIBUIDOR As String, ByVal Original_ITEM_COD As String) As Integer
            If (Original_ITEM_COD_DISTRIBUIDOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ITEM_COD_DISTRIBUIDOR")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ITEM_COD_DISTRIBUIDOR,String)
            End If
            If (Original_DISTRIBUIDOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DISTRIBUIDOR")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_DISTRIBUIDOR,String)
            End If
            If (Original_ITEM_COD Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ITEM_COD")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_ITEM_COD,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ITEM_COD_DISTRIBUIDOR As String, ByVal ITEM_DISTRIBUIDOR As String, ByVal DISTRIBUIDOR As String, ByVal ITEM_COD As String, ByVal usuario As String, ByVal ITEM_COD_DISTRIBUIDOR_PEDIDOS As String) As Integer
            If (ITEM_COD_DISTRIBUIDOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ITEM_COD_DISTRIBUIDOR")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ITEM_COD_DISTRIBUIDOR,String)
            End If
            If (ITEM_DISTRIBUIDOR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ITEM_DISTRIBUIDOR,String)
            End If
            If (DISTRIBUIDOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DISTRIBUIDOR")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(DISTRIBUIDOR,String)
            End If
            If (ITEM_COD Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ITEM_COD")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ITEM_COD,String)
            End If
            If (usuario Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(usuario,String)
            End If
            If (ITEM_COD_DISTRIBUIDOR_PEDIDOS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ITEM_COD_DISTRIBUIDOR_PEDIDOS,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ITEM_COD_DISTRIBUIDOR As String, ByVal ITEM_DISTRIBUIDOR As String, ByVal DISTRIBUIDOR As String, ByVal ITEM_COD As String, ByVal usuario As String, ByVal ITEM_COD_DISTRIBUIDOR_PEDIDOS As String, ByVal Original_ITEM_COD_DISTRIBUIDOR As String, ByVal Original_DISTRIBUIDOR As String, ByVal Original_ITEM_COD As String) As Integer
            If (ITEM_COD_DISTRIBUIDOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ITEM_COD_DISTRIBUIDOR")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ITEM_COD_DISTRIBUIDOR,String)
            End If
            If (ITEM_DISTRIBUIDOR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ITEM_DISTRIBUIDOR,String)
            End If
            If (DISTRIBUIDOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DISTRIBUIDOR")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(DISTRIBUIDOR,String)
            End If
            If (ITEM_COD Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ITEM_COD")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ITEM_COD,String)
            End If
            If (usuario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(usuario,String)
            End If
            If (ITEM_COD_DISTRIBUIDOR_PEDIDOS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ITEM_COD_DISTRIBUIDOR_PEDIDOS,String)
            End If
            If (Original_ITEM_COD_DISTRIBUIDOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ITEM_COD_DISTRIBUIDOR")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_ITEM_COD_DISTRIBUIDOR,String)
            End If
            If (Original_DISTRIBUIDOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DISTRIBUIDOR")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_DISTRIBUIDOR,String)
            End If
            If (Original_ITEM_COD Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ITEM_COD")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_ITEM_COD,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ITEM_DISTRIBUIDOR As String, ByVal usuario As String, ByVal ITEM_COD_DISTRIBUIDOR_PEDIDOS As String, ByVal Original_ITEM_COD_DISTRIBUIDOR As String, ByVal Original_DISTRIBUIDOR As String, ByVal Original_ITEM_COD As String) As Integer
            Return Me.Update(Original_ITEM_COD_DISTRIBUIDOR, ITEM_DISTRIBUIDOR, Original_DISTRIBUIDOR, Original_ITEM_COD, usuario, ITEM_COD_DISTRIBUIDOR_PEDIDOS, Original_ITEM_COD_DISTRIBUIDOR, Original_DISTRIBUIDOR, Original_ITEM_COD)
        End Function
    End Class
    
End Namespace
