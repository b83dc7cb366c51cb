Namespace DS_Colaborador_ADMINTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class T_COLABORADORTableAdapter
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
            tableMapping.DataSetTable = "T_COLABORADOR"
            tableMapping.ColumnMappings.Add("COD_COLAB", "COD_COLAB")
            tableMapping.ColumnMappings.Add("COD_TIPO", "COD_TIPO")
            tableMapping.ColumnMappings.Add("T_C_COD_COLAB", "T_C_COD_COLAB")
            tableMapping.ColumnMappings.Add("CODIGO", "CODIGO")
            tableMapping.ColumnMappings.Add("NOMBRE", "NOMBRE")
            tableMapping.ColumnMappings.Add("APLICAINCENTIVOS_VTAROT", "APLICAINCENTIVOS_VTAROT")
            tableMapping.ColumnMappings.Add("APLICAINCENTIVOS_HOSPI", "APLICAINCENTIVOS_HOSPI")
            tableMapping.ColumnMappings.Add("APLICAINCENTIVOS_DDD", "APLICAINCENTIVOS_DDD")
            tableMapping.ColumnMappings.Add("APLICAINCENTIVOS_RX", "APLICAINCENTIVOS_RX")
            tableMapping.ColumnMappings.Add("COD_FUNCION", "COD_FUNCION")
            tableMapping.ColumnMappings.Add("COD_FUNCION_ALTERNA", "COD_FUNCION_ALTERNA")
            tableMapping.ColumnMappings.Add("ESTADO", "ESTADO")
            tableMapping.ColumnMappings.Add("USUARIO", "USUARIO")
            tableMapping.ColumnMappings.Add("DISTRITO_SUPERVISOR", "DISTRITO_SUPERVISOR")
            tableMapping.ColumnMappings.Add("cod_tablapagos", "cod_tablapagos")
            tableMapping.ColumnMappings.Add("foto", "foto")
            tableMapping.ColumnMappings.Add("fecha_ingreso", "fecha_ingreso")
            tableMapping.ColumnMappings.Add("fecha_egreso", "fecha_egreso")
            tableMapping.ColumnMappings.Add("fecha_nacimiento", "fecha_nacimiento")
            tableMapping.ColumnMappings.Add("fechacreacion", "fechacreacion")
            tableMapping.ColumnMappings.Add("email", "email")
            tableMapping.ColumnMappings.Add("genero", "genero")
            tableMapping.ColumnMappings.Add("COD_EMPRESA", "COD_EMPRESA")
            tableMapping.ColumnMappings.Add("MODALIDAD_CUOTA_VISITAS", "MODALIDAD_CUOTA_VISITAS")
            tableMapping.ColumnMappings.Add("VISITAS_PREVISTAS_DIARIAS_MEDICOS", "VISITAS_PREVISTAS_DIARIAS_MEDICOS")
            tableMapping.ColumnMappings.Add("VISITAS_PREVISTAS_MENSUALES_MEDICOS", "VISITAS_PREVISTAS_MENSUALES_MEDICOS")
            tableMapping.ColumnMappings.Add("VISITAS_PREVISTAS_DIARIAS_CLIENTES", "VISITAS_PREVISTAS_DIARIAS_CLIENTES")
            tableMapping.ColumnMappings.Add("VISITAS_PREVISTAS_MENSUALES_CLIENTES", "VISITAS_PREVISTAS_MENSUALES_CLIENTES")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [T_COLABORADOR] WHERE (([COD_COLAB] = @Original_COD_COLAB) AND ((@IsN"& _ 
                "ull_COD_TIPO = 1 AND [COD_TIPO] IS NULL) OR ([COD_TIPO] = @Original_COD_TIPO)) A"& _ 
                "ND ((@IsNull_T_C_COD_COLAB = 1 AND [T_C_COD_COLAB] IS NULL) OR ([T_C_COD_COLAB]"& _ 
                " = @Original_T_C_COD_COLAB)) AND ((@IsNull_CODIGO = 1 AND [CODIGO] IS NULL) OR ("& _ 
                "[CODIGO] = @Original_CODIGO)) AND ((@IsNull_NOMBRE = 1 AND [NOMBRE] IS NULL) OR "& _ 
                "([NOMBRE] = @Original_NOMBRE)) AND ((@IsNull_APLICAINCENTIVOS_VTAROT = 1 AND [AP"& _ 
                "LICAINCENTIVOS_VTAROT] IS NULL) OR ([APLICAINCENTIVOS_VTAROT] = @Original_APLICA"& _ 
                "INCENTIVOS_VTAROT)) AND ((@IsNull_APLICAINCENTIVOS_HOSPI = 1 AND [APLICAINCENTIV"& _ 
                "OS_HOSPI] IS NULL) OR ([APLICAINCENTIVOS_HOSPI] = @Original_APLICAINCENTIVOS_HOS"& _ 
                "PI)) AND ((@IsNull_APLICAINCENTIVOS_DDD = 1 AND [APLICAINCENTIVOS_DDD] IS NULL) "& _ 
                "OR ([APLICAINCENTIVOS_DDD] = @Original_APLICAINCENTIVOS_DDD)) AND ((@IsNull_APLI"& _ 
                "CAINCENTIVOS_RX = 1 AND [APLICAINCENTIVOS_RX] IS NULL) OR ([APLICAINCENTIVOS_RX]"& _ 
                " = @Original_APLICAINCENTIVOS_RX)) AND ((@IsNull_COD_FUNCION = 1 AND [COD_FUNCIO"& _ 
                "N] IS NULL) OR ([COD_FUNCION] = @Original_COD_FUNCION)) AND ((@IsNull_COD_FUNCIO"& _ 
                "N_ALTERNA = 1 AND [COD_FUNCION_ALTERNA] IS NULL) OR ([COD_FUNCION_ALTERNA] = @Or"& _ 
                "iginal_COD_FUNCION_ALTERNA)) AND ((@IsNull_ESTADO = 1 AND [ESTADO] IS NULL) OR ("& _ 
                "[ESTADO] = @Original_ESTADO)) AND ((@IsNull_DISTRITO_SUPERVISOR = 1 AND [DISTRIT"& _ 
                "O_SUPERVISOR] IS NULL) OR ([DISTRITO_SUPERVISOR] = @Original_DISTRITO_SUPERVISOR"& _ 
                ")) AND ((@IsNull_cod_tablapagos = 1 AND [cod_tablapagos] IS NULL) OR ([cod_tabla"& _ 
                "pagos] = @Original_cod_tablapagos)) AND ((@IsNull_fecha_ingreso = 1 AND [fecha_i"& _ 
                "ngreso] IS NULL) OR ([fecha_ingreso] = @Original_fecha_ingreso)) AND ((@IsNull_f"& _ 
                "echa_egreso = 1 AND [fecha_egreso] IS NULL) OR ([fecha_egreso] = @Original_fecha"& _ 
                "_egreso)) AND ((@IsNull_fecha_nacimiento = 1 AND [fecha_nacimiento] IS NULL) OR "& _ 
                "([fecha_nacimiento] = @Original_fecha_nacimiento)) AND ((@IsNull_fechacreacion ="& _ 
                " 1 AND [fechacreacion] IS NULL) OR ([fechacreacion] = @Original_fechacreacion)) A"& _ 
                "ND ((@IsNull_email = 1 AND [email] IS NULL) OR ([email] = @Original_email)) AND "& _ 
                "((@IsNull_COD_EMPRESA = 1 AND [COD_EMPRESA] IS NULL) OR ([COD_EMPRESA] = @Origin"& _ 
                "al_COD_EMPRESA)) AND ((@IsNull_genero = 1 AND [genero] IS NULL) OR ([genero] = @O"& _ 
                "riginal_genero)) AND ((@IsNull_USUARIO = 1 AND [USUARIO] IS NULL) OR ([USUARIO] "& _ 
                "= @Original_USUARIO)) AND ((@IsNull_MODALIDAD_CUOTA_VISITAS = 1 AND [MODALIDAD_C"& _ 
                "UOTA_VISITAS] IS NULL) OR ([MODALIDAD_CUOTA_VISITAS] = @Original_MODALIDAD_CUOTA"& _ 
                "_VISITAS)) AND ((@IsNull_VISITAS_PREVISTAS_DIARIAS_MEDICOS = 1 AND [VISITAS_PREV"& _ 
                "ISTAS_DIARIAS_MEDICOS] IS NULL) OR ([VISITAS_PREVISTAS_DIARIAS_MEDICOS] = @Origi"& _ 
                "nal_VISITAS_PREVISTAS_DIARIAS_MEDICOS)) AND ((@IsNull_VISITAS_PREVISTAS_MENSUALE"& _ 
                "S_MEDICOS = 1 AND [VISITAS_PREVISTAS_MENSUALES_MEDICOS] IS NULL) OR ([VISITAS_PR"& _ 
                "EVISTAS_MENSUALES_MEDICOS] = @Original_VISITAS_PREVISTAS_MENSUALES_MEDICOS)) AND"& _ 
                " ((@IsNull_VISITAS_PREVISTAS_DIARIAS_CLIENTES = 1 AND [VISITAS_PREVISTAS_DIARIAS"& _ 
                "_CLIENTES] IS NULL) OR ([VISITAS_PREVISTAS_DIARIAS_CLIENTES] = @Original_VISITAS"& _ 
                "_PREVISTAS_DIARIAS_CLIENTES)) AND ((@IsNull_VISITAS_PREVISTAS_MENSUALES_CLIENTES"& _ 
                " = 1 AND [VISITAS_PREVISTAS_MENSUALES_CLIENTES] IS NULL) OR ([VISITAS_PREVISTAS_"& _ 
                "MENSUALES_CLIENTES] = @Original_VISITAS_PREVISTAS_MENSUALES_CLIENTES)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_COLAB", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_COLAB", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_COD_TIPO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_TIPO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_TIPO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_TIPO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_T_C_COD_COLAB", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "T_C_COD_COLAB", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_T_C_COD_COLAB", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "T_C_COD_COLAB", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CODIGO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CODIGO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CODIGO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CODIGO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NOMBRE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NOMBRE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NOMBRE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NOMBRE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_APLICAINCENTIVOS_VTAROT", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APLICAINCENTIVOS_VTAROT", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_APLICAINCENTIVOS_VTAROT", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APLICAINCENTIVOS_VTAROT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_APLICAINCENTIVOS_HOSPI", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APLICAINCENTIVOS_HOSPI", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_APLICAINCENTIVOS_HOSPI", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APLICAINCENTIVOS_HOSPI", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_APLICAINCENTIVOS_DDD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APLICAINCENTIVOS_DDD", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_APLICAINCENTIVOS_DDD", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APLICAINCENTIVOS_DDD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_APLICAINCENTIVOS_RX", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APLICAINCENTIVOS_RX", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_APLICAINCENTIVOS_RX", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APLICAINCENTIVOS_RX", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_COD_FUNCION", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_FUNCION", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_FUNCION", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_FUNCION", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_COD_FUNCION_ALTERNA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_FUNCION_ALTERNA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_FUNCION_ALTERNA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_FUNCION_ALTERNA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ESTADO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ESTADO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ESTADO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ESTADO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DISTRITO_SUPERVISOR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DISTRITO_SUPERVISOR", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DISTRITO_SUPERVISOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DISTRITO_SUPERVISOR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_cod_tablapagos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_tablapagos", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_cod_tablapagos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_tablapagos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fecha_ingreso", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_ingreso", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fecha_ingreso", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_ingreso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fecha_egreso", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_egreso", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fecha_egreso", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_egreso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fecha_nacimiento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_nacimiento", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fecha_nacimiento", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_nacimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fechacreacion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechacreacion", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fechacreacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechacreacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_email", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "email", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_COD_EMPRESA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_EMPRESA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_EMPRESA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_EMPRESA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_genero", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "genero", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_genero", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "genero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_USUARIO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USUARIO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_USUARIO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USUARIO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MODALIDAD_CUOTA_VISITAS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MODALIDAD_CUOTA_VISITAS", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MODALIDAD_CUOTA_VISITAS", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MODALIDAD_CUOTA_VISITAS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_VISITAS_PREVISTAS_DIARIAS_MEDICOS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VISITAS_PREVISTAS_DIARIAS_MEDICOS", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VISITAS_PREVISTAS_DIARIAS_MEDICOS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VISITAS_PREVISTAS_DIARIAS_MEDICOS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_VISITAS_PREVISTAS_MENSUALES_MEDICOS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VISITAS_PREVISTAS_MENSUALES_MEDICOS", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VISITAS_PREVISTAS_MENSUALES_MEDICOS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VISITAS_PREVISTAS_MENSUALES_MEDICOS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_VISITAS_PREVISTAS_DIARIAS_CLIENTES", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VISITAS_PREVISTAS_DIARIAS_CLIENTES", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VISITAS_PREVISTAS_DIARIAS_CLIENTES", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VISITAS_PREVISTAS_DIARIAS_CLIENTES", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_VISITAS_PREVISTAS_MENSUALES_CLIENTES", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VISITAS_PREVISTAS_MENSUALES_CLIENTES", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VISITAS_PREVISTAS_MENSUALES_CLIENTES", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VISITAS_PREVISTAS_MENSUALES_CLIENTES", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [T_COLABORADOR] ([COD_COLAB], [COD_TIPO], [T_C_COD_COLAB], [CODIGO], "& _ 
                "[NOMBRE], [APLICAINCENTIVOS_VTAROT], [APLICAINCENTIVOS_HOSPI], [APLICAINCENTIVOS_"& _ 
                "DDD], [APLICAINCENTIVOS_RX], [COD_FUNCION], [COD_FUNCION_ALTERNA], [ESTADO], [DI"& _ 
                "STRITO_SUPERVISOR], [cod_tablapagos], [foto], [fecha_ingreso], [fecha_egreso], ["& _ 
                "fecha_nacimiento], [fechacreacion], [email], [COD_EMPRESA], [genero], [USUARIO],"& _ 
                " [MODALIDAD_CUOTA_VISITAS], [VISITAS_PREVISTAS_DIARIAS_MEDICOS], [VISITAS_PREVIST"& _ 
                "AS_MENSUALES_MEDICOS], [VISITAS_PREVISTAS_DIARIAS_CLIENTES], [VISITAS_PREVISTAS_"& _ 
                "MENSUALES_CLIENTES]) VALUES (@COD_COLAB, @COD_TIPO, @T_C_COD_COLAB, @CODIGO, @NO"& _ 
                "MBRE, @APLICAINCENTIVOS_VTAROT, @APLICAINCENTIVOS_HOSPI, @APLICAINCENTIVOS_DDD, "& _ 
                "@APLICAINCENTIVOS_RX, @COD_FUNCION, @COD_FUNCION_ALTERNA, @ESTADO, @DISTRITO_SUP"& _ 
                "ERVISOR, @cod_tablapagos, @foto, @fecha_ingreso, @fecha_egreso, @fecha_nacimient"& _ 
                "o, @fechacreacion, @email, @COD_EMPRESA, @genero, @USUARIO, @MODALIDAD_CUOTA_VIS"& _ 
                "ITAS, @VISITAS_PREVISTAS_DIARIAS_MEDICOS, @VISITAS_PREVISTAS_MENSUALES_MEDICOS, "& _ 
                "@VISITAS_PREVISTAS_DIARIAS_CLIENTES, @VISITAS_PREVISTAS_MENSUALES_CLIENTES);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SEL"& _ 
                "ECT COD_COLAB, COD_TIPO, T_C_COD_COLAB, CODIGO, NOMBRE, APLICAINCENTIVOS_VTAROT,"& _ 
                " APLICAINCENTIVOS_HOSPI, APLICAINCENTIVOS_DDD, APLICAINCENTIVOS_RX, COD_FUNCION,"& _ 
                " COD_FUNCION_ALTERNA, ESTADO, DISTRITO_SUPERVISOR, cod_tablapagos, foto, fecha_i"& _ 
                "ngreso, fecha_egreso, fecha_nacimiento, fechacreacion, email, COD_EMPRESA, genero"& _ 
                ", USUARIO, MODALIDAD_CUOTA_VISITAS, VISITAS_PREVISTAS_DIARIAS_MEDICOS, VISITAS_P"& _ 
                "REVISTAS_MENSUALES_MEDICOS, VISITAS_PREVISTAS_DIARIAS_CLIENTES, VISITAS_PREVISTA"& _ 
                "S_MENSUALES_CLIENTES FROM T_COLABORADOR WHERE (COD_COLAB = @COD_COLAB) ORDER BY "& _ 
                "NOMBRE"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_COLAB", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_COLAB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_TIPO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_TIPO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@T_C_COD_COLAB", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "T_C_COD_COLAB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CODIGO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CODIGO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NOMBRE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NOMBRE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@APLICAINCENTIVOS_VTAROT", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APLICAINCENTIVOS_VTAROT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@APLICAINCENTIVOS_HOSPI", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APLICAINCENTIVOS_HOSPI", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@APLICAINCENTIVOS_DDD", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APLICAINCENTIVOS_DDD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@APLICAINCENTIVOS_RX", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APLICAINCENTIVOS_RX", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_FUNCION", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_FUNCION", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_FUNCION_ALTERNA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_FUNCION_ALTERNA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ESTADO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ESTADO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DISTRITO_SUPERVISOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DISTRITO_SUPERVISOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cod_tablapagos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_tablapagos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@foto", Global.System.Data.SqlDbType.Image, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "foto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fecha_ingreso", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_ingreso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fecha_egreso", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_egreso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fecha_nacimiento", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_nacimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fechacreacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechacreacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_EMPRESA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_EMPRESA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@genero", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "genero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@USUARIO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USUARIO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MODALIDAD_CUOTA_VISITAS", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MODALIDAD_CUOTA_VISITAS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VISITAS_PREVISTAS_DIARIAS_MEDICOS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VISITAS_PREVISTAS_DIARIAS_MEDICOS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VISITAS_PREVISTAS_MENSUALES_MEDICOS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VISITAS_PREVISTAS_MENSUALES_MEDICOS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VISITAS_PREVISTAS_DIARIAS_CLIENTES", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VISITAS_PREVISTAS_DIARIAS_CLIENTES", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VISITAS_PREVISTAS_MENSUALES_CLIENTES", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VISITAS_PREVISTAS_MENSUALES_CLIENTES", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [T_COLABORADOR] SET [COD_COLAB] = @COD_COLAB, [COD_TIPO] = @COD_TIPO, [T_C"& _ 
                "_COD_COLAB] = @T_C_COD_COLAB, [CODIGO] = @CODIGO, [NOMBRE] = @NOMBRE, [APLICAINC"& _ 
                "ENTIVOS_VTAROT] = @APLICAINCENTIVOS_VTAROT, [APLICAINCENTIVOS_HOSPI] = @APLICAINC"& _ 
                "ENTIVOS_HOSPI, [APLICAINCENTIVOS_DDD] = @APLICAINCENTIVOS_DDD, [APLICAINCENTIVOS"& _ 
                "_RX] = @APLICAINCENTIVOS_RX, [COD_FUNCION] = @COD_FUNCION, [COD_FUNCION_ALTERNA]"& _ 
                " = @COD_FUNCION_ALTERNA, [ESTADO] = @ESTADO, [DISTRITO_SUPERVISOR] = @DISTRITO_S"& _ 
                "UPERVISOR, [cod_tablapagos] = @cod_tablapagos, [foto] = @foto, [fecha_ingreso] ="& _ 
                " @fecha_ingreso, [fecha_egreso] = @fecha_egreso, [fecha_nacimiento] = @fecha_naci"& _ 
                "miento, [fechacreacion] = @fechacreacion, [email] = @email, [COD_EMPRESA] = @COD"& _ 
                "_EMPRESA, [genero] = @genero, [USUARIO] = @USUARIO, [MODALIDAD_CUOTA_VISITAS] = "& _ 
                "@MODALIDAD_CUOTA_VISITAS, [VISITAS_PREVISTAS_DIARIAS_MEDICOS] = @VISITAS_PREVIST"& _ 
                "AS_DIARIAS_MEDICOS, [VISITAS_PREVISTAS_MENSUALES_MEDICOS] = @VISITAS_PREVISTAS_M"& _ 
                "ENSUALES_MEDICOS, [VISITAS_PREVISTAS_DIARIAS_CLIENTES] = @VISITAS_PREVISTAS_DIARI"& _ 
                "AS_CLIENTES, [VISITAS_PREVISTAS_MENSUALES_CLIENTES] = @VISITAS_PREVISTAS_MENSUALE"& _ 
                "S_CLIENTES WHERE (([COD_COLAB] = @Original_COD_COLAB) AND ((@IsNull_COD_TIPO = "& _ 
                "1 AND [COD_TIPO] IS NULL) OR ([COD_TIPO] = @Original_COD_TIPO)) AND ((@IsNull_T_"& _ 
                "C_COD_COLAB = 1 AND [T_C_COD_COLAB] IS NULL) OR ([T_C_COD_COLAB] = @Original_T_C"& _ 
                "_COD_COLAB)) AND ((@IsNull_CODIGO = 1 AND [CODIGO] IS NULL) OR ([CODIGO] = @Orig"& _ 
                "inal_CODIGO)) AND ((@IsNull_NOMBRE = 1 AND [NOMBRE] IS NULL) OR ([NOMBRE] = @Ori"& _ 
                "ginal_NOMBRE)) AND ((@IsNull_APLICAINCENTIVOS_VTAROT = 1 AND [APLICAINCENTIVOS_V"& _ 
                "TAROT] IS NULL) OR ([APLICAINCENTIVOS_VTAROT] = @Original_APLICAINCENTIVOS_VTARO"& _ 
                "T)) AND ((@IsNull_APLICAINCENTIVOS_HOSPI = 1 AND [APLICAINCENTIVOS_HOSPI] IS NUL"& _ 
                "L) OR ([APLICAINCENTIVOS_HOSPI] = @Original_APLICAINCENTIVOS_HOSPI)) AND ((@IsNu"& _ 
                "ll_APLICAINCENTIVOS_DDD = 1 AND [APLICAINCENTIVOS_DDD] IS NULL) OR ([APLICAINCEN"& _ 
                "TIVOS_DDD] = @Original_APLICAINCENTIVOS_DDD)) AND ((@IsNull_APLICAINCENTIVOS_RX "& _ 
                "= 1 AND [APLICAINCENTIVOS_RX] IS NULL) OR ([APLICAINCENTIVOS_RX] = @Original_APL"& _ 
                "ICAINCENTIVOS_RX)) AND ((@IsNull_COD_FUNCION = 1 AND [COD_FUNCION] IS NULL) OR ("& _ 
                "[COD_FUNCION] = @Original_COD_FUNCION)) AND ((@IsNull_COD_FUNCION_ALTERNA = 1 AN"& _ 
                "D [COD_FUNCION_ALTERNA] IS NULL) OR ([COD_FUNCION_ALTERNA] = @Original_COD_FUNCI"& _ 
                "ON_ALTERNA)) AND ((@IsNull_ESTADO = 1 AND [ESTADO] IS NULL) OR ([ESTADO] = @Orig"& _ 
                "inal_ESTADO)) AND ((@IsNull_DISTRITO_SUPERVISOR = 1 AND [DISTRITO_SUPERVISOR] IS"& _ 
                " NULL) OR ([DISTRITO_SUPERVISOR] = @Original_DISTRITO_SUPERVISOR)) AND ((@IsNull"& _ 
                "_cod_tablapagos = 1 AND [cod_tablapagos] IS NULL) OR ([cod_tablapagos] = @Origin"& _ 
                "al_cod_tablapagos)) AND ((@IsNull_fecha_ingreso = 1 AND [fecha_ingreso] IS NULL)"& _ 
                " OR ([fecha_ingreso] = @Original_fecha_ingreso)) AND ((@IsNull_fecha_egreso = 1 "& _ 
                "AND [fecha_egreso] IS NULL) OR ([fecha_egreso] = @Original_fecha_egreso)) AND ((@"& _ 
                "IsNull_fecha_nacimiento = 1 AND [fecha_nacimiento] IS NULL) OR ([fecha_nacimiento"& _ 
                "] = @Original_fecha_nacimiento)) AND ((@IsNull_fechacreacion = 1 AND [fechacreac"& _ 
                "ion] IS NULL) OR ([fechacreacion] = @Original_fechacreacion)) AND ((@IsNull_emai"& _ 
                "l = 1 AND [email] IS NULL) OR ([email] = @Original_email)) AND ((@IsNull_COD_EMP"& _ 
                "RESA = 1 AND [COD_EMPRESA] IS NULL) OR ([COD_EMPRESA] = @Original_COD_EMPRESA)) "& _ 
                "AND ((@IsNull_genero = 1 AND [genero] IS NULL) OR ([genero] = @Original_genero))"& _ 
                " AND ((@IsNull_USUARIO = 1 AND [USUARIO] IS NULL) OR ([USUARIO] = @Original_USUA"& _ 
                "RIO)) AND ((@IsNull_MODALIDAD_CUOTA_VISITAS = 1 AND [MODALIDAD_CUOTA_VISITAS] IS"& _ 
                " NULL) OR ([MODALIDAD_CUOTA_VISITAS] = @Original_MODALIDAD_CUOTA_VISITAS)) AND ("& _ 
                "(@IsNull_VISITAS_PREVISTAS_DIARIAS_MEDICOS = 1 AND [VISITAS_PREVISTAS_DIARIAS_ME"& _ 
                "DICOS] IS NULL) OR ([VISITAS_PREVISTAS_DIARIAS_MEDICOS] = @Original_VISITAS_PREV"& _ 
                "ISTAS_DIARIAS_MEDICOS)) AND ((@IsNull_VISITAS_PREVISTAS_MENSUALES_MEDICOS = 1 AN"& _ 
                "D [VISITAS_PREVISTAS_MENSUALES_MEDICOS] IS NULL) OR ([VISITAS_PREVISTAS_MENSUALE"& _ 
                "S_MEDICOS] = @Original_VISITAS_PREVISTAS_MENSUALES_MEDICOS)) AND ((@IsNull_VISIT"& _ 
                "AS_PREVISTAS_DIARIAS_CLIENTES = 1 AND [VISITAS_PREVISTAS_DIARIAS_CLIENTES] IS NU"& _ 
                "LL) OR ([VISITAS_PREVISTAS_DIARIAS_CLIENTES] = @Original_VISITAS_PREVISTAS_DIARI"& _ 
                "AS_CLIENTES)) AND ((@IsNull_VISITAS_PREVISTAS_MENSUALES_CLIENTES = 1 AND [VISITA"& _ 
                "S_PREVISTAS_MENSUALES_CLIENTES] IS NULL) OR ([VISITAS_PREVISTAS_MENSUALES_CLIENT"& _ 
                "ES] = @Original_VISITAS_PREVISTAS_MENSUALES_CLIENTES)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT COD"& _ 
                "_COLAB, COD_TIPO, T_C_COD_COLAB, CODIGO, NOMBRE, APLICAINCENTIVOS_VTAROT, APLICA"& _ 
                "INCENTIVOS_HOSPI, APLICAINCENTIVOS_DDD, APLICAINCENTIVOS_RX, COD_FUNCION, COD_FU"& _ 
                "NCION_ALTERNA, ESTADO, DISTRITO_SUPERVISOR, cod_tablapagos, foto, fecha_ingreso,"& _ 
                " fecha_egreso, fecha_nacimiento, fechacreacion, email, COD_EMPRESA, genero, USUAR"& _ 
                "IO, MODALIDAD_CUOTA_VISITAS, VISITAS_PREVISTAS_DIARIAS_MEDICOS, VISITAS_PREVISTAS"& _ 
                "_MENSUALES_MEDICOS, VISITAS_PREVISTAS_DIARIAS_CLIENTES, VISITAS_PREVISTAS_MENSUA"& _ 
                "LES_CLIENTES FROM T_COLABORADOR WHERE (COD_COLAB = @COD_COLAB) ORDER BY NOMBRE"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_COLAB", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_COLAB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_TIPO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_TIPO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@T_C_COD_COLAB", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "T_C_COD_COLAB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CODIGO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CODIGO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NOMBRE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NOMBRE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@APLICAINCENTIVOS_VTAROT", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APLICAINCENTIVOS_VTAROT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@APLICAINCENTIVOS_HOSPI", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APLICAINCENTIVOS_HOSPI", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@APLICAINCENTIVOS_DDD", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APLICAINCENTIVOS_DDD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@APLICAINCENTIVOS_RX", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APLICAINCENTIVOS_RX", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_FUNCION", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_FUNCION", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_FUNCION_ALTERNA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_FUNCION_ALTERNA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ESTADO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ESTADO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DISTRITO_SUPERVISOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DISTRITO_SUPERVISOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cod_tablapagos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_tablapagos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@foto", Global.System.Data.SqlDbType.Image, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "foto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fecha_ingreso", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_ingreso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fecha_egreso", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_egreso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fecha_nacimiento", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_nacimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fechacreacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechacreacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_EMPRESA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_EMPRESA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@genero", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "genero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@USUARIO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USUARIO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MODALIDAD_CUOTA_VISITAS", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MODALIDAD_CUOTA_VISITAS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VISITAS_PREVISTAS_DIARIAS_MEDICOS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VISITAS_PREVISTAS_DIARIAS_MEDICOS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VISITAS_PREVISTAS_MENSUALES_MEDICOS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VISITAS_PREVISTAS_MENSUALES_MEDICOS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VISITAS_PREVISTAS_DIARIAS_CLIENTES", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VISITAS_PREVISTAS_DIARIAS_CLIENTES", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VISITAS_PREVISTAS_MENSUALES_CLIENTES", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VISITAS_PREVISTAS_MENSUALES_CLIENTES", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_COLAB", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_COLAB", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_COD_TIPO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_TIPO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_TIPO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_TIPO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_T_C_COD_COLAB", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "T_C_COD_COLAB", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_T_C_COD_COLAB", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "T_C_COD_COLAB", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CODIGO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CODIGO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CODIGO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CODIGO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NOMBRE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NOMBRE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NOMBRE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NOMBRE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_APLICAINCENTIVOS_VTAROT", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APLICAINCENTIVOS_VTAROT", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_APLICAINCENTIVOS_VTAROT", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APLICAINCENTIVOS_VTAROT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_APLICAINCENTIVOS_HOSPI", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APLICAINCENTIVOS_HOSPI", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_APLICAINCENTIVOS_HOSPI", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APLICAINCENTIVOS_HOSPI", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_APLICAINCENTIVOS_DDD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APLICAINCENTIVOS_DDD", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_APLICAINCENTIVOS_DDD", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APLICAINCENTIVOS_DDD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_APLICAINCENTIVOS_RX", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APLICAINCENTIVOS_RX", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_APLICAINCENTIVOS_RX", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APLICAINCENTIVOS_RX", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_COD_FUNCION", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_FUNCION", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_FUNCION", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_FUNCION", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_COD_FUNCION_ALTERNA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_FUNCION_ALTERNA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_FUNCION_ALTERNA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_FUNCION_ALTERNA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ESTADO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ESTADO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ESTADO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ESTADO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DISTRITO_SUPERVISOR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DISTRITO_SUPERVISOR", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DISTRITO_SUPERVISOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DISTRITO_SUPERVISOR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_cod_tablapagos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_tablapagos", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_cod_tablapagos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_tablapagos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fecha_ingreso", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_ingreso", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fecha_ingreso", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_ingreso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fecha_egreso", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_egreso", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fecha_egreso", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_egreso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fecha_nacimiento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_nacimiento", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fecha_nacimiento", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_nacimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fechacreacion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechacreacion", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fechacreacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechacreacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_email", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "email", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_COD_EMPRESA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_EMPRESA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_EMPRESA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_EMPRESA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_genero", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "genero", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_genero", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "genero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_USUARIO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USUARIO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_USUARIO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USUARIO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MODALIDAD_CUOTA_VISITAS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MODALIDAD_CUOTA_VISITAS", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MODALIDAD_CUOTA_VISITAS", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MODALIDAD_CUOTA_VISITAS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_VISITAS_PREVISTAS_DIARIAS_MEDICOS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VISITAS_PREVISTAS_DIARIAS_MEDICOS", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VISITAS_PREVISTAS_DIARIAS_MEDICOS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VISITAS_PREVISTAS_DIARIAS_MEDICOS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_VISITAS_PREVISTAS_MENSUALES_MEDICOS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VISITAS_PREVISTAS_MENSUALES_MEDICOS", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VISITAS_PREVISTAS_MENSUALES_MEDICOS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VISITAS_PREVISTAS_MENSUALES_MEDICOS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_VISITAS_PREVISTAS_DIARIAS_CLIENTES", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VISITAS_PREVISTAS_DIARIAS_CLIENTES", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VISITAS_PREVISTAS_DIARIAS_CLIENTES", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VISITAS_PREVISTAS_DIARIAS_CLIENTES", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_VISITAS_PREVISTAS_MENSUALES_CLIENTES", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VISITAS_PREVISTAS_MENSUALES_CLIENTES", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VISITAS_PREVISTAS_MENSUALES_CLIENTES", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VISITAS_PREVISTAS_MENSUALES_CLIENTES", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        COD_COLAB, COD_TIPO, T_C_COD_COLAB, CODIGO, NOMBRE, APLICAINCENTIVO"& _ 
                "S_VTAROT, APLICAINCENTIVOS_HOSPI, APLICAINCENTIVOS_DDD, APLICAINCENTIVOS_RX, CO"& _ 
                "D_FUNCION, COD_FUNCION_ALTERNA, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         ESTADO, DISTRITO_SUPERVISOR"& _ 
                ", cod_tablapagos, foto, fecha_ingreso, fecha_egreso, fecha_nacimiento, fechacrea"& _ 
                "cion, email, COD_EMPRESA, genero, USUARIO, MODALIDAD_CUOTA_VISITAS, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "                  VISITAS_PREVISTAS_DIARIAS_MEDICOS, VISITAS_PREVISTAS_MENSUALES_MEDICOS, V"& _ 
                "ISITAS_PREVISTAS_DIARIAS_CLIENTES, VISITAS_PREVISTAS_MENSUALES_CLIENTES"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   "& _ 
                "         T_COLABORADOR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY NOMBRE"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = New Global.System.Data.SqlClient.SqlConnection(Global.Pharma360.My.MySettings.Default.Pharma360ConnectionStringProduccion)
            Me._commandCollection(1).CommandText = "SELECT        COD_COLAB, COD_TIPO, T_C_COD_COLAB, CODIGO, NOMBRE, APLICAINCENTIVO"& _ 
                "S_VTAROT, APLICAINCENTIVOS_HOSPI, APLICAINCENTIVOS_DDD, APLICAINCENTIVOS_RX, CO"& _ 
                "D_FUNCION, COD_FUNCION_ALTERNA, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         ESTADO, DISTRITO_SUPERVISOR"& _ 
                ", cod_tablapagos, foto, fecha_ingreso, fecha_egreso, fecha_nacimiento, fechacrea"& _ 
                "cion, email, COD_EMPRESA, genero, USUARIO, MODALIDAD_CUOTA_VISITAS, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "                  VISITAS_PREVISTAS_DIARIAS_MEDICOS, VISITAS_PREVISTAS_MENSUALES_MEDICOS, V"& _ 
                "ISITAS_PREVISTAS_DIARIAS_CLIENTES, VISITAS_PREVISTAS_MENSUALES_CLIENTES"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   "& _ 
                "         T_COLABORADOR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (CODIGO LIKE @pCodColab)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY"& _ 
                " NOMBRE"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pCodColab", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "CODIGO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = New Global.System.Data.SqlClient.SqlConnection(Global.Pharma360.My.MySettings.Default.Pharma360ConnectionStringProduccion)
            Me._commandCollection(2).CommandText = "SELECT        COD_COLAB, COD_TIPO, T_C_COD_COLAB, CODIGO, NOMBRE, APLICAINCENTIVO"& _ 
                "S_VTAROT, APLICAINCENTIVOS_HOSPI, APLICAINCENTIVOS_DDD, APLICAINCENTIVOS_RX, CO"& _ 
                "D_FUNCION, COD_FUNCION_ALTERNA, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         ESTADO, DISTRITO_SUPERVISOR"& _ 
                ", cod_tablapagos, foto, fecha_ingreso, fecha_egreso, fecha_nacimiento, fechacrea"& _ 
                "cion, email, COD_EMPRESA, genero, USUARIO, MODALIDAD_CUOTA_VISITAS, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "                  VISITAS_PREVISTAS_DIARIAS_MEDICOS, VISITAS_PREVISTAS_MENSUALES_MEDICOS, V"& _ 
                "ISITAS_PREVISTAS_DIARIAS_CLIENTES, VISITAS_PREVISTAS_MENSUALES_CLIENTES"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   "& _ 
                "         T_COLABORADOR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (NOMBRE LIKE @pNombreColaborador)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER"& _ 
                " BY NOMBRE"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pNombreColaborador", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "NOMBRE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DS_Colaborador_ADMIN.T_COLABORADORDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DS_Colaborador_ADMIN.T_COLABORADORDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DS_Colaborador_ADMIN.T_COLABORADORDataTable = New DS_Colaborador_ADMIN.T_COLABORADORDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCodigoColaborador(ByVal dataTable As DS_Colaborador_ADMIN.T_COLABORADORDataTable, ByVal pCodColab As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (pCodColab Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(pCodColab,String)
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
        Public Overloads Overridable Function GetDataByCodigoColaborador(ByVal pCodColab As String) As DS_Colaborador_ADMIN.T_COLABORADORDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (pCodColab Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(pCodColab,String)
            End If
            Dim dataTable As DS_Colaborador_ADMIN.T_COLABORADORDataTable = New DS_Colaborador_ADMIN.T_COLABORADORDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByNombreColaborador(ByVal dataTable As DS_Colaborador_ADMIN.T_COLABORADORDataTable, ByVal pNombreColaborador As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (pNombreColaborador Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(pNombreColaborador,String)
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
        Public Overloads Overridable Function GetDataByNombreColaborador(ByVal pNombreColaborador As String) As DS_Colaborador_ADMIN.T_COLABORADORDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (pNombreColaborador Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(pNombreColaborador,String)
            End If
            Dim dataTable As DS_Colaborador_ADMIN.T_COLABORADORDataTable = New DS_Colaborador_ADMIN.T_COLABORADORDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DS_Colaborador_ADMIN.T_COLABORADORDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DS_Colaborador_ADMIN) As Integer
            Return Me.Adapter.Update(dataSet, "T_COLABORADOR")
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
        Public Overloads Overridable Function Delete(ByVal Original_COD_COLAB As Integer, ByVal Original_COD_TIPO As Global.System.Nullable(Of Integer), ByVal Original_T_C_COD_COLAB As Global.System.Nullable(Of Integer), ByVal Original_CODIGO As String, ByVal Original_NOMBRE As String, ByVal Original_APLICAINCENTIVOS_VTAROT As Global.System.Nullable(Of Boolean), ByVal Original_APLICAINCENTIVOS_HOSPI As Global.System.Nullable(Of Boolean), ByVal Original_APLICAINCENTIVOS_DDD As Global.System.Nullable(Of Boolean), ByVal Original_APLICAINCENTIVOS_RX As Global.System.Nullable(Of Boolean), ByVal Original_COD_FUNCION As Global.System.Nullable(Of Integer), ByVal Original_COD_FUNCION_ALTERNA As Global.System.Nullable(Of Integer), ByVal Original_ESTADO As Global.System.Nullable(Of Integer), ByVal Original_DISTRITO_SUPERVISOR As String, ByVal Original_cod_tablapagos As Global.System.Nullable(Of Integer), ByVal Original_fecha_ingreso As Global.System.Nullable(Of Date), ByVal Original_fecha_egreso As Global.System.Nullable(Of Date), ByVal Original_fecha_nacimiento As Global.System.Nullable(Of Date), ByVal Original_fechacreacion As Global.System.Nullable(Of Date), ByVal Original_email As String, ByVal Original_COD_EMPRESA As String, ByVal Original_genero As String, ByVal Original_USUARIO As String, ByVal Original_MODALIDAD_CUOTA_VISITAS As String, ByVal Original_VISITAS_PREVISTAS_DIARIAS_MEDICOS As Global.System.Nullable(Of Integer), ByVal Original_VISITAS_PREVISTAS_MENSUALES_MEDICOS As Global.System.Nullable(Of Integer), ByVal Original_VISITAS_PREVISTAS_DIARIAS_CLIENTES As Global.System.Nullable(Of Integer), ByVal Original_VISITAS_PREVISTAS_MENSUALES_CLIENTES As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_COD_COLAB,Integer)
            If (Original_COD_TIPO.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_COD_TIPO.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Original_T_C_COD_COLAB.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_T_C_COD_COLAB.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Original_CODIGO Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_CODIGO,String)
            End If
            If (Original_NOMBRE Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_NOMBRE,String)
            End If
            If (Original_APLICAINCENTIVOS_VTAROT.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_APLICAINCENTIVOS_VTAROT.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_APLICAINCENTIVOS_HOSPI.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_APLICAINCENTIVOS_HOSPI.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Original_APLICAINCENTIVOS_DDD.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_APLICAINCENTIVOS_DDD.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_APLICAINCENTIVOS_RX.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_APLICAINCENTIVOS_RX.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_COD_FUNCION.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_COD_FUNCION.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Original_COD_FUNCION_ALTERNA.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_COD_FUNCION_ALTERNA.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Original_ESTADO.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_ESTADO.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Original_DISTRITO_SUPERVISOR Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_DISTRITO_SUPERVISOR,String)
            End If
            If (Original_cod_tablapagos.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_cod_tablapagos.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Original_fecha_ingreso.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_fecha_ingreso.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Original_fecha_egreso.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_fecha_egreso.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Original_fecha_nacimiento.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_fecha_nacimiento.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Original_fechacreacion.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_fechacreacion.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Original_email Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_email,String)
            End If
            If (Original_COD_EMPRESA Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_COD_EMPRESA,String)
            End If
            If (Original_genero Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_genero,String)
            End If
            If (Original_USUARIO Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_USUARIO,String)
            End If
            If (Original_MODALIDAD_CUOTA_VISITAS Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_MODALIDAD_CUOTA_VISITAS,String)
            End If
            If (Original_VISITAS_PREVISTAS_DIARIAS_MEDICOS.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_VISITAS_PREVISTAS_DIARIAS_MEDICOS.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Original_VISITAS_PREVISTAS_MENSUALES_MEDICOS.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_VISITAS_PREVISTAS_MENSUALES_MEDICOS.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Original_VISITAS_PREVISTAS_DIARIAS_CLIENTES.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_VISITAS_PREVISTAS_DIARIAS_CLIENTES.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Original_VISITAS_PREVISTAS_MENSUALES_CLIENTES.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_VISITAS_PREVISTAS_MENSUALES_CLIENTES.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Insert(ByVal COD_COLAB As Integer, ByVal COD_TIPO As Global.System.Nullable(Of Integer), ByVal T_C_COD_COLAB As Global.System.Nullable(Of Integer), ByVal CODIGO As String, ByVal NOMBRE As String, ByVal APLICAINCENTIVOS_VTAROT As Global.System.Nullable(Of Boolean), ByVal APLICAINCENTIVOS_HOSPI As Global.System.Nullable(Of Boolean), ByVal APLICAINCENTIVOS_DDD As Global.System.Nullable(Of Boolean), ByVal APLICAINCENTIVOS_RX As Global.System.Nullable(Of Boolean), ByVal COD_FUNCION As Global.System.Nullable(Of Integer), ByVal COD_FUNCION_ALTERNA As Global.System.Nullable(Of Integer), ByVal ESTADO As Global.System.Nullable(Of Integer), ByVal DISTRITO_SUPERVISOR As String, ByVal cod_tablapagos As Global.System.Nullable(Of Integer), ByVal foto() As Byte, ByVal fecha_ingreso As Global.System.Nullable(Of Date), ByVal fecha_egreso As Global.System.Nullable(Of Date), ByVal fecha_nacimiento As Global.System.Nullable(Of Date), ByVal fechacreacion As Global.System.Nullable(Of Date), ByVal email As String, ByVal COD_EMPRESA As String, ByVal genero As String, ByVal USUARIO As String, ByVal MODALIDAD_CUOTA_VISITAS As String, ByVal VISITAS_PREVISTAS_DIARIAS_MEDICOS As Global.System.Nullable(Of Integer), ByVal VISITAS_PREVISTAS_MENSUALES_MEDICOS As Global.System.Nullable(Of Integer), ByVal VISITAS_PREVISTAS_DIARIAS_CLIENTES As Global.System.Nullable(Of Integer), ByVal VISITAS_PREVISTAS_MENSUALES_CLIENTES As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(COD_COLAB,Integer)
            If (COD_TIPO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(COD_TIPO.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (T_C_COD_COLAB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(T_C_COD_COLAB.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (CODIGO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(CODIGO,String)
            End If
            If (NOMBRE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(NOMBRE,String)
            End If
            If (APLICAINCENTIVOS_VTAROT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(APLICAINCENTIVOS_VTAROT.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (APLICAINCENTIVOS_HOSPI.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(APLICAINCENTIVOS_HOSPI.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (APLICAINCENTIVOS_DDD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(APLICAINCENTIVOS_DDD.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (APLICAINCENTIVOS_RX.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(APLICAINCENTIVOS_RX.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (COD_FUNCION.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(COD_FUNCION.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (COD_FUNCION_ALTERNA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(COD_FUNCION_ALTERNA.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (ESTADO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(ESTADO.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (DISTRITO_SUPERVISOR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(DISTRITO_SUPERVISOR,String)
            End If
            If (cod_tablapagos.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(cod_tablapagos.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (foto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(foto,Byte())
            End If
            If (fecha_ingreso.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(fecha_ingreso.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (fecha_egreso.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(fecha_egreso.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (fecha_nacimiento.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(fecha_nacimiento.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (fechacreacion.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(fechacreacion.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(email,String)
            End If
            If (COD_EMPRESA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(COD_EMPRESA,String)
            End If
            If (genero Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(genero,String)
            End If
            If (USUARIO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(USUARIO,String)
            End If
            If (MODALIDAD_CUOTA_VISITAS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(MODALIDAD_CUOTA_VISITAS,String)
            End If
            If (VISITAS_PREVISTAS_DIARIAS_MEDICOS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(VISITAS_PREVISTAS_DIARIAS_MEDICOS.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (VISITAS_PREVISTAS_MENSUALES_MEDICOS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(VISITAS_PREVISTAS_MENSUALES_MEDICOS.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (VISITAS_PREVISTAS_DIARIAS_CLIENTES.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(VISITAS_PREVISTAS_DIARIAS_CLIENTES.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (VISITAS_PREVISTAS_MENSUALES_CLIENTES.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(VISITAS_PREVISTAS_MENSUALES_CLIENTES.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal COD_COLAB As Integer, ByVal COD_TIPO As Global.System.Nullable(Of Integer), ByVal T_C_COD_COLAB As Global.System.Nullable(Of Integer), ByVal CODIGO As String, ByVal NOMBRE As String, ByVal APLICAINCENTIVOS_VTAROT As Global.System.Nullable(Of Boolean), ByVal APLICAINCENTIVOS_HOSPI As Global.System.Nullable(Of Boolean), ByVal APLICAINCENTIVOS_DDD As Global.System.Nullable(Of Boolean), ByVal APLICAINCENTIVOS_RX As Global.System.Nullable(Of Boolean), ByVal COD_FUNCION As Global.System.Nullable(Of Integer), ByVal COD_FUNCION_ALTERNA As Global.System.Nullable(Of Integer), ByVal ESTADO As Global.System.Nullable(Of Integer), ByVal DISTRITO_SUPERVISOR As String, ByVal cod_tablapagos As Global.System.Nullable(Of Integer), ByVal foto() As Byte, ByVal fecha_ingreso As Global.System.Nullable(Of Date), ByVal fecha_egreso As Global.System.Nullable(Of Date), ByVal fecha_nacimiento As Global.System.Nullable(Of Date), ByVal fechacreacion As Global.System.Nullable(Of Date), ByVal email As String, ByVal COD_EMPRESA As String, ByVal genero As String, ByVal USUARIO As String, ByVal MODALIDAD_CUOTA_VISITAS As String, ByVal VISITAS_PREVISTAS_DIARIAS_MEDICOS As Global.System.Nullable(Of Integer), ByVal VISITAS_PREVISTAS_MENSUALES_MEDICOS As Global.System.Nullable(Of Integer), ByVal VISITAS_PREVISTAS_DIARIAS_CLIENTES As Global.System.Nullable(Of Integer), ByVal VISITAS_PREVISTAS_MENSUALES_CLIENTES As Global.System.Nullable(Of Integer), ByVal Original_COD_COLAB As Integer, ByVal Original_COD_TIPO As Global.System.Nullable(Of Integer), ByVal Original_T_C_COD_COLAB As Global.System.Nullable(Of Integer), ByVal Original_CODIGO As String, ByVal Original_NOMBRE As String, ByVal Original_APLICAINCENTIVOS_VTAROT As Global.System.Nullable(Of Boolean), ByVal Original_APLICAINCENTIVOS_HOSPI As Global.System.Nullable(Of Boolean), ByVal Original_APLICAINCENTIVOS_DDD As Global.System.Nullable(Of Boolean), ByVal Original_APLICAINCENTIVOS_RX As Global.System.Nullable(Of Boolean), ByVal Original_COD_FUNCION As Global.System.Nullable(Of Integer), ByVal Original_COD_FUNCION_ALTERNA As Global.System.Nullable(Of Integer), ByVal Original_ESTADO As Global.System.Nullable(Of Integer), ByVal Original_DISTRITO_SUPERVISOR As String, ByVal Original_cod_tablapagos As Global.System.Nullable(Of Integer), ByVal Original_fecha_ingreso As Global.System.Nullable(Of Date), ByVal Original_fecha_egreso As Global.System.Nullable(Of Date), ByVal Original_fecha_nacimiento As Global.System.Nullable(Of Date), ByVal Original_fechacreacion As Global.System.Nullable(Of Date), ByVal Original_email As String, ByVal Original_COD_EMPRESA As String, ByVal Original_genero As String, ByVal Original_USUARIO As String, ByVal Original_MODALIDAD_CUOTA_VISITAS As String, ByVal Original_VISITAS_PREVISTAS_DIARIAS_MEDICOS As Global.System.Nullable(Of Integer), ByVal Original_VISITAS_PREVISTAS_MENSUALES_MEDICOS As Global.System.Nullable(Of Integer), ByVal Original_VISITAS_PREVISTAS_DIARIAS_CLIENTES As Global.System.Nullable(Of Integer), ByVal Original_VISITAS_PREVISTAS_MENSUALES_CLIENTES As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(COD_COLAB,Integer)
            If (COD_TIPO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(COD_TIPO.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (T_C_COD_COLAB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(T_C_COD_COLAB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (CODIGO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(CODIGO,String)
            End If
            If (NOMBRE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(NOMBRE,String)
            End If
            If (APLICAINCENTIVOS_VTAROT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(APLICAINCENTIVOS_VTAROT.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (APLICAINCENTIVOS_HOSPI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(APLICAINCENTIVOS_HOSPI.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (APLICAINCENTIVOS_DDD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(APLICAINCENTIVOS_DDD.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (APLICAINCENTIVOS_RX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(APLICAINCENTIVOS_RX.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (COD_FUNCION.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(COD_FUNCION.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (COD_FUNCION_ALTERNA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(COD_FUNCION_ALTERNA.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (ESTADO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(ESTADO.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (DISTRITO_SUPERVISOR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(DISTRITO_SUPERVISOR,String)
            End If
            If (cod_tablapagos.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(cod_tablapagos.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (foto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(foto,Byte())
            End If
            If (fecha_ingreso.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(fecha_ingreso.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (fecha_egreso.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(fecha_egreso.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (fecha_nacimiento.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(fecha_nacimiento.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (fechacreacion.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(fechacreacion.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(email,String)
            End If
            If (COD_EMPRESA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(COD_EMPRESA,String)
            End If
            If (genero Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(genero,String)
            End If
            If (USUARIO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(USUARIO,String)
            End If
            If (MODALIDAD_CUOTA_VISITAS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(MODALIDAD_CUOTA_VISITAS,String)
            End If
            If (VISITAS_PREVISTAS_DIARIAS_MEDICOS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(VISITAS_PREVISTAS_DIARIAS_MEDICOS.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (VISITAS_PREVISTAS_MENSUALES_MEDICOS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(VISITAS_PREVISTAS_MENSUALES_MEDICOS.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (VISITAS_PREVISTAS_DIARIAS_CLIENTES.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(VISITAS_PREVISTAS_DIARIAS_CLIENTES.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (VISITAS_PREVISTAS_MENSUALES_CLIENTES.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(VISITAS_PREVISTAS_MENSUALES_CLIENTES.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_COD_COLAB,Integer)
            If (Original_COD_TIPO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_COD_TIPO.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Original_T_C_COD_COLAB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_T_C_COD_COLAB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Original_CODIGO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_CODIGO,String)
            End If
            If (Original_NOMBRE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_NOMBRE,String)
            End If
            If (Original_APLICAINCENTIVOS_VTAROT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_APLICAINCENTIVOS_VTAROT.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Original_APLICAINCENTIVOS_HOSPI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_APLICAINCENTIVOS_HOSPI.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Original_APLICAINCENTIVOS_DDD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_APLICAINCENTIVOS_DDD.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Original_APLICAINCENTIVOS_RX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_APLICAINCENTIVOS_RX.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Original_COD_FUNCION.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_COD_FUNCION.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Original_COD_FUNCION_ALTERNA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_COD_FUNCION_ALTERNA.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Original_ESTADO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_ESTADO.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Original_DISTRITO_SUPERVISOR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_DISTRITO_SUPERVISOR,String)
            End If
            If (Original_cod_tablapagos.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_cod_tablapagos.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Original_fecha_ingreso.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_fecha_ingreso.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Original_fecha_egreso.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_fecha_egreso.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Original_fecha_nacimiento.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_fecha_nacimiento.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Original_fechacreacion.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_fechacreacion.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Original_email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_email,String)
            End If
            If (Original_COD_EMPRESA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_COD_EMPRESA,String)
            End If
            If (Original_genero Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_genero,String)
            End If
            If (Original_USUARIO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_USUARIO,String)
            End If
            If (Original_MODALIDAD_CUOTA_VISITAS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_MODALIDAD_CUOTA_VISITAS,String)
            End If
            If (Original_VISITAS_PREVISTAS_DIARIAS_MEDICOS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_VISITAS_PREVISTAS_DIARIAS_MEDICOS.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_VISITAS_PREVISTAS_MENSUALES_MEDICOS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_VISITAS_PREVISTAS_MENSUALES_MEDICOS.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Original_VISITAS_PREVISTAS_DIARIAS_CLIENTES.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_VISITAS_PREVISTAS_DIARIAS_CLIENTES.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_VISITAS_PREVISTAS_MENSUALES_CLIENTES.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_VISITAS_PREVISTAS_MENSUALES_CLIENTES.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal COD_TIPO As Global.System.Nullable(Of Integer), ByVal T_C_COD_COLAB As Global.System.Nullable(Of Integer), ByVal CODIGO As String, ByVal NOMBRE As String, ByVal APLICAINCENTIVOS_VTAROT As Global.System.Nullable(Of Boolean), ByVal APLICAINCENTIVOS_HOSPI As Global.System.Nullable(Of Boolean), ByVal APLICAINCENTIVOS_DDD As Global.System.Nullable(Of Boolean), ByVal APLICAINCENTIVOS_RX As Global.System.Nullable(Of Boolean), ByVal COD_FUNCION As Global.System.Nullable(Of Integer), ByVal COD_FUNCION_ALTERNA As Global.System.Nullable(Of Integer), ByVal ESTADO As Global.System.Nullable(Of Integer), ByVal DISTRITO_SUPERVISOR As String, ByVal cod_tablapagos As Global.System.Nullable(Of Integer), ByVal foto() As Byte, ByVal fecha_ingreso As Global.System.Nullable(Of Date), ByVal fecha_egreso As Global.System.Nullable(Of Date), ByVal fecha_nacimiento As Global.System.Nullable(Of Date), ByVal fechacreacion As Global.System.Nullable(Of Date), ByVal email As String, ByVal COD_EMPRESA As String, ByVal genero As String, ByVal USUARIO As String, ByVal MODALIDAD_CUOTA_VISITAS As String, ByVal VISITAS_PREVISTAS_DIARIAS_MEDICOS As Global.System.Nullable(Of Integer), ByVal VISITAS_PREVISTAS_MENSUALES_MEDICOS As Global.System.Nullable(Of Integer), ByVal VISITAS_PREVISTAS_DIARIAS_CLIENTES As Global.System.Nullable(Of Integer), ByVal VISITAS_PREVISTAS_MENSUALES_CLIENTES As Global.System.Nullable(Of Integer), ByVal Original_COD_COLAB As Integer, ByVal Original_COD_TIPO As Global.System.Nullable(Of Integer), ByVal Original_T_C_COD_COLAB As Global.System.Nullable(Of Integer), ByVal Original_CODIGO As String, ByVal Original_NOMBRE As String, ByVal Original_APLICAINCENTIVOS_VTAROT As Global.System.Nullable(Of Boolean), ByVal Original_APLICAINCENTIVOS_HOSPI As Global.System.Nullable(Of Boolean), ByVal Original_APLICAINCENTIVOS_DDD As Global.System.Nullable(Of Boolean), ByVal Original_APLICAINCENTIVOS_RX As Global.System.Nullable(Of Boolean), ByVal Original_COD_FUNCION As Global.System.Nullable(Of Integer), ByVal Original_COD_FUNCION_ALTERNA As Global.System.Nullable(Of Integer), ByVal Original_ESTADO As Global.System.Nullable(Of Integer), ByVal Original_DISTRITO_SUPERVISOR As String, ByVal Original_cod_tablapagos As Global.System.Nullable(Of Integer), ByVal Original_fecha_ingreso As Global.System.Nullable(Of Date), ByVal Original_fecha_egreso As Global.System.Nullable(Of Date), ByVal Original_fecha_nacimiento As Global.System.Nullable(Of Date), ByVal Original_fechacreacion As Global.System.Nullable(Of Date), ByVal Original_email As String, ByVal Original_COD_EMPRESA As String, ByVal Original_genero As String, ByVal Original_USUARIO As String, ByVal Original_MODALIDAD_CUOTA_VISITAS As String, ByVal Original_VISITAS_PREVISTAS_DIARIAS_MEDICOS As Global.System.Nullable(Of Integer), ByVal Original_VISITAS_PREVISTAS_MENSUALES_MEDICOS As Global.System.Nullable(Of Integer), ByVal Original_VISITAS_PREVISTAS_DIARIAS_CLIENTES As Global.System.Nullable(Of Integer), ByVal Original_VISITAS_PREVISTAS_MENSUALES_CLIENTES As Global.System.Nullable(Of Integer)) As Integer
            Return Me.Update(Original_COD_COLAB, COD_TIPO, T_C_COD_COLAB, CODIGO, NOMBRE, APLICAINCENTIVOS_VTAROT, APLICAINCENTIVOS_HOSPI, APLICAINCENTIVOS_DDD, APLICAINCENTIVOS_RX, COD_FUNCION, COD_FUNCION_ALTERNA, ESTADO, DISTRITO_SUPERVISOR, cod_tablapagos, foto, fecha_ingreso, fecha_egreso, fecha_nacimiento, fechacreacion, email, COD_EMPRESA, genero, USUARIO, MODALIDAD_CUOTA_VISITAS, VISITAS_PREVISTAS_DIARIAS_MEDICOS, VISITAS_PREVISTAS_MENSUALES_MEDICOS, VISITAS_PREVISTAS_DIARIAS_CLIENTES, VISITAS_PREVISTAS_MENSUALES_CLIENTES, Original_COD_COLAB, Original_COD_TIPO, Original_T_C_COD_COLAB, Original_CODIGO, Original_NOMBRE, Original_APLICAINCENTIVOS_VTAROT, Original_APLICAINCENTIVOS_HOSPI, Original_APLICAINCENTIVOS_DDD, Original_APLICAINCENTIVOS_RX, Original_COD_FUNCION, Original_COD_FUNCION_ALTERNA, Original_ESTADO, Original_DISTRITO_SUPERVISOR, Original_cod_tablapagos, Original_fecha_ingreso, Original_fecha_egreso, Original_fecha_nacimiento, Original_fechacreacion, Original_email, Original_COD_EMPRESA, Original_genero, Original_USUARIO, Original_MODALIDAD_CUOTA_VISITAS, Original_VISITAS_PREVISTAS_DIARIAS_MEDICOS, Original_VISITAS_PREVISTAS_MENSUALES_MEDICOS, Original_VISITAS_PREVISTAS_DIARIAS_CLIENTES, Original_VISITAS_PREVISTAS_MENSUALES_CLIENTES)
        End Function
    End Class
    
End Namespace
