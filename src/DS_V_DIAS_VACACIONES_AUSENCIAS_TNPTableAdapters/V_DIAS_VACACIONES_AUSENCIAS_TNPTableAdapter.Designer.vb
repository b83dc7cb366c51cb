Option Strict Off
Option Explicit On

Namespace DS_V_DIAS_VACACIONES_AUSENCIAS_TNPTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class V_DIAS_VACACIONES_AUSENCIAS_TNPTableAdapter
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
            tableMapping.DataSetTable = "V_DIAS_VACACIONES_AUSENCIAS_TNP"
            tableMapping.ColumnMappings.Add("id_vacacion_ausencia", "id_vacacion_ausencia")
            tableMapping.ColumnMappings.Add("cod_colab", "cod_colab")
            tableMapping.ColumnMappings.Add("cod_sup", "cod_sup")
            tableMapping.ColumnMappings.Add("nombre_colaborador", "nombre_colaborador")
            tableMapping.ColumnMappings.Add("nombre_supervisor", "nombre_supervisor")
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
            tableMapping.ColumnMappings.Add("duracion_horas_vacacion_ausencia", "duracion_horas_vacacion_ausencia")
            tableMapping.ColumnMappings.Add("duracion_minutos_vacacion_ausencia", "duracion_minutos_vacacion_ausencia")
            Me._adapter.TableMappings.Add(tableMapping)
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id_vacacion_ausencia, cod_colab, cod_sup, nombre_colaborador, nombre_supe"& _ 
                "rvisor, cod_visita, fecha_inicio_vacacion_ausencia, fecha_fin_vacacion_ausencia,"& _ 
                " tipo_vacacion_ausencia, motivo_vacacion_ausencia, estado_vacacion_ausencia, com"& _ 
                "entario_estado_vacacion_ausencia, fechaTransaccion, usuario, fechaAprobacion, us"& _ 
                "uarioAprobacion, duracion_horas_vacacion_ausencia, duracion_minutos_vacacion_aus"& _ 
                "encia FROM dbo.V_DIAS_VACACIONES_AUSENCIAS_TNP"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT id_vacacion_ausencia, cod_colab, cod_sup, nombre_colaborador, nombre_supe"& _ 
                "rvisor, cod_visita, fecha_inicio_vacacion_ausencia, fecha_fin_vacacion_ausencia,"& _ 
                " tipo_vacacion_ausencia, motivo_vacacion_ausencia, estado_vacacion_ausencia, com"& _ 
                "entario_estado_vacacion_ausencia, fechaTransaccion, usuario, fechaAprobacion, us"& _ 
                "uarioAprobacion, duracion_horas_vacacion_ausencia, duracion_minutos_vacacion_aus"& _ 
                "encia FROM dbo.V_DIAS_VACACIONES_AUSENCIAS_TNP WHERE estado_vacacion_ausencia <>"& _ 
                " 'pendiente' AND cod_sup = @p_cod_colab_asociado"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p_cod_colab_asociado", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "p_cod_colab_asociado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT id_vacacion_ausencia, cod_colab, cod_sup, nombre_colaborador, nombre_supe"& _ 
                "rvisor, cod_visita, fecha_inicio_vacacion_ausencia, fecha_fin_vacacion_ausencia,"& _ 
                " tipo_vacacion_ausencia, motivo_vacacion_ausencia, estado_vacacion_ausencia, com"& _ 
                "entario_estado_vacacion_ausencia, fechaTransaccion, usuario, fechaAprobacion, us"& _ 
                "uarioAprobacion, duracion_horas_vacacion_ausencia, duracion_minutos_vacacion_aus"& _ 
                "encia FROM dbo.V_DIAS_VACACIONES_AUSENCIAS_TNP WHERE estado_vacacion_ausencia <>"& _ 
                " 'pendiente'"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DS_V_DIAS_VACACIONES_AUSENCIAS_TNP.V_DIAS_VACACIONES_AUSENCIAS_TNPDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DS_V_DIAS_VACACIONES_AUSENCIAS_TNP.V_DIAS_VACACIONES_AUSENCIAS_TNPDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DS_V_DIAS_VACACIONES_AUSENCIAS_TNP.V_DIAS_VACACIONES_AUSENCIAS_TNPDataTable = New DS_V_DIAS_VACACIONES_AUSENCIAS_TNP.V_DIAS_VACACIONES_AUSENCIAS_TNPDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCodSup(ByVal dataTable As DS_V_DIAS_VACACIONES_AUSENCIAS_TNP.V_DIAS_VACACIONES_AUSENCIAS_TNPDataTable, ByVal p_cod_colab_asociado As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByCodSup(ByVal p_cod_colab_asociado As Global.System.Nullable(Of Integer)) As DS_V_DIAS_VACACIONES_AUSENCIAS_TNP.V_DIAS_VACACIONES_AUSENCIAS_TNPDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (p_cod_colab_asociado.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(p_cod_colab_asociado.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DS_V_DIAS_VACACIONES_AUSENCIAS_TNP.V_DIAS_VACACIONES_AUSENCIAS_TNPDataTable = New DS_V_DIAS_VACACIONES_AUSENCIAS_TNP.V_DIAS_VACACIONES_AUSENCIAS_TNPDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As DS_V_DIAS_VACACIONES_AUSENCIAS_TNP.V_DIAS_VACACIONES_AUSENCIAS_TNPDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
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
        Public Overloads Overridable Function GetDataBy() As DS_V_DIAS_VACACIONES_AUSENCIAS_TNP.V_DIAS_VACACIONES_AUSENCIAS_TNPDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Dim dataTable As DS_V_DIAS_VACACIONES_AUSENCIAS_TNP.V_DIAS_VACACIONES_AUSENCIAS_TNPDataTable = New DS_V_DIAS_VACACIONES_AUSENCIAS_TNP.V_DIAS_VACACIONES_AUSENCIAS_TNPDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
    End Class
End Namespace
