' Reads collaborator and system-parameter data from SQL Server and runs stored procedures that
' copy a source year and month's commission weights, plans and bricks to a destination, copy an
' exclusion plan, and prepare, process or clear loaded data. Each routine opens its own connection
' from vg_connectionStringP360, runs one command and lets Using dispose it. SqlException is
' rethrown as BusinessP360Exception carrying the server error number, message and procedure; any
' other exception is rethrown as Exception with the method name or the inner exception. The text
' queries are stored in strSQL, which is declared outside these methods, so every call overwrites
' it.
Imports System.Data.SqlClient
Imports Pharma360.Module_rutinasGlobalesPharma360
Imports Pharma360.Module_VariablesGlobalesP360

Partial Module Module_CapaAccesoDatos
    'Cadena de conexion 


#Region "MODELO COMISIONES"
    Public Function getdb_CodSupervisordeRepresentante(p_codColab As Integer) As Integer
        ' A non-NULL value read below replaces this default, so callers receive 9999 for an
        ' unknown collaborator rather than an exception.
        getdb_CodSupervisordeRepresentante = 9999 'por defecto si el colaborador no tiene seteado el codigo, no impedia el cierre del MF
        Try
            ' The collaborator code is sent as a parameter, not concatenated, so the query text is
            ' the same for every call.
            strSQL = "SELECT T_C_COD_COLAB FROM dbo.T_COLABORADOR WHERE COD_COLAB = @codColab"

            Using cnSQL = New SqlConnection(vg_connectionStringP360)
                Using cmdSQL As New SqlCommand(strSQL, cnSQL)
                    cnSQL.Open()
                    ' The timeout is in seconds and takes effect at ExecuteReader, so setting it
                    ' after Open still applies.
                    cmdSQL.CommandTimeout = 600
                    ' The Int type is stated explicitly, so the value is sent as int and not
                    ' inferred.
                    cmdSQL.Parameters.Add("@codColab", SqlDbType.Int).Value = p_codColab
                    Using drSQL As SqlDataReader = cmdSQL.ExecuteReader
                        While drSQL.Read
                            ' When several rows match, the last non-NULL one read wins. A NULL
                            ' T_C_COD_COLAB is skipped, so 9999 is returned when no row matches
                            ' or every matching row is NULL.
                            If Not drSQL.IsDBNull(0) Then
                                ' GetInt32 needs the column to arrive as a SQL int; any other type
                                ' raises InvalidCastException, which the general catch rewraps.
                                getdb_CodSupervisordeRepresentante = drSQL.GetInt32(0)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As SqlException
            ' Only the number, message and procedure are kept; the original SqlException is not
            ' attached as an inner exception.
            Throw New BusinessP360Exception(CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            ' The new message is the original text, a line break, then the current method's
            ' signature; the original stack trace is lost.
            Throw New Exception(String.Format("{0}{1}{2}", ex.Message, System.Environment.NewLine, System.Reflection.MethodInfo.GetCurrentMethod))
        End Try
    End Function

    Public Function getdb_nombreColaboradorDesdeCodigo(p_codColab As Integer) As String
        ' The empty string is returned when no collaborator has this code.
        getdb_nombreColaboradorDesdeCodigo = String.Empty
        Try
            strSQL = "SELECT nombre FROM dbo.T_COLABORADOR WHERE COD_COLAB=@codColab"
            Using cnSQL = New SqlConnection(vg_connectionStringP360)
                Using cmdSQL As New SqlCommand(strSQL, cnSQL)
                    cmdSQL.CommandTimeout = 600
                    ' AddWithValue infers int from the Integer argument, so the parameter type
                    ' matches the one declared in getdb_CodSupervisordeRepresentante.
                    cmdSQL.Parameters.AddWithValue("@codColab", p_codColab)
                    cnSQL.Open()
                    Using drSQL As SqlDataReader = cmdSQL.ExecuteReader()
                        ' Only the first row is read; any further rows with the same code are
                        ' ignored. A NULL nombre comes back as DBNull, whose ToString is an empty
                        ' string.
                        If drSQL.Read Then
                            getdb_nombreColaboradorDesdeCodigo = drSQL.GetValue(0).ToString
                        End If
                    End Using
                End Using
            End Using
        Catch ex As SqlException
            getdb_nombreColaboradorDesdeCodigo = String.Empty
            Throw New BusinessP360Exception(CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            getdb_nombreColaboradorDesdeCodigo = String.Empty
            ' The message and the method signature are joined with no separator, and the inner
            ' exception is not kept.
            Throw New Exception(ex.Message & System.Reflection.MethodInfo.GetCurrentMethod.ToString)
        End Try
    End Function

#End Region

#Region "PARAMETROS DE SISTEMA"
    ''' <summary>
    ''' Only the names found in T_PARAMETROS become keys, so a requested name with no row is simply
    ''' absent and callers must check with ContainsKey or TryGetValue.
    ''' </summary>
    Public Function getParametrosSistemaDB(nombresParametros As String()) As Dictionary(Of String, String)
        Dim parametros As New Dictionary(Of String, String)
        Try
            ' One placeholder is built per requested name, numbered by position; for {"A","B"} the
            ' query ends in IN (@parametro0,@parametro1). An empty array gives IN (), which SQL
            ' Server rejects as a syntax error, and a Nothing array fails in Select and reaches
            ' the general catch.
            Dim query As String = "SELECT parametro, valor FROM T_PARAMETROS WHERE parametro IN (" &
                              String.Join(",", nombresParametros.Select(Function(x, i) "@parametro" & i)) &
                          ")"


            Using conexion As New SqlConnection(vg_connectionStringP360)
                Using comando As New SqlCommand(query, conexion)
                    conexion.Open()
                    comando.CommandTimeout = 600
                    ' Añadir los parámetros para evitar inyecciones SQL
                    For i As Integer = 0 To nombresParametros.Length - 1
                        ' The index i here must match the one used to build the placeholders, so
                        ' both loops walk the array in the same order.
                        comando.Parameters.AddWithValue("@parametro" & i, nombresParametros(i))
                    Next

                    Using reader As SqlDataReader = comando.ExecuteReader()
                        ' The key is the text stored in the table, and Dictionary compares keys
                        ' case-sensitively by default, so a lookup with different casing misses.
                        ' Add throws if the table returns the same parametro twice, and that error
                        ' is wrapped by the general catch.
                        While reader.Read()
                            ' Añadir los parámetros solicitados al diccionario
                            parametros.Add(reader("parametro").ToString(), reader("valor").ToString())
                        End While
                    End Using
                End Using
            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            ' Unlike most routines here, the original exception is kept as the inner exception.
            Throw New Exception("Error al obtener parámetros del sistema. " & ex.Message, ex)

        End Try
        ' This is reached only when no exception occurred, so a partly filled dictionary is never
        ' returned.
        Return parametros
    End Function
#End Region

#Region "MODULO RUTAS"

#Region "Info SellOut"

    ''' <summary>
    ''' Returns True when no T_ROTACION_FACT row exists for the year and month, or when the user
    ''' answers Yes to overwrite; returns False when rows exist and the user chooses No or Cancel.
    ''' </summary>
    Public Function ValidaIncercionFacVentas(v_anio As String, v_mes As String) As Boolean
        Try
            Dim v_estado As Boolean = True
            ' Year and month are passed as strings, so AddWithValue sends them as nvarchar and SQL
            ' Server converts them to the column types.
            strSQL = "SELECT ANIO, MES FROM dbo.T_ROTACION_FACT WHERE ANIO=@anio AND MES=@mes"
            Using cnSQL = New SqlConnection(vg_connectionStringP360)
                Using cmdSQL As New SqlCommand(strSQL, cnSQL)
                    cmdSQL.Parameters.AddWithValue("@anio", v_anio)
                    cmdSQL.Parameters.AddWithValue("@mes", v_mes)
                    cnSQL.Open()
                    Using drSQL As SqlDataReader = cmdSQL.ExecuteReader()
                        ' HasRows tests for a match without advancing the reader; the row contents
                        ' are not used.
                        If drSQL.HasRows Then
                            ' Continuar el proceso de carga de datos solo si se reinician los datos del mes a sobrescribir
                            If MsgBox("La Información de SellOut de " & v_mes & " del " & v_anio & ", ya ha sido procesada previamente! ¿Desea Sobrescribir esta información ahora?, los datos anteriores se perderán. ", MsgBoxStyle.YesNoCancel, "Información SellOut, ya ha sido procesada previamente") <> MsgBoxResult.Yes Then
                                v_estado = False
                            End If
                        End If
                    End Using
                End Using
            End Using
            ' The Return sits inside Try, so the Finally block still runs before the value reaches
            ' the caller.
            Return v_estado
        Catch ex As SqlException
            Throw New BusinessP360Exception(CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(ex.Message & System.Reflection.MethodInfo.GetCurrentMethod.ToString)
        Finally
            ' Limpia los recursos
            If cnSQL IsNot Nothing AndAlso cnSQL.State = System.Data.ConnectionState.Open Then
                cnSQL.Close()
                cnSQL.Dispose()
            End If
        End Try
    End Function

#End Region

    ''' <summary>
    ''' The argument is sent as the procedure name with no parameters, so only procedures that need
    ''' no arguments can be run this way.
    ''' </summary>
    Public Sub DB_EjecutarProcedimientoAlmacenadoQuery(sqlProcedimiento As String)
        Try
            ' Both objects share one Using, so they are disposed in reverse order: the command
            ' first, then the connection.
            Using SqlConn As SqlConnection = New SqlConnection(vg_connectionStringP360), SqlComm As SqlCommand = New SqlCommand(sqlProcedimiento, SqlConn)
                SqlComm.CommandType = CommandType.StoredProcedure
                SqlComm.CommandTimeout = 600
                SqlConn.Open()

                SqlComm.ExecuteNonQuery()
            End Using 'dispose SQLCOMM and SqlConn
        Catch ex As SqlException
            Throw New BusinessP360Exception(CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(ex.Message & System.Reflection.MethodInfo.GetCurrentMethod.ToString)
        End Try

    End Sub
#End Region

    ''' <summary>
    ''' Year strings are bound to Int parameters and converted when the command runs; a non-numeric
    ''' year fails at that conversion, which is not a SqlException, so the general catch reports it.
    ''' </summary>
    Public Sub DB_DuplicaVersionPesosModeloComisionesFV(p_anioOrigen As String, p_mesOrigen As String, p_anioDes As String, p_mesDes As String)
        Try
            Using cnSQL = New SqlConnection(vg_connectionStringP360)
                cnSQL.Open()
                Using cmdSQLInsert As New SqlCommand("dbo.SP_DuplicarVersionPesosModeloComisiones", cnSQL)
                    cmdSQLInsert.CommandType = CommandType.StoredProcedure
                    cmdSQLInsert.CommandTimeout = 600

                    'Añadir parametros
                    Dim par1 As New SqlParameter("@p_anioO", SqlDbType.Int)
                    par1.Value = p_anioOrigen
                    cmdSQLInsert.Parameters.Add(par1)

                    ' VarChar is given without a size, so the size is taken from the length of the
                    ' value sent.
                    Dim par2 As New SqlParameter("@p_mesO", SqlDbType.VarChar)
                    par2.Value = p_mesOrigen
                    cmdSQLInsert.Parameters.Add(par2)

                    Dim par3 As New SqlParameter("@p_anioD", SqlDbType.Int)
                    par3.Value = p_anioDes
                    cmdSQLInsert.Parameters.Add(par3)

                    Dim par4 As New SqlParameter("@p_mesD", SqlDbType.VarChar)
                    par4.Value = p_mesDes
                    cmdSQLInsert.Parameters.Add(par4)

                    Dim par5 As New SqlParameter("@p_usuario", SqlDbType.VarChar)
                    ' The acting user comes from vg_usuario, which must be set before this runs.
                    par5.Value = vg_usuario
                    cmdSQLInsert.Parameters.Add(par5)

                    cmdSQLInsert.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(ex.Message & System.Reflection.MethodInfo.GetCurrentMethod.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' No CommandTimeout is set, so the SqlCommand default of 30 seconds applies, unlike the 600
    ''' used elsewhere.
    ''' </summary>
    Public Sub DB_DuplicarPlanFV(p_anioOrigen As String, p_mesOrigen As String, p_anioDes As String, p_mesDes As String)
        'Pharma360. Obtiene el plan de una version origen existente y lo duplica a una version nueva. Formula de ventas
        Try
            Using cnSQL = New SqlConnection(vg_connectionStringP360)
                Using cmdSQLInsert As New SqlCommand("dbo.SP_DuplicarVersionColaboradorxSegmento", cnSQL)
                    cmdSQLInsert.CommandType = Data.CommandType.StoredProcedure
                    ' The SqlDbType passed to AddWithValue becomes the initial value, not the
                    ' type, and is then replaced through .Value; the parameter type is inferred
                    ' from the final string, and SQL Server converts it to the procedure's
                    ' declared type.
                    cmdSQLInsert.Parameters.AddWithValue("@p_anioO", SqlDbType.Int).Value = p_anioOrigen
                    cmdSQLInsert.Parameters.AddWithValue("@p_mesO", SqlDbType.VarChar).Value = p_mesOrigen
                    cmdSQLInsert.Parameters.AddWithValue("@p_anioD", SqlDbType.Int).Value = p_anioDes
                    cmdSQLInsert.Parameters.AddWithValue("@p_mesD", SqlDbType.VarChar).Value = p_mesDes
                    cmdSQLInsert.Parameters.AddWithValue("@p_usuario", SqlDbType.VarChar).Value = vg_usuario

                    ' Parameters are added before the connection opens; the order does not matter
                    ' because nothing is sent until ExecuteNonQuery.
                    cnSQL.Open()
                    cmdSQLInsert.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            ' The inner exception is kept here, so the original stack trace remains available to
            ' callers.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Takes the same year and month arguments and uses the same AddWithValue binding as
    ''' DB_DuplicarPlanFV, but calls a different procedure; the default 30-second timeout also
    ''' applies.
    ''' </summary>
    Public Sub DB_DuplicarPlanPesosPorcentualesColabobaroresSegmentosPoblacion(p_anioOrigen As String, p_mesOrigen As String, p_anioDes As String, p_mesDes As String)
        'Pharma360. Obtiene los pesos porcentuales de una version origen existente y lo duplica a una version nueva.
        Try
            Using cnSQL = New SqlConnection(vg_connectionStringP360)
                Using cmdSQLInsert As New SqlCommand("dbo.SP_DuplicarVersionPesosPorcentualesColaboradorxSegmentoxPoblacion", cnSQL)
                    cmdSQLInsert.CommandType = Data.CommandType.StoredProcedure
                    cmdSQLInsert.Parameters.AddWithValue("@p_anioO", SqlDbType.Int).Value = p_anioOrigen
                    cmdSQLInsert.Parameters.AddWithValue("@p_mesO", SqlDbType.VarChar).Value = p_mesOrigen
                    cmdSQLInsert.Parameters.AddWithValue("@p_anioD", SqlDbType.Int).Value = p_anioDes
                    cmdSQLInsert.Parameters.AddWithValue("@p_mesD", SqlDbType.VarChar).Value = p_mesDes
                    cmdSQLInsert.Parameters.AddWithValue("@p_usuario", SqlDbType.VarChar).Value = vg_usuario

                    cnSQL.Open()
                    cmdSQLInsert.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same binding and timeout as the other duplication routines, with the bricks copy
    ''' procedure.
    ''' </summary>
    Public Sub DB_DuplicarPlanBricks(p_anioOrigen As String, p_mesOrigen As String, p_anioDes As String, p_mesDes As String)
        'Pharma360. Obtiene los bricks de una version origen existente y los duplica a una version nueva.
        Try
            Using cnSQL = New SqlConnection(vg_connectionStringP360)
                Using cmdSQLInsert As New SqlCommand("dbo.SP_DuplicarVersionBricks", cnSQL)
                    cmdSQLInsert.CommandType = Data.CommandType.StoredProcedure
                    cmdSQLInsert.Parameters.AddWithValue("@p_anioO", SqlDbType.Int).Value = p_anioOrigen
                    cmdSQLInsert.Parameters.AddWithValue("@p_mesO", SqlDbType.VarChar).Value = p_mesOrigen
                    cmdSQLInsert.Parameters.AddWithValue("@p_anioD", SqlDbType.Int).Value = p_anioDes
                    cmdSQLInsert.Parameters.AddWithValue("@p_mesD", SqlDbType.VarChar).Value = p_mesDes
                    cmdSQLInsert.Parameters.AddWithValue("@p_usuario", SqlDbType.VarChar).Value = vg_usuario

                    cnSQL.Open()
                    cmdSQLInsert.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Source and destination collaborator codes are strings bound through AddWithValue and
    ''' converted by SQL Server, so a non-numeric code fails when the command executes.
    ''' </summary>
    Public Sub DB_DuplicarPlanBricksxRepresentante(p_anioOrigen As String, p_mesOrigen As String, p_codRepOrigen As String, p_anioDes As String, p_mesDes As String, p_codRepDestino As String)
        'Pharma360. Obtiene los bricks de un representante en una version origen y los duplica a un representante en una version destino.
        Try
            Using cnSQL = New SqlConnection(vg_connectionStringP360)
                Using cmdSQLInsert As New SqlCommand("dbo.SP_DuplicarVersionBricksxColaborador", cnSQL)
                    cmdSQLInsert.CommandType = Data.CommandType.StoredProcedure
                    cmdSQLInsert.Parameters.AddWithValue("@p_anio_origen", SqlDbType.Int).Value = p_anioOrigen
                    cmdSQLInsert.Parameters.AddWithValue("@p_mes_origen", SqlDbType.VarChar).Value = p_mesOrigen
                    cmdSQLInsert.Parameters.AddWithValue("@p_cod_rep_origen", SqlDbType.Int).Value = p_codRepOrigen
                    cmdSQLInsert.Parameters.AddWithValue("@p_anio_destino", SqlDbType.Int).Value = p_anioDes
                    cmdSQLInsert.Parameters.AddWithValue("@p_mes_destino", SqlDbType.VarChar).Value = p_mesDes
                    cmdSQLInsert.Parameters.AddWithValue("@p_cod_rep_destino", SqlDbType.Int).Value = p_codRepDestino
                    cmdSQLInsert.Parameters.AddWithValue("@p_usuario", SqlDbType.VarChar).Value = vg_usuario

                    cnSQL.Open()
                    cmdSQLInsert.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the other duplication routines, the user is passed in as p_usuario instead of being
    ''' read from vg_usuario. The sectors arrive as a single string in whatever format the procedure
    ''' expects.
    ''' </summary>
    Public Sub DB_DuplicaPlanBricksDesdeSectoresLogicos(p_cadenaSectoreslogicos As String, p_cod_seg As String, p_tipovisita As String, p_anioD As String, p_mesD As String, p_cod_rep_destino As String, p_usuario As String)
        'Pharma360. Duplica los bricks de los sectores logicos indicados a un representante en una version destino.
        Try
            Using cnSQL = New SqlConnection(vg_connectionStringP360)
                Using cmdSQLInsert As New SqlCommand("dbo.SP_DuplicarVersionBricksDesdeSectoresLogicos", cnSQL)
                    cmdSQLInsert.CommandType = Data.CommandType.StoredProcedure
                    cmdSQLInsert.Parameters.AddWithValue("@p_cadenaSectoreslogicos", SqlDbType.VarChar).Value = p_cadenaSectoreslogicos
                    ' The segment code is a string converted on the server, as with the year
                    ' parameters above.
                    cmdSQLInsert.Parameters.AddWithValue("@p_cod_seg", SqlDbType.Int).Value = p_cod_seg
                    cmdSQLInsert.Parameters.AddWithValue("@p_tipovisita", SqlDbType.VarChar).Value = p_tipovisita
                    cmdSQLInsert.Parameters.AddWithValue("@p_anioD", SqlDbType.Int).Value = p_anioD
                    cmdSQLInsert.Parameters.AddWithValue("@p_mesD", SqlDbType.VarChar).Value = p_mesD
                    cmdSQLInsert.Parameters.AddWithValue("@p_cod_rep_destino", SqlDbType.Int).Value = p_cod_rep_destino
                    cmdSQLInsert.Parameters.AddWithValue("@p_usuario", SqlDbType.VarChar).Value = p_usuario

                    cnSQL.Open()
                    cmdSQLInsert.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Only the source plan, the new plan's description and vg_usuario are sent; no year or month
    ''' is involved.
    ''' </summary>
    Public Sub DB_DuplicarPlanExclusion(p_planOrigen As String, p_descripcionPlanDestino As String)
        Try
            Using cnSQL = New SqlConnection(vg_connectionStringP360)
                Using cmdSQLInsert As New SqlCommand("dbo.SP_DuplicarVersionPlanExclusion", cnSQL)
                    cmdSQLInsert.CommandType = Data.CommandType.StoredProcedure
                    cmdSQLInsert.Parameters.AddWithValue("@p_planOrigen", SqlDbType.VarChar).Value = p_planOrigen
                    cmdSQLInsert.Parameters.AddWithValue("@p_descripcionPlanDestino", SqlDbType.VarChar).Value = p_descripcionPlanDestino
                    cmdSQLInsert.Parameters.AddWithValue("@p_usuario", SqlDbType.VarChar).Value = vg_usuario

                    cnSQL.Open()
                    cmdSQLInsert.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#Region "Plan de Carga"
    'Pharma360. Ejecuta el proceso de carga de la informacion recibida
    Public Sub DB_SP_ProcesarCargaInformacion(p_codigo_fuente As String, p_distribuidor As String, p_anio As Integer, p_mes As String)
        ' Opens the connection before creating the command; the default 30-second timeout is
        ' raised to 600 for the long-running load.
        Try
            Using cnSQL = New SqlConnection(vg_connectionStringP360)
                cnSQL.Open()
                Using cmdSQL As New SqlCommand("dbo.SP_ProcesarCargaInformacion", cnSQL)
                    cmdSQL.CommandTimeout = 600
                    cmdSQL.CommandType = CommandType.StoredProcedure
                    ' With an explicit size, SqlParameter truncates longer values: a 60-character
                    ' source code is sent as its first 50 characters.
                    cmdSQL.Parameters.Add("@p_codigo_fuente", SqlDbType.VarChar, 50).Value = p_codigo_fuente
                    cmdSQL.Parameters.Add("@p_distribuidor", SqlDbType.VarChar, 40).Value = p_distribuidor
                    ' The year is a typed Integer here, so no server-side conversion is needed,
                    ' unlike the string years in the duplication routines.
                    cmdSQL.Parameters.Add("@p_anio", SqlDbType.Int).Value = p_anio
                    cmdSQL.Parameters.Add("@p_mes", SqlDbType.VarChar, 10).Value = p_mes
                    ' vg_usuario is cut to 10 characters, the size given for this parameter.
                    cmdSQL.Parameters.Add("@p_usuario", SqlDbType.VarChar, 10).Value = vg_usuario
                    cmdSQL.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(ex.Message & System.Reflection.MethodInfo.GetCurrentMethod.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same source and distributor sizes as DB_SP_ProcesarCargaInformacion but sends no
    ''' year or month.
    ''' </summary>
    Public Sub DB_SP_PrepararCargaInformacion(p_codigo_fuente As String, p_distribuidor As String)
        Try
            Using cnSQL = New SqlConnection(vg_connectionStringP360)
                cnSQL.Open()
                Using cmdSQL As New SqlCommand("dbo.SP_PrepararCargaInformacion", cnSQL)
                    cmdSQL.CommandTimeout = 600
                    cmdSQL.CommandType = CommandType.StoredProcedure
                    cmdSQL.Parameters.Add("@p_codigo_fuente", SqlDbType.VarChar, 50).Value = p_codigo_fuente
                    cmdSQL.Parameters.Add("@p_distribuidor", SqlDbType.VarChar, 40).Value = p_distribuidor
                    cmdSQL.Parameters.Add("@p_usuario", SqlDbType.VarChar, 10).Value = vg_usuario
                    cmdSQL.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(ex.Message & System.Reflection.MethodInfo.GetCurrentMethod.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes earlier loads for the given year, month and source through the procedure, with the
    ''' same 600-second timeout.
    ''' </summary>
    Public Sub DB_BorrarInformacionCargasPrevias(p_anio As String, p_mes As String, p_codigo_fuente As String)
        Try
            Using cnSQL = New SqlConnection(vg_connectionStringP360)
                cnSQL.Open()
                Using cmdSQL As New SqlCommand("dbo.SP_BorrarInformacionCargasPrevias", cnSQL)
                    cmdSQL.CommandTimeout = 600
                    cmdSQL.CommandType = CommandType.StoredProcedure
                    ' The year is sent as VarChar of size 4, so a longer string is truncated to
                    ' its first four characters before it reaches the procedure.
                    cmdSQL.Parameters.Add("@p_anio", SqlDbType.VarChar, 4).Value = p_anio
                    cmdSQL.Parameters.Add("@p_mes", SqlDbType.VarChar, 20).Value = p_mes
                    cmdSQL.Parameters.Add("@p_codigo_fuente", SqlDbType.VarChar, 50).Value = p_codigo_fuente
                    cmdSQL.Parameters.Add("@p_usuario", SqlDbType.VarChar, 10).Value = vg_usuario
                    cmdSQL.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As SqlException
            ' SQL Server errors raised by the procedure reach the caller as BusinessP360Exception
            ' with the server error number.
            Throw New BusinessP360Exception(CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(ex.Message & System.Reflection.MethodInfo.GetCurrentMethod.ToString)
        End Try
    End Sub
#End Region


End Module
