Partial Module Module_CapaAccesoDatos


#Region "Variables Globales"
    Dim cnSQL As SqlClient.SqlConnection 'Conexión SQL
    Dim cmSQL As SqlClient.SqlCommand
    Dim drSQL As SqlClient.SqlDataReader
    Dim drsp As Integer
    Dim strSQL As String
    Dim HasConnected As Boolean
    ''' <summary>
    ''' CommandTimeout is in seconds, so every command here may run up to ten minutes before
    ''' SqlClient aborts it with a SqlException, which then surfaces as a BusinessP360Exception.
    ''' </summary>
    Const commandTimeoutP360 As Int16 = 600

#End Region

    ''' <summary>
    ''' Module field initialisers run once, when the module is first used, so the connection string
    ''' is fixed from that point on; later changes to vg_ambiente_produccion_conectar do not reach
    ''' the methods below, which all read this field.
    ''' </summary>
    Public vg_connectionStringP360 As String = GetConnectionStringySeteaAmbienteP360(vg_ambiente_produccion_conectar)

    ' ============================================================
    ' INTERFAZ: DB_EliminarCrucesxFichero
    ' ============================================================
    ' FUNCION:      Provoca el borrado de todos los registros del cruce de ciclos por fichero.
    ' PARAMETROS IN:   Cod del fichero
    ' RETORNO:      Sin retorno
    ' FECHA CREACION:   25/11/2025
    ' ============================================================
    Public Sub DB_EliminarCrucesxFichero(cod_fichero As Integer)
        ' Deletes every crossing row for the file in one statement; no rows matching is not an
        ' error, the call simply affects zero rows.
        Try

            Using conn As New SqlClient.SqlConnection(vg_connectionStringP360)
                conn.Open()
                Dim query As String = "DELETE FROM prescr.T_CRUCE_FICHERO WHERE cod_fichero = @cod_fichero"
                Using cmd As New SqlClient.SqlCommand(query, conn)
                    cmd.Parameters.Add("@cod_fichero", SqlDbType.Int).Value = cod_fichero
                    cmd.CommandTimeout = commandTimeoutP360
                    cmd.ExecuteNonQuery()
                End Using
            End Using

        Catch ex As SqlClient.SqlException
            ' Keeps the SQL Server error number for the caller; the message on the next catch
            ' talks about cycle assignments, which is the same table's content seen from the
            ' user's side.
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception("No se pudieron eliminar las asignaciones del ciclo.", ex)
        End Try
    End Sub

    ' ============================================================
    ' INTERFAZ: DB_FicheroTieneCruce
    ' ============================================================
    ' FUNCION:      Verifica si un fichero tiene registrado su detalle de cruce de ciclo.
    ' PARAMETROS IN:   Cod del fichero
    ' RETORNO:      True/False
    ' FECHA CREACION:   25/11/2025
    ' ============================================================
    Public Function DB_FicheroTieneCruce(cod_fichero As Integer) As Boolean
        Try

            Using conn As New SqlClient.SqlConnection(vg_connectionStringP360)
                conn.Open()
                ' COUNT(1) always returns exactly one row, 0 when the file has no crossings, so
                ' ExecuteScalar never yields Nothing here and the comparison below is safe for a
                ' file with no rows.
                Dim query As String = "SELECT COUNT(1) FROM prescr.T_CRUCE_FICHERO WHERE cod_fichero = @cod_fichero"
                Using cmd As New SqlClient.SqlCommand(query, conn)
                    cmd.Parameters.Add("@cod_fichero", SqlDbType.Int).Value = cod_fichero
                    cmd.CommandTimeout = commandTimeoutP360
                    Dim result As Object = cmd.ExecuteScalar()
                    ' Any positive count means the file has crossing details; for example 12 rows
                    ' gives True and 0 gives False.
                    Return Convert.ToInt32(result) > 0
                End Using
            End Using

        Catch ex As SqlClient.SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception("No se pudo verificar el detalle de cruce del fichero.", ex)
        End Try
    End Function

    ' ============================================================
    ' INTERFAZ: DB_ObtenerPeriodoUltimaEjecucionProceso
    ' ============================================================
    ' FUNCION:      Obtiene el período (mes/año) de la última ejecución de un proceso, consultando T_EJECUCIONES_PROCESOS.
    ' PARAMETROS IN:   p_proceso - Nombre del proceso a consultar (ej: 'IMPORTACION BRICKS XCOLABORADOR')
    ' RETORNO:      DateTime - Fecha del último período ejecutado
    ' FECHA CREACION:   2026-01-13
    ' ============================================================
    Public Function DB_ObtenerPeriodoUltimaEjecucionProceso(p_proceso As String) As DateTime
        Try

            Using conn As New SqlClient.SqlConnection(vg_connectionStringP360)
                conn.Open()

                ' Each row's ANIO and MES are glued into a 'year-month-01' string and cast to
                ' DATE, so MES 3 becomes the first day of March of that row's year; MAX then picks
                ' the latest such month across all runs of the process. A MES without a leading
                ' zero still casts, and a month outside 1 to 12 makes the cast fail with a
                ' SqlException.
                Dim query As String = "
                SELECT MAX(CAST(CAST(ANIO AS VARCHAR) + '-' + CAST(MES AS VARCHAR) + '-01' AS DATE)) AS fecha_maxima
                FROM dbo.T_EJECUCIONES_PROCESOS
                WHERE PROCESO = @proceso"

                Using cmd As New SqlClient.SqlCommand(query, conn)
                    cmd.Parameters.Add("@proceso", SqlDbType.VarChar, 50).Value = p_proceso
                    cmd.CommandTimeout = commandTimeoutP360

                    Dim result As Object = cmd.ExecuteScalar()

                    ' MAX over no matching rows returns SQL NULL, which arrives as DBNull.Value;
                    ' that case, a process that never ran, is turned into an error instead of a
                    ' default date.
                    If result Is Nothing OrElse result Is DBNull.Value Then
                        Throw New Exception($"No se encontraron ejecuciones para el proceso '{p_proceso}'.")
                    End If

                    ' The returned DateTime is always the first day of a month at midnight, so
                    ' callers get the period and not the exact time of the run.
                    Return Convert.ToDateTime(result)
                End Using
            End Using

        Catch ex As SqlClient.SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception($"No se ha podido obtener el período de última ejecución del proceso '{p_proceso}'.", ex)
        End Try
    End Function

    ' ============================================================
    ' INTERFAZ: DB_ObtenerPeriodoBricksColaboradorVigente
    ' ============================================================
    ' FUNCION:      Obtiene el período (mes/año) vigente para el cálculo de bricks por colaborador.
    ' PARAMETROS IN:   Sin parámetros
    ' RETORNO:      String - Período en formato "mes-año"
    ' FECHA CREACION:   2026-01-09
    ' ============================================================
    Public Function DB_ObtenerPeriodoBricksColaboradorVigente() As String
        Try

            Using conn As New SqlClient.SqlConnection(vg_connectionStringP360)
                conn.Open()

                ' Two scalar subqueries in one SELECT always produce exactly one row; a missing
                ' parameter row shows up as a NULL column instead of no row, and more than one row
                ' for the same parameter name makes SQL Server raise an error, reported as
                ' BusinessP360Exception.
                Dim query As String = "
            SELECT 
                (SELECT valor FROM dbo.T_PARAMETROS WHERE parametro = 'MES_BRICKS_X_COLABORADOR_VIGENTE') AS Mes,
                (SELECT valor FROM dbo.T_PARAMETROS WHERE parametro = 'ANIO_BRICKS_X_COLABORADOR_VIGENTE') AS Anio"

                Using cmd As New SqlClient.SqlCommand(query, conn)
                    cmd.CommandTimeout = commandTimeoutP360

                    Using dr As SqlClient.SqlDataReader = cmd.ExecuteReader()
                        If dr.Read() Then
                            ' DBNull is mapped to Nothing so that the single IsNullOrEmpty check
                            ' below catches both a missing parameter and a parameter stored as an
                            ' empty string.
                            Dim mes As String = If(IsDBNull(dr("Mes")), Nothing, dr("Mes").ToString())
                            Dim anio As String = If(IsDBNull(dr("Anio")), Nothing, dr("Anio").ToString())

                            If String.IsNullOrEmpty(mes) OrElse String.IsNullOrEmpty(anio) Then
                                Throw New Exception("No están configurados los parámetros MES/ANIO_BRICKS_X_COLABORADOR_VIGENTE en el sistema.")
                            End If

                            ' The stored text is used as is, with no padding or parsing: a Mes of
                            ' '3' and a Mes of '03' give different strings, so callers comparing
                            ' periods depend on how the values are stored in T_PARAMETROS.
                            Return $"{mes}-{anio}"
                        Else
                            ' With the single-row query above this branch runs only if the reader
                            ' returns no row at all.
                            Throw New Exception("No se pudieron obtener los parámetros de período bricks vigente.")
                        End If
                    End Using
                End Using
            End Using

        Catch ex As SqlClient.SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception("No se ha podido obtener el período de bricks por colaborador vigente.", ex)
        End Try
    End Function

    ' ============================================================
    ' INTERFAZ: DB_ObtenerPeriodoSegmentosColaboradorVigente
    ' ============================================================
    ' FUNCION:      Obtiene el período (mes/año) vigente para el cálculo de segmentos por colaborador.
    ' PARAMETROS IN:   Sin parámetros
    ' RETORNO:      String - Período en formato "mes-año"
    ' FECHA CREACION:   2026-01-09
    ' ============================================================
    Public Function DB_ObtenerPeriodoSegmentosColaboradorVigente() As String
        Try

            Using conn As New SqlClient.SqlConnection(vg_connectionStringP360)
                conn.Open()

                ' Same shape as the bricks query, reading the segments parameter pair instead; the
                ' same one-row guarantee and NULL handling apply.
                Dim query As String = "
                SELECT 
                    (SELECT valor FROM dbo.T_PARAMETROS WHERE parametro = 'MES_SEGMENTOS_X_COLABORADOR_VIGENTE') AS Mes,
                    (SELECT valor FROM dbo.T_PARAMETROS WHERE parametro = 'ANIO_SEGMENTOS_X_COLABORADOR_VIGENTE') AS Anio"

                Using cmd As New SqlClient.SqlCommand(query, conn)
                    cmd.CommandTimeout = commandTimeoutP360

                    Using dr As SqlClient.SqlDataReader = cmd.ExecuteReader()
                        If dr.Read() Then
                            ' DBNull becomes Nothing so that an absent and an empty parameter are
                            ' rejected by the same check.
                            Dim mes As String = If(IsDBNull(dr("Mes")), Nothing, dr("Mes").ToString())
                            Dim anio As String = If(IsDBNull(dr("Anio")), Nothing, dr("Anio").ToString())

                            If String.IsNullOrEmpty(mes) OrElse String.IsNullOrEmpty(anio) Then
                                Throw New Exception("No están configurados los parámetros MES/ANIO_SEGMENTOS_X_COLABORADOR_VIGENTE en el sistema.")
                            End If

                            ' The result is built as Mes, a hyphen, then Anio, exactly as stored;
                            ' no validation checks that they form a real month and year.
                            Return $"{mes}-{anio}"
                        Else
                            Throw New Exception("No se pudieron obtener los parámetros de período vigente.")
                        End If
                    End Using
                End Using
            End Using

        Catch ex As SqlClient.SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception("No se ha podido obtener el período de segmentos por colaborador vigente.", ex)
        End Try
    End Function

    ' ============================================================
    ' INTERFAZ: DB_ObtenerColaboradoresAsignadosEnFichero
    ' ============================================================
    ' FUNCION:      Obtiene la lista de cod_colab asignados a un ciclo (fichero/visitado/tipo_visitado) en T_CRUCE_FICHERO.
    ' PARAMETROS IN:   p_cod_fichero, p_cod_visitado, p_tipo_visitado
    ' RETORNO:      Lista de códigos de colaborador (Integer)
    ' FECHA CREACION:   2026-01-09
    ' ============================================================
    Public Function DB_ObtenerColaboradoresAsignadosEnFichero(p_cod_fichero As Integer, p_cod_visitado As String, p_tipo_visitado As String) As List(Of Integer)
        ' Created before the query, so a cycle with no assigned collaborators returns an empty
        ' list instead of raising an error.
        Dim listaResultado As New List(Of Integer)

        Try

            Using conn As New SqlClient.SqlConnection(vg_connectionStringP360)
                conn.Open()

                ' A cycle is identified by the three columns together; the same collaborator can
                ' appear under other files or visited entities without showing up here.
                Dim query As String = "SELECT cod_colab 
                                    FROM prescr.T_CRUCE_FICHERO 
                                    WHERE cod_fichero = @codFichero 
                                      AND cod_visitado = @codVisitado 
                                      AND tipo_visitado = @tipoVisitado"

                Using cmd As New SqlClient.SqlCommand(query, conn)
                    With cmd.Parameters
                        .Add("@codFichero", SqlDbType.Int).Value = p_cod_fichero
                        .Add("@codVisitado", SqlDbType.VarChar, 20).Value = p_cod_visitado
                        .Add("@tipoVisitado", SqlDbType.VarChar, 20).Value = p_tipo_visitado
                    End With
                    cmd.CommandTimeout = commandTimeoutP360

                    Using dr As SqlClient.SqlDataReader = cmd.ExecuteReader()
                        While dr.Read()
                            ' GetInt32 reads the column by position and needs cod_colab to be a
                            ' non-null int; a NULL value would make the read fail and the call end
                            ' in the generic wrapped exception.
                            listaResultado.Add(dr.GetInt32(0))
                        End While
                    End Using
                End Using
            End Using

            Return listaResultado

        Catch ex As SqlClient.SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception("No se ha podido obtener los colaboradores asignados.", ex)
        End Try
    End Function

    ' ============================================================
    ' INTERFAZ: DB_SincronizarAsignacionColaboradoresEnFichero
    ' ============================================================
    ' FUNCION:      Sincroniza la asignación de colaboradores en T_CRUCE_FICHERO usando transacción.
    '               Inserta los nuevos y elimina los que ya no están seleccionados.
    ' PARAMETROS IN:   p_cod_fichero, p_cod_visitado, p_tipo_visitado, p_frecuencia, p_lista_cod_colab_marcados
    ' RETORNO:      True si se actualizó correctamente
    ' FECHA CREACION:   2026-01-09
    ' ============================================================
    Public Function DB_SincronizarAsignacionColaboradoresEnFichero(p_cod_fichero As Integer, p_cod_visitado As String, p_tipo_visitado As String, p_frecuencia As Integer, p_lista_cod_colab_marcados As List(Of Integer)) As Boolean
        ' Returns True whenever it ends normally; every failure is reported by throwing, never by
        ' returning False.
        Try
            Using conn As New SqlClient.SqlConnection(vg_connectionStringP360)
                conn.Open()

                ' Every command below is created with this transaction, because SqlClient refuses
                ' to run a command on a connection with a pending local transaction unless the
                ' command is enlisted in it.
                Using trans As SqlClient.SqlTransaction = conn.BeginTransaction()
                    ' The inner Try exists only to roll back on any error before the outer Try
                    ' translates the exception for the caller.
                    Try
                        ' 1. Obtener lista actual de asignaciones en BD
                        Dim listaActualEnBD As New List(Of Integer)
                        Dim querySelect As String = "SELECT cod_colab 
                                               FROM prescr.T_CRUCE_FICHERO 
                                               WHERE cod_fichero = @codFichero 
                                                 AND cod_visitado = @codVisitado 
                                                 AND tipo_visitado = @tipoVisitado"

                        ' Reading the current rows inside the transaction means the difference
                        ' computed below is based on the state this transaction is about to
                        ' change.
                        Using cmdSelect As New SqlClient.SqlCommand(querySelect, conn, trans)
                            With cmdSelect.Parameters
                                .Add("@codFichero", SqlDbType.Int).Value = p_cod_fichero
                                .Add("@codVisitado", SqlDbType.VarChar, 20).Value = p_cod_visitado
                                .Add("@tipoVisitado", SqlDbType.VarChar, 20).Value = p_tipo_visitado
                            End With
                            cmdSelect.CommandTimeout = commandTimeoutP360

                            ' The reader is closed by this Using before any INSERT or DELETE runs,
                            ' which is needed because a connection without multiple active result
                            ' sets allows only one open reader and refuses further commands while
                            ' it is open.
                            Using dr As SqlClient.SqlDataReader = cmdSelect.ExecuteReader()
                                While dr.Read()
                                    listaActualEnBD.Add(dr.GetInt32(0))
                                End While
                            End Using
                        End Using

                        ' 2. Calcular diferencias
                        Dim listaParaInsertar As List(Of Integer) = p_lista_cod_colab_marcados.Except(listaActualEnBD).ToList()
                        Dim listaParaEliminar As List(Of Integer) = listaActualEnBD.Except(p_lista_cod_colab_marcados).ToList()

                        ' 3. INSERTAR nuevos registros
                        If listaParaInsertar.Count > 0 Then
                            ' frecuencia is written only for newly inserted rows; collaborators
                            ' already assigned keep their stored frecuencia even if p_frecuencia
                            ' differs.
                            Dim queryInsert As String = "INSERT INTO prescr.T_CRUCE_FICHERO 
                                                   (cod_fichero, cod_colab, cod_visitado, tipo_visitado, frecuencia) 
                                                   VALUES 
                                                   (@codFichero, @codColab, @codVisitado, @tipoVisitado, @frecuencia)"

                            ' One INSERT per collaborator, each with a fresh command and parameter
                            ' set; any failing insert aborts the loop and the rollback undoes the
                            ' earlier ones.
                            For Each codColab As Integer In listaParaInsertar
                                Using cmdInsert As New SqlClient.SqlCommand(queryInsert, conn, trans)
                                    With cmdInsert.Parameters
                                        .Add("@codFichero", SqlDbType.Int).Value = p_cod_fichero
                                        .Add("@codColab", SqlDbType.Int).Value = codColab
                                        .Add("@codVisitado", SqlDbType.VarChar, 20).Value = p_cod_visitado
                                        .Add("@tipoVisitado", SqlDbType.VarChar, 20).Value = p_tipo_visitado
                                        .Add("@frecuencia", SqlDbType.Int).Value = p_frecuencia
                                    End With
                                    cmdInsert.CommandTimeout = commandTimeoutP360
                                    cmdInsert.ExecuteNonQuery()
                                End Using
                            Next
                        End If

                        ' 4. ELIMINAR registros que ya no están seleccionados
                        If listaParaEliminar.Count > 0 Then
                            ' The DELETE matches all four key columns, so it removes only this
                            ' collaborator's row in this cycle.
                            Dim queryDelete As String = "DELETE FROM prescr.T_CRUCE_FICHERO 
                                                   WHERE cod_fichero = @codFichero 
                                                     AND cod_colab = @codColab 
                                                     AND cod_visitado = @codVisitado 
                                                     AND tipo_visitado = @tipoVisitado"

                            For Each codColab As Integer In listaParaEliminar
                                Using cmdDelete As New SqlClient.SqlCommand(queryDelete, conn, trans)
                                    With cmdDelete.Parameters
                                        .Add("@codFichero", SqlDbType.Int).Value = p_cod_fichero
                                        .Add("@codColab", SqlDbType.Int).Value = codColab
                                        .Add("@codVisitado", SqlDbType.VarChar, 20).Value = p_cod_visitado
                                        .Add("@tipoVisitado", SqlDbType.VarChar, 20).Value = p_tipo_visitado
                                    End With
                                    cmdDelete.CommandTimeout = commandTimeoutP360
                                    cmdDelete.ExecuteNonQuery()
                                End Using
                            Next
                        End If

                        ' Commit is reached only after every insert and delete succeeded, so the
                        ' table moves from the old set to the new set in one step.
                        trans.Commit()

                    Catch ex As Exception
                        ' Rollback undoes every partial change; the bare Throw then rethrows the
                        ' same exception with its stack so the outer Catch can still tell a
                        ' SqlException from any other error.
                        trans.Rollback()
                        Throw
                    End Try
                End Using
            End Using

            Return True

        Catch ex As SqlClient.SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception("No se ha podido sincronizar la asignación de colaboradores.", ex)
        End Try
    End Function


    ' ============================================================
    ' INTERFAZ: DB_AjusteEstadoVacacionAusencia
    ' ============================================================
    ' FUNCION:      Alterna el estado entre 'aprobada' y 'denegada'
    ' PARAMETROS IN:   p_id_vacacion_ausencia, p_usuarioAprobacion, p_comentario
    ' RETORNO:      True si se actualizó correctamente
    ' FECHA CREACION:   17/10/2025 (Alternancia)
    ' ============================================================
    Public Function DB_AjusteEstadoVacacionAusencia(p_id_vacacion_ausencia As Integer, p_usuarioAprobacion As String, p_comentario As String) As Boolean
        Try
            Using conn As New SqlClient.SqlConnection(vg_connectionStringP360)
                conn.Open()
                ' No explicit Rollback is written here: if anything throws before Commit,
                ' disposing the uncommitted SqlTransaction at the end of this Using rolls it back.
                Using trans As SqlClient.SqlTransaction = conn.BeginTransaction()

                    ' 1. Obtener el estado actual
                    Dim estadoActual As String = Nothing
                    Dim querySelect As String = "SELECT estado_vacacion_ausencia 
                                           FROM calendarsP360.T_DIAS_VACACIONES_AUSENCIAS
                                           WHERE id_vacacion_ausencia = @id"
                    Using cmdSelect As New SqlClient.SqlCommand(querySelect, conn, trans)
                        cmdSelect.Parameters.Add("@id", SqlDbType.Int).Value = p_id_vacacion_ausencia
                        cmdSelect.CommandTimeout = commandTimeoutP360

                        ' ExecuteScalar gives Nothing when no row has this id and DBNull when the
                        ' row exists but has no state; both are treated as a missing record.
                        Dim result As Object = cmdSelect.ExecuteScalar()
                        If result Is Nothing OrElse result Is DBNull.Value Then
                            Throw New Exception("No se encontró el registro indicado.")
                        End If
                        ' The state is trimmed and lower-cased before comparing, so a stored
                        ' 'Aprobada ' counts as 'aprobada' and is switched to 'denegada'.
                        estadoActual = Convert.ToString(result).Trim().ToLower()
                    End Using

                    ' 2. Determinar el nuevo estado (alternancia)
                    Dim nuevoEstado As String = Nothing

                    ' Only the two final states toggle into each other; any other value, such as a
                    ' pending state, stops the call before anything is written.
                    If estadoActual = "aprobada" Then
                        nuevoEstado = "denegada"
                    ElseIf estadoActual = "denegada" Then
                        nuevoEstado = "aprobada"
                    Else
                        ' Si está en pendiente u otro estado, no se puede alternar
                        Throw New Exception("Solo se puede alternar estado cuando está en 'aprobada' o 'denegada'.")
                    End If

                    ' 3. Actualizar el nuevo estado
                    Dim queryUpdate As String = "UPDATE calendarsP360.T_DIAS_VACACIONES_AUSENCIAS
                     SET estado_vacacion_ausencia = @nuevoEstado,
                         comentario_estado_vacacion_ausencia = @comentario,
                         usuarioAprobacion = @usuario,
                         fechaAprobacion = GETDATE()
                     WHERE id_vacacion_ausencia = @id"

                    Using cmdUpdate As New SqlClient.SqlCommand(queryUpdate, conn, trans)
                        With cmdUpdate.Parameters
                            .Add("@nuevoEstado", SqlDbType.VarChar, 50).Value = nuevoEstado
                            ' A Nothing comment is stored as an empty string; the comment, the
                            ' user and the approval date are overwritten on every toggle, so only
                            ' the latest decision is kept.
                            .Add("@comentario", SqlDbType.VarChar, 500).Value = If(p_comentario, String.Empty)
                            .Add("@usuario", SqlDbType.VarChar, 100).Value = p_usuarioAprobacion
                            .Add("@id", SqlDbType.Int).Value = p_id_vacacion_ausencia
                        End With
                        cmdUpdate.CommandTimeout = commandTimeoutP360

                        ' The row was just read in the same transaction, so zero affected rows
                        ' signals that it vanished between the two statements; throwing here lets
                        ' the transaction roll back on disposal.
                        Dim rows As Integer = cmdUpdate.ExecuteNonQuery()
                        If rows = 0 Then
                            Throw New Exception("No se pudo actualizar el estado del registro especificado.")
                        End If
                    End Using

                    ' The new state is saved in lower case, whatever the case of the stored value
                    ' that was read.
                    trans.Commit()
                End Using
            End Using
            Return True

        Catch ex As SqlClient.SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception("No se ha podido alternar el estado de la vacación/ausencia.", ex)
        End Try
    End Function

    ''' <summary>
    ''' Obtiene la lista de códigos de colaboradores activos bajo un supervisor.
    ''' Consulta la vista V_COLABORADORES_ACTIVOS filtrando por el código del supervisor.
    ''' </summary>
    ''' <param name="p_codSupervisor">Código del supervisor responsable.</param>
    ''' <returns>
    ''' Lista con los IDs de los colaboradores asignados al supervisor.
    ''' </returns>
    Public Function DB_ObtenerColaboradoresPorSupervisor(p_codSupervisor As String) As List(Of String)
        Dim lista As New List(Of String)
        ' Filters the view by t_c_cod_colab, the column holding the supervisor code, and returns
        ' the cod_colab of each matching active collaborator.
        Dim query As String = "SELECT cod_colab FROM dbo.V_COLABORADORES_ACTIVOS WHERE t_c_cod_colab = @codSupervisor"

        Try
            Using cn As New SqlClient.SqlConnection(vg_connectionStringP360)
                cn.Open()
                Using cm As New SqlClient.SqlCommand(query, cn)
                    cm.CommandTimeout = commandTimeoutP360
                    With cm.Parameters
                        .Add("@codSupervisor", SqlDbType.VarChar, 20).Value = p_codSupervisor
                    End With

                    Using dr As SqlClient.SqlDataReader = cm.ExecuteReader()
                        ' Unlike DB_ObtenerColaboradoresAsignadosEnFichero, an empty result is
                        ' reported as an error, so callers never receive an empty list from this
                        ' method.
                        If Not dr.HasRows Then
                            Throw New Exception("No se encontraron colaboradores activos para el supervisor especificado.")
                        End If
                        While dr.Read()
                            ' ToString turns whatever type the view returns into text, which is
                            ' why the list holds strings while the crossing methods use integers.
                            lista.Add(dr("cod_colab").ToString())
                        End While
                    End Using
                End Using
            End Using
            Return lista
        Catch ex As SqlClient.SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception("Error al obtener los colaboradores asignados al supervisor desde la base de datos.", ex)
        End Try
    End Function


    ''' <summary>
    ''' Actualiza el campo 'vigente' de un fichero a 1.
    ''' </summary>
    ''' <param name="p_cod_fichero_vigente">Código del fichero a marcar como vigente.</param>
    ''' <returns>True si la actualización fue exitosa.</returns>
    ''' <remarks>
    ''' Fecha de creación: 05/11/2025
    ''' </remarks>
    Public Function DB_ActualizarFicheroVigente(p_cod_fichero_vigente As Integer) As Boolean
        Try
            Using cn As New SqlClient.SqlConnection(vg_connectionStringP360)
                cn.Open()

                ' Only the given file is touched; other rows keep whatever vigente value they
                ' already have.
                Dim query As String = "UPDATE prescr.T_FICHERO SET vigente = 1 WHERE cod_fichero = @codFichero"
                Using cm As New SqlClient.SqlCommand(query, cn)
                    With cm.Parameters
                        .Add("@codFichero", SqlDbType.Int).Value = p_cod_fichero_vigente
                    End With
                    cm.CommandTimeout = commandTimeoutP360

                    ' Zero affected rows means no file has that code, which is reported as an
                    ' error instead of returning False.
                    Dim rowsAffected As Integer = cm.ExecuteNonQuery
                    If rowsAffected = 0 Then
                        Throw New Exception("No se encontró ningún fichero con el código especificado para actualizarlo como vigente.")
                    End If
                End Using
            End Using
            Return True
        Catch ex As SqlClient.SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception("No se ha podido actualizar el fichero vigente.", ex)
        End Try
    End Function

    ''' <summary>
    ''' Obtiene el código del fichero que actualmente se encuentra marcado como vigente (vigente = 1).
    ''' </summary>
    ''' <returns>El código del fichero vigente (p_cod_fichero). Si  es más de 1 se generaran problenas al ciclar la asignación.</returns>
    Public Function DB_ObtenerCodigoFicheroVigente() As Integer
        ' The initial 0 is never returned, because an empty result throws before the loop.
        Dim vg_cod_fichero As Integer = 0

        ' No ORDER BY and no TOP, so every file flagged as vigente is read.
        Dim sql As String = "SELECT cod_fichero FROM prescr.T_FICHERO WHERE vigente = 1"

        Try
            Using cn As New SqlClient.SqlConnection(vg_connectionStringP360)
                cn.Open()
                Using cm As New SqlClient.SqlCommand(sql, cn)
                    cm.CommandTimeout = commandTimeoutP360
                    Using dr As SqlClient.SqlDataReader = cm.ExecuteReader()
                        If Not dr.HasRows Then
                            Throw New Exception("No se encontró ningún fichero vigente en la base de datos.")
                        End If
                        ' Each row overwrites the previous value, so with several vigente files
                        ' the result is whichever row the server returns last, and that order is
                        ' not defined.
                        While dr.Read()
                            vg_cod_fichero = Convert.ToInt32(dr("cod_fichero"))
                        End While
                    End Using
                End Using
            End Using
            Return vg_cod_fichero
        Catch ex As SqlClient.SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception("Ha ocurrido un error al obtener el código del fichero vigente desde la base de datos.", ex)
        End Try
    End Function


End Module
