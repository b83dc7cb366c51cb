Namespace DS_T_FORECAST_ACCURACY_METRICSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class T_FORECAST_ACCURACY_METRICSTableAdapter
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
            tableMapping.DataSetTable = "T_FORECAST_ACCURACY_METRICS"
            tableMapping.ColumnMappings.Add("forecast_id", "forecast_id")
            tableMapping.ColumnMappings.Add("fecha_ord", "fecha_ord")
            tableMapping.ColumnMappings.Add("item_id", "item_id")
            tableMapping.ColumnMappings.Add("forecast_unidades_sellin", "forecast_unidades_sellin")
            tableMapping.ColumnMappings.Add("forecast_unidades_auditoria_ventas", "forecast_unidades_auditoria_ventas")
            tableMapping.ColumnMappings.Add("forecast_unidades_sugerido", "forecast_unidades_sugerido")
            tableMapping.ColumnMappings.Add("forecast_diferencial_del_sugerido", "forecast_diferencial_del_sugerido")
            tableMapping.ColumnMappings.Add("forecast_accuracy_del_sugerido", "forecast_accuracy_del_sugerido")
            tableMapping.ColumnMappings.Add("forecast_accuracy_valoracion_del_sugerido", "forecast_accuracy_valoracion_del_sugerido")
            tableMapping.ColumnMappings.Add("forecast_unidades_ajustado", "forecast_unidades_ajustado")
            tableMapping.ColumnMappings.Add("forecast_diferencial_del_ajustado", "forecast_diferencial_del_ajustado")
            tableMapping.ColumnMappings.Add("forecast_accuracy_del_ajustado", "forecast_accuracy_del_ajustado")
            tableMapping.ColumnMappings.Add("forecast_accuracy_valoracion_del_ajustado", "forecast_accuracy_valoracion_del_ajustado")
            tableMapping.ColumnMappings.Add("forecast_cambiado", "forecast_cambiado")
            tableMapping.ColumnMappings.Add("forecast_recalculado", "forecast_recalculado")
            tableMapping.ColumnMappings.Add("observaciones", "observaciones")
            tableMapping.ColumnMappings.Add("fechaTransaccion", "fechaTransaccion")
            tableMapping.ColumnMappings.Add("fecha_ajuste_pronostico", "fecha_ajuste_pronostico")
            tableMapping.ColumnMappings.Add("usuario", "usuario")
            tableMapping.ColumnMappings.Add("usuario_ajuste_pronostico", "usuario_ajuste_pronostico")
            tableMapping.ColumnMappings.Add("forecast_accuracy_decil_del_sugerido", "forecast_accuracy_decil_del_sugerido")
            tableMapping.ColumnMappings.Add("forecast_accuracy_decil_del_ajustado", "forecast_accuracy_decil_del_ajustado")
            tableMapping.ColumnMappings.Add("forecast_excepcion", "forecast_excepcion")
            tableMapping.ColumnMappings.Add("forecast_excepcion_motivo", "forecast_excepcion_motivo")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [forecast].[T_FORECAST_ACCURACY_METRICS] WHERE (([forecast_id] = @Or"& _ 
                "iginal_forecast_id) AND ([fecha_ord] = @Original_fecha_ord) AND ([item_id] = @O"& _ 
                "riginal_item_id) AND ((@IsNull_forecast_unidades_sellin = 1 AND [forecast_unidad"& _ 
                "es_sellin] IS NULL) OR ([forecast_unidades_sellin] = @Original_forecast_unidades"& _ 
                "_sellin)) AND ((@IsNull_forecast_unidades_auditoria_ventas = 1 AND [forecast_uni"& _ 
                "dades_auditoria_ventas] IS NULL) OR ([forecast_unidades_auditoria_ventas] = @Ori"& _ 
                "ginal_forecast_unidades_auditoria_ventas)) AND ((@IsNull_forecast_unidades_suger"& _ 
                "ido = 1 AND [forecast_unidades_sugerido] IS NULL) OR ([forecast_unidades_sugeri"& _ 
                "do] = @Original_forecast_unidades_sugerido)) AND ((@IsNull_forecast_diferencial_"& _ 
                "del_sugerido = 1 AND [forecast_diferencial_del_sugerido] IS NULL) OR ([forecast_"& _ 
                "diferencial_del_sugerido] = @Original_forecast_diferencial_del_sugerido)) AND (("& _ 
                "@IsNull_forecast_accuracy_del_sugerido = 1 AND [forecast_accuracy_del_sugerido] "& _ 
                "IS NULL) OR ([forecast_accuracy_del_sugerido] = @Original_forecast_accuracy_del_"& _ 
                "sugerido)) AND ((@IsNull_forecast_accuracy_valoracion_del_sugerido = 1 AND [fore"& _ 
                "cast_accuracy_valoracion_del_sugerido] IS NULL) OR ([forecast_accuracy_valoracio"& _ 
                "n_del_sugerido] = @Original_forecast_accuracy_valoracion_del_sugerido)) AND ((@I"& _ 
                "sNull_forecast_unidades_ajustado = 1 AND [forecast_unidades_ajustado] IS NULL) O"& _ 
                "R ([forecast_unidades_ajustado] = @Original_forecast_unidades_ajustado)) AND ((@"& _ 
                "IsNull_forecast_diferencial_del_ajustado = 1 AND [forecast_diferencial_del_ajust"& _ 
                "ado] IS NULL) OR ([forecast_diferencial_del_ajustado] = @Original_forecast_difer"& _ 
                "encial_del_ajustado)) AND ((@IsNull_forecast_accuracy_del_ajustado = 1 AND [fore"& _ 
                "cast_accuracy_del_ajustado] IS NULL) OR ([forecast_accuracy_del_ajustado] = @Ori"& _ 
                "ginal_forecast_accuracy_del_ajustado)) AND ((@IsNull_forecast_accuracy_valoracio"& _ 
                "n_del_ajustado = 1 AND [forecast_accuracy_valoracion_del_ajustado] IS NULL) OR "& _ 
                "([forecast_accuracy_valoracion_del_ajustado] = @Original_forecast_accuracy_valo"& _ 
                "racion_del_ajustado)) AND ([forecast_cambiado] = @Original_forecast_cambiado) AN"& _ 
                "D ([forecast_recalculado] = @Original_forecast_recalculado) AND ([forecast_excep"& _ 
                "cion] = @Original_forecast_excepcion) AND ((@IsNull_forecast_excepcion_motivo = "& _ 
                "1 AND [forecast_excepcion_motivo] IS NULL) OR ([forecast_excepcion_motivo] = @Or"& _ 
                "iginal_forecast_excepcion_motivo)) AND ((@IsNull_observaciones = 1 AND [observac"& _ 
                "iones] IS NULL) OR ([observaciones] = @Original_observaciones)) AND ((@IsNull_fe"& _ 
                "chaTransaccion = 1 AND [fechaTransaccion] IS NULL) OR ([fechaTransaccion] = @Ori"& _ 
                "ginal_fechaTransaccion)) AND ((@IsNull_fecha_ajuste_pronostico = 1 AND [fecha_aj"& _ 
                "uste_pronostico] IS NULL) OR ([fecha_ajuste_pronostico] = @Original_fecha_ajuste"& _ 
                "_pronostico)) AND ((@IsNull_usuario = 1 AND [usuario] IS NULL) OR ([usuario] = @"& _ 
                "Original_usuario)) AND ((@IsNull_usuario_ajuste_pronostico = 1 AND [usuario_ajus"& _ 
                "te_pronostico] IS NULL) OR ([usuario_ajuste_pronostico] = @Original_usuario_ajus"& _ 
                "te_pronostico)) AND ((@IsNull_forecast_accuracy_decil_del_sugerido = 1 AND [fore"& _ 
                "cast_accuracy_decil_del_sugerido] IS NULL) OR ([forecast_accuracy_decil_del_suge"& _ 
                "rido] = @Original_forecast_accuracy_decil_del_sugerido)) AND ((@IsNull_forecast_"& _ 
                "accuracy_decil_del_ajustado = 1 AND [forecast_accuracy_decil_del_ajustado] IS NU"& _ 
                "LL) OR ([forecast_accuracy_decil_del_ajustado] = @Original_forecast_accuracy_dec"& _ 
                "il_del_ajustado)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fecha_ord", Global.System.Data.SqlDbType.Date, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_ord", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_item_id", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "item_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_forecast_unidades_sellin", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_unidades_sellin", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_unidades_sellin", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_unidades_sellin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_forecast_unidades_auditoria_ventas", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_unidades_auditoria_ventas", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_unidades_auditoria_ventas", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_unidades_auditoria_ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_forecast_unidades_sugerido", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_unidades_sugerido", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_unidades_sugerido", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_unidades_sugerido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_forecast_diferencial_del_sugerido", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_diferencial_del_sugerido", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_diferencial_del_sugerido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "forecast_diferencial_del_sugerido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_forecast_accuracy_del_sugerido", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_del_sugerido", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_accuracy_del_sugerido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_del_sugerido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_forecast_accuracy_valoracion_del_sugerido", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_valoracion_del_sugerido", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_accuracy_valoracion_del_sugerido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "forecast_accuracy_valoracion_del_sugerido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_forecast_unidades_ajustado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_unidades_ajustado", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_unidades_ajustado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_unidades_ajustado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_forecast_diferencial_del_ajustado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_diferencial_del_ajustado", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_diferencial_del_ajustado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "forecast_diferencial_del_ajustado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_forecast_accuracy_del_ajustado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_del_ajustado", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_accuracy_del_ajustado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_del_ajustado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_forecast_accuracy_valoracion_del_ajustado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_valoracion_del_ajustado", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_accuracy_valoracion_del_ajustado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "forecast_accuracy_valoracion_del_ajustado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_cambiado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_cambiado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_recalculado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_recalculado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_excepcion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_excepcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_forecast_excepcion_motivo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_excepcion_motivo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_excepcion_motivo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_excepcion_motivo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_observaciones", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "observaciones", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "observaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fechaTransaccion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaTransaccion", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fechaTransaccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaTransaccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fecha_ajuste_pronostico", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_ajuste_pronostico", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fecha_ajuste_pronostico", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_ajuste_pronostico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_usuario", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_usuario_ajuste_pronostico", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario_ajuste_pronostico", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_usuario_ajuste_pronostico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario_ajuste_pronostico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_forecast_accuracy_decil_del_sugerido", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_decil_del_sugerido", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_accuracy_decil_del_sugerido", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_decil_del_sugerido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_forecast_accuracy_decil_del_ajustado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_decil_del_ajustado", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_accuracy_decil_del_ajustado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_decil_del_ajustado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [forecast].[T_FORECAST_ACCURACY_METRICS] ([forecast_id], [fecha_ord]"& _ 
                ", [item_id], [forecast_unidades_sellin], [forecast_unidades_auditoria_ventas], ["& _ 
                "forecast_unidades_sugerido], [forecast_diferencial_del_sugerido], [forecast_accur"& _ 
                "acy_del_sugerido], [forecast_accuracy_valoracion_del_sugerido], [forecast_unidad"& _ 
                "es_ajustado], [forecast_diferencial_del_ajustado], [forecast_accuracy_del_ajusta"& _ 
                "do], [forecast_accuracy_valoracion_del_ajustado], [forecast_cambiado], [forecast"& _ 
                "_recalculado], [forecast_excepcion], [forecast_excepcion_motivo], [observaciones"& _ 
                "], [fechaTransaccion], [fecha_ajuste_pronostico], [usuario], [usuario_ajuste_pro"& _ 
                "nostico], [forecast_accuracy_decil_del_sugerido], [forecast_accuracy_decil_del_a"& _ 
                "justado]) VALUES (@forecast_id, @fecha_ord, @item_id, @forecast_unidades_sellin,"& _ 
                " @forecast_unidades_auditoria_ventas, @forecast_unidades_sugerido, @forecast_dif"& _ 
                "erencial_del_sugerido, @forecast_accuracy_del_sugerido, @forecast_accuracy_valor"& _ 
                "acion_del_sugerido, @forecast_unidades_ajustado, @forecast_diferencial_del_ajust"& _ 
                "ado, @forecast_accuracy_del_ajustado, @forecast_accuracy_valoracion_del_ajustado"& _ 
                ", @forecast_cambiado, @forecast_recalculado, @forecast_excepcion, @forecast_exce"& _ 
                "pcion_motivo, @observaciones, @fechaTransaccion, @fecha_ajuste_pronostico, @usua"& _ 
                "rio, @usuario_ajuste_pronostico, @forecast_accuracy_decil_del_sugerido, @forecas"& _ 
                "t_accuracy_decil_del_ajustado);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT fore"& _ 
                "cast_id, fecha_ord, item_id, forecast_unidades_sellin, forecast_unidades_auditor"& _ 
                "ia_ventas, forecast_unidades_sugerido, forecast_diferencial_del_sugerido, foreca"& _ 
                "st_accuracy_del_sugerido, forecast_accuracy_valoracion_del_sugerido, forecast_un"& _ 
                "idades_ajustado, forecast_diferencial_del_ajustado, forecast_accuracy_del_ajusta"& _ 
                "do, forecast_accuracy_valoracion_del_ajustado, forecast_cambiado, forecast_recal"& _ 
                "culado, forecast_excepcion, forecast_excepcion_motivo, observaciones, fechaTrans"& _ 
                "accion, fecha_ajuste_pronostico, usuario, usuario_ajuste_pronostico, forecast_ac"& _ 
                "curacy_decil_del_sugerido, forecast_accuracy_decil_del_ajustado FROM forecast.T_"& _ 
                "FORECAST_ACCURACY_METRICS WHERE (fecha_ord = @fecha_ord) AND (forecast_id = @for"& _ 
                "ecast_id) AND (item_id = @item_id)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fecha_ord", Global.System.Data.SqlDbType.Date, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_ord", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@item_id", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "item_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_unidades_sellin", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_unidades_sellin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_unidades_auditoria_ventas", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_unidades_auditoria_ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_unidades_sugerido", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_unidades_sugerido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_diferencial_del_sugerido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "forecast_diferencial_del_sugerido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_accuracy_del_sugerido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_del_sugerido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_accuracy_valoracion_del_sugerido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "forecast_accuracy_valoracion_del_sugerido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_unidades_ajustado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_unidades_ajustado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_diferencial_del_ajustado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "forecast_diferencial_del_ajustado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_accuracy_del_ajustado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_del_ajustado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_accuracy_valoracion_del_ajustado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "forecast_accuracy_valoracion_del_ajustado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_cambiado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_cambiado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_recalculado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_recalculado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_excepcion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_excepcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_excepcion_motivo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_excepcion_motivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "observaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fechaTransaccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaTransaccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fecha_ajuste_pronostico", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_ajuste_pronostico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@usuario_ajuste_pronostico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario_ajuste_pronostico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_accuracy_decil_del_sugerido", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_decil_del_sugerido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_accuracy_decil_del_ajustado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_decil_del_ajustado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [forecast].[T_FORECAST_ACCURACY_METRICS] SET [forecast_id] = @forecast_id,"& _ 
                " [fecha_ord] = @fecha_ord, [item_id] = @item_id, [forecast_unidades_sellin] = @f"& _ 
                "orecast_unidades_sellin, [forecast_unidades_auditoria_ventas] = @forecast_unidad"& _ 
                "es_auditoria_ventas, [forecast_unidades_sugerido] = @forecast_unidades_sugerido,"& _ 
                " [forecast_diferencial_del_sugerido] = @forecast_diferencial_del_sugerido, [fore"& _ 
                "cast_accuracy_del_sugerido] = @forecast_accuracy_del_sugerido, [forecast_accuracy"& _ 
                "_valoracion_del_sugerido] = @forecast_accuracy_valoracion_del_sugerido, [forecas"& _ 
                "t_unidades_ajustado] = @forecast_unidades_ajustado, [forecast_diferencial_del_aj"& _ 
                "ustado] = @forecast_diferencial_del_ajustado, [forecast_accuracy_del_ajustado] ="& _ 
                " @forecast_accuracy_del_ajustado, [forecast_accuracy_valoracion_del_ajustado] = @"& _ 
                "forecast_accuracy_valoracion_del_ajustado, [forecast_cambiado] = @forecast_cambi"& _ 
                "ado, [forecast_recalculado] = @forecast_recalculado, [forecast_excepcion] = @fore"& _ 
                "cast_excepcion, [forecast_excepcion_motivo] = @forecast_excepcion_motivo, [observ"& _ 
                "aciones] = @observaciones, [fechaTransaccion] = @fechaTransaccion, [fecha_ajuste_"& _ 
                "pronostico] = @fecha_ajuste_pronostico, [usuario] = @usuario, [usuario_ajuste_pr"& _ 
                "onostico] = @usuario_ajuste_pronostico, [forecast_accuracy_decil_del_sugerido] = "& _ 
                "@forecast_accuracy_decil_del_sugerido, [forecast_accuracy_decil_del_ajustado] = @"& _ 
                "forecast_accuracy_decil_del_ajustado WHERE (([forecast_id] = @Original_forecast_"& _ 
                "id) AND ([fecha_ord] = @Original_fecha_ord) AND ([item_id] = @Original_item_id) "& _ 
                "AND ((@IsNull_forecast_unidades_sellin = 1 AND [forecast_unidades_sellin] IS NULL"& _ 
                ") OR ([forecast_unidades_sellin] = @Original_forecast_unidades_sellin)) AND ((@I"& _ 
                "sNull_forecast_unidades_auditoria_ventas = 1 AND [forecast_unidades_auditoria_ve"& _ 
                "ntas] IS NULL) OR ([forecast_unidades_auditoria_ventas] = @Original_forecast_uni"& _ 
                "dades_auditoria_ventas)) AND ((@IsNull_forecast_unidades_sugerido = 1 AND [forec"& _ 
                "ast_unidades_sugerido] IS NULL) OR ([forecast_unidades_sugerido] = @Original_for"& _ 
                "ecast_unidades_sugerido)) AND ((@IsNull_forecast_diferencial_del_sugerido = 1 AN"& _ 
                "D [forecast_diferencial_del_sugerido] IS NULL) OR ([forecast_diferencial_del_sug"& _ 
                "erido] = @Original_forecast_diferencial_del_sugerido)) AND ((@IsNull_forecast_ac"& _ 
                "curacy_del_sugerido = 1 AND [forecast_accuracy_del_sugerido] IS NULL) OR ([forec"& _ 
                "ast_accuracy_del_sugerido] = @Original_forecast_accuracy_del_sugerido)) AND ((@I"& _ 
                "sNull_forecast_accuracy_valoracion_del_sugerido = 1 AND [forecast_accuracy_valor"& _ 
                "acion_del_sugerido] IS NULL) OR ([forecast_accuracy_valoracion_del_sugerido] = @"& _ 
                "Original_forecast_accuracy_valoracion_del_sugerido)) AND ((@IsNull_forecast_unid"& _ 
                "ades_ajustado = 1 AND [forecast_unidades_ajustado] IS NULL) OR ([forecast_unidad"& _ 
                "es_ajustado] = @Original_forecast_unidades_ajustado)) AND ((@IsNull_forecast_dif"& _ 
                "erencial_del_ajustado = 1 AND [forecast_diferencial_del_ajustado] IS NULL) OR (["& _ 
                "forecast_diferencial_del_ajustado] = @Original_forecast_diferencial_del_ajustado"& _ 
                ")) AND ((@IsNull_forecast_accuracy_del_ajustado = 1 AND [forecast_accuracy_del_a"& _ 
                "justado] IS NULL) OR ([forecast_accuracy_del_ajustado] = @Original_forecast_accur"& _ 
                "acy_del_ajustado)) AND ((@IsNull_forecast_accuracy_valoracion_del_ajustado = 1 A"& _ 
                "ND [forecast_accuracy_valoracion_del_ajustado] IS NULL) OR ([forecast_accuracy_v"& _ 
                "aloracion_del_ajustado] = @Original_forecast_accuracy_valoracion_del_ajustado)) "& _ 
                "AND ([forecast_cambiado] = @Original_forecast_cambiado) AND ([forecast_recalcula"& _ 
                "do] = @Original_forecast_recalculado) AND ([forecast_excepcion] = @Original_forec"& _ 
                "ast_excepcion) AND ((@IsNull_forecast_excepcion_motivo = 1 AND [forecast_excepci"& _ 
                "on_motivo] IS NULL) OR ([forecast_excepcion_motivo] = @Original_forecast_excepci"& _ 
                "on_motivo)) AND ((@IsNull_observaciones = 1 AND [observaciones] IS NULL) OR ([ob"& _ 
                "servaciones] = @Original_observaciones)) AND ((@IsNull_fechaTransaccion = 1 AND "& _ 
                "[fechaTransaccion] IS NULL) OR ([fechaTransaccion] = @Original_fechaTransaccion)"& _ 
                ") AND ((@IsNull_fecha_ajuste_pronostico = 1 AND [fecha_ajuste_pronostico] IS NUL"& _ 
                "L) OR ([fecha_ajuste_pronostico] = @Original_fecha_ajuste_pronostico)) AND ((@Is"& _ 
                "Null_usuario = 1 AND [usuario] IS NULL) OR ([usuario] = @Original_usuario)) AND ("& _ 
                "(@IsNull_usuario_ajuste_pronostico = 1 AND [usuario_ajuste_pronostico] IS NULL) "& _ 
                "OR ([usuario_ajuste_pronostico] = @Original_usuario_ajuste_pronostico)) AND ((@Is"& _ 
                "Null_forecast_accuracy_decil_del_sugerido = 1 AND [forecast_accuracy_decil_del_s"& _ 
                "ugerido] IS NULL) OR ([forecast_accuracy_decil_del_sugerido] = @Original_forecas"& _ 
                "t_accuracy_decil_del_sugerido)) AND ((@IsNull_forecast_accuracy_decil_del_ajusta"& _ 
                "do = 1 AND [forecast_accuracy_decil_del_ajustado] IS NULL) OR ([forecast_accurac"& _ 
                "y_decil_del_ajustado] = @Original_forecast_accuracy_decil_del_ajustado)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELEC"& _ 
                "T forecast_id, fecha_ord, item_id, forecast_unidades_sellin, forecast_unidades_a"& _ 
                "uditoria_ventas, forecast_unidades_sugerido, forecast_diferencial_del_sugerido, "& _ 
                "forecast_accuracy_del_sugerido, forecast_accuracy_valoracion_del_sugerido, foreca"& _ 
                "st_unidades_ajustado, forecast_diferencial_del_ajustado, forecast_accuracy_del_aj"& _ 
                "ustado, forecast_accuracy_valoracion_del_ajustado, forecast_cambiado, forecast_r"& _ 
                "ecalculado, forecast_excepcion, forecast_excepcion_motivo, observaciones, fechaT"& _ 
                "ransaccion, fecha_ajuste_pronostico, usuario, usuario_ajuste_pronostico, forecas"& _ 
                "t_accuracy_decil_del_sugerido, forecast_accuracy_decil_del_ajustado FROM forecas"& _ 
                "t.T_FORECAST_ACCURACY_METRICS WHERE (fecha_ord = @fecha_ord) AND (forecast_id = @"& _ 
                "forecast_id) AND (item_id = @item_id)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fecha_ord", Global.System.Data.SqlDbType.Date, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_ord", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@item_id", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "item_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_unidades_sellin", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_unidades_sellin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_unidades_auditoria_ventas", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_unidades_auditoria_ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_unidades_sugerido", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_unidades_sugerido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_diferencial_del_sugerido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "forecast_diferencial_del_sugerido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_accuracy_del_sugerido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_del_sugerido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_accuracy_valoracion_del_sugerido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "forecast_accuracy_valoracion_del_sugerido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_unidades_ajustado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_unidades_ajustado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_diferencial_del_ajustado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "forecast_diferencial_del_ajustado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_accuracy_del_ajustado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_del_ajustado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_accuracy_valoracion_del_ajustado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "forecast_accuracy_valoracion_del_ajustado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_cambiado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_cambiado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_recalculado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_recalculado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_excepcion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_excepcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_excepcion_motivo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_excepcion_motivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "observaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fechaTransaccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaTransaccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fecha_ajuste_pronostico", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_ajuste_pronostico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@usuario_ajuste_pronostico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario_ajuste_pronostico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_accuracy_decil_del_sugerido", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_decil_del_sugerido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@forecast_accuracy_decil_del_ajustado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_decil_del_ajustado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fecha_ord", Global.System.Data.SqlDbType.Date, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_ord", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_item_id", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "item_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_forecast_unidades_sellin", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_unidades_sellin", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_unidades_sellin", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_unidades_sellin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_forecast_unidades_auditoria_ventas", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_unidades_auditoria_ventas", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_unidades_auditoria_ventas", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_unidades_auditoria_ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_forecast_unidades_sugerido", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_unidades_sugerido", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_unidades_sugerido", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_unidades_sugerido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_forecast_diferencial_del_sugerido", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_diferencial_del_sugerido", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_diferencial_del_sugerido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "forecast_diferencial_del_sugerido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_forecast_accuracy_del_sugerido", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_del_sugerido", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_accuracy_del_sugerido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_del_sugerido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_forecast_accuracy_valoracion_del_sugerido", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_valoracion_del_sugerido", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_accuracy_valoracion_del_sugerido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "forecast_accuracy_valoracion_del_sugerido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_forecast_unidades_ajustado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_unidades_ajustado", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_unidades_ajustado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_unidades_ajustado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_forecast_diferencial_del_ajustado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_diferencial_del_ajustado", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_diferencial_del_ajustado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "forecast_diferencial_del_ajustado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_forecast_accuracy_del_ajustado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_del_ajustado", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_accuracy_del_ajustado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_del_ajustado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_forecast_accuracy_valoracion_del_ajustado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_valoracion_del_ajustado", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_accuracy_valoracion_del_ajustado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "forecast_accuracy_valoracion_del_ajustado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_cambiado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_cambiado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_recalculado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_recalculado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_excepcion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_excepcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_forecast_excepcion_motivo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_excepcion_motivo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_excepcion_motivo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_excepcion_motivo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_observaciones", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "observaciones", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "observaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fechaTransaccion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaTransaccion", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fechaTransaccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fechaTransaccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fecha_ajuste_pronostico", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_ajuste_pronostico", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fecha_ajuste_pronostico", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_ajuste_pronostico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_usuario", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_usuario_ajuste_pronostico", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario_ajuste_pronostico", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_usuario_ajuste_pronostico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario_ajuste_pronostico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_forecast_accuracy_decil_del_sugerido", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_decil_del_sugerido", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_accuracy_decil_del_sugerido", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_decil_del_sugerido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_forecast_accuracy_decil_del_ajustado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_decil_del_ajustado", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_forecast_accuracy_decil_del_ajustado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "forecast_accuracy_decil_del_ajustado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        forecast_id, fecha_ord, item_id, forecast_unidades_sellin, forecast_"& _ 
                "unidades_auditoria_ventas, forecast_unidades_sugerido, forecast_diferencial_del_"& _ 
                "sugerido, forecast_accuracy_del_sugerido, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       "& _ 
                "  forecast_accuracy_valoracion_del_sugerido, forecast_unidades_ajustado, forecast"& _ 
                "_diferencial_del_ajustado, forecast_accuracy_del_ajustado, forecast_accuracy_val"& _ 
                "oracion_del_ajustado, forecast_cambiado, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       "& _ 
                "  forecast_recalculado, forecast_excepcion, forecast_excepcion_motivo, observacio"& _ 
                "nes, fechaTransaccion, fecha_ajuste_pronostico, usuario, usuario_ajuste_pronosti"& _ 
                "co, forecast_accuracy_decil_del_sugerido, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       "& _ 
                "  forecast_accuracy_decil_del_ajustado"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            forecast.T_FORECAST_ACCURACY_METRICS"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    "& _ 
                "    (forecast_id IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             (SELECT        forecast_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                "       FROM            forecast.T_FORECAST_ACCURACY_HEADER"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                     "& _ 
                "          WHERE        (forecast_vigente = 1))) AND (item_id IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                "     (SELECT        ITEM_ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                               FROM            T_ITEMS"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "                       WHERE        (FORECAST_MODALIDAD IN ('forecast_InputandHistory', "& _ 
                "'forecast_OnlyInput')))) AND (fecha_ord >= DATEADD(MONTH, - 7, GETDATE()))"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        fechaTransaccion, fecha_ajuste_pronostico, fecha_ord, forecast_accura"& _ 
                "cy_decil_del_ajustado, forecast_accuracy_decil_del_sugerido, forecast_accuracy_de"& _ 
                "l_ajustado, forecast_accuracy_del_sugerido, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " forecast_accuracy_valoracion_del_ajustado, forecast_accuracy_valoracion_del_sug"& _ 
                "erido, forecast_cambiado, forecast_diferencial_del_ajustado, forecast_diferencia"& _ 
                "l_del_sugerido, forecast_id, forecast_recalculado, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "      forecast_excepcion, forecast_excepcion_motivo, forecast_unidades_ajustado, f"& _ 
                "orecast_unidades_auditoria_ventas, forecast_unidades_sellin, forecast_unidades_s"& _ 
                "ugerido, item_id, observaciones, usuario, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " usuario_ajuste_pronostico"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            forecast.T_FORECAST_ACCURACY_METRICS"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    "& _ 
                "    (forecast_id IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             (SELECT        forecast_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                "       FROM            forecast.T_FORECAST_ACCURACY_HEADER"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                     "& _ 
                "          WHERE        (forecast_vigente = 1))) AND (item_id IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                "     (SELECT        ITEM_ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                               FROM            apps.V_ITEMS"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "                            WHERE        (COD_LINEA = @p_COD_LINEA))) AND (item_id IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               "& _ 
                "              (SELECT        ITEM_ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                               FROM            T_ITEMS"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "                        WHERE        (FORECAST_MODALIDAD IN ('forecast_InputandHistory"& _ 
                "', 'forecast_OnlyInput')))) AND (fecha_ord >= DATEADD(MONTH, - 7, GETDATE()))"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p_COD_LINEA", Global.System.Data.SqlDbType.VarChar, 5, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        fechaTransaccion, fecha_ajuste_pronostico, fecha_ord, forecast_accura"& _ 
                "cy_decil_del_ajustado, forecast_accuracy_decil_del_sugerido, forecast_accuracy_de"& _ 
                "l_ajustado, forecast_accuracy_del_sugerido, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " forecast_accuracy_valoracion_del_ajustado, forecast_accuracy_valoracion_del_sug"& _ 
                "erido, forecast_cambiado, forecast_diferencial_del_ajustado, forecast_diferencia"& _ 
                "l_del_sugerido, forecast_id, forecast_recalculado, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " forecast_unidades_ajustado, forecast_unidades_auditoria_ventas, forecast_unidad"& _ 
                "es_sellin, forecast_unidades_sugerido, item_id, observaciones, usuario, usuario_"& _ 
                "ajuste_pronostico, forecast_excepcion, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " forecast_excepcion_motivo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            forecast.T_FORECAST_ACCURACY_METRICS"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    "& _ 
                "    (item_id IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             (SELECT        CAST(value AS VARCHAR) AS item_"& _ 
                "id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                               FROM            STRING_SPLIT(@p_item_ids_cs"& _ 
                "v, ',') AS STRING_SPLIT_IDS)) AND (forecast_id IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "          (SELECT        forecast_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                               FROM            forecast.T_FORECA"& _ 
                "ST_ACCURACY_HEADER"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                               WHERE        (forecast_vigente = 1))) "& _ 
                "AND (item_id IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             (SELECT        ITEM_ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "            FROM            T_ITEMS"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                               WHERE        (FORECAST_MODALIDAD I"& _ 
                "N ('forecast_InputandHistory', 'forecast_OnlyInput')))) AND (fecha_ord >= DATEADD"& _ 
                "(MONTH, - 7, GETDATE()))"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p_item_ids_csv", Global.System.Data.SqlDbType.VarChar, -1, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DS_T_FORECAST_ACCURACY_METRICS.T_FORECAST_ACCURACY_METRICSDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DS_T_FORECAST_ACCURACY_METRICS.T_FORECAST_ACCURACY_METRICSDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DS_T_FORECAST_ACCURACY_METRICS.T_FORECAST_ACCURACY_METRICSDataTable = New DS_T_FORECAST_ACCURACY_METRICS.T_FORECAST_ACCURACY_METRICSDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy_Codlinea(ByVal dataTable As DS_T_FORECAST_ACCURACY_METRICS.T_FORECAST_ACCURACY_METRICSDataTable, ByVal p_COD_LINEA As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (p_COD_LINEA Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(p_COD_LINEA,String)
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
        Public Overloads Overridable Function GetDataBy_Codlinea(ByVal p_COD_LINEA As String) As DS_T_FORECAST_ACCURACY_METRICS.T_FORECAST_ACCURACY_METRICSDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (p_COD_LINEA Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(p_COD_LINEA,String)
            End If
            Dim dataTable As DS_T_FORECAST_ACCURACY_METRICS.T_FORECAST_ACCURACY_METRICSDataTable = New DS_T_FORECAST_ACCURACY_METRICS.T_FORECAST_ACCURACY_METRICSDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy_ItemIDs(ByVal dataTable As DS_T_FORECAST_ACCURACY_METRICS.T_FORECAST_ACCURACY_METRICSDataTable, ByVal p_item_ids_csv As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (p_item_ids_csv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("p_item_ids_csv")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(p_item_ids_csv,String)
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
        Public Overloads Overridable Function GetDataBy_ItemIDs(ByVal p_item_ids_csv As String) As DS_T_FORECAST_ACCURACY_METRICS.T_FORECAST_ACCURACY_METRICSDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (p_item_ids_csv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("p_item_ids_csv")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(p_item_ids_csv,String)
            End If
            Dim dataTable As DS_T_FORECAST_ACCURACY_METRICS.T_FORECAST_ACCURACY_METRICSDataTable = New DS_T_FORECAST_ACCURACY_METRICS.T_FORECAST_ACCURACY_METRICSDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DS_T_FORECAST_ACCURACY_METRICS.T_FORECAST_ACCURACY_METRICSDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DS_T_FORECAST_ACCURACY_METRICS) As Integer
            Return Me.Adapter.Update(dataSet, "T_FORECAST_ACCURACY_METRICS")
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
    End Class
    
End Namespace
