Namespace DS_CALENDARIO_PLANIFICACION_RUTEROTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class T_PLANIFICACIONRUTEROTableAdapter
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
            tableMapping.DataSetTable = "T_PLANIFICACIONRUTERO"
            tableMapping.ColumnMappings.Add("id_rutero", "id_rutero")
            tableMapping.ColumnMappings.Add("cod_colab", "cod_colab")
            tableMapping.ColumnMappings.Add("tipo_visita", "tipo_visita")
            tableMapping.ColumnMappings.Add("cod_visitado", "cod_visitado")
            tableMapping.ColumnMappings.Add("fecha_visita", "fecha_visita")
            tableMapping.ColumnMappings.Add("fecha_visita_fin", "fecha_visita_fin")
            tableMapping.ColumnMappings.Add("origen_rutero", "origen_rutero")
            tableMapping.ColumnMappings.Add("nombre_visitado", "nombre_visitado")
            tableMapping.ColumnMappings.Add("categoria_visitado", "categoria_visitado")
            tableMapping.ColumnMappings.Add("direccion_visitado", "direccion_visitado")
            tableMapping.ColumnMappings.Add("informacion_visitado", "informacion_visitado")
            tableMapping.ColumnMappings.Add("estado_visita", "estado_visita")
            tableMapping.ColumnMappings.Add("descripcion_planificacion_visita", "descripcion_planificacion_visita")
            tableMapping.ColumnMappings.Add("AllDay_Calendar", "AllDay_Calendar")
            tableMapping.ColumnMappings.Add("TimeZoneId_Calendar", "TimeZoneId_Calendar")
            tableMapping.ColumnMappings.Add("QueryStartDate_Calendar", "QueryStartDate_Calendar")
            tableMapping.ColumnMappings.Add("QueryEndDate_Calendar", "QueryEndDate_Calendar")
            tableMapping.ColumnMappings.Add("Type_Calendar", "Type_Calendar")
            tableMapping.ColumnMappings.Add("Status_Calendar", "Status_Calendar")
            tableMapping.ColumnMappings.Add("Label_Calendar", "Label_Calendar")
            tableMapping.ColumnMappings.Add("ResourceIDs_Calendar", "ResourceIDs_Calendar")
            tableMapping.ColumnMappings.Add("ReminderInfo_Calendar", "ReminderInfo_Calendar")
            tableMapping.ColumnMappings.Add("RecurrenceInfo", "RecurrenceInfo")
            tableMapping.ColumnMappings.Add("usuario", "usuario")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [mobile].[T_PLANIFICACIONRUTERO] WHERE (([id_rutero] = @Original_id_ru"& _ 
                "tero) AND ([cod_colab] = @Original_cod_colab) AND ([tipo_visita] = @Original_tip"& _ 
                "o_visita) AND ([cod_visitado] = @Original_cod_visitado) AND ([fecha_visita] = @O"& _ 
                "riginal_fecha_visita) AND ((@IsNull_fecha_visita_fin = 1 AND [fecha_visita_fin] "& _ 
                "IS NULL) OR ([fecha_visita_fin] = @Original_fecha_visita_fin)) AND ((@IsNull_ori"& _ 
                "gen_rutero = 1 AND [origen_rutero] IS NULL) OR ([origen_rutero] = @Original_orig"& _ 
                "en_rutero)) AND ((@IsNull_nombre_visitado = 1 AND [nombre_visitado] IS NULL) OR "& _ 
                "([nombre_visitado] = @Original_nombre_visitado)) AND ((@IsNull_categoria_visitad"& _ 
                "o = 1 AND [categoria_visitado] IS NULL) OR ([categoria_visitado] = @Original_cat"& _ 
                "egoria_visitado)) AND ((@IsNull_direccion_visitado = 1 AND [direccion_visitado] I"& _ 
                "S NULL) OR ([direccion_visitado] = @Original_direccion_visitado)) AND ((@IsNull_"& _ 
                "informacion_visitado = 1 AND [informacion_visitado] IS NULL) OR ([informacion_vi"& _ 
                "sitado] = @Original_informacion_visitado)) AND ((@IsNull_estado_visita = 1 AND [e"& _ 
                "stado_visita] IS NULL) OR ([estado_visita] = @Original_estado_visita)) AND ((@IsN"& _ 
                "ull_descripcion_planificacion_visita = 1 AND [descripcion_planificacion_visita] I"& _ 
                "S NULL) OR ([descripcion_planificacion_visita] = @Original_descripcion_planificac"& _ 
                "ion_visita)) AND ((@IsNull_AllDay_Calendar = 1 AND [AllDay_Calendar] IS NULL) OR "& _ 
                "([AllDay_Calendar] = @Original_AllDay_Calendar)) AND ((@IsNull_QueryStartDate_Ca"& _ 
                "lendar = 1 AND [QueryStartDate_Calendar] IS NULL) OR ([QueryStartDate_Calendar] ="& _ 
                " @Original_QueryStartDate_Calendar)) AND ((@IsNull_QueryEndDate_Calendar = 1 AND"& _ 
                " [QueryEndDate_Calendar] IS NULL) OR ([QueryEndDate_Calendar] = @Original_QueryEn"& _ 
                "dDate_Calendar)) AND ((@IsNull_Type_Calendar = 1 AND [Type_Calendar] IS NULL) OR "& _ 
                "([Type_Calendar] = @Original_Type_Calendar)) AND ((@IsNull_Status_Calendar = 1 AN"& _ 
                "D [Status_Calendar] IS NULL) OR ([Status_Calendar] = @Original_Status_Calendar)) "& _ 
                "AND ((@IsNull_Label_Calendar = 1 AND [Label_Calendar] IS NULL) OR ([Label_Calenda"& _ 
                "r] = @Original_Label_Calendar)) AND ((@IsNull_ResourceIDs_Calendar = 1 AND [Resou"& _ 
                "rceIDs_Calendar] IS NULL) OR ([ResourceIDs_Calendar] = @Original_ResourceIDs_Cale"& _ 
                "ndar)) AND ((@IsNull_usuario = 1 AND [usuario] IS NULL) OR ([usuario] = @Original"& _ 
                "_usuario)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id_rutero", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_rutero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_cod_colab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_colab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tipo_visita", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tipo_visita", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_cod_visitado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_visitado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fecha_visita", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_visita", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fecha_visita_fin", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_visita_fin", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fecha_visita_fin", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_visita_fin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_origen_rutero", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "origen_rutero", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_origen_rutero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "origen_rutero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_nombre_visitado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nombre_visitado", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nombre_visitado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nombre_visitado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_categoria_visitado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "categoria_visitado", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_categoria_visitado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "categoria_visitado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_direccion_visitado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "direccion_visitado", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_direccion_visitado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "direccion_visitado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_informacion_visitado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "informacion_visitado", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_informacion_visitado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "informacion_visitado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_estado_visita", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "estado_visita", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_estado_visita", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "estado_visita", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_descripcion_planificacion_visita", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "descripcion_planificacion_visita", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_descripcion_planificacion_visita", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "descripcion_planificacion_visita", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AllDay_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllDay_Calendar", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AllDay_Calendar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllDay_Calendar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QueryStartDate_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QueryStartDate_Calendar", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QueryStartDate_Calendar", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QueryStartDate_Calendar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QueryEndDate_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QueryEndDate_Calendar", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QueryEndDate_Calendar", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QueryEndDate_Calendar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Type_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Type_Calendar", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Type_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Type_Calendar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Status_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status_Calendar", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Status_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status_Calendar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Label_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Label_Calendar", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Label_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Label_Calendar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ResourceIDs_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ResourceIDs_Calendar", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ResourceIDs_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ResourceIDs_Calendar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_usuario", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [mobile].[T_PLANIFICACIONRUTERO] ([cod_colab], [tipo_visita], [cod_vis"& _ 
                "itado], [fecha_visita], [fecha_visita_fin], [origen_rutero], [nombre_visitado], "& _ 
                "[categoria_visitado], [direccion_visitado], [informacion_visitado], [estado_visit"& _ 
                "a], [descripcion_planificacion_visita], [AllDay_Calendar], [TimeZoneId_Calendar],"& _ 
                " [QueryStartDate_Calendar], [QueryEndDate_Calendar], [Type_Calendar], [Status_Ca"& _ 
                "lendar], [Label_Calendar], [ResourceIDs_Calendar], [ReminderInfo_Calendar], [Rec"& _ 
                "urrenceInfo], [usuario]) VALUES (@cod_colab, @tipo_visita, @cod_visitado, @fecha"& _ 
                "_visita, @fecha_visita_fin, @origen_rutero, @nombre_visitado, @categoria_visitad"& _ 
                "o, @direccion_visitado, @informacion_visitado, @estado_visita, @descripcion_plani"& _ 
                "ficacion_visita, @AllDay_Calendar, @TimeZoneId_Calendar, @QueryStartDate_Calenda"& _ 
                "r, @QueryEndDate_Calendar, @Type_Calendar, @Status_Calendar, @Label_Calendar, @R"& _ 
                "esourceIDs_Calendar, @ReminderInfo_Calendar, @RecurrenceInfo, @usuario);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id_rutero, cod_colab,"& _ 
                " tipo_visita, cod_visitado, fecha_visita, fecha_visita_fin, origen_rutero, nombr"& _ 
                "e_visitado, categoria_visitado, direccion_visitado, informacion_visitado, estado"& _ 
                "_visita, descripcion_planificacion_visita, AllDay_Calendar, TimeZoneId_Calendar,"& _ 
                " QueryStartDate_Calendar, QueryEndDate_Calendar, Type_Calendar, Status_Calendar,"& _ 
                " Label_Calendar, ResourceIDs_Calendar, ReminderInfo_Calendar, RecurrenceInfo, us"& _ 
                "uario FROM mobile.T_PLANIFICACIONRUTERO WHERE (cod_colab = @cod_colab) AND (cod_"& _ 
                "visitado = @cod_visitado) AND (fecha_visita = @fecha_visita) AND (id_rutero = SC"& _ 
                "OPE_IDENTITY()) AND (tipo_visita = @tipo_visita)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cod_colab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_colab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tipo_visita", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tipo_visita", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cod_visitado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_visitado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fecha_visita", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_visita", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fecha_visita_fin", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_visita_fin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@origen_rutero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "origen_rutero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nombre_visitado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nombre_visitado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@categoria_visitado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "categoria_visitado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@direccion_visitado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "direccion_visitado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@informacion_visitado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "informacion_visitado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@estado_visita", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "estado_visita", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@descripcion_planificacion_visita", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "descripcion_planificacion_visita", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AllDay_Calendar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllDay_Calendar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeZoneId_Calendar", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeZoneId_Calendar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QueryStartDate_Calendar", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QueryStartDate_Calendar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QueryEndDate_Calendar", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QueryEndDate_Calendar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Type_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Type_Calendar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status_Calendar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Label_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Label_Calendar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ResourceIDs_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ResourceIDs_Calendar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReminderInfo_Calendar", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReminderInfo_Calendar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RecurrenceInfo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RecurrenceInfo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [mobile].[T_PLANIFICACIONRUTERO] SET [cod_colab] = @cod_colab, [tipo_visita]"& _ 
                " = @tipo_visita, [cod_visitado] = @cod_visitado, [fecha_visita] = @fecha_visita,"& _ 
                " [fecha_visita_fin] = @fecha_visita_fin, [origen_rutero] = @origen_rutero, [nomb"& _ 
                "re_visitado] = @nombre_visitado, [categoria_visitado] = @categoria_visitado, [di"& _ 
                "reccion_visitado] = @direccion_visitado, [informacion_visitado] = @informacion_v"& _ 
                "isitado, [estado_visita] = @estado_visita, [descripcion_planificacion_visita] = @"& _ 
                "descripcion_planificacion_visita, [AllDay_Calendar] = @AllDay_Calendar, [TimeZone"& _ 
                "Id_Calendar] = @TimeZoneId_Calendar, [QueryStartDate_Calendar] = @QueryStartDate_"& _ 
                "Calendar, [QueryEndDate_Calendar] = @QueryEndDate_Calendar, [Type_Calendar] = @Ty"& _ 
                "pe_Calendar, [Status_Calendar] = @Status_Calendar, [Label_Calendar] = @Label_Cale"& _ 
                "ndar, [ResourceIDs_Calendar] = @ResourceIDs_Calendar, [ReminderInfo_Calendar] = @"& _ 
                "ReminderInfo_Calendar, [RecurrenceInfo] = @RecurrenceInfo, [usuario] = @usuario W"& _ 
                "HERE (([id_rutero] = @Original_id_rutero) AND ([cod_colab] = @Original_cod_colab"& _ 
                ") AND ([tipo_visita] = @Original_tipo_visita) AND ([cod_visitado] = @Original_co"& _ 
                "d_visitado) AND ([fecha_visita] = @Original_fecha_visita) AND ((@IsNull_fecha_vi"& _ 
                "sita_fin = 1 AND [fecha_visita_fin] IS NULL) OR ([fecha_visita_fin] = @Original_"& _ 
                "fecha_visita_fin)) AND ((@IsNull_origen_rutero = 1 AND [origen_rutero] IS NULL) "& _ 
                "OR ([origen_rutero] = @Original_origen_rutero)) AND ((@IsNull_nombre_visitado = "& _ 
                "1 AND [nombre_visitado] IS NULL) OR ([nombre_visitado] = @Original_nombre_visita"& _ 
                "do)) AND ((@IsNull_categoria_visitado = 1 AND [categoria_visitado] IS NULL) OR (["& _ 
                "categoria_visitado] = @Original_categoria_visitado)) AND ((@IsNull_direccion_visi"& _ 
                "tado = 1 AND [direccion_visitado] IS NULL) OR ([direccion_visitado] = @Original_"& _ 
                "direccion_visitado)) AND ((@IsNull_informacion_visitado = 1 AND [informacion_visi"& _ 
                "tado] IS NULL) OR ([informacion_visitado] = @Original_informacion_visitado)) AND "& _ 
                "((@IsNull_estado_visita = 1 AND [estado_visita] IS NULL) OR ([estado_visita] = @O"& _ 
                "riginal_estado_visita)) AND ((@IsNull_descripcion_planificacion_visita = 1 AND [d"& _ 
                "escripcion_planificacion_visita] IS NULL) OR ([descripcion_planificacion_visita] "& _ 
                "= @Original_descripcion_planificacion_visita)) AND ((@IsNull_AllDay_Calendar = 1 "& _ 
                "AND [AllDay_Calendar] IS NULL) OR ([AllDay_Calendar] = @Original_AllDay_Calendar)"& _ 
                ") AND ((@IsNull_QueryStartDate_Calendar = 1 AND [QueryStartDate_Calendar] IS NULL"& _ 
                ") OR ([QueryStartDate_Calendar] = @Original_QueryStartDate_Calendar)) AND ((@IsN"& _ 
                "ull_QueryEndDate_Calendar = 1 AND [QueryEndDate_Calendar] IS NULL) OR ([QueryEndD"& _ 
                "ate_Calendar] = @Original_QueryEndDate_Calendar)) AND ((@IsNull_Type_Calendar = 1"& _ 
                " AND [Type_Calendar] IS NULL) OR ([Type_Calendar] = @Original_Type_Calendar)) AND"& _ 
                " ((@IsNull_Status_Calendar = 1 AND [Status_Calendar] IS NULL) OR ([Status_Calenda"& _ 
                "r] = @Original_Status_Calendar)) AND ((@IsNull_Label_Calendar = 1 AND [Label_Cale"& _ 
                "ndar] IS NULL) OR ([Label_Calendar] = @Original_Label_Calendar)) AND ((@IsNull_Re"& _ 
                "sourceIDs_Calendar = 1 AND [ResourceIDs_Calendar] IS NULL) OR ([ResourceIDs_Calen"& _ 
                "dar] = @Original_ResourceIDs_Calendar)) AND ((@IsNull_usuario = 1 AND [usuario] I"& _ 
                "S NULL) OR ([usuario] = @Original_usuario)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id_rutero, cod_c"& _ 
                "olab, tipo_visita, cod_visitado, fecha_visita, fecha_visita_fin, origen_rutero, "& _ 
                "nombre_visitado, categoria_visitado, direccion_visitado, informacion_visitado, e"& _ 
                "stado_visita, descripcion_planificacion_visita, AllDay_Calendar, TimeZoneId_Calen"& _ 
                "dar, QueryStartDate_Calendar, QueryEndDate_Calendar, Type_Calendar, Status_Calen"& _ 
                "dar, Label_Calendar, ResourceIDs_Calendar, ReminderInfo_Calendar, RecurrenceInfo,"& _ 
                " usuario FROM mobile.T_PLANIFICACIONRUTERO WHERE (cod_colab = @cod_colab) AND (co"& _ 
                "d_visitado = @cod_visitado) AND (fecha_visita = @fecha_visita) AND (id_rutero = @"& _ 
                "id_rutero) AND (tipo_visita = @tipo_visita)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cod_colab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_colab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tipo_visita", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tipo_visita", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cod_visitado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_visitado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fecha_visita", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_visita", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fecha_visita_fin", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_visita_fin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@origen_rutero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "origen_rutero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nombre_visitado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nombre_visitado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@categoria_visitado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "categoria_visitado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@direccion_visitado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "direccion_visitado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@informacion_visitado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "informacion_visitado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@estado_visita", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "estado_visita", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@descripcion_planificacion_visita", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "descripcion_planificacion_visita", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AllDay_Calendar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllDay_Calendar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeZoneId_Calendar", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeZoneId_Calendar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QueryStartDate_Calendar", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QueryStartDate_Calendar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QueryEndDate_Calendar", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QueryEndDate_Calendar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Type_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Type_Calendar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status_Calendar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Label_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Label_Calendar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ResourceIDs_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ResourceIDs_Calendar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReminderInfo_Calendar", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReminderInfo_Calendar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RecurrenceInfo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RecurrenceInfo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id_rutero", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_rutero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_cod_colab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_colab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tipo_visita", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tipo_visita", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_cod_visitado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_visitado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fecha_visita", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_visita", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fecha_visita_fin", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_visita_fin", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fecha_visita_fin", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_visita_fin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_origen_rutero", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "origen_rutero", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_origen_rutero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "origen_rutero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_nombre_visitado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nombre_visitado", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nombre_visitado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nombre_visitado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_categoria_visitado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "categoria_visitado", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_categoria_visitado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "categoria_visitado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_direccion_visitado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "direccion_visitado", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_direccion_visitado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "direccion_visitado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_informacion_visitado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "informacion_visitado", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_informacion_visitado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "informacion_visitado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_estado_visita", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "estado_visita", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_estado_visita", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "estado_visita", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_descripcion_planificacion_visita", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "descripcion_planificacion_visita", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_descripcion_planificacion_visita", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "descripcion_planificacion_visita", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AllDay_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllDay_Calendar", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AllDay_Calendar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllDay_Calendar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QueryStartDate_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QueryStartDate_Calendar", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QueryStartDate_Calendar", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QueryStartDate_Calendar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QueryEndDate_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QueryEndDate_Calendar", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QueryEndDate_Calendar", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QueryEndDate_Calendar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Type_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Type_Calendar", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Type_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Type_Calendar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Status_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status_Calendar", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Status_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status_Calendar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Label_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Label_Calendar", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Label_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Label_Calendar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ResourceIDs_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ResourceIDs_Calendar", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ResourceIDs_Calendar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ResourceIDs_Calendar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_usuario", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_rutero", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "id_rutero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.Settings.Pharma360ConnectionStringProduccion
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        id_rutero, cod_colab, tipo_visita, cod_visitado, fecha_visita, f"& _ 
                "echa_visita_fin, origen_rutero, nombre_visitado, categoria_visitado, direccion_v"& _ 
                "isitado, informacion_visitado, estado_visita, descripcion_planificacion_visita, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         AllDay_Calendar, TimeZoneId_Calendar, QueryStartDate_Calend"& _ 
                "ar, QueryEndDate_Calendar, Type_Calendar, Status_Calendar, Label_Calendar, Resou"& _ 
                "rceIDs_Calendar, ReminderInfo_Calendar, RecurrenceInfo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            "& _ 
                "             usuario"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            mobile.T_PLANIFICACIONRUTERO"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"fecha_visita BETWEEN @p_fechaInicio"& _ 
                " AND @p_fechaFin"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p_fechaInicio", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_visita", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p_fechaFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_visita", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT AllDay_Calendar, Label_Calendar, QueryEndDate_Calendar, QueryStartDate_Cale"& _ 
                "ndar, RecurrenceInfo, ReminderInfo_Calendar, ResourceIDs_Calendar, Status_Calenda"& _ 
                "r, TimeZoneId_Calendar, Type_Calendar, categoria_visitado, cod_colab, cod_visitad"& _ 
                "o, descripcion_planificacion_visita, direccion_visitado, estado_visita, fecha_vis"& _ 
                "ita, fecha_visita_fin, id_rutero, informacion_visitado, nombre_visitado, origen_"& _ 
                "rutero, tipo_visita, usuario FROM mobile.T_PLANIFICACIONRUTERO WHERE (cod_colab ="& _ 
                " @p_cod_colab) AND (fecha_visita BETWEEN @p_fechaInicio AND @p_fechaFin)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p_cod_colab", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_colab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p_fechaInicio", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_visita", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p_fechaFin", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_visita", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        id_rutero, cod_colab, tipo_visita, cod_visitado, fecha_visita,"& _ 
                " fecha_visita_fin, origen_rutero, nombre_visitado, categoria_visitado, direccion"& _ 
                "_visitado, informacion_visitado, estado_visita, descripcion_planificacion_visita,"& _ 
                " "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         AllDay_Calendar, TimeZoneId_Calendar, QueryStartDate_Calen"& _ 
                "dar, QueryEndDate_Calendar, Type_Calendar, Status_Calendar, Label_Calendar, Reso"& _ 
                "urceIDs_Calendar, ReminderInfo_Calendar, RecurrenceInfo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  "& _ 
                "       usuario"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            mobile.T_PLANIFICACIONRUTERO"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"where month"& _ 
                "( fecha_visita)=month(@p_fecha_visita) and year( fecha_visita)=year(@p_fecha_vis"& _ 
                "ita)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p_fecha_visita", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DS_CALENDARIO_PLANIFICACION_RUTERO.T_PLANIFICACIONRUTERODataTable, ByVal p_fechaInicio As Date, ByVal p_fechaFin As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(p_fechaInicio,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(p_fechaFin,Date)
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
        Public Overloads Overridable Function GetData(ByVal p_fechaInicio As Date, ByVal p_fechaFin As Date) As DS_CALENDARIO_PLANIFICACION_RUTERO.T_PLANIFICACIONRUTERODataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(p_fechaInicio,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(p_fechaFin,Date)
            Dim dataTable As DS_CALENDARIO_PLANIFICACION_RUTERO.T_PLANIFICACIONRUTERODataTable = New DS_CALENDARIO_PLANIFICACION_RUTERO.T_PLANIFICACIONRUTERODataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByColaborador(ByVal dataTable As DS_CALENDARIO_PLANIFICACION_RUTERO.T_PLANIFICACIONRUTERODataTable, ByVal p_cod_colab As Integer, ByVal p_fechaInicio As Date, ByVal p_fechaFin As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(p_cod_colab,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(p_fechaInicio,Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(p_fechaFin,Date)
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
        Public Overloads Overridable Function GetDataByColaborador(ByVal p_cod_colab As Integer, ByVal p_fechaInicio As Date, ByVal p_fechaFin As Date) As DS_CALENDARIO_PLANIFICACION_RUTERO.T_PLANIFICACIONRUTERODataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(p_cod_colab,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(p_fechaInicio,Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(p_fechaFin,Date)
            Dim dataTable As DS_CALENDARIO_PLANIFICACION_RUTERO.T_PLANIFICACIONRUTERODataTable = New DS_CALENDARIO_PLANIFICACION_RUTERO.T_PLANIFICACIONRUTERODataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByMesEspecifico(ByVal dataTable As DS_CALENDARIO_PLANIFICACION_RUTERO.T_PLANIFICACIONRUTERODataTable, ByVal p_fecha_visita As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(p_fecha_visita,Date)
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
        Public Overloads Overridable Function GetDataByMesEspecifico(ByVal p_fecha_visita As Date) As DS_CALENDARIO_PLANIFICACION_RUTERO.T_PLANIFICACIONRUTERODataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(p_fecha_visita,Date)
            Dim dataTable As DS_CALENDARIO_PLANIFICACION_RUTERO.T_PLANIFICACIONRUTERODataTable = New DS_CALENDARIO_PLANIFICACION_RUTERO.T_PLANIFICACIONRUTERODataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DS_CALENDARIO_PLANIFICACION_RUTERO.T_PLANIFICACIONRUTERODataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DS_CALENDARIO_PLANIFICACION_RUTERO) As Integer
            Return Me.Adapter.Update(dataSet, "T_PLANIFICACIONRUTERO")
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
        Public Overloads Overridable Function Delete(ByVal Original_id_rutero As Integer, ByVal Original_cod_colab As Integer, ByVal Original_tipo_visita As String, ByVal Original_cod_visitado As String, ByVal Original_fecha_visita As Date, ByVal Original_fecha_visita_fin As Global.System.Nullable(Of Date), ByVal Original_origen_rutero As String, ByVal Original_nombre_visitado As String, ByVal Original_categoria_visitado As String, ByVal Original_direccion_visitado As String, ByVal Original_informacion_visitado As String, ByVal Original_estado_visita As String, ByVal Original_descripcion_planificacion_visita As String, ByVal Original_AllDay_Calendar As Global.System.Nullable(Of Boolean), ByVal Original_QueryStartDate_Calendar As Global.System.Nullable(Of Date), ByVal Original_QueryEndDate_Calendar As Global.System.Nullable(Of Date), ByVal Original_Type_Calendar As Global.System.Nullable(Of Integer), ByVal Original_Status_Calendar As Global.System.Nullable(Of Integer), ByVal Original_Label_Calendar As Global.System.Nullable(Of Integer), ByVal Original_ResourceIDs_Calendar As Global.System.Nullable(Of Integer), ByVal Original_usuario As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_id_rutero,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_cod_colab,Integer)
            If (Original_tipo_visita Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tipo_visita")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_tipo_visita,String)
            End If
            If (Original_cod_visitado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cod_visitado")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_cod_visitado,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_fecha_visita,Date)
            If (Original_fecha_visita_fin.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_fecha_visita_fin.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_origen_rutero Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_origen_rutero,String)
            End If
            If (Original_nombre_visitado Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_nombre_visitado,String)
            End If
            If (Original_categoria_visitado Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_categoria_visitado,String)
            End If
            If (Original_direccion_visitado Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_direccion_visitado,String)
            End If
            If (Original_informacion_visitado Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_informacion_visitado,String)
            End If
            If (Original_estado_visita Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_estado_visita,String)
            End If
            If (Original_descripcion_planificacion_visita Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_descripcion_planificacion_visita,String)
            End If
            If (Original_AllDay_Calendar.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_AllDay_Calendar.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Original_QueryStartDate_Calendar.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_QueryStartDate_Calendar.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Original_QueryEndDate_Calendar.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_QueryEndDate_Calendar.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Original_Type_Calendar.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Type_Calendar.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Original_Status_Calendar.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Status_Calendar.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Original_Label_Calendar.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Label_Calendar.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Original_ResourceIDs_Calendar.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_ResourceIDs_Calendar.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Original_usuario Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_usuario,String)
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
        Public Overloads Overridable Function Insert(ByVal cod_colab As Integer, ByVal tipo_visita As String, ByVal cod_visitado As String, ByVal fecha_visita As Date, ByVal fecha_visita_fin As Global.System.Nullable(Of Date), ByVal origen_rutero As String, ByVal nombre_visitado As String, ByVal categoria_visitado As String, ByVal direccion_visitado As String, ByVal informacion_visitado As String, ByVal estado_visita As String, ByVal descripcion_planificacion_visita As String, ByVal AllDay_Calendar As Global.System.Nullable(Of Boolean), ByVal TimeZoneId_Calendar As String, ByVal QueryStartDate_Calendar As Global.System.Nullable(Of Date), ByVal QueryEndDate_Calendar As Global.System.Nullable(Of Date), ByVal Type_Calendar As Global.System.Nullable(Of Integer), ByVal Status_Calendar As Global.System.Nullable(Of Integer), ByVal Label_Calendar As Global.System.Nullable(Of Integer), ByVal ResourceIDs_Calendar As Global.System.Nullable(Of Integer), ByVal ReminderInfo_Calendar As String, ByVal RecurrenceInfo As String, ByVal usuario As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(cod_colab,Integer)
            If (tipo_visita Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tipo_visita")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(tipo_visita,String)
            End If
            If (cod_visitado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cod_visitado")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(cod_visitado,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(fecha_visita,Date)
            If (fecha_visita_fin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(fecha_visita_fin.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (origen_rutero Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(origen_rutero,String)
            End If
            If (nombre_visitado Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(nombre_visitado,String)
            End If
            If (categoria_visitado Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(categoria_visitado,String)
            End If
            If (direccion_visitado Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(direccion_visitado,String)
            End If
            If (informacion_visitado Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(informacion_visitado,String)
            End If
            If (estado_visita Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(estado_visita,String)
            End If
            If (descripcion_planificacion_visita Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(descripcion_planificacion_visita,String)
            End If
            If (AllDay_Calendar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(AllDay_Calendar.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (TimeZoneId_Calendar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(TimeZoneId_Calendar,String)
            End If
            If (QueryStartDate_Calendar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(QueryStartDate_Calendar.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (QueryEndDate_Calendar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(QueryEndDate_Calendar.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Type_Calendar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Type_Calendar.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Status_Calendar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Status_Calendar.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Label_Calendar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Label_Calendar.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (ResourceIDs_Calendar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(ResourceIDs_Calendar.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (ReminderInfo_Calendar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(ReminderInfo_Calendar,String)
            End If
            If (RecurrenceInfo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(RecurrenceInfo,String)
            End If
            If (usuario Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(usuario,String)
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
        Public Overloads Overridable Function Update(ByVal cod_colab As Integer, ByVal tipo_visita As String, ByVal cod_visitado As String, ByVal fecha_visita As Date, ByVal fecha_visita_fin As Global.System.Nullable(Of Date), ByVal origen_rutero As String, ByVal nombre_visitado As String, ByVal categoria_visitado As String, ByVal direccion_visitado As String, ByVal informacion_visitado As String, ByVal estado_visita As String, ByVal descripcion_planificacion_visita As String, ByVal AllDay_Calendar As Global.System.Nullable(Of Boolean), ByVal TimeZoneId_Calendar As String, ByVal QueryStartDate_Calendar As Global.System.Nullable(Of Date), ByVal QueryEndDate_Calendar As Global.System.Nullable(Of Date), ByVal Type_Calendar As Global.System.Nullable(Of Integer), ByVal Status_Calendar As Global.System.Nullable(Of Integer), ByVal Label_Calendar As Global.System.Nullable(Of Integer), ByVal ResourceIDs_Calendar As Global.System.Nullable(Of Integer), ByVal ReminderInfo_Calendar As String, ByVal RecurrenceInfo As String, ByVal usuario As String, ByVal Original_id_rutero As Integer, ByVal Original_cod_colab As Integer, ByVal Original_tipo_visita As String, ByVal Original_cod_visitado As String, ByVal Original_fecha_visita As Date, ByVal Original_fecha_visita_fin As Global.System.Nullable(Of Date), ByVal Original_origen_rutero As String, ByVal Original_nombre_visitado As String, ByVal Original_categoria_visitado As String, ByVal Original_direccion_visitado As String, ByVal Original_informacion_visitado As String, ByVal Original_estado_visita As String, ByVal Original_descripcion_planificacion_visita As String, ByVal Original_AllDay_Calendar As Global.System.Nullable(Of Boolean), ByVal Original_QueryStartDate_Calendar As Global.System.Nullable(Of Date), ByVal Original_QueryEndDate_Calendar As Global.System.Nullable(Of Date), ByVal Original_Type_Calendar As Global.System.Nullable(Of Integer), ByVal Original_Status_Calendar As Global.System.Nullable(Of Integer), ByVal Original_Label_Calendar As Global.System.Nullable(Of Integer), ByVal Original_ResourceIDs_Calendar As Global.System.Nullable(Of Integer), ByVal Original_usuario As String, ByVal id_rutero As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(cod_colab,Integer)
            If (tipo_visita Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tipo_visita")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(tipo_visita,String)
            End If
            If (cod_visitado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cod_visitado")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(cod_visitado,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(fecha_visita,Date)
            If (fecha_visita_fin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(fecha_visita_fin.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (origen_rutero Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(origen_rutero,String)
            End If
            If (nombre_visitado Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(nombre_visitado,String)
            End If
            If (categoria_visitado Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(categoria_visitado,String)
            End If
            If (direccion_visitado Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(direccion_visitado,String)
            End If
            If (informacion_visitado Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(informacion_visitado,String)
            End If
            If (estado_visita Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(estado_visita,String)
            End If
            If (descripcion_planificacion_visita Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(descripcion_planificacion_visita,String)
            End If
            If (AllDay_Calendar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(AllDay_Calendar.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (TimeZoneId_Calendar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(TimeZoneId_Calendar,String)
            End If
            If (QueryStartDate_Calendar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(QueryStartDate_Calendar.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (QueryEndDate_Calendar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(QueryEndDate_Calendar.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Type_Calendar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Type_Calendar.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Status_Calendar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Status_Calendar.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Label_Calendar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Label_Calendar.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (ResourceIDs_Calendar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(ResourceIDs_Calendar.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (ReminderInfo_Calendar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(ReminderInfo_Calendar,String)
            End If
            If (RecurrenceInfo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(RecurrenceInfo,String)
            End If
            If (usuario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(usuario,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_id_rutero,Integer)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_cod_colab,Integer)
            If (Original_tipo_visita Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tipo_visita")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_tipo_visita,String)
            End If
            If (Original_cod_visitado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cod_visitado")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_cod_visitado,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_fecha_visita,Date)
            If (Original_fecha_visita_fin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_fecha_visita_fin.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Original_origen_rutero Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_origen_rutero,String)
            End If
            If (Original_nombre_visitado Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_nombre_visitado,String)
            End If
            If (Original_categoria_visitado Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_categoria_visitado,String)
            End If
            If (Original_direccion_visitado Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_direccion_visitado,String)
            End If
            If (Original_informacion_visitado Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_informacion_visitado,String)
            End If
            If (Original_estado_visita Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_estado_visita,String)
            End If
            If (Original_descripcion_planificacion_visita Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_descripcion_planificacion_visita,String)
            End If
            If (Original_AllDay_Calendar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_AllDay_Calendar.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Original_QueryStartDate_Calendar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_QueryStartDate_Calendar.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Original_QueryEndDate_Calendar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_QueryEndDate_Calendar.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Original_Type_Calendar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Type_Calendar.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Original_Status_Calendar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Status_Calendar.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Original_Label_Calendar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Label_Calendar.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Original_ResourceIDs_Calendar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_ResourceIDs_Calendar.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Original_usuario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_usuario,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(id_rutero,Integer)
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
        Public Overloads Overridable Function Update(ByVal fecha_visita_fin As Global.System.Nullable(Of Date), ByVal origen_rutero As String, ByVal nombre_visitado As String, ByVal categoria_visitado As String, ByVal direccion_visitado As String, ByVal informacion_visitado As String, ByVal estado_visita As String, ByVal descripcion_planificacion_visita As String, ByVal AllDay_Calendar As Global.System.Nullable(Of Boolean), ByVal TimeZoneId_Calendar As String, ByVal QueryStartDate_Calendar As Global.System.Nullable(Of Date), ByVal QueryEndDate_Calendar As Global.System.Nullable(Of Date), ByVal Type_Calendar As Global.System.Nullable(Of Integer), ByVal Status_Calendar As Global.System.Nullable(Of Integer), ByVal Label_Calendar As Global.System.Nullable(Of Integer), ByVal ResourceIDs_Calendar As Global.System.Nullable(Of Integer), ByVal ReminderInfo_Calendar As String, ByVal RecurrenceInfo As String, ByVal usuario As String, ByVal Original_id_rutero As Integer, ByVal Original_cod_colab As Integer, ByVal Original_tipo_visita As String, ByVal Original_cod_visitado As String, ByVal Original_fecha_visita As Date, ByVal Original_fecha_visita_fin As Global.System.Nullable(Of Date), ByVal Original_origen_rutero As String, ByVal Original_nombre_visitado As String, ByVal Original_categoria_visitado As String, ByVal Original_direccion_visitado As String, ByVal Original_informacion_visitado As String, ByVal Original_estado_visita As String, ByVal Original_descripcion_planificacion_visita As String, ByVal Original_AllDay_Calendar As Global.System.Nullable(Of Boolean), ByVal Original_QueryStartDate_Calendar As Global.System.Nullable(Of Date), ByVal Original_QueryEndDate_Calendar As Global.System.Nullable(Of Date), ByVal Original_Type_Calendar As Global.System.Nullable(Of Integer), ByVal Original_Status_Calendar As Global.System.Nullable(Of Integer), ByVal Original_Label_Calendar As Global.System.Nullable(Of Integer), ByVal Original_ResourceIDs_Calendar As Global.System.Nullable(Of Integer), ByVal Original_usuario As String) As Integer
            Return Me.Update(Original_cod_colab, Original_tipo_visita, Original_cod_visitado, Original_fecha_visita, fecha_visita_fin, origen_rutero, nombre_visitado, categoria_visitado, direccion_visitado, informacion_visitado, estado_visita, descripcion_planificacion_visita, AllDay_Calendar, TimeZoneId_Calendar, QueryStartDate_Calendar, QueryEndDate_Calendar, Type_Calendar, Status_Calendar, Label_Calendar, ResourceIDs_Calendar, ReminderInfo_Calendar, RecurrenceInfo, usuario, Original_id_rutero, Original_cod_colab, Original_tipo_visita, Original_cod_visitado, Original_fecha_visita, Original_fecha_visita_fin, Original_origen_rutero, Original_nombre_visitado, Original_categoria_visitado, Original_direccion_visitado, Original_informacion_visitado, Original_estado_visita, Original_descripcion_planificacion_visita, Original_AllDay_Calendar, Original_QueryStartDate_Calendar, Original_QueryEndDate_Calendar, Original_Type_Calendar, Original_Status_Calendar, Original_Label_Calendar, Original_ResourceIDs_Calendar, Original_usuario, Original_id_rutero)
        End Function
    End Class
    
End Namespace
