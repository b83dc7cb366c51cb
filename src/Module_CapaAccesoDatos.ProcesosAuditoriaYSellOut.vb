' Module-level data-access routines that run stored procedures or single SQL statements against
' the database named by vg_connectionStringP360. They cover audit RX and VTA processing, sell-out
' processing, SKU cost sync, consistency checks, collaborator configuration inheritance, catalog
' rebuilding and parameter updates. Each routine opens its own connection and uses a 600-second
' command timeout, and most stamp the call with the current user from vg_usuario. A SqlException
' is rethrown as BusinessP360Exception carrying the server error number, message and procedure;
' any other exception is rethrown as a plain Exception whose text ends with the current method's
' signature. Some routines also use the shared module-level cnSQL and strSQL, so they share that
' state with other code in the module.
Imports System.Data.SqlClient
Imports Seguridad

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Reflection

Partial Module Module_CapaAccesoDatos

    ''' <summary>
    ''' Obtener Tipo de Colaborador
    ''' </summary>
    ''' <returns>String</returns>
    Public Function DB_ObtenerTipoColaborador(ByVal p_cod_colab As Integer) As String

        ' Returns the text produced by dbo.fn_obtieneTipoColaborador for one collaborator code. A
        ' SQL NULL result comes back as an empty string, because DBNull.Value.ToString returns
        ' String.Empty. An empty reader never reaches the return, since the HasRows check throws
        ' first.
        Dim str_tipo_colab As String = String.Empty

        Try

            ' strSQL is not declared in this method, so it is shared with the module: the query
            ' stored here replaces whatever another routine left in it. A SELECT with no FROM
            ' yields one row whose single column is named TIPO_COLABORADOR, which the reader looks
            ' up by that name.
            strSQL = "SELECT dbo.fn_obtieneTipoColaborador(@p_cod_colab) AS TIPO_COLABORADOR"

            Using cnSQL As New SqlConnection(vg_connectionStringP360)

                ' OPEN CONNECTION
                cnSQL.Open()
                Using cmdSQL As New SqlCommand(strSQL, cnSQL)

                    ' AddWithValue returns the new SqlParameter, so setting SqlDbType on the same
                    ' line fixes the type as int instead of leaving it to inference.
                    cmdSQL.Parameters.AddWithValue("@p_cod_colab", p_cod_colab).SqlDbType = SqlDbType.Int

                    ' 600 seconds, ten minutes, before SqlClient gives up on the command; every
                    ' command in this module uses the same value.
                    cmdSQL.CommandTimeout = 600

                    Using dr As SqlDataReader = cmdSQL.ExecuteReader()
                        'SI NO TIENE FILAS
                        If Not dr.HasRows Then
                            ' This throw is inside the Try, so the general handler below catches
                            ' it and rethrows it with the same message, keeping this exception as
                            ' the inner one.
                            Throw New Exception("Ha ocurrido un error en la consulta de la funcion obtieneTipoColaborador desde la base de datos.")
                        End If
                        While dr.Read()
                            ' If several rows came back, each one overwrites the previous value,
                            ' so the last row read is the one returned.
                            str_tipo_colab = dr("TIPO_COLABORADOR").ToString
                        End While

                    End Using
                End Using
            End Using

            Return str_tipo_colab

        Catch ex As SqlException

            ' Server errors keep their error number, message and the procedure name SQL Server
            ' reports, so callers can branch on the number instead of parsing text.
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)

        Catch ex As Exception
            ' Any non-SQL failure, including the empty-result throw above, is replaced by this
            ' fixed message with the failure kept as InnerException.
            Throw New Exception("Ha ocurrido un error en la consulta de la funcion obtieneTipoColaborador desde la base de datos.", ex)
        End Try


    End Function

    ''' <summary>
    ''' Runs dbo.SP_SincronizarCyveTixCostosVentaSKUS for one version year, recorded under the
    ''' logged-in user; nothing is returned, so the only sign of success is the absence of an
    ''' exception.
    ''' </summary>
    Public Sub DB_SincronizarSKUS_CyveTixCostosVenta(ByVal p_anio_versionCyveTixCostos As Integer)

        Try
            Using cnSQL As New SqlConnection(vg_connectionStringP360)

                ' OPEN CONNECTION
                cnSQL.Open()
                Using cmdSQL As New SqlCommand("dbo.SP_SincronizarCyveTixCostosVentaSKUS", cnSQL)

                    cmdSQL.CommandTimeout = 600

                    ' With StoredProcedure, the command text is just the procedure name and
                    ' parameters are sent by name, so their order in the collection does not
                    ' matter.
                    cmdSQL.CommandType = CommandType.StoredProcedure

                    cmdSQL.Parameters.AddWithValue("@p_anio_versionCyveTixCostos", p_anio_versionCyveTixCostos).SqlDbType = SqlDbType.Int
                    ' vg_usuario is read when the call runs, so the procedure records whatever
                    ' user the module holds at that moment.
                    cmdSQL.Parameters.AddWithValue("@p_usuario", vg_usuario).SqlDbType = SqlDbType.VarChar

                    cmdSQL.ExecuteNonQuery()

                End Using
            End Using

        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            ' Appends the method signature straight onto the message with no separator, e.g.
            ' "...Void DB_SincronizarSKUS_CyveTixCostosVenta(Int32)". Only the message text of the
            ' original exception is carried over.
            Throw New Exception(ex.Message & System.Reflection.MethodBase.GetCurrentMethod.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Sends one inheritance request from an origin collaborator to a destination collaborator. Six
    ''' areas (segments, populations, sales representation weights, commission weights, bricks and
    ''' medical file) each get an Integer flag plus an origin and a destination version string. The
    ''' procedure decides what to copy from those values, and p_tipoAccion is passed through
    ''' unchanged.
    ''' </summary>
    Public Sub DB_HeredaConfiguracionColaboradores(ByVal p_cod_colab_Origen As Integer, ByVal p_cod_colab_Destino As Integer, ByVal p_heredaSegmentosxColaborador As Integer, ByVal p_cadenaVersionesSegmentosxColaboradorOrigen As String, ByVal p_cadenaVersionesSegmentosxColaboradorDestino As String, ByVal p_heredaPoblacionesxColaborador As Integer, ByVal p_cadenaVersionesPoblacionesxColaboradorOrigen As String, ByVal p_cadenaVersionesPoblacionesxColaboradorDestino As String, ByVal p_heredaPesosRepresentacionVentas As Integer, ByVal p_cadenaVersionesPesosRepresentacionVentasOrigen As String, ByVal p_cadenaVersionesPesosRepresentacionVentasDestino As String, ByVal p_heredaPesosComisiones As Integer, ByVal p_cadenaVersionesPesosComisionesOrigen As String, ByVal p_cadenaVersionesPesosComisionesDestino As String, ByVal p_heredaBricks As Integer, ByVal p_cadenaVersionesBricksOrigen As String, ByVal p_cadenaVersionesBricksDestino As String, ByVal p_heredaFicheroMedico As Integer, ByVal p_cadenaVersionesPesosFicheroMedicoOrigen As String, ByVal p_cadenaVersionesPesosFicheroMedicoDestino As String, ByVal p_tipoAccion As String)

        Try
            ' Assigns the module-level cnSQL rather than a local, which lets the Finally block
            ' below test its state; any other code that assigns the same field replaces this
            ' connection object.
            cnSQL = New SqlConnection(vg_connectionStringP360)
            ' OPEN CONNECTION
            cnSQL.Open()
            Using cnSQL
                Dim cmdSQL As New SqlCommand("dbo.SP_HeredarConfiguracionColaborador", cnSQL)

                cmdSQL.CommandTimeout = 600
                cmdSQL.CommandType = CommandType.StoredProcedure
                ' No SqlDbType is set on these parameters, so SqlClient infers it: Integer becomes
                ' int, and String becomes nvarchar sized to the value. A Nothing string leaves the
                ' parameter value null, which SqlClient treats as not supplied, so the procedure's
                ' default applies or it raises an error.
                cmdSQL.Parameters.AddWithValue("@p_cod_colab_Origen", p_cod_colab_Origen)
                cmdSQL.Parameters.AddWithValue("@p_cod_colab_Destino", p_cod_colab_Destino)
                cmdSQL.Parameters.AddWithValue("@p_heredaSegmentosxColaborador", p_heredaSegmentosxColaborador)
                cmdSQL.Parameters.AddWithValue("@p_cadenaVersionesSegmentosxColaboradorOrigen", p_cadenaVersionesSegmentosxColaboradorOrigen)
                cmdSQL.Parameters.AddWithValue("@p_cadenaVersionesSegmentosxColaboradorDestino", p_cadenaVersionesSegmentosxColaboradorDestino)
                cmdSQL.Parameters.AddWithValue("@p_heredaPoblacionesxColaborador", p_heredaPoblacionesxColaborador)
                cmdSQL.Parameters.AddWithValue("@p_cadenaVersionesPoblacionesxColaboradorOrigen", p_cadenaVersionesPoblacionesxColaboradorOrigen)
                cmdSQL.Parameters.AddWithValue("@p_cadenaVersionesPoblacionesxColaboradorDestino", p_cadenaVersionesPoblacionesxColaboradorDestino)

                cmdSQL.Parameters.AddWithValue("@p_heredaPesosRepresentacionVentas", p_heredaPesosRepresentacionVentas)
                cmdSQL.Parameters.AddWithValue("@p_cadenaVersionesPesosRepresentacionVentasOrigen", p_cadenaVersionesPesosRepresentacionVentasOrigen)
                cmdSQL.Parameters.AddWithValue("@p_cadenaVersionesPesosRepresentacionVentasDestino", p_cadenaVersionesPesosRepresentacionVentasDestino)

                cmdSQL.Parameters.AddWithValue("@p_heredaPesosComisiones", p_heredaPesosComisiones)
                cmdSQL.Parameters.AddWithValue("@p_cadenaVersionesPesosComisionesOrigen", p_cadenaVersionesPesosComisionesOrigen)
                cmdSQL.Parameters.AddWithValue("@p_cadenaVersionesPesosComisionesDestino", p_cadenaVersionesPesosComisionesDestino)

                cmdSQL.Parameters.AddWithValue("@p_heredaBricks", p_heredaBricks)
                cmdSQL.Parameters.AddWithValue("@p_cadenaVersionesBricksOrigen", p_cadenaVersionesBricksOrigen)
                cmdSQL.Parameters.AddWithValue("@p_cadenaVersionesBricksDestino", p_cadenaVersionesBricksDestino)

                cmdSQL.Parameters.AddWithValue("@p_heredaFicheroMedico", p_heredaFicheroMedico)
                cmdSQL.Parameters.AddWithValue("@p_cadenaVersionesPesosFicheroMedicoOrigen", p_cadenaVersionesPesosFicheroMedicoOrigen)
                cmdSQL.Parameters.AddWithValue("@p_cadenaVersionesPesosFicheroMedicoDestino", p_cadenaVersionesPesosFicheroMedicoDestino)

                cmdSQL.Parameters.AddWithValue("@p_tipoAccion", p_tipoAccion)
                cmdSQL.Parameters.AddWithValue("@p_usuario", vg_usuario)


                ' All six areas travel in one procedure call; whether they are applied together or
                ' one by one is decided inside the procedure.
                cmdSQL.ExecuteNonQuery()

            End Using

            cnSQL.Close()
            cnSQL.Dispose()

        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(ex.Message & System.Reflection.MethodBase.GetCurrentMethod.ToString)
        Finally

            ' On normal exit the Using has already closed the connection, so this branch only runs
            ' when an exception left it open. If Open itself failed, State is not Open and nothing
            ' happens.
            If (cnSQL.State = ConnectionState.Open) Then
                cnSQL.Close()
                cnSQL.Dispose()
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Runs prescr.SP_ProcesarInformacionAuditRX for one data year and month, with a separate year
    ''' and month for segments by representative and one file code. Years and months arrive as
    ''' strings and are sent as-is, so leading zeros or other formatting must already match what the
    ''' procedure expects; nothing here checks them.
    ''' </summary>
    Public Sub DB_SP_ProcesarInformacionAuditRX(ByVal p_anio_data_proceso As String,
                                               ByVal p_mes_data_proceso As String,
                                               ByVal p_anio_segmento_x_rep As String,
                                               ByVal p_mes_segmento_x_rep As String,
                                               ByVal p_cod_fichero_proceso_rx As Integer
                                               )
        Try
            cnSQL = New SqlConnection(vg_connectionStringP360)
            ' OPEN CONNECTION
            cnSQL.Open()
            Using cnSQL
                Dim cmdSQL As New SqlCommand("prescr.SP_ProcesarInformacionAuditRX", cnSQL)

                cmdSQL.CommandTimeout = 600
                cmdSQL.CommandType = CommandType.StoredProcedure
                Dim parAnioDataProceso As SqlParameter = cmdSQL.Parameters.AddWithValue("@p_anio_data_proceso", p_anio_data_proceso)
                Dim parMesDataProceso As SqlParameter = cmdSQL.Parameters.AddWithValue("@p_mes_data_proceso", p_mes_data_proceso)
                Dim parAnioSegmentoRapidoxRepresentante As SqlParameter = cmdSQL.Parameters.AddWithValue("@p_anio_segmento_x_rep", p_anio_segmento_x_rep)
                Dim parMesSegmentoRapidoxRepresentante As SqlParameter = cmdSQL.Parameters.AddWithValue("@p_mes_segmento_x_rep", p_mes_segmento_x_rep)
                Dim parCodFicheroProceso As SqlParameter = cmdSQL.Parameters.AddWithValue("@p_cod_fichero_proceso_rx", p_cod_fichero_proceso_rx)
                Dim parUsuario As SqlParameter = cmdSQL.Parameters.AddWithValue("@p_usuario", vg_usuario)
                ' Types can be set after the parameters are added because they only take effect
                ' when ExecuteNonQuery sends them. The file code goes as int and every other value
                ' as varchar.
                parAnioDataProceso.SqlDbType = SqlDbType.VarChar
                parMesDataProceso.SqlDbType = SqlDbType.VarChar
                parAnioSegmentoRapidoxRepresentante.SqlDbType = SqlDbType.VarChar
                parMesSegmentoRapidoxRepresentante.SqlDbType = SqlDbType.VarChar
                parCodFicheroProceso.SqlDbType = SqlDbType.Int
                parUsuario.SqlDbType = SqlDbType.VarChar
                cmdSQL.ExecuteNonQuery()

            End Using

            cnSQL.Close()
            cnSQL.Dispose()

        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(ex.Message & System.Reflection.MethodBase.GetCurrentMethod.ToString)
        Finally

            If (cnSQL.State = ConnectionState.Open) Then
                cnSQL.Close()
                cnSQL.Dispose()
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Runs ddd.SP_ProcesarInformacionAuditVTA with the same shape as the RX routine, plus a third
    ''' year and month for bricks by representative and no file code. Connection and command both
    ''' sit in Using blocks, so they are released on every path without a Finally.
    ''' </summary>
    Public Sub DB_SP_ProcesarInformacionAuditVTA(ByVal p_anio_data_proceso As String,
                                                 ByVal p_mes_data_proceso As String,
                                                 ByVal p_anio_segmento_x_rep As String,
                                                 ByVal p_mes_segmento_x_rep As String,
                                                 ByVal p_anio_bricks_x_rep As String,
                                                 ByVal p_mes_bricks_x_rep As String
                                                 )
        Try
            Using cnSQL As New SqlConnection(vg_connectionStringP360)
                ' OPEN CONNECTION
                cnSQL.Open()
                Using cmdSQL As New SqlCommand("ddd.SP_ProcesarInformacionAuditVTA", cnSQL)

                    cmdSQL.CommandTimeout = 600
                    cmdSQL.CommandType = CommandType.StoredProcedure

                    ' Each parameter gets an explicit type but no size, so SqlClient sizes the
                    ' varchar from the value it sends.
                    cmdSQL.Parameters.Add(New SqlParameter("@p_anio_data_proceso", SqlDbType.VarChar)).Value = p_anio_data_proceso
                    cmdSQL.Parameters.Add(New SqlParameter("@p_mes_data_proceso", SqlDbType.VarChar)).Value = p_mes_data_proceso
                    cmdSQL.Parameters.Add(New SqlParameter("@p_anio_segmento_x_rep", SqlDbType.VarChar)).Value = p_anio_segmento_x_rep
                    cmdSQL.Parameters.Add(New SqlParameter("@p_mes_segmento_x_rep", SqlDbType.VarChar)).Value = p_mes_segmento_x_rep
                    cmdSQL.Parameters.Add(New SqlParameter("@p_anio_bricks_x_rep", SqlDbType.VarChar)).Value = p_anio_bricks_x_rep
                    cmdSQL.Parameters.Add(New SqlParameter("@p_mes_bricks_x_rep", SqlDbType.VarChar)).Value = p_mes_bricks_x_rep
                    cmdSQL.Parameters.Add(New SqlParameter("@p_usuario", SqlDbType.VarChar)).Value = vg_usuario

                    cmdSQL.ExecuteNonQuery()

                End Using
            End Using


        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(ex.Message & System.Reflection.MethodBase.GetCurrentMethod.ToString)
        End Try

    End Sub

    Public Function DB_ValidaConsistenciaIntegralInformacion(ByVal p_sincronizacionInformacion As Integer, ByVal p_tipoValidacion As String) As Integer

        Dim errorCount As Integer = 0

        Try
            Using cnSQL As New SqlConnection(vg_connectionStringP360)
                Using cmdSQL As New SqlCommand("dbo.SP_ValidarConsistenciaIntegralInformacion", cnSQL)
                    ' Opening after the command is built is fine, because the command only needs
                    ' an open connection when ExecuteNonQuery runs.
                    cnSQL.Open()
                    cmdSQL.CommandTimeout = 600
                    cmdSQL.CommandType = CommandType.StoredProcedure
                    With cmdSQL.Parameters
                        .AddWithValue("@p_sincronizacionInformacion", p_sincronizacionInformacion).SqlDbType = SqlDbType.Int
                        .AddWithValue("@p_tipoValidacion", p_tipoValidacion).SqlDbType = SqlDbType.VarChar
                        'Parámetro de salida
                        .Add("@p_errorCount", SqlDbType.Int).Direction = ParameterDirection.Output
                        .AddWithValue("@p_usuario", vg_usuario).SqlDbType = SqlDbType.VarChar
                    End With
                    cmdSQL.ExecuteNonQuery()
                    ' Output values can only be read after execution finishes. The Object is
                    ' converted to Integer implicitly; if the procedure leaves the output NULL,
                    ' DBNull cannot be converted, and the resulting InvalidCastException goes to
                    ' the general handler below.
                    errorCount = cmdSQL.Parameters("@p_errorCount").Value
                End Using
            End Using

            Return errorCount

        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            ' A line break separates the original message from the method signature. For example,
            ' the text ends with a line such as "Int32
            ' DB_ValidaConsistenciaIntegralInformacion(Int32, System.String)", which is the format
            ' MethodBase.ToString produces.
            Throw New Exception($"{ex.Message}{System.Environment.NewLine}{System.Reflection.MethodBase.GetCurrentMethod}")
        End Try
    End Function

    ''' <summary>
    ''' Runs dbo.SP_ProcesarInformacionSELLOUT. The rotation year is the only numeric input; the
    ''' rotation month, the item exclusion plan, and the population and segment year/month pairs are
    ''' all sent as varchar.
    ''' </summary>
    Public Sub DB_ProcesaInformacionSellOut(ByVal p_anioDataRotacion As Integer, ByVal p_mesDataRotacion As String, ByVal p_planexclusionItems As String, ByVal p_anioPoblacionesRepresentante As String, ByVal p_mesPoblacionesRepresentante As String, ByVal p_anioSegmentosColaborador As String, ByVal p_mesSegmentosColaborador As String)

        Try
            Using cnSQL As New SqlConnection(vg_connectionStringP360)
                cnSQL.Open()
                Using cmdSQL As New SqlCommand("dbo.SP_ProcesarInformacionSELLOUT", cnSQL)
                    cmdSQL.CommandTimeout = 600
                    cmdSQL.CommandType = CommandType.StoredProcedure

                    cmdSQL.Parameters.Add(New SqlParameter("@p_anioDataRotacion", SqlDbType.Int)).Value = p_anioDataRotacion
                    cmdSQL.Parameters.Add(New SqlParameter("@p_mesDataRotacion", SqlDbType.VarChar)).Value = p_mesDataRotacion
                    cmdSQL.Parameters.Add(New SqlParameter("@p_planexclusionItems", SqlDbType.VarChar)).Value = p_planexclusionItems
                    cmdSQL.Parameters.Add(New SqlParameter("@p_anioPoblacionesRepresentante", SqlDbType.VarChar)).Value = p_anioPoblacionesRepresentante
                    cmdSQL.Parameters.Add(New SqlParameter("@p_mesPoblacionesRepresentante", SqlDbType.VarChar)).Value = p_mesPoblacionesRepresentante
                    cmdSQL.Parameters.Add(New SqlParameter("@p_anioSegmentosColaborador", SqlDbType.VarChar)).Value = p_anioSegmentosColaborador
                    cmdSQL.Parameters.Add(New SqlParameter("@p_mesSegmentosColaborador", SqlDbType.VarChar)).Value = p_mesSegmentosColaborador
                    cmdSQL.Parameters.Add(New SqlParameter("@p_usuario", SqlDbType.VarChar)).Value = vg_usuario

                    cmdSQL.ExecuteNonQuery()
                End Using
            End Using

        Catch ex As SqlException
            ' Same translation as the other routines: server error number, message and procedure
            ' travel in BusinessP360Exception.
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception($"{ex.Message}{System.Environment.NewLine}{System.Reflection.MethodBase.GetCurrentMethod}")
        End Try

    End Sub

    ''' <summary>
    ''' Calls the procedure that switches bulk copy mode on for collaborator-by-population, passing
    ''' only the current user. Nothing in this module links it to
    ''' DB_DesHabilitamodoCopiaBulk_PobRep, so switching back is left to the caller.
    ''' </summary>
    Public Sub DB_HabilitamodoCopiaBulk_PobRep()

        Try
            Using cnSQL As New SqlConnection(vg_connectionStringP360)
                cnSQL.Open()
                Using cmdSQL As New SqlCommand("dbo.SP_HabilitarModoCopiarBulkColaboradorxPoblacion", cnSQL)
                    cmdSQL.CommandTimeout = 600
                    cmdSQL.CommandType = CommandType.StoredProcedure

                    cmdSQL.Parameters.Add(New SqlParameter("@p_usuario", SqlDbType.VarChar)).Value = vg_usuario
                    cmdSQL.ExecuteNonQuery()

                End Using
            End Using

        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception($"{ex.Message}{System.Environment.NewLine}{System.Reflection.MethodBase.GetCurrentMethod}")
        End Try

    End Sub

    ''' <summary>
    ''' Counterpart of DB_HabilitamodoCopiaBulk_PobRep: same shape and the same single user
    ''' parameter, but it calls the procedure that switches the mode off.
    ''' </summary>
    Public Sub DB_DesHabilitamodoCopiaBulk_PobRep()

        Try
            Using cnSQL As New SqlConnection(vg_connectionStringP360)
                cnSQL.Open()
                Using cmdSQL As New SqlCommand("dbo.SP_InhabilitarModoCopiaBulkColaboradorxPoblacion", cnSQL)
                    cmdSQL.CommandTimeout = 600
                    cmdSQL.CommandType = CommandType.StoredProcedure

                    cmdSQL.Parameters.Add(New SqlParameter("@p_usuario", SqlDbType.VarChar)).Value = vg_usuario
                    cmdSQL.ExecuteNonQuery()

                End Using
            End Using

        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception($"{ex.Message}{System.Environment.NewLine}{System.Reflection.MethodBase.GetCurrentMethod}")
        End Try

    End Sub

    ''' <summary>
    ''' Replaces an item code with a new one through dbo.SP_ActualizarCodigoHistoricoItem. Every
    ''' failure is thrown, so whenever the method returns at all the Boolean is True, never False.
    ''' </summary>
    Public Function DB_ActualizaCodigoHistoricoItem(ByVal p_codigoItemActual As String, ByVal p_codigoItemNuevo As String) As Boolean

        Try

            Using cnSQL As New SqlConnection(vg_connectionStringP360)
                cnSQL.Open()

                Using cmdSQL As New SqlCommand("dbo.SP_ActualizarCodigoHistoricoItem", cnSQL)

                    cmdSQL.CommandTimeout = 600
                    cmdSQL.CommandType = CommandType.StoredProcedure

                    cmdSQL.Parameters.Add(New SqlParameter("@p_codigoItemActual", SqlDbType.VarChar)).Value = p_codigoItemActual
                    cmdSQL.Parameters.Add(New SqlParameter("@p_codigoItemNuevo", SqlDbType.VarChar)).Value = p_codigoItemNuevo
                    cmdSQL.Parameters.Add(New SqlParameter("@p_usuario", SqlDbType.VarChar)).Value = vg_usuario

                    cmdSQL.ExecuteNonQuery()

                End Using

            End Using

            Return True

        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception($"{ex.Message}{System.Environment.NewLine}{System.Reflection.MethodBase.GetCurrentMethod}")
        Finally

            If (cnSQL IsNot Nothing) Then
                If (cnSQL.State = ConnectionState.Open) Then
                    cnSQL.Close()
                    cnSQL.Dispose()
                End If
            End If
        End Try

    End Function

    ''' <summary>
    ''' Rebuilds the catalog data for combos through dbo.SP_CrearInformacionCatalogosCombosP360,
    ''' sending only the user. As with the previous function, it either returns True or throws.
    ''' </summary>
    Public Function DB_CreaInformacionCatalogosCombosP360() As Boolean

        Try

            Using cnSQL As New SqlConnection(vg_connectionStringP360)
                cnSQL.Open()

                Using cmdSQL As New SqlCommand("dbo.SP_CrearInformacionCatalogosCombosP360", cnSQL)

                    cmdSQL.CommandTimeout = 600
                    cmdSQL.CommandType = CommandType.StoredProcedure
                    cmdSQL.Parameters.Add(New SqlParameter("@p_usuario", SqlDbType.VarChar)).Value = vg_usuario

                    cmdSQL.ExecuteNonQuery()

                End Using

            End Using

            Return True

        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception($"{ex.Message}{System.Environment.NewLine}{System.Reflection.MethodBase.GetCurrentMethod}")
        Finally

            If (cnSQL IsNot Nothing) Then
                If (cnSQL.State = ConnectionState.Open) Then
                    cnSQL.Close()
                    cnSQL.Dispose()
                End If
            End If
        End Try

    End Function

    ''' <summary>
    ''' Copies the bricks of one population into one sector through a stored procedure. Unlike the
    ''' other routines, the recorded user comes from p_usuario rather than vg_usuario, so the caller
    ''' chooses which name is stored.
    ''' </summary>
    Public Sub DB_CopiaBricksdePoblacionABricksxSector(ByVal p_cod_sector As Integer, ByVal p_cod_pobl As String, ByVal p_usuario As String)

        Try
            Using cnSQL As New SqlConnection(vg_connectionStringP360)

                cnSQL.Open()

                Using cmdSQL As New SqlCommand("dbo.SP_CopiarBricksxPoblacionaBricksxSector", cnSQL)

                    cmdSQL.CommandTimeout = 600
                    cmdSQL.CommandType = CommandType.StoredProcedure

                    cmdSQL.Parameters.Add(New SqlParameter("@p_cod_sector", SqlDbType.Int)).Value = p_cod_sector
                    cmdSQL.Parameters.Add(New SqlParameter("@p_cod_pobl", SqlDbType.VarChar)).Value = p_cod_pobl
                    cmdSQL.Parameters.Add(New SqlParameter("@p_usuario", SqlDbType.VarChar)).Value = p_usuario

                    ' No result is read and nothing is returned, so a successful call gives no
                    ' information about how many bricks were copied.
                    cmdSQL.ExecuteNonQuery()

                End Using

            End Using

        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception($"{ex.Message}{System.Environment.NewLine}{System.Reflection.MethodBase.GetCurrentMethod}")
        Finally

            If (cnSQL IsNot Nothing) Then
                If (cnSQL.State = ConnectionState.Open) Then
                    cnSQL.Close()
                    cnSQL.Dispose()
                End If
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Updates one row of T_PARAMETROS by name, using inline SQL instead of a stored procedure. If
    ''' no row has that parametro, zero rows change, ExecuteNonQuery's count is ignored and the
    ''' method still returns True; no row is inserted.
    ''' </summary>
    Public Function DB_ActualizaValorParametro(ByVal p_parametro As String, ByVal p_valor As String) As Boolean

        Try
            Dim sql As String = "UPDATE T_PARAMETROS SET valor = @p_valor WHERE parametro = @p_parametro"
            Using cnSQL = New SqlConnection(vg_connectionStringP360)
                cnSQL.Open()
                Using cmdSQL As New SqlCommand(sql, cnSQL)
                    cmdSQL.CommandTimeout = 600


                    ' Text commands bind parameters by name, so adding @p_valor before
                    ' @p_parametro does not need to follow their order in the statement.
                    cmdSQL.Parameters.Add(New SqlParameter("@p_valor", SqlDbType.VarChar)).Value = p_valor
                    cmdSQL.Parameters.Add(New SqlParameter("@p_parametro", SqlDbType.VarChar)).Value = p_parametro
                    cmdSQL.ExecuteNonQuery()

                End Using
            End Using

            Return True

        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception($"{ex.Message}{System.Environment.NewLine}{System.Reflection.MethodBase.GetCurrentMethod}")
        Finally

            If (cnSQL IsNot Nothing) Then
                If (cnSQL.State = ConnectionState.Open) Then
                    cnSQL.Close()
                    cnSQL.Dispose()
                End If
            End If
        End Try
    End Function

End Module
