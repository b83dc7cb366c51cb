Option Strict Off
Option Explicit On

Namespace DS_V_FORECAST_ACCURACY_METRICSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class V_FORECAST_ACCURACY_METRICSTableAdapter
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
            tableMapping.DataSetTable = "V_FORECAST_ACCURACY_METRICS"
            tableMapping.ColumnMappings.Add("forecast_id", "forecast_id")
            tableMapping.ColumnMappings.Add("fecha_ord", "fecha_ord")
            tableMapping.ColumnMappings.Add("item_id", "item_id")
            tableMapping.ColumnMappings.Add("cod_linea", "cod_linea")
            tableMapping.ColumnMappings.Add("nombre_item", "nombre_item")
            tableMapping.ColumnMappings.Add("producto", "producto")
            tableMapping.ColumnMappings.Add("linea", "linea")
            tableMapping.ColumnMappings.Add("forecast_unidades_sellin", "forecast_unidades_sellin")
            tableMapping.ColumnMappings.Add("forecast_unidades_auditoria_ventas", "forecast_unidades_auditoria_ventas")
            tableMapping.ColumnMappings.Add("forecast_unidades_sugerido", "forecast_unidades_sugerido")
            tableMapping.ColumnMappings.Add("forecast_diferencial_del_sugerido", "forecast_diferencial_del_sugerido")
            tableMapping.ColumnMappings.Add("forecast_accuracy_del_sugerido", "forecast_accuracy_del_sugerido")
            tableMapping.ColumnMappings.Add("forecast_accuracy_valoracion_del_sugerido", "forecast_accuracy_valoracion_del_sugerido")
            tableMapping.ColumnMappings.Add("forecast_accuracy_decil_del_sugerido", "forecast_accuracy_decil_del_sugerido")
            tableMapping.ColumnMappings.Add("forecast_unidades_ajustado", "forecast_unidades_ajustado")
            tableMapping.ColumnMappings.Add("forecast_diferencial_del_ajustado", "forecast_diferencial_del_ajustado")
            tableMapping.ColumnMappings.Add("forecast_accuracy_del_ajustado", "forecast_accuracy_del_ajustado")
            tableMapping.ColumnMappings.Add("forecast_accuracy_valoracion_del_ajustado", "forecast_accuracy_valoracion_del_ajustado")
            tableMapping.ColumnMappings.Add("forecast_accuracy_decil_del_ajustado", "forecast_accuracy_decil_del_ajustado")
            tableMapping.ColumnMappings.Add("forecast_cambiado", "forecast_cambiado")
            tableMapping.ColumnMappings.Add("forecast_recalculado", "forecast_recalculado")
            tableMapping.ColumnMappings.Add("linea_color", "linea_color")
            tableMapping.ColumnMappings.Add("item", "item")
            Me._adapter.TableMappings.Add(tableMapping)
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
            Me._commandCollection(0).CommandText = "SELECT        forecast_id, fecha_ord, item_id, cod_linea, nombre_item, producto, l"& _ 
                "inea, forecast_unidades_sellin, forecast_unidades_auditoria_ventas, forecast_unid"& _ 
                "ades_sugerido, forecast_diferencial_del_sugerido, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         forecast_accurac"& _ 
                "y_del_sugerido, forecast_accuracy_valoracion_del_sugerido, forecast_accuracy_deci"& _ 
                "l_del_sugerido, forecast_unidades_ajustado, forecast_diferencial_del_ajustado, f"& _ 
                "orecast_accuracy_del_ajustado, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         forecast_accuracy_valoracion_del_ajustado,"& _ 
                " forecast_accuracy_decil_del_ajustado, forecast_cambiado, forecast_recalculado, "& _ 
                "linea_color, item"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            forecast.V_FORECAST_ACCURACY_METRICS"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (item_id IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             "& _ 
                "(SELECT        ITEM_ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                               FROM            T_ITEMS"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               "& _ 
                "                WHERE        (FORECAST_MODALIDAD IN ('forecast_InputandHistory', 'fo"& _ 
                "recast_OnlyInput')))) AND (fecha_ord >= DATEADD(MONTH, - 7, GETDATE())) AND (fore"& _ 
                "cast_id IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             (SELECT        forecast_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                               FROM            "& _ 
                "forecast.T_FORECAST_ACCURACY_HEADER"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                               WHERE        (forecast_vigente ="& _ 
                " 1) AND (forecast_tipo = 'principal')))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY marca, nombre_item, fecha_ord"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        cod_linea, fecha_ord, forecast_accuracy_decil_del_ajustado, for"& _ 
                "ecast_accuracy_decil_del_sugerido, forecast_accuracy_del_ajustado, forecast_accu"& _ 
                "racy_del_sugerido, forecast_accuracy_valoracion_del_ajustado, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         foreca"& _ 
                "st_accuracy_valoracion_del_sugerido, forecast_cambiado, forecast_diferencial_del_"& _ 
                "ajustado, forecast_diferencial_del_sugerido, forecast_id, forecast_recalculado, f"& _ 
                "orecast_unidades_ajustado, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         forecast_unidades_auditoria_ventas, forecast_uni"& _ 
                "dades_sellin, forecast_unidades_sugerido, item, item_id, linea, linea_color, nomb"& _ 
                "re_item, producto"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            forecast.V_FORECAST_ACCURACY_METRICS"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (item_id IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             "& _ 
                "(SELECT        ITEM_ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                               FROM            T_ITEMS"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               "& _ 
                "                WHERE        (FORECAST_MODALIDAD IN ('forecast_InputandHistory', 'fo"& _ 
                "recast_OnlyInput')))) AND (fecha_ord >= DATEADD(MONTH, - 7, GETDATE())) AND (fore"& _ 
                "cast_id IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             (SELECT        forecast_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                               FROM            "& _ 
                "forecast.T_FORECAST_ACCURACY_HEADER"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                               WHERE        (forecast_vigente ="& _ 
                " 1) AND (forecast_tipo = 'principal'))) AND (cod_linea = @p_cod_linea)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY marca, nombre_item, fecha_o"& _ 
                "rd"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p_cod_linea", Global.System.Data.SqlDbType.VarChar, 5, Global.System.Data.ParameterDirection.Input, 0, 0, "cod_linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        cod_linea, fecha_ord, forecast_accuracy_decil_del_ajustado, for"& _ 
                "ecast_accuracy_decil_del_sugerido, forecast_accuracy_del_ajustado, forecast_accu"& _ 
                "racy_del_sugerido, forecast_accuracy_valoracion_del_ajustado, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         foreca"& _ 
                "st_accuracy_valoracion_del_sugerido, forecast_cambiado, forecast_diferencial_del_"& _ 
                "ajustado, forecast_diferencial_del_sugerido, forecast_id, forecast_recalculado, f"& _ 
                "orecast_unidades_ajustado, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         forecast_unidades_auditoria_ventas, forecast_uni"& _ 
                "dades_sellin, forecast_unidades_sugerido, item, item_id, linea, linea_color, nomb"& _ 
                "re_item, producto"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            forecast.V_FORECAST_ACCURACY_METRICS"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (item_id IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             "& _ 
                "(SELECT        CAST(value AS VARCHAR) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                               FROM          STRING_SPLIT(@p_"& _ 
                "item_ids_csv, ',') AS STRING_SPLIT_1)) AND (item_id IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             (SELECT        ITEM"& _ 
                "_ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                               FROM            T_ITEMS"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                               WHERE "& _ 
                "       (FORECAST_MODALIDAD IN ('forecast_InputandHistory', 'forecast_OnlyInput')))) AND"& _ 
                " (fecha_ord >= DATEADD(MONTH, - 7, GETDATE())) AND (forecast_id IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             "& _ 
                "(SELECT        forecast_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                               FROM            forecast.T_FORECAST_ACCURAC"& _ 
                "Y_HEADER"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                               WHERE        (forecast_vigente = 1) AND (forecast_tipo"& _ 
                " = 'principal')))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY marca, nombre_item, fecha_ord"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p_item_ids_csv", Global.System.Data.SqlDbType.VarChar, -1, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICSDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICSDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICSDataTable = New DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICSDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy_Codlinea(ByVal dataTable As DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICSDataTable, ByVal p_cod_linea As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (p_cod_linea Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(p_cod_linea,String)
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
        Public Overloads Overridable Function GetDataBy_Codlinea(ByVal p_cod_linea As String) As DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICSDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (p_cod_linea Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(p_cod_linea,String)
            End If
            Dim dataTable As DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICSDataTable = New DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICSDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy_ItemIDs(ByVal dataTable As DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICSDataTable, ByVal p_item_ids_csv As String) As Integer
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
        Public Overloads Overridable Function GetDataBy_ItemIDs(ByVal p_item_ids_csv As String) As DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICSDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (p_item_ids_csv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("p_item_ids_csv")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(p_item_ids_csv,String)
            End If
            Dim dataTable As DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICSDataTable = New DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICSDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
