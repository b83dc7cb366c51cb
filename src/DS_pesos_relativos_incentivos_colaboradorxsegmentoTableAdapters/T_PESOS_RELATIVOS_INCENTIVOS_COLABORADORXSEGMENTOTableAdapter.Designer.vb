Namespace DS_pesos_relativos_incentivos_colaboradorxsegmentoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTOTableAdapter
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
            tableMapping.DataSetTable = "T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO"
            tableMapping.ColumnMappings.Add("ANIO", "ANIO")
            tableMapping.ColumnMappings.Add("MES", "MES")
            tableMapping.ColumnMappings.Add("COD_COLAB", "COD_COLAB")
            tableMapping.ColumnMappings.Add("COD_PRODUCTO", "COD_PRODUCTO")
            tableMapping.ColumnMappings.Add("PESO_RELATIVO_VENTA_BASE", "PESO_RELATIVO_VENTA_BASE")
            tableMapping.ColumnMappings.Add("PESO_RELATIVO_VENTA_GIRA", "PESO_RELATIVO_VENTA_GIRA")
            tableMapping.ColumnMappings.Add("PESO_RELATIVO_AUDITORIA_RX", "PESO_RELATIVO_AUDITORIA_RX")
            tableMapping.ColumnMappings.Add("PESO_RELATIVO_AUDITORIA_MDO", "PESO_RELATIVO_AUDITORIA_MDO")
            tableMapping.ColumnMappings.Add("USUARIO", "USUARIO")
            tableMapping.ColumnMappings.Add("PESO_RELATIVO_VENTA_BASE_NORMAL", "PESO_RELATIVO_VENTA_BASE_NORMAL")
            tableMapping.ColumnMappings.Add("PESO_RELATIVO_VENTA_GIRA_NORMAL", "PESO_RELATIVO_VENTA_GIRA_NORMAL")
            tableMapping.ColumnMappings.Add("PESO_RELATIVO_RXoMDO_NORMAL", "PESO_RELATIVO_RXoMDO_NORMAL")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [incentivosModAcr].[T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO"& _ 
                "] WHERE (([ANIO] = @Original_ANIO) AND ([MES] = @Original_MES) AND ([COD_COLAB] "& _ 
                "= @Original_COD_COLAB) AND ([COD_PRODUCTO] = @Original_COD_PRODUCTO) AND ((@IsNu"& _ 
                "ll_PESO_RELATIVO_VENTA_BASE = 1 AND [PESO_RELATIVO_VENTA_BASE] IS NULL) OR ([PES"& _ 
                "O_RELATIVO_VENTA_BASE] = @Original_PESO_RELATIVO_VENTA_BASE)) AND ((@IsNull_PESO"& _ 
                "_RELATIVO_VENTA_GIRA = 1 AND [PESO_RELATIVO_VENTA_GIRA] IS NULL) OR ([PESO_RELAT"& _ 
                "IVO_VENTA_GIRA] = @Original_PESO_RELATIVO_VENTA_GIRA)) AND ((@IsNull_PESO_RELATI"& _ 
                "VO_AUDITORIA_RX = 1 AND [PESO_RELATIVO_AUDITORIA_RX] IS NULL) OR ([PESO_RELATIVO"& _ 
                "_AUDITORIA_RX] = @Original_PESO_RELATIVO_AUDITORIA_RX)) AND ((@IsNull_PESO_RELAT"& _ 
                "IVO_AUDITORIA_MDO = 1 AND [PESO_RELATIVO_AUDITORIA_MDO] IS NULL) OR ([PESO_RELATI"& _ 
                "VO_AUDITORIA_MDO] = @Original_PESO_RELATIVO_AUDITORIA_MDO)) AND ((@IsNull_USUARI"& _ 
                "O = 1 AND [USUARIO] IS NULL) OR ([USUARIO] = @Original_USUARIO)) AND ((@IsNull_P"& _ 
                "ESO_RELATIVO_VENTA_BASE_NORMAL = 1 AND [PESO_RELATIVO_VENTA_BASE_NORMAL] IS NULL"& _ 
                ") OR ([PESO_RELATIVO_VENTA_BASE_NORMAL] = @Original_PESO_RELATIVO_VENTA_BASE_NORM"& _ 
                "AL)) AND ((@IsNull_PESO_RELATIVO_VENTA_GIRA_NORMAL = 1 AND [PESO_RELATIVO_VENTA_G"& _ 
                "IRA_NORMAL] IS NULL) OR ([PESO_RELATIVO_VENTA_GIRA_NORMAL] = @Original_PESO_RELA"& _ 
                "TIVO_VENTA_GIRA_NORMAL)) AND ((@IsNull_PESO_RELATIVO_RXoMDO_NORMAL = 1 AND [PESO"& _ 
                "_RELATIVO_RXoMDO_NORMAL] IS NULL) OR ([PESO_RELATIVO_RXoMDO_NORMAL] = @Original_"& _ 
                "PESO_RELATIVO_RXoMDO_NORMAL)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ANIO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ANIO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MES", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MES", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_COLAB", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_COLAB", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_PRODUCTO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_PRODUCTO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PESO_RELATIVO_VENTA_BASE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PESO_RELATIVO_VENTA_BASE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PESO_RELATIVO_VENTA_BASE", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_VENTA_BASE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PESO_RELATIVO_VENTA_GIRA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PESO_RELATIVO_VENTA_GIRA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PESO_RELATIVO_VENTA_GIRA", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_VENTA_GIRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PESO_RELATIVO_AUDITORIA_RX", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PESO_RELATIVO_AUDITORIA_RX", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PESO_RELATIVO_AUDITORIA_RX", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_AUDITORIA_RX", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PESO_RELATIVO_AUDITORIA_MDO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PESO_RELATIVO_AUDITORIA_MDO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PESO_RELATIVO_AUDITORIA_MDO", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_AUDITORIA_MDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_USUARIO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USUARIO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_USUARIO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USUARIO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PESO_RELATIVO_VENTA_BASE_NORMAL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PESO_RELATIVO_VENTA_BASE_NORMAL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PESO_RELATIVO_VENTA_BASE_NORMAL", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_VENTA_BASE_NORMAL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PESO_RELATIVO_VENTA_GIRA_NORMAL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PESO_RELATIVO_VENTA_GIRA_NORMAL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PESO_RELATIVO_VENTA_GIRA_NORMAL", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_VENTA_GIRA_NORMAL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PESO_RELATIVO_RXoMDO_NORMAL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PESO_RELATIVO_RXoMDO_NORMAL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PESO_RELATIVO_RXoMDO_NORMAL", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_RXoMDO_NORMAL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [incentivosModAcr].[T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO"& _ 
                "] ([ANIO], [MES], [COD_COLAB], [COD_PRODUCTO], [PESO_RELATIVO_VENTA_BASE], [PESO"& _ 
                "_RELATIVO_VENTA_GIRA], [PESO_RELATIVO_AUDITORIA_RX], [PESO_RELATIVO_AUDITORIA_MD"& _ 
                "O], [USUARIO], [PESO_RELATIVO_VENTA_BASE_NORMAL], [PESO_RELATIVO_VENTA_GIRA_NORM"& _ 
                "AL], [PESO_RELATIVO_RXoMDO_NORMAL]) VALUES (@ANIO, @MES, @COD_COLAB, @COD_PRODU"& _ 
                "CTO, @PESO_RELATIVO_VENTA_BASE, @PESO_RELATIVO_VENTA_GIRA, @PESO_RELATIVO_AUDITO"& _ 
                "RIA_RX, @PESO_RELATIVO_AUDITORIA_MDO, @USUARIO, @PESO_RELATIVO_VENTA_BASE_NORMAL"& _ 
                ", @PESO_RELATIVO_VENTA_GIRA_NORMAL, @PESO_RELATIVO_RXoMDO_NORMAL);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ANIO, MES, CO"& _ 
                "D_COLAB, COD_PRODUCTO, PESO_RELATIVO_VENTA_BASE, PESO_RELATIVO_VENTA_GIRA, PESO_R"& _ 
                "ELATIVO_AUDITORIA_RX, PESO_RELATIVO_AUDITORIA_MDO, USUARIO, PESO_RELATIVO_VENTA_"& _ 
                "BASE_NORMAL, PESO_RELATIVO_VENTA_GIRA_NORMAL, PESO_RELATIVO_RXoMDO_NORMAL FROM i"& _ 
                "ncentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO WHERE (ANIO = "& _ 
                "@ANIO) AND (COD_COLAB = @COD_COLAB) AND (COD_PRODUCTO = @COD_PRODUCTO) AND (MES "& _ 
                "= @MES)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ANIO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ANIO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MES", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MES", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_COLAB", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_COLAB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_PRODUCTO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_PRODUCTO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PESO_RELATIVO_VENTA_BASE", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_VENTA_BASE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PESO_RELATIVO_VENTA_GIRA", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_VENTA_GIRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PESO_RELATIVO_AUDITORIA_RX", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_AUDITORIA_RX", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PESO_RELATIVO_AUDITORIA_MDO", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_AUDITORIA_MDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@USUARIO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USUARIO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PESO_RELATIVO_VENTA_BASE_NORMAL", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_VENTA_BASE_NORMAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PESO_RELATIVO_VENTA_GIRA_NORMAL", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_VENTA_GIRA_NORMAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PESO_RELATIVO_RXoMDO_NORMAL", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_RXoMDO_NORMAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [incentivosModAcr].[T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO] SET"& _ 
                " [ANIO] = @ANIO, [MES] = @MES, [COD_COLAB] = @COD_COLAB, [COD_PRODUCTO] = @COD_PR"& _ 
                "ODUCTO, [PESO_RELATIVO_VENTA_BASE] = @PESO_RELATIVO_VENTA_BASE, [PESO_RELATIVO_VE"& _ 
                "NTA_GIRA] = @PESO_RELATIVO_VENTA_GIRA, [PESO_RELATIVO_AUDITORIA_RX] = @PESO_RELAT"& _ 
                "IVO_AUDITORIA_RX, [PESO_RELATIVO_AUDITORIA_MDO] = @PESO_RELATIVO_AUDITORIA_MDO, "& _ 
                "[USUARIO] = @USUARIO, [PESO_RELATIVO_VENTA_BASE_NORMAL] = @PESO_RELATIVO_VENTA_BA"& _ 
                "SE_NORMAL, [PESO_RELATIVO_VENTA_GIRA_NORMAL] = @PESO_RELATIVO_VENTA_GIRA_NORMAL, "& _ 
                "[PESO_RELATIVO_RXoMDO_NORMAL] = @PESO_RELATIVO_RXoMDO_NORMAL WHERE (([ANIO] = @Or"& _ 
                "iginal_ANIO) AND ([MES] = @Original_MES) AND ([COD_COLAB] = @Original_COD_COLAB)"& _ 
                " AND ([COD_PRODUCTO] = @Original_COD_PRODUCTO) AND ((@IsNull_PESO_RELATIVO_VENTA"& _ 
                "_BASE = 1 AND [PESO_RELATIVO_VENTA_BASE] IS NULL) OR ([PESO_RELATIVO_VENTA_BASE]"& _ 
                " = @Original_PESO_RELATIVO_VENTA_BASE)) AND ((@IsNull_PESO_RELATIVO_VENTA_GIRA ="& _ 
                " 1 AND [PESO_RELATIVO_VENTA_GIRA] IS NULL) OR ([PESO_RELATIVO_VENTA_GIRA] = @Orig"& _ 
                "inal_PESO_RELATIVO_VENTA_GIRA)) AND ((@IsNull_PESO_RELATIVO_AUDITORIA_RX = 1 AND "& _ 
                "[PESO_RELATIVO_AUDITORIA_RX] IS NULL) OR ([PESO_RELATIVO_AUDITORIA_RX] = @Origina"& _ 
                "l_PESO_RELATIVO_AUDITORIA_RX)) AND ((@IsNull_PESO_RELATIVO_AUDITORIA_MDO = 1 AND "& _ 
                "[PESO_RELATIVO_AUDITORIA_MDO] IS NULL) OR ([PESO_RELATIVO_AUDITORIA_MDO] = @Origi"& _ 
                "nal_PESO_RELATIVO_AUDITORIA_MDO)) AND ((@IsNull_USUARIO = 1 AND [USUARIO] IS NULL"& _ 
                ") OR ([USUARIO] = @Original_USUARIO)) AND ((@IsNull_PESO_RELATIVO_VENTA_BASE_NOR"& _ 
                "MAL = 1 AND [PESO_RELATIVO_VENTA_BASE_NORMAL] IS NULL) OR ([PESO_RELATIVO_VENTA_B"& _ 
                "ASE_NORMAL] = @Original_PESO_RELATIVO_VENTA_BASE_NORMAL)) AND ((@IsNull_PESO_RELA"& _ 
                "TIVO_VENTA_GIRA_NORMAL = 1 AND [PESO_RELATIVO_VENTA_GIRA_NORMAL] IS NULL) OR ([P"& _ 
                "ESO_RELATIVO_VENTA_GIRA_NORMAL] = @Original_PESO_RELATIVO_VENTA_GIRA_NORMAL)) AN"& _ 
                "D ((@IsNull_PESO_RELATIVO_RXoMDO_NORMAL = 1 AND [PESO_RELATIVO_RXoMDO_NORMAL] IS "& _ 
                "NULL) OR ([PESO_RELATIVO_RXoMDO_NORMAL] = @Original_PESO_RELATIVO_RXoMDO_NORMAL)"& _ 
                "));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ANIO, MES, COD_COLAB, COD_PRODUCTO, PESO_RELATIVO_VENTA_BA"& _ 
                "SE, PESO_RELATIVO_VENTA_GIRA, PESO_RELATIVO_AUDITORIA_RX, PESO_RELATIVO_AUDITORIA"& _ 
                "_MDO, USUARIO, PESO_RELATIVO_VENTA_BASE_NORMAL, PESO_RELATIVO_VENTA_GIRA_NORMAL, "& _ 
                "PESO_RELATIVO_RXoMDO_NORMAL FROM incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_CO"& _ 
                "LABORADORXSEGMENTO WHERE (ANIO = @ANIO) AND (COD_COLAB = @COD_COLAB) AND (COD_PR"& _ 
                "ODUCTO = @COD_PRODUCTO) AND (MES = @MES)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ANIO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ANIO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MES", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MES", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_COLAB", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_COLAB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_PRODUCTO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_PRODUCTO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PESO_RELATIVO_VENTA_BASE", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_VENTA_BASE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PESO_RELATIVO_VENTA_GIRA", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_VENTA_GIRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PESO_RELATIVO_AUDITORIA_RX", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_AUDITORIA_RX", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PESO_RELATIVO_AUDITORIA_MDO", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_AUDITORIA_MDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@USUARIO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USUARIO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PESO_RELATIVO_VENTA_BASE_NORMAL", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_VENTA_BASE_NORMAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PESO_RELATIVO_VENTA_GIRA_NORMAL", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_VENTA_GIRA_NORMAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PESO_RELATIVO_RXoMDO_NORMAL", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_RXoMDO_NORMAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ANIO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ANIO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MES", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MES", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_COLAB", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_COLAB", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_PRODUCTO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_PRODUCTO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PESO_RELATIVO_VENTA_BASE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PESO_RELATIVO_VENTA_BASE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PESO_RELATIVO_VENTA_BASE", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_VENTA_BASE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PESO_RELATIVO_VENTA_GIRA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PESO_RELATIVO_VENTA_GIRA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PESO_RELATIVO_VENTA_GIRA", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_VENTA_GIRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PESO_RELATIVO_AUDITORIA_RX", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PESO_RELATIVO_AUDITORIA_RX", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PESO_RELATIVO_AUDITORIA_RX", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_AUDITORIA_RX", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PESO_RELATIVO_AUDITORIA_MDO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PESO_RELATIVO_AUDITORIA_MDO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PESO_RELATIVO_AUDITORIA_MDO", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_AUDITORIA_MDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_USUARIO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USUARIO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_USUARIO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USUARIO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PESO_RELATIVO_VENTA_BASE_NORMAL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PESO_RELATIVO_VENTA_BASE_NORMAL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PESO_RELATIVO_VENTA_BASE_NORMAL", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_VENTA_BASE_NORMAL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PESO_RELATIVO_VENTA_GIRA_NORMAL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PESO_RELATIVO_VENTA_GIRA_NORMAL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PESO_RELATIVO_VENTA_GIRA_NORMAL", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_VENTA_GIRA_NORMAL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PESO_RELATIVO_RXoMDO_NORMAL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PESO_RELATIVO_RXoMDO_NORMAL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PESO_RELATIVO_RXoMDO_NORMAL", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 20, 17, "PESO_RELATIVO_RXoMDO_NORMAL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.Pharma360.My.Settings.Pharma360ConnectionStringProduccion
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ANIO, MES, COD_COLAB, COD_PRODUCTO, PESO_RELATIVO_VENTA_BASE, PESO_RELATIVO"& _ 
                "_VENTA_GIRA, PESO_RELATIVO_AUDITORIA_RX, PESO_RELATIVO_AUDITORIA_MDO, USUARIO, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  PESO_RELATIVO_VENTA_BASE_NORMAL, PESO_RELATIVO_VENTA_GIRA_NOR"& _ 
                "MAL, PESO_RELATIVO_RXoMDO_NORMAL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_C"& _ 
                "OLABORADORXSEGMENTO"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (ANIO = @P_ANIO) AND (MES = @P_MES)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P_ANIO", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ANIO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P_MES", Global.System.Data.SqlDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "MES", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT ANIO, COD_COLAB, COD_PRODUCTO, FECHATRANSACCION, MES, PESO_RELATIVO_AUDITO"& _ 
                "RIA_MDO, PESO_RELATIVO_AUDITORIA_RX, PESO_RELATIVO_RXoMDO_NORMAL, PESO_RELATIVO_V"& _ 
                "ENTA_BASE, PESO_RELATIVO_VENTA_BASE_NORMAL, PESO_RELATIVO_VENTA_GIRA, PESO_RELATI"& _ 
                "VO_VENTA_GIRA_NORMAL, USUARIO FROM incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_"& _ 
                "COLABORADORXSEGMENTO WHERE (VALIDACION = @p_validacion) AND (ANIO = @P_ANIO) AND "& _ 
                "(MES = @P_MES)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p_validacion", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "VALIDACION", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P_ANIO", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ANIO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P_MES", Global.System.Data.SqlDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "MES", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DS_pesos_relativos_incentivos_colaboradorxsegmento.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTODataTable, ByVal P_ANIO As Integer, ByVal P_MES As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(P_ANIO,Integer)
            If (P_MES Is Nothing) Then
                Throw New Global.System.ArgumentNullException("P_MES")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(P_MES,String)
            End If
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
        Public Overloads Overridable Function GetData(ByVal P_ANIO As Integer, ByVal P_MES As String) As DS_pesos_relativos_incentivos_colaboradorxsegmento.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTODataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(P_ANIO,Integer)
            If (P_MES Is Nothing) Then
                Throw New Global.System.ArgumentNullException("P_MES")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(P_MES,String)
            End If
            Dim dataTable As DS_pesos_relativos_incentivos_colaboradorxsegmento.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTODataTable = New DS_pesos_relativos_incentivos_colaboradorxsegmento.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTODataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByValidacion(ByVal dataTable As DS_pesos_relativos_incentivos_colaboradorxsegmento.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTODataTable, ByVal p_validacion As Global.System.Nullable(Of Integer), ByVal P_ANIO As Integer, ByVal P_MES As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (p_validacion.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(p_validacion.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(P_ANIO,Integer)
            If (P_MES Is Nothing) Then
                Throw New Global.System.ArgumentNullException("P_MES")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(P_MES,String)
            End If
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
        Public Overloads Overridable Function GetDataByValidacion(ByVal p_validacion As Global.System.Nullable(Of Integer), ByVal P_ANIO As Integer, ByVal P_MES As String) As DS_pesos_relativos_incentivos_colaboradorxsegmento.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTODataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (p_validacion.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(p_validacion.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(P_ANIO,Integer)
            If (P_MES Is Nothing) Then
                Throw New Global.System.ArgumentNullException("P_MES")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(P_MES,String)
            End If
            Dim dataTable As DS_pesos_relativos_incentivos_colaboradorxsegmento.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTODataTable = New DS_pesos_relativos_incentivos_colaboradorxsegmento.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTODataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DS_pesos_relativos_incentivos_colaboradorxsegmento.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTODataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DS_pesos_relativos_incentivos_colaboradorxsegmento) As Integer
            Return Me.Adapter.Update(dataSet, "T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO")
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
        Public Overloads Overridable Function Delete(ByVal Original_ANIO As Integer, ByVal Original_MES As String, ByVal Original_COD_COLAB As Integer, ByVal Original_COD_PRODUCTO As Integer, ByVal Original_PESO_RELATIVO_VENTA_BASE As Global.System.Nullable(Of Decimal), ByVal Original_PESO_RELATIVO_VENTA_GIRA As Global.System.Nullable(Of Decimal), ByVal Original_PESO_RELATIVO_AUDITORIA_RX As Global.System.Nullable(Of Decimal), ByVal Original_PESO_RELATIVO_AUDITORIA_MDO As Global.System.Nullable(Of Decimal), ByVal Original_USUARIO As String, ByVal Original_PESO_RELATIVO_VENTA_BASE_NORMAL As Global.System.Nullable(Of Decimal), ByVal Original_PESO_RELATIVO_VENTA_GIRA_NORMAL As Global.System.Nullable(Of Decimal), ByVal Original_PESO_RELATIVO_RXoMDO_NORMAL As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ANIO,Integer)
            If (Original_MES Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MES")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_MES,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_COD_COLAB,Integer)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_COD_PRODUCTO,Integer)
            If (Original_PESO_RELATIVO_VENTA_BASE.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_PESO_RELATIVO_VENTA_BASE.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Original_PESO_RELATIVO_VENTA_GIRA.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_PESO_RELATIVO_VENTA_GIRA.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Original_PESO_RELATIVO_AUDITORIA_RX.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_PESO_RELATIVO_AUDITORIA_RX.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Original_PESO_RELATIVO_AUDITORIA_MDO.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_PESO_RELATIVO_AUDITORIA_MDO.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Original_USUARIO Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_USUARIO,String)
            End If
            If (Original_PESO_RELATIVO_VENTA_BASE_NORMAL.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_PESO_RELATIVO_VENTA_BASE_NORMAL.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Original_PESO_RELATIVO_VENTA_GIRA_NORMAL.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_PESO_RELATIVO_VENTA_GIRA_NORMAL.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Original_PESO_RELATIVO_RXoMDO_NORMAL.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_PESO_RELATIVO_RXoMDO_NORMAL.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Insert(ByVal ANIO As Integer, ByVal MES As String, ByVal COD_COLAB As Integer, ByVal COD_PRODUCTO As Integer, ByVal PESO_RELATIVO_VENTA_BASE As Global.System.Nullable(Of Decimal), ByVal PESO_RELATIVO_VENTA_GIRA As Global.System.Nullable(Of Decimal), ByVal PESO_RELATIVO_AUDITORIA_RX As Global.System.Nullable(Of Decimal), ByVal PESO_RELATIVO_AUDITORIA_MDO As Global.System.Nullable(Of Decimal), ByVal USUARIO As String, ByVal PESO_RELATIVO_VENTA_BASE_NORMAL As Global.System.Nullable(Of Decimal), ByVal PESO_RELATIVO_VENTA_GIRA_NORMAL As Global.System.Nullable(Of Decimal), ByVal PESO_RELATIVO_RXoMDO_NORMAL As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ANIO,Integer)
            If (MES Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MES")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(MES,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(COD_COLAB,Integer)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(COD_PRODUCTO,Integer)
            If (PESO_RELATIVO_VENTA_BASE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(PESO_RELATIVO_VENTA_BASE.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (PESO_RELATIVO_VENTA_GIRA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(PESO_RELATIVO_VENTA_GIRA.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (PESO_RELATIVO_AUDITORIA_RX.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(PESO_RELATIVO_AUDITORIA_RX.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (PESO_RELATIVO_AUDITORIA_MDO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(PESO_RELATIVO_AUDITORIA_MDO.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (USUARIO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(USUARIO,String)
            End If
            If (PESO_RELATIVO_VENTA_BASE_NORMAL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(PESO_RELATIVO_VENTA_BASE_NORMAL.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (PESO_RELATIVO_VENTA_GIRA_NORMAL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(PESO_RELATIVO_VENTA_GIRA_NORMAL.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (PESO_RELATIVO_RXoMDO_NORMAL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(PESO_RELATIVO_RXoMDO_NORMAL.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal ANIO As Integer, ByVal MES As String, ByVal COD_COLAB As Integer, ByVal COD_PRODUCTO As Integer, ByVal PESO_RELATIVO_VENTA_BASE As Global.System.Nullable(Of Decimal), ByVal PESO_RELATIVO_VENTA_GIRA As Global.System.Nullable(Of Decimal), ByVal PESO_RELATIVO_AUDITORIA_RX As Global.System.Nullable(Of Decimal), ByVal PESO_RELATIVO_AUDITORIA_MDO As Global.System.Nullable(Of Decimal), ByVal USUARIO As String, ByVal PESO_RELATIVO_VENTA_BASE_NORMAL As Global.System.Nullable(Of Decimal), ByVal PESO_RELATIVO_VENTA_GIRA_NORMAL As Global.System.Nullable(Of Decimal), ByVal PESO_RELATIVO_RXoMDO_NORMAL As Global.System.Nullable(Of Decimal), ByVal Original_ANIO As Integer, ByVal Original_MES As String, ByVal Original_COD_COLAB As Integer, ByVal Original_COD_PRODUCTO As Integer, ByVal Original_PESO_RELATIVO_VENTA_BASE As Global.System.Nullable(Of Decimal), ByVal Original_PESO_RELATIVO_VENTA_GIRA As Global.System.Nullable(Of Decimal), ByVal Original_PESO_RELATIVO_AUDITORIA_RX As Global.System.Nullable(Of Decimal), ByVal Original_PESO_RELATIVO_AUDITORIA_MDO As Global.System.Nullable(Of Decimal), ByVal Original_USUARIO As String, ByVal Original_PESO_RELATIVO_VENTA_BASE_NORMAL As Global.System.Nullable(Of Decimal), ByVal Original_PESO_RELATIVO_VENTA_GIRA_NORMAL As Global.System.Nullable(Of Decimal), ByVal Original_PESO_RELATIVO_RXoMDO_NORMAL As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ANIO,Integer)
            If (MES Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MES")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(MES,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(COD_COLAB,Integer)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(COD_PRODUCTO,Integer)
            If (PESO_RELATIVO_VENTA_BASE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(PESO_RELATIVO_VENTA_BASE.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (PESO_RELATIVO_VENTA_GIRA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(PESO_RELATIVO_VENTA_GIRA.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (PESO_RELATIVO_AUDITORIA_RX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(PESO_RELATIVO_AUDITORIA_RX.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (PESO_RELATIVO_AUDITORIA_MDO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PESO_RELATIVO_AUDITORIA_MDO.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (USUARIO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(USUARIO,String)
            End If
            If (PESO_RELATIVO_VENTA_BASE_NORMAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(PESO_RELATIVO_VENTA_BASE_NORMAL.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (PESO_RELATIVO_VENTA_GIRA_NORMAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(PESO_RELATIVO_VENTA_GIRA_NORMAL.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (PESO_RELATIVO_RXoMDO_NORMAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(PESO_RELATIVO_RXoMDO_NORMAL.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_ANIO,Integer)
            If (Original_MES Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MES")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_MES,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_COD_COLAB,Integer)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_COD_PRODUCTO,Integer)
            If (Original_PESO_RELATIVO_VENTA_BASE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_PESO_RELATIVO_VENTA_BASE.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Original_PESO_RELATIVO_VENTA_GIRA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_PESO_RELATIVO_VENTA_GIRA.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Original_PESO_RELATIVO_AUDITORIA_RX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_PESO_RELATIVO_AUDITORIA_RX.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Original_PESO_RELATIVO_AUDITORIA_MDO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_PESO_RELATIVO_AUDITORIA_MDO.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Original_USUARIO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_USUARIO,String)
            End If
            If (Original_PESO_RELATIVO_VENTA_BASE_NORMAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_PESO_RELATIVO_VENTA_BASE_NORMAL.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Original_PESO_RELATIVO_VENTA_GIRA_NORMAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_PESO_RELATIVO_VENTA_GIRA_NORMAL.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Original_PESO_RELATIVO_RXoMDO_NORMAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_PESO_RELATIVO_RXoMDO_NORMAL.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal PESO_RELATIVO_VENTA_BASE As Global.System.Nullable(Of Decimal), ByVal PESO_RELATIVO_VENTA_GIRA As Global.System.Nullable(Of Decimal), ByVal PESO_RELATIVO_AUDITORIA_RX As Global.System.Nullable(Of Decimal), ByVal PESO_RELATIVO_AUDITORIA_MDO As Global.System.Nullable(Of Decimal), ByVal USUARIO As String, ByVal PESO_RELATIVO_VENTA_BASE_NORMAL As Global.System.Nullable(Of Decimal), ByVal PESO_RELATIVO_VENTA_GIRA_NORMAL As Global.System.Nullable(Of Decimal), ByVal PESO_RELATIVO_RXoMDO_NORMAL As Global.System.Nullable(Of Decimal), ByVal Original_ANIO As Integer, ByVal Original_MES As String, ByVal Original_COD_COLAB As Integer, ByVal Original_COD_PRODUCTO As Integer, ByVal Original_PESO_RELATIVO_VENTA_BASE As Global.System.Nullable(Of Decimal), ByVal Original_PESO_RELATIVO_VENTA_GIRA As Global.System.Nullable(Of Decimal), ByVal Original_PESO_RELATIVO_AUDITORIA_RX As Global.System.Nullable(Of Decimal), ByVal Original_PESO_RELATIVO_AUDITORIA_MDO As Global.System.Nullable(Of Decimal), ByVal Original_USUARIO As String, ByVal Original_PESO_RELATIVO_VENTA_BASE_NORMAL As Global.System.Nullable(Of Decimal), ByVal Original_PESO_RELATIVO_VENTA_GIRA_NORMAL As Global.System.Nullable(Of Decimal), ByVal Original_PESO_RELATIVO_RXoMDO_NORMAL As Global.System.Nullable(Of Decimal)) As Integer
            Return Me.Update(Original_ANIO, Original_MES, Original_COD_COLAB, Original_COD_PRODUCTO, PESO_RELATIVO_VENTA_BASE, PESO_RELATIVO_VENTA_GIRA, PESO_RELATIVO_AUDITORIA_RX, PESO_RELATIVO_AUDITORIA_MDO, USUARIO, PESO_RELATIVO_VENTA_BASE_NORMAL, PESO_RELATIVO_VENTA_GIRA_NORMAL, PESO_RELATIVO_RXoMDO_NORMAL, Original_ANIO, Original_MES, Original_COD_COLAB, Original_COD_PRODUCTO, Original_PESO_RELATIVO_VENTA_BASE, Original_PESO_RELATIVO_VENTA_GIRA, Original_PESO_RELATIVO_AUDITORIA_RX, Original_PESO_RELATIVO_AUDITORIA_MDO, Original_USUARIO, Original_PESO_RELATIVO_VENTA_BASE_NORMAL, Original_PESO_RELATIVO_VENTA_GIRA_NORMAL, Original_PESO_RELATIVO_RXoMDO_NORMAL)
        End Function
    End Class
    
End Namespace
