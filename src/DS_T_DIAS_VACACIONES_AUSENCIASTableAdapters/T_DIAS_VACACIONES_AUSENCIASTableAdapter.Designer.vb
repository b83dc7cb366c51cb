Option Strict Off
Option Explicit On

Namespace DS_T_DIAS_VACACIONES_AUSENCIASTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class T_DIAS_VACACIONES_AUSENCIASTableAdapter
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
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "T_DIAS_VACACIONES_AUSENCIAS"
            tableMapping.ColumnMappings.Add("id_vacacion_ausencia", "id_vacacion_ausencia")
            tableMapping.ColumnMappings.Add("cod_colab", "cod_colab")
            tableMapping.ColumnMappings.Add("cod_visita", "cod_visita")
            tableMapping.ColumnMappings.Add("fecha_inicio_vacacion_ausencia", "fecha_inicio_vacacion_ausencia")
            tableMapping.ColumnMappings.Add("fecha_fin_vacacion_ausencia", "fecha_fin_vacacion_ausencia")
            tableMapping.ColumnMappings.Add("tipo_vacacion_ausencia", "tipo_vacacion_ausencia")
            tableMapping.ColumnMappings.Add("motivo_vacacion_ausencia", "motivo_vacacion_ausencia")
            tableMapping.ColumnMappings.Add("estado_vacacion_ausencia", "estado_vacacion_ausencia")
            tableMapping.ColumnMappings.Add("comentario_estado_vacacion_ausencia", "comentario_estado_vacacion_ausencia")
            tableMapping.ColumnMappings.Add("fechaTransaccion", "fechaTransaccion")
            tableMapping.ColumnMappings.Add("usuario", "usuario")
            tableMapping.ColumnMappings.Add("fechaAprobacion", "fechaAprobacion")
            tableMapping.ColumnMappings.Add("usuarioAprobacion", "usuarioAprobacion")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [calendarsP360].[T_DIAS_VACACIONES_AUSENCIAS] WHERE (([id_vacacion_au"& _ 
                "sencia] = @Original_id_vacacion_ausencia) AND ([cod_colab] = @Original_cod_cola"& _ 
                "b) AND ((@IsNull_cod_visita = 1 AND [cod_visita] IS NULL) OR ([cod_visita] = @Or"& _ 
                "iginal_cod_visita)) AND ([fecha_inicio_vacacion_ausencia] = @Original_fecha_inic"& _ 
                "io_vacacion_ausencia) AND ((@IsNull_fecha_fin_vacacion_ausencia = 1 AND [fecha_f"& _ 
                "in_vacacion_ausencia] IS NULL) OR ([fecha_fin_vacacion_ausencia] = @Original_fec"& _ 
                "ha_fin_vacacion_ausencia)) AND ([tipo_vacacion_ausencia] = @Original_tipo_vacaci"& _ 
                "on_ausencia) AND ([motivo_vacacion_ausencia] = @Original_motivo_vacacion_ausenci"& _ 
                "a) AND ((@IsNull_estado_vacacion_ausencia = 1 AND [estado_vacacion_ausencia] IS "& _ 
                "NULL) OR ([estado_vacacion_ausencia] = @Original_estado_vacacion_ausencia)) AND "& _ 
                "((@IsNull_comentario_estado_vacacion_ausencia = 1 AND [comentario_estado_vacacio"& _ 
                "n_ausencia] IS NULL) OR ([comentario_estado_vacacion_ausencia] = @Original_comen"& _ 
                "tario_estado_vacacion_ausencia)) AND ((@IsNull_fechaTransaccion = 1 AND [fechaTr"& _ 
                "ansaccion] IS NULL) OR ([fechaTransaccion] = @Original_fechaTransaccion)) AND (("& _ 
                "@IsNull_usuario = 1 AND [usuario] IS NULL) OR ([usuario] = @Original_usuario)) A"& _ 
                "ND ((@IsNull_fechaAprobacion = 1 AND [fechaAprobacion] IS NULL) OR ([fechaAproba"& _ 
                "cion] = @Original_fechaAprobacion)) AND ((@IsNull_usuarioAprobacion = 1 AND [usu"& _ 
                "arioAprobacion] IS NULL) OR ([usuarioAprobacion] = @Original_usuarioAprobacion)))"& _ 
                ""
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id_vacacion_ausencia", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_vacacion_ausencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_cod_colab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_colab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_cod_visita", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_visita", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_cod_visita", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_visita", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fecha_inicio_vacacion_ausencia", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_inicio_vacacion_ausencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fecha_fin_vacacion_ausencia", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_fin_vacacion_ausencia", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fecha_fin_vacacion_ausencia", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_fin_vacacion_ausencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tipo_vacacion_ausencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tipo_vacacion_ausencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_motivo_vacacion_ausencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "motivo_vacacion_ausencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_estado_vacacion_ausencia", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "estado_vacacion_ausencia", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_estado_vacacion_ausencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "estado_vacacion_ausencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_comentario_estado_vacacion_ausencia", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "comentario_estado_vacacion_ausencia", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_comentario_estado_vacacion_ausencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "comentario_estado_vacacion_ausencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fechaTransaccion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaTransaccion", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fechaTransaccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaTransaccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_usuario", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fechaAprobacion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaAprobacion", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fechaAprobacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaAprobacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_usuarioAprobacion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuarioAprobacion", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_usuarioAprobacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuarioAprobacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [calendarsP360].[T_DIAS_VACACIONES_AUSENCIAS] ([cod_colab], [cod_visi"& _ 
                "ta], [fecha_inicio_vacacion_ausencia], [fecha_fin_vacacion_ausencia], [tipo_vaca"& _ 
                "cion_ausencia], [motivo_vacacion_ausencia], [estado_vacacion_ausencia], [comenta"& _ 
                "rio_estado_vacacion_ausencia], [fechaTransaccion], [usuario], [fechaAprobacion],"& _ 
                " [usuarioAprobacion]) VALUES (@cod_colab, @cod_visita, @fecha_inicio_vacacion_au"& _ 
                "sencia, @fecha_fin_vacacion_ausencia, @tipo_vacacion_ausencia, @motivo_vacacion_"& _ 
                "ausencia, @estado_vacacion_ausencia, @comentario_estado_vacacion_ausencia, @fech"& _ 
                "aTransaccion, @usuario, @fechaAprobacion, @usuarioAprobacion);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT i"& _ 
                "d_vacacion_ausencia, cod_colab, cod_visita, fecha_inicio_vacacion_ausencia, fech"& _ 
                "a_fin_vacacion_ausencia, tipo_vacacion_ausencia, motivo_vacacion_ausencia, estad"& _ 
                "o_vacacion_ausencia, comentario_estado_vacacion_ausencia, fechaTransaccion, usua"& _ 
                "rio, fechaAprobacion, usuarioAprobacion FROM calendarsP360.T_DIAS_VACACIONES_AUS"& _ 
                "ENCIAS WHERE (id_vacacion_ausencia = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cod_colab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_colab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cod_visita", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_visita", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fecha_inicio_vacacion_ausencia", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_inicio_vacacion_ausencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fecha_fin_vacacion_ausencia", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_fin_vacacion_ausencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tipo_vacacion_ausencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tipo_vacacion_ausencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@motivo_vacacion_ausencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "motivo_vacacion_ausencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@estado_vacacion_ausencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "estado_vacacion_ausencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@comentario_estado_vacacion_ausencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "comentario_estado_vacacion_ausencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fechaTransaccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaTransaccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fechaAprobacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaAprobacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@usuarioAprobacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuarioAprobacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [calendarsP360].[T_DIAS_VACACIONES_AUSENCIAS] SET [cod_colab] = @cod_cola"& _ 
                "b, [cod_visita] = @cod_visita, [fecha_inicio_vacacion_ausencia] = @fecha_inicio_"& _ 
                "vacacion_ausencia, [fecha_fin_vacacion_ausencia] = @fecha_fin_vacacion_ausencia,"& _ 
                " [tipo_vacacion_ausencia] = @tipo_vacacion_ausencia, [motivo_vacacion_ausencia] "& _ 
                "= @motivo_vacacion_ausencia, [estado_vacacion_ausencia] = @estado_vacacion_ausen"& _ 
                "cia, [comentario_estado_vacacion_ausencia] = @comentario_estado_vacacion_ausenci"& _ 
                "a, [fechaTransaccion] = @fechaTransaccion, [usuario] = @usuario, [fechaAprobacio"& _ 
                "n] = @fechaAprobacion, [usuarioAprobacion] = @usuarioAprobacion WHERE (([id_vaca"& _ 
                "cion_ausencia] = @Original_id_vacacion_ausencia) AND ([cod_colab] = @Original_co"& _ 
                "d_colab) AND ((@IsNull_cod_visita = 1 AND [cod_visita] IS NULL) OR ([cod_visita]"& _ 
                " = @Original_cod_visita)) AND ([fecha_inicio_vacacion_ausencia] = @Original_fech"& _ 
                "a_inicio_vacacion_ausencia) AND ((@IsNull_fecha_fin_vacacion_ausencia = 1 AND [f"& _ 
                "echa_fin_vacacion_ausencia] IS NULL) OR ([fecha_fin_vacacion_ausencia] = @Origin"& _ 
                "al_fecha_fin_vacacion_ausencia)) AND ([tipo_vacacion_ausencia] = @Original_tipo_"& _ 
                "vacacion_ausencia) AND ([motivo_vacacion_ausencia] = @Original_motivo_vacacion_a"& _ 
                "usencia) AND ((@IsNull_estado_vacacion_ausencia = 1 AND [estado_vacacion_ausenci"& _ 
                "a] IS NULL) OR ([estado_vacacion_ausencia] = @Original_estado_vacacion_ausencia)"& _ 
                ") AND ((@IsNull_comentario_estado_vacacion_ausencia = 1 AND [comentario_estado_v"& _ 
                "acacion_ausencia] IS NULL) OR ([comentario_estado_vacacion_ausencia] = @Original"& _ 
                "_comentario_estado_vacacion_ausencia)) AND ((@IsNull_fechaTransaccion = 1 AND [f"& _ 
                "echaTransaccion] IS NULL) OR ([fechaTransaccion] = @Original_fechaTransaccion)) "& _ 
                "AND ((@IsNull_usuario = 1 AND [usuario] IS NULL) OR ([usuario] = @Original_usuar"& _ 
                "io)) AND ((@IsNull_fechaAprobacion = 1 AND [fechaAprobacion] IS NULL) OR ([fecha"& _ 
                "Aprobacion] = @Original_fechaAprobacion)) AND ((@IsNull_usuarioAprobacion = 1 AN"& _ 
                "D [usuarioAprobacion] IS NULL) OR ([usuarioAprobacion] = @Original_usuarioAproba"& _ 
                "cion)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id_vacacion_ausencia, cod_colab, cod_visita, fecha_i"& _ 
                "nicio_vacacion_ausencia, fecha_fin_vacacion_ausencia, tipo_vacacion_ausencia, mo"& _ 
                "tivo_vacacion_ausencia, estado_vacacion_ausencia, comentario_estado_vacacion_aus"& _ 
                "encia, fechaTransaccion, usuario, fechaAprobacion, usuarioAprobacion FROM calenda"& _ 
                "rsP360.T_DIAS_VACACIONES_AUSENCIAS WHERE (id_vacacion_ausencia = @id_vacacion_aus"& _ 
                "encia)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cod_colab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_colab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cod_visita", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_visita", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fecha_inicio_vacacion_ausencia", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_inicio_vacacion_ausencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fecha_fin_vacacion_ausencia", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_fin_vacacion_ausencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tipo_vacacion_ausencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tipo_vacacion_ausencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@motivo_vacacion_ausencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "motivo_vacacion_ausencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@estado_vacacion_ausencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "estado_vacacion_ausencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@comentario_estado_vacacion_ausencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "comentario_estado_vacacion_ausencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fechaTransaccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaTransaccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fechaAprobacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaAprobacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@usuarioAprobacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuarioAprobacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id_vacacion_ausencia", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_vacacion_ausencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_cod_colab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_colab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_cod_visita", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_visita", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_cod_visita", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_visita", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fecha_inicio_vacacion_ausencia", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_inicio_vacacion_ausencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fecha_fin_vacacion_ausencia", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_fin_vacacion_ausencia", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fecha_fin_vacacion_ausencia", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_fin_vacacion_ausencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tipo_vacacion_ausencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tipo_vacacion_ausencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_motivo_vacacion_ausencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "motivo_vacacion_ausencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_estado_vacacion_ausencia", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "estado_vacacion_ausencia", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_estado_vacacion_ausencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "estado_vacacion_ausencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_comentario_estado_vacacion_ausencia", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "comentario_estado_vacacion_ausencia", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_comentario_estado_vacacion_ausencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "comentario_estado_vacacion_ausencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fechaTransaccion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaTransaccion", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fechaTransaccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaTransaccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_usuario", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fechaAprobacion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaAprobacion", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fechaAprobacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaAprobacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_usuarioAprobacion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuarioAprobacion", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_usuarioAprobacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuarioAprobacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_vacacion_ausencia", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "id_vacacion_ausencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.MySettings.Default.Pharma360ConnectionStringProduccion
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id_vacacion_ausencia, cod_colab, cod_visita, fecha_inicio_vacacion_ausenc"& _ 
                "ia, fecha_fin_vacacion_ausencia, tipo_vacacion_ausencia, motivo_vacacion_ausenci"& _ 
                "a, estado_vacacion_ausencia, comentario_estado_vacacion_ausencia, fechaTransacci"& _ 
                "on, usuario, fechaAprobacion, usuarioAprobacion FROM calendarsP360.T_DIAS_VACACI"& _ 
                "ONES_AUSENCIAS"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE estado_vacacion_ausencia='pendiente'"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND cod_colab IN "& _ 
                "(SELECT COD_COLAB AS cod_colab FROM T_COLABORADOR WHERE T_C_COD_COLAB=@p_cod_col"& _ 
                "ab_asociado )"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p_cod_colab_asociado", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        id_vacacion_ausencia, cod_colab, cod_visita, fecha_inicio_vacacio"& _ 
                "n_ausencia, fecha_fin_vacacion_ausencia, tipo_vacacion_ausencia, motivo_vacacion"& _ 
                "_ausencia, estado_vacacion_ausencia, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         comentario"& _ 
                "_estado_vacacion_ausencia, fechaTransaccion, usuario, fechaAprobacion, usuarioAp"& _ 
                "robacion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            calendarsP360.T_DIAS_VACACIONES_AUSENCIAS"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (e"& _ 
                "stado_vacacion_ausencia = 'pendiente') "
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillByCodSup(ByVal dataTable As DS_T_DIAS_VACACIONES_AUSENCIAS.T_DIAS_VACACIONES_AUSENCIASDataTable, ByVal p_cod_colab_asociado As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (p_cod_colab_asociado.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(p_cod_colab_asociado.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetDataByCodSup(ByVal p_cod_colab_asociado As Global.System.Nullable(Of Integer)) As DS_T_DIAS_VACACIONES_AUSENCIAS.T_DIAS_VACACIONES_AUSENCIASDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (p_cod_colab_asociado.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(p_cod_colab_asociado.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DS_T_DIAS_VACACIONES_AUSENCIAS.T_DIAS_VACACIONES_AUSENCIASDataTable = New DS_T_DIAS_VACACIONES_AUSENCIAS.T_DIAS_VACACIONES_AUSENCIASDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As DS_T_DIAS_VACACIONES_AUSENCIAS.T_DIAS_VACACIONES_AUSENCIASDataTable) As Integer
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
        Public Overloads Overridable Function GetDataBy() As DS_T_DIAS_VACACIONES_AUSENCIAS.T_DIAS_VACACIONES_AUSENCIASDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Dim dataTable As DS_T_DIAS_VACACIONES_AUSENCIAS.T_DIAS_VACACIONES_AUSENCIASDataTable = New DS_T_DIAS_VACACIONES_AUSENCIAS.T_DIAS_VACACIONES_AUSENCIASDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DS_T_DIAS_VACACIONES_AUSENCIAS.T_DIAS_VACACIONES_AUSENCIASDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DS_T_DIAS_VACACIONES_AUSENCIAS) As Integer
            Return Me.Adapter.Update(dataSet, "T_DIAS_VACACIONES_AUSENCIAS")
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
        Public Overloads Overridable Function Delete( _
                    ByVal Original_id_vacacion_ausencia As Integer,  _
                    ByVal Original_cod_colab As Integer,  _
                    ByVal Original_cod_visita As Global.System.Nullable(Of Integer),  _
                    ByVal Original_fecha_inicio_vacacion_ausencia As Date,  _
                    ByVal Original_fecha_fin_vacacion_ausencia As Global.System.Nullable(Of Date),  _
                    ByVal Original_tipo_vacacion_ausencia As String,  _
                    ByVal Original_motivo_vacacion_ausencia As String,  _
                    ByVal Original_estado_vacacion_ausencia As String,  _
                    ByVal Original_comentario_estado_vacacion_ausencia As String,  _
                    ByVal Original_fechaTransaccion As Global.System.Nullable(Of Date),  _
                    ByVal Original_usuario As String,  _
                    ByVal Original_fechaAprobacion As Global.System.Nullable(Of Date),  _
                    ByVal Original_usuarioAprobacion As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_id_vacacion_ausencia,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_cod_colab,Integer)
            If (Original_cod_visita.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_cod_visita.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_fecha_inicio_vacacion_ausencia,Date)
            If (Original_fecha_fin_vacacion_ausencia.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_fecha_fin_vacacion_ausencia.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_tipo_vacacion_ausencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tipo_vacacion_ausencia")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_tipo_vacacion_ausencia,String)
            End If
            If (Original_motivo_vacacion_ausencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_motivo_vacacion_ausencia")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_motivo_vacacion_ausencia,String)
            End If
            If (Original_estado_vacacion_ausencia Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_estado_vacacion_ausencia,String)
            End If
            If (Original_comentario_estado_vacacion_ausencia Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_comentario_estado_vacacion_ausencia,String)
            End If
            If (Original_fechaTransaccion.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_fechaTransaccion.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_usuario Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_usuario,String)
            End If
            If (Original_fechaAprobacion.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_fechaAprobacion.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Original_usuarioAprobacion Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_usuarioAprobacion,String)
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
        Public Overloads Overridable Function Insert( _
                    ByVal cod_colab As Integer,  _
                    ByVal cod_visita As Global.System.Nullable(Of Integer),  _
                    ByVal fecha_inicio_vacacion_ausencia As Date,  _
                    ByVal fecha_fin_vacacion_ausencia As Global.System.Nullable(Of Date),  _
                    ByVal tipo_vacacion_ausencia As String,  _
                    ByVal motivo_vacacion_ausencia As String,  _
                    ByVal estado_vacacion_ausencia As String,  _
                    ByVal comentario_estado_vacacion_ausencia As String,  _
                    ByVal fechaTransaccion As Global.System.Nullable(Of Date),  _
                    ByVal usuario As String,  _
                    ByVal fechaAprobacion As Global.System.Nullable(Of Date),  _
                    ByVal usuarioAprobacion As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(cod_colab,Integer)
            If (cod_visita.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(cod_visita.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(fecha_inicio_vacacion_ausencia,Date)
            If (fecha_fin_vacacion_ausencia.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(fecha_fin_vacacion_ausencia.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (tipo_vacacion_ausencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tipo_vacacion_ausencia")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(tipo_vacacion_ausencia,String)
            End If
            If (motivo_vacacion_ausencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("motivo_vacacion_ausencia")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(motivo_vacacion_ausencia,String)
            End If
            If (estado_vacacion_ausencia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(estado_vacacion_ausencia,String)
            End If
            If (comentario_estado_vacacion_ausencia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(comentario_estado_vacacion_ausencia,String)
            End If
            If (fechaTransaccion.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(fechaTransaccion.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (usuario Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(usuario,String)
            End If
            If (fechaAprobacion.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(fechaAprobacion.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (usuarioAprobacion Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(usuarioAprobacion,String)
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
        Public Overloads Overridable Function Update( _
                    ByVal cod_colab As Integer,  _
                    ByVal cod_visita As Global.System.Nullable(Of Integer),  _
                    ByVal fecha_inicio_vacacion_ausencia As Date,  _
                    ByVal fecha_fin_vacacion_ausencia As Global.System.Nullable(Of Date),  _
                    ByVal tipo_vacacion_ausencia As String,  _
                    ByVal motivo_vacacion_ausencia As String,  _
                    ByVal estado_vacacion_ausencia As String,  _
                    ByVal comentario_estado_vacacion_ausencia As String,  _
                    ByVal fechaTransaccion As Global.System.Nullable(Of Date),  _
                    ByVal usuario As String,  _
                    ByVal fechaAprobacion As Global.System.Nullable(Of Date),  _
                    ByVal usuarioAprobacion As String,  _
                    ByVal Original_id_vacacion_ausencia As Integer,  _
                    ByVal Original_cod_colab As Integer,  _
                    ByVal Original_cod_visita As Global.System.Nullable(Of Integer),  _
                    ByVal Original_fecha_inicio_vacacion_ausencia As Date,  _
                    ByVal Original_fecha_fin_vacacion_ausencia As Global.System.Nullable(Of Date),  _
                    ByVal Original_tipo_vacacion_ausencia As String,  _
                    ByVal Original_motivo_vacacion_ausencia As String,  _
                    ByVal Original_estado_vacacion_ausencia As String,  _
                    ByVal Original_comentario_estado_vacacion_ausencia As String,  _
                    ByVal Original_fechaTransaccion As Global.System.Nullable(Of Date),  _
                    ByVal Original_usuario As String,  _
                    ByVal Original_fechaAprobacion As Global.System.Nullable(Of Date),  _
                    ByVal Original_usuarioAprobacion As String,  _
                    ByVal id_vacacion_ausencia As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(cod_colab,Integer)
            If (cod_visita.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(cod_visita.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(fecha_inicio_vacacion_ausencia,Date)
            If (fecha_fin_vacacion_ausencia.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(fecha_fin_vacacion_ausencia.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (tipo_vacacion_ausencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tipo_vacacion_ausencia")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(tipo_vacacion_ausencia,String)
            End If
            If (motivo_vacacion_ausencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("motivo_vacacion_ausencia")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(motivo_vacacion_ausencia,String)
            End If
            If (estado_vacacion_ausencia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(estado_vacacion_ausencia,String)
            End If
            If (comentario_estado_vacacion_ausencia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(comentario_estado_vacacion_ausencia,String)
            End If
            If (fechaTransaccion.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(fechaTransaccion.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (usuario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(usuario,String)
            End If
            If (fechaAprobacion.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(fechaAprobacion.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (usuarioAprobacion Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(usuarioAprobacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_id_vacacion_ausencia,Integer)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_cod_colab,Integer)
            If (Original_cod_visita.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_cod_visita.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_fecha_inicio_vacacion_ausencia,Date)
            If (Original_fecha_fin_vacacion_ausencia.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_fecha_fin_vacacion_ausencia.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Original_tipo_vacacion_ausencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tipo_vacacion_ausencia")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_tipo_vacacion_ausencia,String)
            End If
            If (Original_motivo_vacacion_ausencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_motivo_vacacion_ausencia")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_motivo_vacacion_ausencia,String)
            End If
            If (Original_estado_vacacion_ausencia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_estado_vacacion_ausencia,String)
            End If
            If (Original_comentario_estado_vacacion_ausencia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_comentario_estado_vacacion_ausencia,String)
            End If
            If (Original_fechaTransaccion.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_fechaTransaccion.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Original_usuario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_usuario,String)
            End If
            If (Original_fechaAprobacion.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_fechaAprobacion.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Original_usuarioAprobacion Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_usuarioAprobacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(id_vacacion_ausencia,Integer)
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
        Public Overloads Overridable Function Update( _
                    ByVal cod_colab As Integer,  _
                    ByVal cod_visita As Global.System.Nullable(Of Integer),  _
                    ByVal fecha_inicio_vacacion_ausencia As Date,  _
                    ByVal fecha_fin_vacacion_ausencia As Global.System.Nullable(Of Date),  _
                    ByVal tipo_vacacion_ausencia As String,  _
                    ByVal motivo_vacacion_ausencia As String,  _
                    ByVal estado_vacacion_ausencia As String,  _
                    ByVal comentario_estado_vacacion_ausencia As String,  _
                    ByVal fechaTransaccion As Global.System.Nullable(Of Date),  _
                    ByVal usuario As String,  _
                    ByVal fechaAprobacion As Global.System.Nullable(Of Date),  _
                    ByVal usuarioAprobacion As String,  _
                    ByVal Original_id_vacacion_ausencia As Integer,  _
                    ByVal Original_cod_colab As Integer,  _
                    ByVal Original_cod_visita As Global.System.Nullable(Of Integer),  _
                    ByVal Original_fecha_inicio_vacacion_ausencia As Date,  _
                    ByVal Original_fecha_fin_vacacion_ausencia As Global.System.Nullable(Of Date),  _
                    ByVal Original_tipo_vacacion_ausencia As String,  _
                    ByVal Original_motivo_vacacion_ausencia As String,  _
                    ByVal Original_estado_vacacion_ausencia As String,  _
                    ByVal Original_comentario_estado_vacacion_ausencia As String,  _
                    ByVal Original_fechaTransaccion As Global.System.Nullable(Of Date),  _
                    ByVal Original_usuario As String,  _
                    ByVal Original_fechaAprobacion As Global.System.Nullable(Of Date),  _
                    ByVal Original_usuarioAprobacion As String) As Integer
            Return Me.Update(cod_colab, cod_visita, fecha_inicio_vacacion_ausencia, fecha_fin_vacacion_ausencia, tipo_vacacion_ausencia, motivo_vacacion_ausencia, estado_vacacion_ausencia, comentario_estado_vacacion_ausencia, fechaTransaccion, usuario, fechaAprobacion, usuarioAprobacion, Original_id_vacacion_ausencia, Original_cod_colab, Original_cod_visita, Original_fecha_inicio_vacacion_ausencia, Original_fecha_fin_vacacion_ausencia, Original_tipo_vacacion_ausencia, Original_motivo_vacacion_ausencia, Original_estado_vacacion_ausencia, Original_comentario_estado_vacacion_ausencia, Original_fechaTransaccion, Original_usuario, Original_fechaAprobacion, Original_usuarioAprobacion, Original_id_vacacion_ausencia)
        End Function
    End Class
    
End Namespace
