Namespace DS_Segmentos_ADMINTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class T_SEGMENTOSTableAdapter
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
            tableMapping.DataSetTable = "T_SEGMENTOS"
            tableMapping.ColumnMappings.Add("COD_SEG", "COD_SEG")
            tableMapping.ColumnMappings.Add("DES_SEGMENTO", "DES_SEGMENTO")
            tableMapping.ColumnMappings.Add("PESO_RELATIVO", "PESO_RELATIVO")
            tableMapping.ColumnMappings.Add("COD_LINEA", "COD_LINEA")
            tableMapping.ColumnMappings.Add("CORE", "CORE")
            tableMapping.ColumnMappings.Add("APOYO", "APOYO")
            tableMapping.ColumnMappings.Add("usuario", "usuario")
            tableMapping.ColumnMappings.Add("COD_SEG_AUDITORIA_RX", "COD_SEG_AUDITORIA_RX")
            tableMapping.ColumnMappings.Add("COD_SEG_AUDITORIA_MDO", "COD_SEG_AUDITORIA_MDO")
            tableMapping.ColumnMappings.Add("ESPECIALIDAD_TERAPEUTICA", "ESPECIALIDAD_TERAPEUTICA")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [ddd].[T_SEGMENTOS] WHERE (([COD_SEG] = @Original_COD_SEG) AND ((@IsNu"& _ 
                "ll_DES_SEGMENTO = 1 AND [DES_SEGMENTO] IS NULL) OR ([DES_SEGMENTO] = @Original_D"& _ 
                "ES_SEGMENTO)) AND ((@IsNull_COD_SEG_AUDITORIA_RX = 1 AND [COD_SEG_AUDITORIA_RX]"& _ 
                " IS NULL) OR ([COD_SEG_AUDITORIA_RX] = @Original_COD_SEG_AUDITORIA_RX)) AND ((@I"& _ 
                "sNull_COD_SEG_AUDITORIA_MDO = 1 AND [COD_SEG_AUDITORIA_MDO] IS NULL) OR ([COD_SE"& _ 
                "G_AUDITORIA_MDO] = @Original_COD_SEG_AUDITORIA_MDO)) AND ((@IsNull_COD_LINEA = 1"& _ 
                " AND [COD_LINEA] IS NULL) OR ([COD_LINEA] = @Original_COD_LINEA)) AND ((@IsNull_"& _ 
                "CORE = 1 AND [CORE] IS NULL) OR ([CORE] = @Original_CORE)) AND ((@IsNull_PESO_RE"& _ 
                "LATIVO = 1 AND [PESO_RELATIVO] IS NULL) OR ([PESO_RELATIVO] = @Original_PESO_REL"& _ 
                "ATIVO)) AND ((@IsNull_APOYO = 1 AND [APOYO] IS NULL) OR ([APOYO] = @Original_APOY"& _ 
                "O)) AND ((@IsNull_ESPECIALIDAD_TERAPEUTICA = 1 AND [ESPECIALIDAD_TERAPEUTICA] IS"& _ 
                " NULL) OR ([ESPECIALIDAD_TERAPEUTICA] = @Original_ESPECIALIDAD_TERAPEUTICA)) AND"& _ 
                " ((@IsNull_usuario = 1 AND [usuario] IS NULL) OR ([usuario] = @Original_usuario)"& _ 
                "))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_SEG", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_SEG", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DES_SEGMENTO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DES_SEGMENTO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DES_SEGMENTO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.[Input], 0, 0, "DES_SEGMENTO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_COD_SEG_AUDITORIA_RX", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_SEG_AUDITORIA_RX", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_SEG_AUDITORIA_RX", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.[Input], 0, 0, "COD_SEG_AUDITORIA_RX", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_COD_SEG_AUDITORIA_MDO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_SEG_AUDITORIA_MDO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_SEG_AUDITORIA_MDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.[Input], 0, 0, "COD_SEG_AUDITORIA_MDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_COD_LINEA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_LINEA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_LINEA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.[Input], 0, 0, "COD_LINEA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CORE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CORE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CORE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CORE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PESO_RELATIVO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PESO_RELATIVO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PESO_RELATIVO", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 4, "PESO_RELATIVO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_APOYO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APOYO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_APOYO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APOYO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ESPECIALIDAD_TERAPEUTICA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ESPECIALIDAD_TERAPEUTICA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ESPECIALIDAD_TERAPEUTICA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ESPECIALIDAD_TERAPEUTICA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_usuario", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.[Input], 0, 0, "usuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [ddd].[T_SEGMENTOS] ([DES_SEGMENTO], [COD_SEG_AUDITORIA_RX], [COD_SEG_"& _ 
                "AUDITORIA_MDO], [COD_LINEA], [CORE], [PESO_RELATIVO], [APOYO], [ESPECIALIDAD_TER"& _ 
                "APEUTICA], [usuario]) VALUES (@DES_SEGMENTO, @COD_SEG_AUDITORIA_RX, @COD_SEG_AUD"& _ 
                "ITORIA_MDO, @COD_LINEA, @CORE, @PESO_RELATIVO, @APOYO, @ESPECIALIDAD_TERAPEUTICA"& _ 
                ", @usuario);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT COD_SEG, DES_SEGMENTO, COD_SEG_AUDITORIA_RX, CO"& _ 
                "D_SEG_AUDITORIA_MDO, COD_LINEA, CORE, PESO_RELATIVO, APOYO, ESPECIALIDAD_TERAPEU"& _ 
                "TICA, usuario FROM ddd.T_SEGMENTOS WHERE (COD_SEG = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DES_SEGMENTO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.[Input], 0, 0, "DES_SEGMENTO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_SEG_AUDITORIA_RX", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.[Input], 0, 0, "COD_SEG_AUDITORIA_RX", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_SEG_AUDITORIA_MDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.[Input], 0, 0, "COD_SEG_AUDITORIA_MDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_LINEA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.[Input], 0, 0, "COD_LINEA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CORE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.[Input], 0, 0, "CORE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PESO_RELATIVO", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.[Input], 5, 4, "PESO_RELATIVO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@APOYO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.[Input], 0, 0, "APOYO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ESPECIALIDAD_TERAPEUTICA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.[Input], 0, 0, "ESPECIALIDAD_TERAPEUTICA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.[Input], 0, 0, "usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [ddd].[T_SEGMENTOS] SET [DES_SEGMENTO] = @DES_SEGMENTO, [COD_SEG_AUDITORIA"& _ 
                "_RX] = @COD_SEG_AUDITORIA_RX, [COD_SEG_AUDITORIA_MDO] = @COD_SEG_AUDITORIA_MDO,"& _ 
                " [COD_LINEA] = @COD_LINEA, [CORE] = @CORE, [PESO_RELATIVO] = @PESO_RELATIVO, [AP"& _ 
                "OYO] = @APOYO, [ESPECIALIDAD_TERAPEUTICA] = @ESPECIALIDAD_TERAPEUTICA, [usuario]"& _ 
                " = @usuario WHERE (([COD_SEG] = @Original_COD_SEG) AND ((@IsNull_DES_SEGMENTO = "& _ 
                "1 AND [DES_SEGMENTO] IS NULL) OR ([DES_SEGMENTO] = @Original_DES_SEGMENTO)) AND "& _ 
                "((@IsNull_COD_SEG_AUDITORIA_RX = 1 AND [COD_SEG_AUDITORIA_RX] IS NULL) OR ([COD_"& _ 
                "SEG_AUDITORIA_RX] = @Original_COD_SEG_AUDITORIA_RX)) AND ((@IsNull_COD_SEG_AUDIT"& _ 
                "ORIA_MDO = 1 AND [COD_SEG_AUDITORIA_MDO] IS NULL) OR ([COD_SEG_AUDITORIA_MDO] = "& _ 
                "@Original_COD_SEG_AUDITORIA_MDO)) AND ((@IsNull_COD_LINEA = 1 AND [COD_LINEA] IS"& _ 
                " NULL) OR ([COD_LINEA] = @Original_COD_LINEA)) AND ((@IsNull_CORE = 1 AND [CORE]"& _ 
                " IS NULL) OR ([CORE] = @Original_CORE)) AND ((@IsNull_PESO_RELATIVO = 1 AND [PES"& _ 
                "O_RELATIVO] IS NULL) OR ([PESO_RELATIVO] = @Original_PESO_RELATIVO)) AND ((@IsNu"& _ 
                "ll_APOYO = 1 AND [APOYO] IS NULL) OR ([APOYO] = @Original_APOYO)) AND ((@IsNull_"& _ 
                "ESPECIALIDAD_TERAPEUTICA = 1 AND [ESPECIALIDAD_TERAPEUTICA] IS NULL) OR ([ESPECI"& _ 
                "ALIDAD_TERAPEUTICA] = @Original_ESPECIALIDAD_TERAPEUTICA)) AND ((@IsNull_usuario"& _ 
                " = 1 AND [usuario] IS NULL) OR ([usuario] = @Original_usuario)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT C"& _ 
                "OD_SEG, DES_SEGMENTO, COD_SEG_AUDITORIA_RX, COD_SEG_AUDITORIA_MDO, COD_LINEA, CO"& _ 
                "RE, PESO_RELATIVO, APOYO, ESPECIALIDAD_TERAPEUTICA, usuario FROM ddd.T_SEGMENTOS"& _ 
                " WHERE (COD_SEG = @COD_SEG)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DES_SEGMENTO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.[Input], 0, 0, "DES_SEGMENTO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_SEG_AUDITORIA_RX", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.[Input], 0, 0, "COD_SEG_AUDITORIA_RX", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_SEG_AUDITORIA_MDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.[Input], 0, 0, "COD_SEG_AUDITORIA_MDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_LINEA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.[Input], 0, 0, "COD_LINEA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CORE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.[Input], 0, 0, "CORE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PESO_RELATIVO", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.[Input], 5, 4, "PESO_RELATIVO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@APOYO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.[Input], 0, 0, "APOYO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ESPECIALIDAD_TERAPEUTICA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.[Input], 0, 0, "ESPECIALIDAD_TERAPEUTICA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.[Input], 0, 0, "usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_SEG", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_SEG", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DES_SEGMENTO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DES_SEGMENTO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DES_SEGMENTO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.[Input], 0, 0, "DES_SEGMENTO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_COD_SEG_AUDITORIA_RX", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_SEG_AUDITORIA_RX", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_SEG_AUDITORIA_RX", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.[Input], 0, 0, "COD_SEG_AUDITORIA_RX", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_COD_SEG_AUDITORIA_MDO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_SEG_AUDITORIA_MDO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_SEG_AUDITORIA_MDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.[Input], 0, 0, "COD_SEG_AUDITORIA_MDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_COD_LINEA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD_LINEA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD_LINEA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.[Input], 0, 0, "COD_LINEA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CORE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CORE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CORE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CORE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PESO_RELATIVO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PESO_RELATIVO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PESO_RELATIVO", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 4, "PESO_RELATIVO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_APOYO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APOYO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_APOYO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APOYO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ESPECIALIDAD_TERAPEUTICA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ESPECIALIDAD_TERAPEUTICA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ESPECIALIDAD_TERAPEUTICA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ESPECIALIDAD_TERAPEUTICA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_usuario", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "usuario", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.[Input], 0, 0, "usuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD_SEG", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.[Input], 0, 0, "COD_SEG", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.Settings.Pharma360ConnectionStringProduccion
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        COD_SEG, DES_SEGMENTO, COD_SEG_AUDITORIA_RX, COD_SEG_AUDITORIA_MDO"& _ 
                ", COD_LINEA, CORE, PESO_RELATIVO, APOYO, ESPECIALIDAD_TERAPEUTICA, usuario"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM  "& _ 
                "          ddd.T_SEGMENTOS"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DS_Segmentos_ADMIN.T_SEGMENTOSDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DS_Segmentos_ADMIN.T_SEGMENTOSDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DS_Segmentos_ADMIN.T_SEGMENTOSDataTable = New DS_Segmentos_ADMIN.T_SEGMENTOSDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DS_Segmentos_ADMIN.T_SEGMENTOSDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DS_Segmentos_ADMIN) As Integer
            Return Me.Adapter.Update(dataSet, "T_SEGMENTOS")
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
        Public Overloads Overridable Function Delete(ByVal Original_COD_SEG As Integer, ByVal Original_DES_SEGMENTO As String, ByVal Original_COD_SEG_AUDITORIA_RX As String, ByVal Original_COD_SEG_AUDITORIA_MDO As String, ByVal Original_COD_LINEA As String, ByVal Original_CORE As Global.System.Nullable(Of Boolean), ByVal Original_PESO_RELATIVO As Global.System.Nullable(Of Decimal), ByVal Original_APOYO As Global.System.Nullable(Of Boolean), ByVal Original_ESPECIALIDAD_TERAPEUTICA As Global.System.Nullable(Of Integer), ByVal Original_usuario As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_COD_SEG,Integer)
            If (Original_DES_SEGMENTO Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_DES_SEGMENTO,String)
            End If
            If (Original_COD_SEG_AUDITORIA_RX Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_COD_SEG_AUDITORIA_RX,String)
            End If
            If (Original_COD_SEG_AUDITORIA_MDO Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_COD_SEG_AUDITORIA_MDO,String)
            End If
            If (Original_COD_LINEA Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_COD_LINEA,String)
            End If
            If (Original_CORE.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_CORE.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_PESO_RELATIVO.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_PESO_RELATIVO.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Original_APOYO.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_APOYO.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_ESPECIALIDAD_TERAPEUTICA.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_ESPECIALIDAD_TERAPEUTICA.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_usuario Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_usuario,String)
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
        Public Overloads Overridable Function Insert(ByVal DES_SEGMENTO As String, ByVal COD_SEG_AUDITORIA_RX As String, ByVal COD_SEG_AUDITORIA_MDO As String, ByVal COD_LINEA As String, ByVal CORE As Global.System.Nullable(Of Boolean), ByVal PESO_RELATIVO As Global.System.Nullable(Of Decimal), ByVal APOYO As Global.System.Nullable(Of Boolean), ByVal ESPECIALIDAD_TERAPEUTICA As Global.System.Nullable(Of Integer), ByVal usuario As String) As Integer
            If (DES_SEGMENTO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(DES_SEGMENTO,String)
            End If
            If (COD_SEG_AUDITORIA_RX Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(COD_SEG_AUDITORIA_RX,String)
            End If
            If (COD_SEG_AUDITORIA_MDO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(COD_SEG_AUDITORIA_MDO,String)
            End If
            If (COD_LINEA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(COD_LINEA,String)
            End If
            If (CORE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(CORE.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (PESO_RELATIVO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(PESO_RELATIVO.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (APOYO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(APOYO.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (ESPECIALIDAD_TERAPEUTICA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ESPECIALIDAD_TERAPEUTICA.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (usuario Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(usuario,String)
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
        Public Overloads Overridable Function Update(ByVal DES_SEGMENTO As String, ByVal COD_SEG_AUDITORIA_RX As String, ByVal COD_SEG_AUDITORIA_MDO As String, ByVal COD_LINEA As String, ByVal CORE As Global.System.Nullable(Of Boolean), ByVal PESO_RELATIVO As Global.System.Nullable(Of Decimal), ByVal APOYO As Global.System.Nullable(Of Boolean), ByVal ESPECIALIDAD_TERAPEUTICA As Global.System.Nullable(Of Integer), ByVal usuario As String, ByVal Original_COD_SEG As Integer, ByVal Original_DES_SEGMENTO As String, ByVal Original_COD_SEG_AUDITORIA_RX As String, ByVal Original_COD_SEG_AUDITORIA_MDO As String, ByVal Original_COD_LINEA As String, ByVal Original_CORE As Global.System.Nullable(Of Boolean), ByVal Original_PESO_RELATIVO As Global.System.Nullable(Of Decimal), ByVal Original_APOYO As Global.System.Nullable(Of Boolean), ByVal Original_ESPECIALIDAD_TERAPEUTICA As Global.System.Nullable(Of Integer), ByVal Original_usuario As String, ByVal COD_SEG As Integer) As Integer
            If (DES_SEGMENTO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(DES_SEGMENTO,String)
            End If
            If (COD_SEG_AUDITORIA_RX Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(COD_SEG_AUDITORIA_RX,String)
            End If
            If (COD_SEG_AUDITORIA_MDO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(COD_SEG_AUDITORIA_MDO,String)
            End If
            If (COD_LINEA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(COD_LINEA,String)
            End If
            If (CORE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(CORE.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (PESO_RELATIVO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(PESO_RELATIVO.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (APOYO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(APOYO.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (ESPECIALIDAD_TERAPEUTICA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ESPECIALIDAD_TERAPEUTICA.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (usuario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(usuario,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_COD_SEG,Integer)
            If (Original_DES_SEGMENTO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_DES_SEGMENTO,String)
            End If
            If (Original_COD_SEG_AUDITORIA_RX Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_COD_SEG_AUDITORIA_RX,String)
            End If
            If (Original_COD_SEG_AUDITORIA_MDO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_COD_SEG_AUDITORIA_MDO,String)
            End If
            If (Original_COD_LINEA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_COD_LINEA,String)
            End If
            If (Original_CORE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_CORE.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Original_PESO_RELATIVO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_PESO_RELATIVO.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Original_APOYO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_APOYO.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Original_ESPECIALIDAD_TERAPEUTICA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_ESPECIALIDAD_TERAPEUTICA.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Original_usuario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_usuario,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(COD_SEG,Integer)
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
        Public Overloads Overridable Function Update(ByVal DES_SEGMENTO As String, ByVal COD_SEG_AUDITORIA_RX As String, ByVal COD_SEG_AUDITORIA_MDO As String, ByVal COD_LINEA As String, ByVal CORE As Global.System.Nullable(Of Boolean), ByVal PESO_RELATIVO As Global.System.Nullable(Of Decimal), ByVal APOYO As Global.System.Nullable(Of Boolean), ByVal ESPECIALIDAD_TERAPEUTICA As Global.System.Nullable(Of Integer), ByVal usuario As String, ByVal Original_COD_SEG As Integer, ByVal Original_DES_SEGMENTO As String, ByVal Original_COD_SEG_AUDITORIA_RX As String, ByVal Original_COD_SEG_AUDITORIA_MDO As String, ByVal Original_COD_LINEA As String, ByVal Original_CORE As Global.System.Nullable(Of Boolean), ByVal Original_PESO_RELATIVO As Global.System.Nullable(Of Decimal), ByVal Original_APOYO As Global.System.Nullable(Of Boolean), ByVal Original_ESPECIALIDAD_TERAPEUTICA As Global.System.Nullable(Of Integer), ByVal Original_usuario As String) As Integer
            Return Me.Update(DES_SEGMENTO, COD_SEG_AUDITORIA_RX, COD_SEG_AUDITORIA_MDO, COD_LINEA, CORE, PESO_RELATIVO, APOYO, ESPECIALIDAD_TERAPEUTICA, usuario, Original_COD_SEG, Original_DES_SEGMENTO, Original_COD_SEG_AUDITORIA_RX, Original_COD_SEG_AUDITORIA_MDO, Original_COD_LINEA, Original_CORE, Original_PESO_RELATIVO, Original_APOYO, Original_ESPECIALIDAD_TERAPEUTICA, Original_usuario, Original_COD_SEG)
        End Function
    End Class
    
End Namespace
