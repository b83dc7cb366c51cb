Namespace DS_t_correspondencia_poblacion_x_distribuidorTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDORTableAdapter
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
            tableMapping.DataSetTable = "T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDOR"
            tableMapping.ColumnMappings.Add("POBL_COD_DISTRIBUIDOR", "POBL_COD_DISTRIBUIDOR")
            tableMapping.ColumnMappings.Add("POBLACION_DISTRIBUIDOR", "POBLACION_DISTRIBUIDOR")
            tableMapping.ColumnMappings.Add("REGION_DISTRIBUIDOR", "REGION_DISTRIBUIDOR")
            tableMapping.ColumnMappings.Add("DISTRIBUIDOR", "DISTRIBUIDOR")
            tableMapping.ColumnMappings.Add("POBL_COD", "POBL_COD")
            tableMapping.ColumnMappings.Add("usuario", "usuario")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDOR] WHERE (([POBL_COD_DISTRI"& _ 
                "BUIDOR] = @Original_POBL_COD_DISTRIBUIDOR) AND ((@IsNull_POBLACION_DISTRIBUIDOR "& _ 
                "= 1 AND [POBLACION_DISTRIBUIDOR] IS NULL) OR ([POBLACION_DISTRIBUIDOR] = @Origin"& _ 
                "al_POBLACION_DISTRIBUIDOR)) AND ((@IsNull_REGION_DISTRIBUIDOR = 1 AND [REGION_DI"& _ 
                "STRIBUIDOR] IS NULL) OR ([REGION_DISTRIBUIDOR] = @Original_REGION_DISTRIBUIDOR))"& _ 
                " AND ([DISTRIBUIDOR] = @Original_DISTRIBUIDOR) AND ([POBL_COD] = @Original_POBL_"& _ 
                "COD) AND ((@IsNull_usuario = 1 AND [usuario] IS NULL) OR ([usuario] = @Original_"& _ 
                "usuario)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_POBL_COD_DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POBL_COD_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_POBLACION_DISTRIBUIDOR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POBLACION_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_POBLACION_DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POBLACION_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_REGION_DISTRIBUIDOR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "REGION_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_REGION_DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "REGION_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DISTRIBUIDOR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_POBL_COD", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POBL_COD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_usuario", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDOR] ([POBL_COD_DISTRIBUIDOR]"& _ 
                ", [POBLACION_DISTRIBUIDOR], [REGION_DISTRIBUIDOR], [DISTRIBUIDOR], [POBL_COD], [u"& _ 
                "suario]) VALUES (@POBL_COD_DISTRIBUIDOR, @POBLACION_DISTRIBUIDOR, @REGION_DISTRI"& _ 
                "BUIDOR, @DISTRIBUIDOR, @POBL_COD, @usuario);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT POBL_COD_DISTRIBUIDOR, POBLACION_DISTRIBUIDOR,"& _ 
                " REGION_DISTRIBUIDOR, DISTRIBUIDOR, POBL_COD, usuario FROM T_CORRESPONDENCIA_POB"& _ 
                "LACION_X_DISTRIBUIDOR WHERE (DISTRIBUIDOR = @DISTRIBUIDOR) AND (POBL_COD = @POBL_"& _ 
                "COD) AND (POBL_COD_DISTRIBUIDOR = @POBL_COD_DISTRIBUIDOR)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POBL_COD_DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POBL_COD_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POBLACION_DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POBLACION_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@REGION_DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "REGION_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DISTRIBUIDOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POBL_COD", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POBL_COD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDOR] SET [POBL_COD_DISTRIBUIDOR] = "& _ 
                "@POBL_COD_DISTRIBUIDOR, [POBLACION_DISTRIBUIDOR] = @POBLACION_DISTRIBUIDOR, [REG"& _ 
                "ION_DISTRIBUIDOR] = @REGION_DISTRIBUIDOR, [DISTRIBUIDOR] = @DISTRIBUIDOR, [POBL_"& _ 
                "COD] = @POBL_COD, [usuario] = @usuario WHERE (([POBL_COD_DISTRIBUIDOR] = @Origin"& _ 
                "al_POBL_COD_DISTRIBUIDOR) AND ((@IsNull_POBLACION_DISTRIBUIDOR = 1 AND [POBLACIO"& _ 
                "N_DISTRIBUIDOR] IS NULL) OR ([POBLACION_DISTRIBUIDOR] = @Original_POBLACION_DIST"& _ 
                "RIBUIDOR)) AND ((@IsNull_REGION_DISTRIBUIDOR = 1 AND [REGION_DISTRIBUIDOR] IS NU"& _ 
                "LL) OR ([REGION_DISTRIBUIDOR] = @Original_REGION_DISTRIBUIDOR)) AND ([DISTRIBUID"& _ 
                "OR] = @Original_DISTRIBUIDOR) AND ([POBL_COD] = @Original_POBL_COD) AND ((@IsNul"& _ 
                "l_usuario = 1 AND [usuario] IS NULL) OR ([usuario] = @Original_usuario)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"S"& _ 
                "ELECT POBL_COD_DISTRIBUIDOR, POBLACION_DISTRIBUIDOR, REGION_DISTRIBUIDOR, DISTRIB"& _ 
                "UIDOR, POBL_COD, usuario FROM T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDOR WHERE ("& _ 
                "DISTRIBUIDOR = @DISTRIBUIDOR) AND (POBL_COD = @POBL_COD) AND (POBL_COD_DISTRIBUI"& _ 
                "DOR = @POBL_COD_DISTRIBUIDOR)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POBL_COD_DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POBL_COD_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POBLACION_DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POBLACION_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@REGION_DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "REGION_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DISTRIBUIDOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POBL_COD", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POBL_COD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_POBL_COD_DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POBL_COD_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_POBLACION_DISTRIBUIDOR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POBLACION_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_POBLACION_DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POBLACION_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_REGION_DISTRIBUIDOR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "REGION_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_REGION_DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "REGION_DISTRIBUIDOR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DISTRIBUIDOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DISTRIBUIDOR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_POBL_COD", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POBL_COD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_usuario", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT POBL_COD_DISTRIBUIDOR, POBLACION_DISTRIBUIDOR, REGION_DISTRIBUIDOR, DISTRIB"& _ 
                "UIDOR, POBL_COD, usuario"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDOR"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT DISTRIBUIDOR, POBLACION_DISTRIBUIDOR, POBL_COD, POBL_COD_DISTRIBUIDOR, REGI"& _ 
                "ON_DISTRIBUIDOR, usuario"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDOR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (POBL_COD = '9999')"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DS_t_correspondencia_poblacion_x_distribuidor.T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDORDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DS_t_correspondencia_poblacion_x_distribuidor.T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDORDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DS_t_correspondencia_poblacion_x_distribuidor.T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDORDataTable = New DS_t_correspondencia_poblacion_x_distribuidor.T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDORDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillNoConfigurados(ByVal dataTable As DS_t_correspondencia_poblacion_x_distribuidor.T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDORDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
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
        Public Overloads Overridable Function GetDataNoConfigurados() As DS_t_correspondencia_poblacion_x_distribuidor.T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDORDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Dim dataTable As DS_t_correspondencia_poblacion_x_distribuidor.T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDORDataTable = New DS_t_correspondencia_poblacion_x_distribuidor.T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDORDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DS_t_correspondencia_poblacion_x_distribuidor.T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDORDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DS_t_correspondencia_poblacion_x_distribuidor) As Integer
            Return Me.Adapter.Update(dataSet, "T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDOR")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_POBL_COD_DISTRIBUIDOR As String, ByVal Original_POBLACION_DISTRIBUIDOR As String, ByVal Original_REGION_DISTRIBUIDOR As String, ByVal Original_DISTRIBUIDOR As String, ByVal Original_POBL_COD As String, ByVal Original_usuario As String) As Integer
            If (Original_POBL_COD_DISTRIBUIDOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_POBL_COD_DISTRIBUIDOR")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_POBL_COD_DISTRIBUIDOR,String)
            End If
            If (Original_POBLACION_DISTRIBUIDOR Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_POBLACION_DISTRIBUIDOR,String)
            End If
            If (Original_REGION_DISTRIBUIDOR Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_REGION_DISTRIBUIDOR,String)
            End If
            If (Original_DISTRIBUIDOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DISTRIBUIDOR")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_DISTRIBUIDOR,String)
            End If
            If (Original_POBL_COD Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_POBL_COD")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_POBL_COD,String)
            End If
            If (Original_usuario Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_usuario,String)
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal POBL_COD_DISTRIBUIDOR As String, ByVal POBLACION_DISTRIBUIDOR As String, ByVal REGION_DISTRIBUIDOR As String, ByVal DISTRIBUIDOR As String, ByVal POBL_COD As String, ByVal usuario As String) As Integer
            If (POBL_COD_DISTRIBUIDOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("POBL_COD_DISTRIBUIDOR")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(POBL_COD_DISTRIBUIDOR,String)
            End If
            If (POBLACION_DISTRIBUIDOR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(POBLACION_DISTRIBUIDOR,String)
            End If
            If (REGION_DISTRIBUIDOR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(REGION_DISTRIBUIDOR,String)
            End If
            If (DISTRIBUIDOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DISTRIBUIDOR")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(DISTRIBUIDOR,String)
            End If
            If (POBL_COD Is Nothing) Then
                Throw New Global.System.ArgumentNullException("POBL_COD")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(POBL_COD,String)
            End If
            If (usuario Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(usuario,String)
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal POBL_COD_DISTRIBUIDOR As String, ByVal POBLACION_DISTRIBUIDOR As String, ByVal REGION_DISTRIBUIDOR As String, ByVal DISTRIBUIDOR As String, ByVal POBL_COD As String, ByVal usuario As String, ByVal Original_POBL_COD_DISTRIBUIDOR As String, ByVal Original_POBLACION_DISTRIBUIDOR As String, ByVal Original_REGION_DISTRIBUIDOR As String, ByVal Original_DISTRIBUIDOR As String, ByVal Original_POBL_COD As String, ByVal Original_usuario As String) As Integer
            If (POBL_COD_DISTRIBUIDOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("POBL_COD_DISTRIBUIDOR")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(POBL_COD_DISTRIBUIDOR,String)
            End If
            If (POBLACION_DISTRIBUIDOR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(POBLACION_DISTRIBUIDOR,String)
            End If
            If (REGION_DISTRIBUIDOR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(REGION_DISTRIBUIDOR,String)
            End If
            If (DISTRIBUIDOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DISTRIBUIDOR")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(DISTRIBUIDOR,String)
            End If
            If (POBL_COD Is Nothing) Then
                Throw New Global.System.ArgumentNullException("POBL_COD")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(POBL_COD,String)
            End If
            If (usuario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(usuario,String)
            End If
            If (Original_POBL_COD_DISTRIBUIDOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_POBL_COD_DISTRIBUIDOR")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_POBL_COD_DISTRIBUIDOR,String)
            End If
            If (Original_POBLACION_DISTRIBUIDOR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_POBLACION_DISTRIBUIDOR,String)
            End If
            If (Original_REGION_DISTRIBUIDOR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_REGION_DISTRIBUIDOR,String)
            End If
            If (Original_DISTRIBUIDOR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DISTRIBUIDOR")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_DISTRIBUIDOR,String)
            End If
            If (Original_POBL_COD Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_POBL_COD")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_POBL_COD,String)
            End If
            If (Original_usuario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_usuario,String)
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal POBLACION_DISTRIBUIDOR As String, ByVal REGION_DISTRIBUIDOR As String, ByVal usuario As String, ByVal Original_POBL_COD_DISTRIBUIDOR As String, ByVal Original_POBLACION_DISTRIBUIDOR As String, ByVal Original_REGION_DISTRIBUIDOR As String, ByVal Original_DISTRIBUIDOR As String, ByVal Original_POBL_COD As String, ByVal Original_usuario As String) As Integer
            Return Me.Update(Original_POBL_COD_DISTRIBUIDOR, POBLACION_DISTRIBUIDOR, REGION_DISTRIBUIDOR, Original_DISTRIBUIDOR, Original_POBL_COD, usuario, Original_POBL_COD_DISTRIBUIDOR, Original_POBLACION_DISTRIBUIDOR, Original_REGION_DISTRIBUIDOR, Original_DISTRIBUIDOR, Original_POBL_COD, Original_usuario)
        End Function
    End Class
    
End Namespace
