Option Strict Off
Option Explicit On

Namespace DS_T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDORTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDORTableAdapter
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
            tableMapping.DataSetTable = "T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR"
            tableMapping.ColumnMappings.Add("COD_CANAL_DISTRIBUIDOR", "COD_CANAL_DISTRIBUIDOR")
            tableMapping.ColumnMappings.Add("COD_CLIDISTRIB", "COD_CLIDISTRIB")
            tableMapping.ColumnMappings.Add("DISTRIBUIDOR", "DISTRIBUIDOR")
            tableMapping.ColumnMappings.Add("CANAL_DISTRIBUIDOR", "CANAL_DISTRIBUIDOR")
            tableMapping.ColumnMappings.Add("COD_EMPRESA", "COD_EMPRESA")
            tableMapping.ColumnMappings.Add("fechaTransaccion", "fechaTransaccion")
            tableMapping.ColumnMappings.Add("usuario", "usuario")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR] WHERE (([COD_CANAL_D"& _ 
                "ISTRIBUIDOR] = @Original_COD_CANAL_DISTRIBUIDOR) AND ([COD_CLIDISTRIB] = @Origina"& _ 
                "l_COD_CLIDISTRIB) AND ([DISTRIBUIDOR] = @Original_DISTRIBUIDOR) AND ((@IsNull_CAN"& _ 
                "AL_DISTRIBUIDOR = 1 AND [CANAL_DISTRIBUIDOR] IS NULL) OR ([CANAL_DISTRIBUIDOR] ="& _ 
                " @Original_CANAL_DISTRIBUIDOR)) AND ((@IsNull_COD_EMPRESA = 1 AND [COD_EMPRESA] "& _ 
                "IS NULL) OR ([COD_EMPRESA] = @Original_COD_EMPRESA)) AND ((@IsNull_fechaTransacci"& _ 
                "on = 1 AND [fechaTransaccion] IS NULL) OR ([fechaTransaccion] = @Original_fechaT"& _ 
                "ransaccion)) AND ((@IsNull_usuario = 1 AND [usuario] IS NULL) OR ([usuario] = @Or"& _ 
                "iginal_usuario)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_CANAL_DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_CANAL_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_CLIDISTRIB", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_CLIDISTRIB", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DISTRIBUIDOR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CANAL_DISTRIBUIDOR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CANAL_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CANAL_DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CANAL_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_COD_EMPRESA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_EMPRESA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_EMPRESA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_EMPRESA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fechaTransaccion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaTransaccion", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fechaTransaccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaTransaccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_usuario", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR] ([COD_CANAL_DISTRIBU"& _ 
                "IDOR], [COD_CLIDISTRIB], [DISTRIBUIDOR], [CANAL_DISTRIBUIDOR], [COD_EMPRESA], [fe"& _ 
                "chaTransaccion], [usuario]) VALUES (@COD_CANAL_DISTRIBUIDOR, @COD_CLIDISTRIB, @D"& _ 
                "ISTRIBUIDOR, @CANAL_DISTRIBUIDOR, @COD_EMPRESA, @fechaTransaccion, @usuario);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT COD_CANAL_DISTRIBUIDOR,"& _ 
                " COD_CLIDISTRIB, DISTRIBUIDOR, CANAL_DISTRIBUIDOR, COD_EMPRESA, fechaTransaccion,"& _ 
                " usuario FROM T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR WHERE (COD_CANAL_DISTRIBUI"& _ 
                "DOR = @COD_CANAL_DISTRIBUIDOR) AND (COD_CLIDISTRIB = @COD_CLIDISTRIB) AND (DISTRI"& _ 
                "BUIDOR = @DISTRIBUIDOR)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_CANAL_DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_CANAL_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_CLIDISTRIB", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_CLIDISTRIB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DISTRIBUIDOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CANAL_DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CANAL_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_EMPRESA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_EMPRESA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fechaTransaccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaTransaccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR] SET [COD_CANAL_DISTRIBUIDO"& _ 
                "R] = @COD_CANAL_DISTRIBUIDOR, [COD_CLIDISTRIB] = @COD_CLIDISTRIB, [DISTRIBUIDOR]"& _ 
                " = @DISTRIBUIDOR, [CANAL_DISTRIBUIDOR] = @CANAL_DISTRIBUIDOR, [COD_EMPRESA] = @CO"& _ 
                "D_EMPRESA, [fechaTransaccion] = @fechaTransaccion, [usuario] = @usuario WHERE ((["& _ 
                "COD_CANAL_DISTRIBUIDOR] = @Original_COD_CANAL_DISTRIBUIDOR) AND ([COD_CLIDISTRIB"& _ 
                "] = @Original_COD_CLIDISTRIB) AND ([DISTRIBUIDOR] = @Original_DISTRIBUIDOR) AND ("& _ 
                "(@IsNull_CANAL_DISTRIBUIDOR = 1 AND [CANAL_DISTRIBUIDOR] IS NULL) OR ([CANAL_DIST"& _ 
                "RIBUIDOR] = @Original_CANAL_DISTRIBUIDOR)) AND ((@IsNull_COD_EMPRESA = 1 AND [COD"& _ 
                "_EMPRESA] IS NULL) OR ([COD_EMPRESA] = @Original_COD_EMPRESA)) AND ((@IsNull_fech"& _ 
                "aTransaccion = 1 AND [fechaTransaccion] IS NULL) OR ([fechaTransaccion] = @Origin"& _ 
                "al_fechaTransaccion)) AND ((@IsNull_usuario = 1 AND [usuario] IS NULL) OR ([usuar"& _ 
                "io] = @Original_usuario)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT COD_CANAL_DISTRIBUIDOR, COD_CLIDISTRIB, DISTRIBUIDOR, "& _ 
                "CANAL_DISTRIBUIDOR, COD_EMPRESA, fechaTransaccion, usuario FROM T_CORRESPONDENCIA"& _ 
                "_CLIENTE_X_DISTRIBUIDOR WHERE (COD_CANAL_DISTRIBUIDOR = @COD_CANAL_DISTRIBUIDOR)"& _ 
                " AND (COD_CLIDISTRIB = @COD_CLIDISTRIB) AND (DISTRIBUIDOR = @DISTRIBUIDOR)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_CANAL_DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_CANAL_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_CLIDISTRIB", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_CLIDISTRIB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DISTRIBUIDOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CANAL_DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CANAL_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_EMPRESA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_EMPRESA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fechaTransaccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaTransaccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_CANAL_DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_CANAL_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_CLIDISTRIB", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_CLIDISTRIB", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DISTRIBUIDOR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CANAL_DISTRIBUIDOR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CANAL_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CANAL_DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CANAL_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_COD_EMPRESA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_EMPRESA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_EMPRESA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_EMPRESA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fechaTransaccion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaTransaccion", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fechaTransaccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaTransaccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_usuario", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT COD_CANAL_DISTRIBUIDOR, COD_CLIDISTRIB, DISTRIBUIDOR, CANAL_DISTRIBUIDOR, "& _ 
                "COD_EMPRESA, fechaTransaccion, usuario FROM dbo.T_CORRESPONDENCIA_CLIENTE_X_DIST"& _ 
                "RIBUIDOR"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT COD_CANAL_DISTRIBUIDOR, COD_CLIDISTRIB, DISTRIBUIDOR, CANAL_DISTRIBUIDOR, "& _ 
                "COD_EMPRESA, fechaTransaccion, usuario FROM dbo.T_CORRESPONDENCIA_CLIENTE_X_DIST"& _ 
                "RIBUIDOR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (COD_CLIDISTRIB = '9999')"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DS_T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR.T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDORDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DS_T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR.T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDORDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DS_T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR.T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDORDataTable = New DS_T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR.T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDORDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByNoConfigurados(ByVal dataTable As DS_T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR.T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDORDataTable) As Integer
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
        Public Overloads Overridable Function GetDataByNoConfigurados() As DS_T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR.T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDORDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Dim dataTable As DS_T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR.T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDORDataTable = New DS_T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR.T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDORDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DS_T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR.T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDORDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DS_T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR) As Integer
            Return Me.Adapter.Update(dataSet, "T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR")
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
        Public Overloads Overridable Function Delete(ByVal Original_COD_CANAL_DISTRIBUIDOR As String, ByVal Original_COD_CLIDISTRIB As String, ByVal Original_DISTRIBUIDOR As String, ByVal Original_CANAL_DISTRIBUIDOR As String, ByVal Original_COD_EMPRESA As String, ByVal Original_fechaTransaccion As Global.System.Nullable(Of Date), ByVal Original_usuario As String) As Integer
            If (Original_COD_CANAL_DISTRIBUIDOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_COD_CANAL_DISTRIBUIDOR")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_COD_CANAL_DISTRIBUIDOR,String)
            End If
            If (Original_COD_CLIDISTRIB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_COD_CLIDISTRIB")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_COD_CLIDISTRIB,String)
            End If
            If (Original_DISTRIBUIDOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DISTRIBUIDOR")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_DISTRIBUIDOR,String)
            End If
            If (Original_CANAL_DISTRIBUIDOR Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_CANAL_DISTRIBUIDOR,String)
            End If
            If (Original_COD_EMPRESA Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_COD_EMPRESA,String)
            End If
            If (Original_fechaTransaccion.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_fechaTransaccion.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_usuario Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_usuario,String)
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
        Public Overloads Overridable Function Insert(ByVal COD_CANAL_DISTRIBUIDOR As String, ByVal COD_CLIDISTRIB As String, ByVal DISTRIBUIDOR As String, ByVal CANAL_DISTRIBUIDOR As String, ByVal COD_EMPRESA As String, ByVal fechaTransaccion As Global.System.Nullable(Of Date), ByVal usuario As String) As Integer
            If (COD_CANAL_DISTRIBUIDOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("COD_CANAL_DISTRIBUIDOR")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(COD_CANAL_DISTRIBUIDOR,String)
            End If
            If (COD_CLIDISTRIB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("COD_CLIDISTRIB")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(COD_CLIDISTRIB,String)
            End If
            If (DISTRIBUIDOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DISTRIBUIDOR")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(DISTRIBUIDOR,String)
            End If
            If (CANAL_DISTRIBUIDOR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(CANAL_DISTRIBUIDOR,String)
            End If
            If (COD_EMPRESA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(COD_EMPRESA,String)
            End If
            If (fechaTransaccion.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(fechaTransaccion.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (usuario Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(usuario,String)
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
        Public Overloads Overridable Function Update(ByVal COD_CANAL_DISTRIBUIDOR As String, ByVal COD_CLIDISTRIB As String, ByVal DISTRIBUIDOR As String, ByVal CANAL_DISTRIBUIDOR As String, ByVal COD_EMPRESA As String, ByVal fechaTransaccion As Global.System.Nullable(Of Date), ByVal usuario As String, ByVal Original_COD_CANAL_DISTRIBUIDOR As String, ByVal Original_COD_CLIDISTRIB As String, ByVal Original_DISTRIBUIDOR As String, ByVal Original_CANAL_DISTRIBUIDOR As String, ByVal Original_COD_EMPRESA As String, ByVal Original_fechaTransaccion As Global.System.Nullable(Of Date), ByVal Original_usuario As String) As Integer
            If (COD_CANAL_DISTRIBUIDOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("COD_CANAL_DISTRIBUIDOR")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(COD_CANAL_DISTRIBUIDOR,String)
            End If
            If (COD_CLIDISTRIB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("COD_CLIDISTRIB")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(COD_CLIDISTRIB,String)
            End If
            If (DISTRIBUIDOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DISTRIBUIDOR")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(DISTRIBUIDOR,String)
            End If
            If (CANAL_DISTRIBUIDOR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(CANAL_DISTRIBUIDOR,String)
            End If
            If (COD_EMPRESA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(COD_EMPRESA,String)
            End If
            If (fechaTransaccion.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(fechaTransaccion.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (usuario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(usuario,String)
            End If
            If (Original_COD_CANAL_DISTRIBUIDOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_COD_CANAL_DISTRIBUIDOR")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_COD_CANAL_DISTRIBUIDOR,String)
            End If
            If (Original_COD_CLIDISTRIB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_COD_CLIDISTRIB")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_COD_CLIDISTRIB,String)
            End If
            If (Original_DISTRIBUIDOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DISTRIBUIDOR")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_DISTRIBUIDOR,String)
            End If
            If (Original_CANAL_DISTRIBUIDOR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_CANAL_DISTRIBUIDOR,String)
            End If
            If (Original_COD_EMPRESA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_COD_EMPRESA,String)
            End If
            If (Original_fechaTransaccion.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_fechaTransaccion.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Original_usuario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_usuario,String)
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
        Public Overloads Overridable Function Update(ByVal CANAL_DISTRIBUIDOR As String, ByVal COD_EMPRESA As String, ByVal fechaTransaccion As Global.System.Nullable(Of Date), ByVal usuario As String, ByVal Original_COD_CANAL_DISTRIBUIDOR As String, ByVal Original_COD_CLIDISTRIB As String, ByVal Original_DISTRIBUIDOR As String, ByVal Original_CANAL_DISTRIBUIDOR As String, ByVal Original_COD_EMPRESA As String, ByVal Original_fechaTransaccion As Global.System.Nullable(Of Date), ByVal Original_usuario As String) As Integer
            Return Me.Update(Original_COD_CANAL_DISTRIBUIDOR, Original_COD_CLIDISTRIB, Original_DISTRIBUIDOR, CANAL_DISTRIBUIDOR, COD_EMPRESA, fechaTransaccion, usuario, Original_COD_CANAL_DISTRIBUIDOR, Original_COD_CLIDISTRIB, Original_DISTRIBUIDOR, Original_CANAL_DISTRIBUIDOR, Original_COD_EMPRESA, Original_fechaTransaccion, Original_usuario)
        End Function
    End Class
    
End Namespace
