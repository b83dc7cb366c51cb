Option Strict Off
Option Explicit On

Namespace DS_t_pesoproductos_modacrTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class T_PESO_PRODUCTOS_MODACRTableAdapter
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
            tableMapping.DataSetTable = "T_PESO_PRODUCTOS_MODACR"
            tableMapping.ColumnMappings.Add("cod_versionpagos", "cod_versionpagos")
            tableMapping.ColumnMappings.Add("cod_tablapagos", "cod_tablapagos")
            tableMapping.ColumnMappings.Add("baseFijaIncentivos", "baseFijaIncentivos")
            tableMapping.ColumnMappings.Add("pesoPorcentual_Ventas", "pesoPorcentual_Ventas")
            tableMapping.ColumnMappings.Add("pesoPorcentual_RX", "pesoPorcentual_RX")
            tableMapping.ColumnMappings.Add("pesoPorcentual_MDO", "pesoPorcentual_MDO")
            tableMapping.ColumnMappings.Add("SubPesoPorcentualSede_Ventas", "SubPesoPorcentualSede_Ventas")
            tableMapping.ColumnMappings.Add("SubPesoPorcentualGira_Ventas", "SubPesoPorcentualGira_Ventas")
            tableMapping.ColumnMappings.Add("SubPesoPorcentualConsueloSede_Ventas", "SubPesoPorcentualConsueloSede_Ventas")
            tableMapping.ColumnMappings.Add("SubPesoPorcentualConsueloGira_Ventas", "SubPesoPorcentualConsueloGira_Ventas")
            tableMapping.ColumnMappings.Add("fechaTransaccion", "fechaTransaccion")
            tableMapping.ColumnMappings.Add("SubPesoPorcentualConsueloRX", "SubPesoPorcentualConsueloRX")
            tableMapping.ColumnMappings.Add("SubPesoPorcentualConsueloMDO", "SubPesoPorcentualConsueloMDO")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [incentivosModAcr].[T_PESO_PRODUCTOS_MODACR] WHERE (([cod_versionpag"& _ 
                "os] = @Original_cod_versionpagos) AND ([cod_tablapagos] = @Original_cod_tablapag"& _ 
                "os) AND ((@IsNull_baseFijaIncentivos = 1 AND [baseFijaIncentivos] IS NULL) OR (["& _ 
                "baseFijaIncentivos] = @Original_baseFijaIncentivos)) AND ((@IsNull_pesoPorcentua"& _ 
                "l_Ventas = 1 AND [pesoPorcentual_Ventas] IS NULL) OR ([pesoPorcentual_Ventas] = "& _ 
                "@Original_pesoPorcentual_Ventas)) AND ((@IsNull_pesoPorcentual_RX = 1 AND [pesoP"& _ 
                "orcentual_RX] IS NULL) OR ([pesoPorcentual_RX] = @Original_pesoPorcentual_RX)) A"& _ 
                "ND ((@IsNull_pesoPorcentual_MDO = 1 AND [pesoPorcentual_MDO] IS NULL) OR ([pesoP"& _ 
                "orcentual_MDO] = @Original_pesoPorcentual_MDO)) AND ([SubPesoPorcentualSede_Vent"& _ 
                "as] = @Original_SubPesoPorcentualSede_Ventas) AND ([SubPesoPorcentualGira_Ventas"& _ 
                "] = @Original_SubPesoPorcentualGira_Ventas) AND ((@IsNull_SubPesoPorcentualConsu"& _ 
                "eloSede_Ventas = 1 AND [SubPesoPorcentualConsueloSede_Ventas] IS NULL) OR ([SubP"& _ 
                "esoPorcentualConsueloSede_Ventas] = @Original_SubPesoPorcentualConsueloSede_Vent"& _ 
                "as)) AND ((@IsNull_SubPesoPorcentualConsueloGira_Ventas = 1 AND [SubPesoPorcentua"& _ 
                "lConsueloGira_Ventas] IS NULL) OR ([SubPesoPorcentualConsueloGira_Ventas] = @Orig"& _ 
                "inal_SubPesoPorcentualConsueloGira_Ventas)) AND ((@IsNull_SubPesoPorcentualConsu"& _ 
                "eloRX = 1 AND [SubPesoPorcentualConsueloRX] IS NULL) OR ([SubPesoPorcentualConsu"& _ 
                "eloRX] = @Original_SubPesoPorcentualConsueloRX)) AND ((@IsNull_SubPesoPorcentualC"& _ 
                "onsueloMDO = 1 AND [SubPesoPorcentualConsueloMDO] IS NULL) OR ([SubPesoPorcentua"& _ 
                "lConsueloMDO] = @Original_SubPesoPorcentualConsueloMDO)) AND ((@IsNull_fechaTran"& _ 
                "saccion = 1 AND [fechaTransaccion] IS NULL) OR ([fechaTransaccion] = @Original_f"& _ 
                "echaTransaccion)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_cod_versionpagos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_versionpagos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_cod_tablapagos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_tablapagos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_baseFijaIncentivos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "baseFijaIncentivos", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_baseFijaIncentivos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 10, "baseFijaIncentivos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pesoPorcentual_Ventas", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pesoPorcentual_Ventas", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pesoPorcentual_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "pesoPorcentual_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pesoPorcentual_RX", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pesoPorcentual_RX", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pesoPorcentual_RX", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "pesoPorcentual_RX", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pesoPorcentual_MDO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pesoPorcentual_MDO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pesoPorcentual_MDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "pesoPorcentual_MDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubPesoPorcentualSede_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "SubPesoPorcentualSede_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubPesoPorcentualGira_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "SubPesoPorcentualGira_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SubPesoPorcentualConsueloSede_Ventas", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubPesoPorcentualConsueloSede_Ventas", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubPesoPorcentualConsueloSede_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "SubPesoPorcentualConsueloSede_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SubPesoPorcentualConsueloGira_Ventas", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubPesoPorcentualConsueloGira_Ventas", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubPesoPorcentualConsueloGira_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "SubPesoPorcentualConsueloGira_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SubPesoPorcentualConsueloRX", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubPesoPorcentualConsueloRX", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubPesoPorcentualConsueloRX", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "SubPesoPorcentualConsueloRX", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SubPesoPorcentualConsueloMDO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubPesoPorcentualConsueloMDO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubPesoPorcentualConsueloMDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "SubPesoPorcentualConsueloMDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fechaTransaccion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaTransaccion", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fechaTransaccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaTransaccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [incentivosModAcr].[T_PESO_PRODUCTOS_MODACR] ([cod_versionpagos], [co"& _ 
                "d_tablapagos], [baseFijaIncentivos], [pesoPorcentual_Ventas], [pesoPorcentual_RX"& _ 
                "], [pesoPorcentual_MDO], [SubPesoPorcentualSede_Ventas], [SubPesoPorcentualGira_"& _ 
                "Ventas], [SubPesoPorcentualConsueloSede_Ventas], [SubPesoPorcentualConsueloGira"& _ 
                "_Ventas], [SubPesoPorcentualConsueloRX], [SubPesoPorcentualConsueloMDO], [fechaT"& _ 
                "ransaccion]) VALUES (@cod_versionpagos, @cod_tablapagos, @baseFijaIncentivos, @p"& _ 
                "esoPorcentual_Ventas, @pesoPorcentual_RX, @pesoPorcentual_MDO, @SubPesoPorcentua"& _ 
                "lSede_Ventas, @SubPesoPorcentualGira_Ventas, @SubPesoPorcentualConsueloSede_Vent"& _ 
                "as, @SubPesoPorcentualConsueloGira_Ventas, @SubPesoPorcentualConsueloRX, @SubPes"& _ 
                "oPorcentualConsueloMDO, @fechaTransaccion);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT cod_versionpag"& _ 
                "os, cod_tablapagos, baseFijaIncentivos, pesoPorcentual_Ventas, pesoPorcentual_RX"& _ 
                ", pesoPorcentual_MDO, SubPesoPorcentualSede_Ventas, SubPesoPorcentualGira_Ventas"& _ 
                ", SubPesoPorcentualConsueloSede_Ventas, SubPesoPorcentualConsueloGira_Ventas, Su"& _ 
                "bPesoPorcentualConsueloRX, SubPesoPorcentualConsueloMDO, fechaTransaccion FROM "& _ 
                "incentivosModAcr.T_PESO_PRODUCTOS_MODACR WHERE (cod_tablapagos = @cod_tablapagos"& _ 
                ") AND (cod_versionpagos = @cod_versionpagos)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cod_versionpagos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_versionpagos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cod_tablapagos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_tablapagos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@baseFijaIncentivos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 10, "baseFijaIncentivos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pesoPorcentual_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "pesoPorcentual_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pesoPorcentual_RX", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "pesoPorcentual_RX", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pesoPorcentual_MDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "pesoPorcentual_MDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubPesoPorcentualSede_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "SubPesoPorcentualSede_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubPesoPorcentualGira_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "SubPesoPorcentualGira_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubPesoPorcentualConsueloSede_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "SubPesoPorcentualConsueloSede_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubPesoPorcentualConsueloGira_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "SubPesoPorcentualConsueloGira_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubPesoPorcentualConsueloRX", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "SubPesoPorcentualConsueloRX", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubPesoPorcentualConsueloMDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "SubPesoPorcentualConsueloMDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fechaTransaccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaTransaccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [incentivosModAcr].[T_PESO_PRODUCTOS_MODACR] SET [cod_versionpagos] = @cod"& _ 
                "_versionpagos, [cod_tablapagos] = @cod_tablapagos, [baseFijaIncentivos] = @baseF"& _ 
                "ijaIncentivos, [pesoPorcentual_Ventas] = @pesoPorcentual_Ventas, [pesoPorcentual"& _ 
                "_RX] = @pesoPorcentual_RX, [pesoPorcentual_MDO] = @pesoPorcentual_MDO, [SubPesoP"& _ 
                "orcentualSede_Ventas] = @SubPesoPorcentualSede_Ventas, [SubPesoPorcentualGira_Ve"& _ 
                "ntas] = @SubPesoPorcentualGira_Ventas, [SubPesoPorcentualConsueloSede_Ventas] = "& _ 
                "@SubPesoPorcentualConsueloSede_Ventas, [SubPesoPorcentualConsueloGira_Ventas] = "& _ 
                "@SubPesoPorcentualConsueloGira_Ventas, [SubPesoPorcentualConsueloRX] = @SubPesoP"& _ 
                "orcentualConsueloRX, [SubPesoPorcentualConsueloMDO] = @SubPesoPorcentualConsuelo"& _ 
                "MDO, [fechaTransaccion] = @fechaTransaccion WHERE (([cod_versionpagos] = @Origin"& _ 
                "al_cod_versionpagos) AND ([cod_tablapagos] = @Original_cod_tablapagos) AND ((@Is"& _ 
                "Null_baseFijaIncentivos = 1 AND [baseFijaIncentivos] IS NULL) OR ([baseFijaIncen"& _ 
                "tivos] = @Original_baseFijaIncentivos)) AND ((@IsNull_pesoPorcentual_Ventas = 1 "& _ 
                "AND [pesoPorcentual_Ventas] IS NULL) OR ([pesoPorcentual_Ventas] = @Original_peso"& _ 
                "Porcentual_Ventas)) AND ((@IsNull_pesoPorcentual_RX = 1 AND [pesoPorcentual_RX] "& _ 
                "IS NULL) OR ([pesoPorcentual_RX] = @Original_pesoPorcentual_RX)) AND ((@IsNull_p"& _ 
                "esoPorcentual_MDO = 1 AND [pesoPorcentual_MDO] IS NULL) OR ([pesoPorcentual_MDO]"& _ 
                " = @Original_pesoPorcentual_MDO)) AND ([SubPesoPorcentualSede_Ventas] = @Origina"& _ 
                "l_SubPesoPorcentualSede_Ventas) AND ([SubPesoPorcentualGira_Ventas] = @Original_"& _ 
                "SubPesoPorcentualGira_Ventas) AND ((@IsNull_SubPesoPorcentualConsueloSede_Ventas"& _ 
                " = 1 AND [SubPesoPorcentualConsueloSede_Ventas] IS NULL) OR ([SubPesoPorcentualC"& _ 
                "onsueloSede_Ventas] = @Original_SubPesoPorcentualConsueloSede_Ventas)) AND ((@Is"& _ 
                "Null_SubPesoPorcentualConsueloGira_Ventas = 1 AND [SubPesoPorcentualConsueloGira"& _ 
                "_Ventas] IS NULL) OR ([SubPesoPorcentualConsueloGira_Ventas] = @Original_SubPeso"& _ 
                "PorcentualConsueloGira_Ventas)) AND ((@IsNull_SubPesoPorcentualConsueloRX = 1 AN"& _ 
                "D [SubPesoPorcentualConsueloRX] IS NULL) OR ([SubPesoPorcentualConsueloRX] = @Or"& _ 
                "iginal_SubPesoPorcentualConsueloRX)) AND ((@IsNull_SubPesoPorcentualConsueloMDO "& _ 
                "= 1 AND [SubPesoPorcentualConsueloMDO] IS NULL) OR ([SubPesoPorcentualConsueloMD"& _ 
                "O] = @Original_SubPesoPorcentualConsueloMDO)) AND ((@IsNull_fechaTransaccion = 1"& _ 
                " AND [fechaTransaccion] IS NULL) OR ([fechaTransaccion] = @Original_fechaTransac"& _ 
                "cion)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT cod_versionpagos, cod_tablapagos, baseFijaInce"& _ 
                "ntivos, pesoPorcentual_Ventas, pesoPorcentual_RX, pesoPorcentual_MDO, SubPesoPor"& _ 
                "centualSede_Ventas, SubPesoPorcentualGira_Ventas, SubPesoPorcentualConsueloSede_"& _ 
                "Ventas, SubPesoPorcentualConsueloGira_Ventas, SubPesoPorcentualConsueloRX, SubPe"& _ 
                "soPorcentualConsueloMDO, fechaTransaccion FROM incentivosModAcr.T_PESO_PRODUCTOS"& _ 
                "_MODACR WHERE (cod_tablapagos = @cod_tablapagos) AND (cod_versionpagos = @cod_ve"& _ 
                "rsionpagos)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cod_versionpagos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_versionpagos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cod_tablapagos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_tablapagos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@baseFijaIncentivos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 10, "baseFijaIncentivos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pesoPorcentual_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "pesoPorcentual_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pesoPorcentual_RX", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "pesoPorcentual_RX", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pesoPorcentual_MDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "pesoPorcentual_MDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubPesoPorcentualSede_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "SubPesoPorcentualSede_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubPesoPorcentualGira_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "SubPesoPorcentualGira_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubPesoPorcentualConsueloSede_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "SubPesoPorcentualConsueloSede_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubPesoPorcentualConsueloGira_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "SubPesoPorcentualConsueloGira_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubPesoPorcentualConsueloRX", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "SubPesoPorcentualConsueloRX", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubPesoPorcentualConsueloMDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "SubPesoPorcentualConsueloMDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fechaTransaccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaTransaccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_cod_versionpagos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_versionpagos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_cod_tablapagos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_tablapagos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_baseFijaIncentivos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "baseFijaIncentivos", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_baseFijaIncentivos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 10, "baseFijaIncentivos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pesoPorcentual_Ventas", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pesoPorcentual_Ventas", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pesoPorcentual_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "pesoPorcentual_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pesoPorcentual_RX", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pesoPorcentual_RX", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pesoPorcentual_RX", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "pesoPorcentual_RX", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pesoPorcentual_MDO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pesoPorcentual_MDO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pesoPorcentual_MDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "pesoPorcentual_MDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubPesoPorcentualSede_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "SubPesoPorcentualSede_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubPesoPorcentualGira_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "SubPesoPorcentualGira_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SubPesoPorcentualConsueloSede_Ventas", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubPesoPorcentualConsueloSede_Ventas", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubPesoPorcentualConsueloSede_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "SubPesoPorcentualConsueloSede_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SubPesoPorcentualConsueloGira_Ventas", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubPesoPorcentualConsueloGira_Ventas", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubPesoPorcentualConsueloGira_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "SubPesoPorcentualConsueloGira_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SubPesoPorcentualConsueloRX", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubPesoPorcentualConsueloRX", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubPesoPorcentualConsueloRX", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "SubPesoPorcentualConsueloRX", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SubPesoPorcentualConsueloMDO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubPesoPorcentualConsueloMDO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubPesoPorcentualConsueloMDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 20, 17, "SubPesoPorcentualConsueloMDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fechaTransaccion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaTransaccion", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fechaTransaccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaTransaccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT cod_versionpagos, cod_tablapagos, baseFijaIncentivos, pesoPorcentual_Ventas"& _ 
                ", pesoPorcentual_RX, pesoPorcentual_MDO, SubPesoPorcentualSede_Ventas, SubPesoPo"& _ 
                "rcentualGira_Ventas, SubPesoPorcentualConsueloSede_Ventas, SubPesoPorcentualCons"& _ 
                "ueloGira_Ventas, SubPesoPorcentualConsueloRX, SubPesoPorcentualConsueloMDO, fech"& _ 
                "aTransaccion FROM incentivosModAcr.T_PESO_PRODUCTOS_MODACR"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DS_t_pesoproductos_modacr.T_PESO_PRODUCTOS_MODACRDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DS_t_pesoproductos_modacr.T_PESO_PRODUCTOS_MODACRDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DS_t_pesoproductos_modacr.T_PESO_PRODUCTOS_MODACRDataTable = New DS_t_pesoproductos_modacr.T_PESO_PRODUCTOS_MODACRDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DS_t_pesoproductos_modacr.T_PESO_PRODUCTOS_MODACRDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DS_t_pesoproductos_modacr) As Integer
            Return Me.Adapter.Update(dataSet, "T_PESO_PRODUCTOS_MODACR")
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
        Public Overloads Overridable Function Delete(ByVal Original_cod_versionpagos As Integer, ByVal Original_cod_tablapagos As Integer, ByVal Original_baseFijaIncentivos As Global.System.Nullable(Of Decimal), ByVal Original_pesoPorcentual_Ventas As Global.System.Nullable(Of Decimal), ByVal Original_pesoPorcentual_RX As Global.System.Nullable(Of Decimal), ByVal Original_pesoPorcentual_MDO As Global.System.Nullable(Of Decimal), ByVal Original_SubPesoPorcentualSede_Ventas As Decimal, ByVal Original_SubPesoPorcentualGira_Ventas As Decimal, ByVal Original_SubPesoPorcentualConsueloSede_Ventas As Global.System.Nullable(Of Decimal), ByVal Original_SubPesoPorcentualConsueloGira_Ventas As Global.System.Nullable(Of Decimal), ByVal Original_SubPesoPorcentualConsueloRX As Global.System.Nullable(Of Decimal), ByVal Original_SubPesoPorcentualConsueloMDO As Global.System.Nullable(Of Decimal), ByVal Original_fechaTransaccion As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_cod_versionpagos,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_cod_tablapagos,Integer)
            If (Original_baseFijaIncentivos.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_baseFijaIncentivos.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Original_pesoPorcentual_Ventas.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_pesoPorcentual_Ventas.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Original_pesoPorcentual_RX.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_pesoPorcentual_RX.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Original_pesoPorcentual_MDO.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_pesoPorcentual_MDO.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_SubPesoPorcentualSede_Ventas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_SubPesoPorcentualGira_Ventas,Decimal)
            If (Original_SubPesoPorcentualConsueloSede_Ventas.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_SubPesoPorcentualConsueloSede_Ventas.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Original_SubPesoPorcentualConsueloGira_Ventas.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_SubPesoPorcentualConsueloGira_Ventas.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Original_SubPesoPorcentualConsueloRX.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_SubPesoPorcentualConsueloRX.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Original_SubPesoPorcentualConsueloMDO.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_SubPesoPorcentualConsueloMDO.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Original_fechaTransaccion.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_fechaTransaccion.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Insert(ByVal cod_versionpagos As Integer, ByVal cod_tablapagos As Integer, ByVal baseFijaIncentivos As Global.System.Nullable(Of Decimal), ByVal pesoPorcentual_Ventas As Global.System.Nullable(Of Decimal), ByVal pesoPorcentual_RX As Global.System.Nullable(Of Decimal), ByVal pesoPorcentual_MDO As Global.System.Nullable(Of Decimal), ByVal SubPesoPorcentualSede_Ventas As Decimal, ByVal SubPesoPorcentualGira_Ventas As Decimal, ByVal SubPesoPorcentualConsueloSede_Ventas As Global.System.Nullable(Of Decimal), ByVal SubPesoPorcentualConsueloGira_Ventas As Global.System.Nullable(Of Decimal), ByVal SubPesoPorcentualConsueloRX As Global.System.Nullable(Of Decimal), ByVal SubPesoPorcentualConsueloMDO As Global.System.Nullable(Of Decimal), ByVal fechaTransaccion As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(cod_versionpagos,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(cod_tablapagos,Integer)
            If (baseFijaIncentivos.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(baseFijaIncentivos.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (pesoPorcentual_Ventas.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(pesoPorcentual_Ventas.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (pesoPorcentual_RX.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(pesoPorcentual_RX.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (pesoPorcentual_MDO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(pesoPorcentual_MDO.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(SubPesoPorcentualSede_Ventas,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(SubPesoPorcentualGira_Ventas,Decimal)
            If (SubPesoPorcentualConsueloSede_Ventas.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(SubPesoPorcentualConsueloSede_Ventas.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (SubPesoPorcentualConsueloGira_Ventas.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(SubPesoPorcentualConsueloGira_Ventas.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (SubPesoPorcentualConsueloRX.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(SubPesoPorcentualConsueloRX.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (SubPesoPorcentualConsueloMDO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(SubPesoPorcentualConsueloMDO.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (fechaTransaccion.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(fechaTransaccion.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal cod_versionpagos As Integer, ByVal cod_tablapagos As Integer, ByVal baseFijaIncentivos As Global.System.Nullable(Of Decimal), ByVal pesoPorcentual_Ventas As Global.System.Nullable(Of Decimal), ByVal pesoPorcentual_RX As Global.System.Nullable(Of Decimal), ByVal pesoPorcentual_MDO As Global.System.Nullable(Of Decimal), ByVal SubPesoPorcentualSede_Ventas As Decimal, ByVal SubPesoPorcentualGira_Ventas As Decimal, ByVal SubPesoPorcentualConsueloSede_Ventas As Global.System.Nullable(Of Decimal), ByVal SubPesoPorcentualConsueloGira_Ventas As Global.System.Nullable(Of Decimal), ByVal SubPesoPorcentualConsueloRX As Global.System.Nullable(Of Decimal), ByVal SubPesoPorcentualConsueloMDO As Global.System.Nullable(Of Decimal), ByVal fechaTransaccion As Global.System.Nullable(Of Date), ByVal Original_cod_versionpagos As Integer, ByVal Original_cod_tablapagos As Integer, ByVal Original_baseFijaIncentivos As Global.System.Nullable(Of Decimal), ByVal Original_pesoPorcentual_Ventas As Global.System.Nullable(Of Decimal), ByVal Original_pesoPorcentual_RX As Global.System.Nullable(Of Decimal), ByVal Original_pesoPorcentual_MDO As Global.System.Nullable(Of Decimal), ByVal Original_SubPesoPorcentualSede_Ventas As Decimal, ByVal Original_SubPesoPorcentualGira_Ventas As Decimal, ByVal Original_SubPesoPorcentualConsueloSede_Ventas As Global.System.Nullable(Of Decimal), ByVal Original_SubPesoPorcentualConsueloGira_Ventas As Global.System.Nullable(Of Decimal), ByVal Original_SubPesoPorcentualConsueloRX As Global.System.Nullable(Of Decimal), ByVal Original_SubPesoPorcentualConsueloMDO As Global.System.Nullable(Of Decimal), ByVal Original_fechaTransaccion As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(cod_versionpagos,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(cod_tablapagos,Integer)
            If (baseFijaIncentivos.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(baseFijaIncentivos.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (pesoPorcentual_Ventas.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(pesoPorcentual_Ventas.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (pesoPorcentual_RX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(pesoPorcentual_RX.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (pesoPorcentual_MDO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(pesoPorcentual_MDO.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(SubPesoPorcentualSede_Ventas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(SubPesoPorcentualGira_Ventas,Decimal)
            If (SubPesoPorcentualConsueloSede_Ventas.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(SubPesoPorcentualConsueloSede_Ventas.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (SubPesoPorcentualConsueloGira_Ventas.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(SubPesoPorcentualConsueloGira_Ventas.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (SubPesoPorcentualConsueloRX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(SubPesoPorcentualConsueloRX.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (SubPesoPorcentualConsueloMDO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(SubPesoPorcentualConsueloMDO.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (fechaTransaccion.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(fechaTransaccion.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_cod_versionpagos,Integer)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_cod_tablapagos,Integer)
            If (Original_baseFijaIncentivos.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_baseFijaIncentivos.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_pesoPorcentual_Ventas.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_pesoPorcentual_Ventas.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Original_pesoPorcentual_RX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_pesoPorcentual_RX.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Original_pesoPorcentual_MDO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_pesoPorcentual_MDO.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_SubPesoPorcentualSede_Ventas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_SubPesoPorcentualGira_Ventas,Decimal)
            If (Original_SubPesoPorcentualConsueloSede_Ventas.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_SubPesoPorcentualConsueloSede_Ventas.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Original_SubPesoPorcentualConsueloGira_Ventas.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_SubPesoPorcentualConsueloGira_Ventas.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Original_SubPesoPorcentualConsueloRX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_SubPesoPorcentualConsueloRX.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Original_SubPesoPorcentualConsueloMDO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_SubPesoPorcentualConsueloMDO.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Original_fechaTransaccion.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_fechaTransaccion.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal baseFijaIncentivos As Global.System.Nullable(Of Decimal), ByVal pesoPorcentual_Ventas As Global.System.Nullable(Of Decimal), ByVal pesoPorcentual_RX As Global.System.Nullable(Of Decimal), ByVal pesoPorcentual_MDO As Global.System.Nullable(Of Decimal), ByVal SubPesoPorcentualSede_Ventas As Decimal, ByVal SubPesoPorcentualGira_Ventas As Decimal, ByVal SubPesoPorcentualConsueloSede_Ventas As Global.System.Nullable(Of Decimal), ByVal SubPesoPorcentualConsueloGira_Ventas As Global.System.Nullable(Of Decimal), ByVal SubPesoPorcentualConsueloRX As Global.System.Nullable(Of Decimal), ByVal SubPesoPorcentualConsueloMDO As Global.System.Nullable(Of Decimal), ByVal fechaTransaccion As Global.System.Nullable(Of Date), ByVal Original_cod_versionpagos As Integer, ByVal Original_cod_tablapagos As Integer, ByVal Original_baseFijaIncentivos As Global.System.Nullable(Of Decimal), ByVal Original_pesoPorcentual_Ventas As Global.System.Nullable(Of Decimal), ByVal Original_pesoPorcentual_RX As Global.System.Nullable(Of Decimal), ByVal Original_pesoPorcentual_MDO As Global.System.Nullable(Of Decimal), ByVal Original_SubPesoPorcentualSede_Ventas As Decimal, ByVal Original_SubPesoPorcentualGira_Ventas As Decimal, ByVal Original_SubPesoPorcentualConsueloSede_Ventas As Global.System.Nullable(Of Decimal), ByVal Original_SubPesoPorcentualConsueloGira_Ventas As Global.System.Nullable(Of Decimal), ByVal Original_SubPesoPorcentualConsueloRX As Global.System.Nullable(Of Decimal), ByVal Original_SubPesoPorcentualConsueloMDO As Global.System.Nullable(Of Decimal), ByVal Original_fechaTransaccion As Global.System.Nullable(Of Date)) As Integer
            Return Me.Update(Original_cod_versionpagos, Original_cod_tablapagos, baseFijaIncentivos, pesoPorcentual_Ventas, pesoPorcentual_RX, pesoPorcentual_MDO, SubPesoPorcentualSede_Ventas, SubPesoPorcentualGira_Ventas, SubPesoPorcentualConsueloSede_Ventas, SubPesoPorcentualConsueloGira_Ventas, SubPesoPorcentualConsueloRX, SubPesoPorcentualConsueloMDO, fechaTransaccion, Original_cod_versionpagos, Original_cod_tablapagos, Original_baseFijaIncentivos, Original_pesoPorcentual_Ventas, Original_pesoPorcentual_RX, Original_pesoPorcentual_MDO, Original_SubPesoPorcentualSede_Ventas, Original_SubPesoPorcentualGira_Ventas, Original_SubPesoPorcentualConsueloSede_Ventas, Original_SubPesoPorcentualConsueloGira_Ventas, Original_SubPesoPorcentualConsueloRX, Original_SubPesoPorcentualConsueloMDO, Original_fechaTransaccion)
        End Function
    End Class
    
End Namespace
