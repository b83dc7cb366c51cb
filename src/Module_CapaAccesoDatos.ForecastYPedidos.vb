' Reads and writes forecast-accuracy and order data in the P360 SQL Server database through
' ADO.NET. Each public routine opens its own SqlConnection and disposes it before returning. Most
' routines take the connection string from vg_connectionStringP360; the template builder uses a
' connection string from My.Settings instead. Stored procedures in the forecast, analiticP360 and
' mobile schemas are called with typed and table-valued parameters, while ad hoc SQL handles
' adjusted-forecast saves, catalogs, order status and NUR values. Failures are rethrown:
' SqlException becomes BusinessP360Exception, and three routines first map error numbers -2, 53
' and 4060 to timeout and connection exceptions.
Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Security.Cryptography
Imports DevExpress.DataProcessing
Imports System.Net
Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Data.SqlTypes

Partial Module Module_CapaAccesoDatos

    ''' <summary>
    ''' Saves an adjusted forecast value for one forecast, item and date, and appends an audit row,
    ''' all in one transaction so the metric row and its log entry are committed or rolled back
    ''' together. The steps run in order: read the previous value, try an UPDATE, INSERT only when
    ''' nothing matched, compute the next change sequence, then write the log. The current user
    ''' comes from vg_usuario, which must be set before the call.
    ''' </summary>
    Public Sub DB_GuardarForecastAjustado(ByVal forecastId As Integer, ByVal itemId As String, ByVal fechaOrd As DateTime, ByVal nuevoValor As Integer)
        ' Validaciones de los parámetros de entrada
        If forecastId <= 0 Then Throw New ArgumentException("El parámetro 'forecastId' debe ser un valor positivo.", NameOf(forecastId))
        If String.IsNullOrWhiteSpace(itemId) Then Throw New ArgumentException("El parámetro 'itemId' no puede estar vacío.", NameOf(itemId))
        ' vg_usuario is checked because it is written both as the adjusting user and into the
        ' audit log; fechaOrd and nuevoValor are not validated, so zero or negative values are
        ' stored as given.
        If String.IsNullOrWhiteSpace(vg_usuario) Then Throw New InvalidOperationException("El usuario no está definido.")

        Try
            ' Obtener IP y nombre de equipo con manejo de error
            Dim ipAddress As String = "0.0.0.0"
            Dim machineName As String

            Try
                Dim ipObtenida As String = Module_rutinasGlobalesPharma360.GetIPAddress()
                If Not String.IsNullOrEmpty(ipObtenida) Then ipAddress = ipObtenida
            Catch
                ' Si falla, usar valor por defecto
                ipAddress = "0.0.0.0"
            End Try

            machineName = "N/D"
            Try
                machineName = System.Environment.MachineName
            Catch
                ' Si falla, usar valor por defecto
                machineName = "N/D"
            End Try

            Using p360Conn As New SqlConnection(vg_connectionStringP360)
                p360Conn.Open()

                ' Iniciar transacción
                Using transaction As SqlTransaction = p360Conn.BeginTransaction()
                    ' Any exception inside the transaction triggers Rollback and a bare Throw,
                    ' which rethrows the original exception so the outer catches can still map a
                    ' SqlException by its number.
                    Try
                        ' 1) Obtener el valor anterior del ajuste
                        Dim valorAnterior As Integer? = Nothing
                        ' The previous value is read inside the same transaction, just before the
                        ' update. It stays Nothing when no metric row exists or the column is
                        ' NULL, and is then logged as NULL in forecast_unidades_anterior.
                        Dim queryGetPrevious As String =
                        "SELECT forecast_unidades_ajustado 
                         FROM forecast.T_FORECAST_ACCURACY_METRICS 
                         WHERE forecast_id = @forecastId 
                           AND item_id = @itemId 
                           AND fecha_ord = @fechaOrd"

                        Using command As New SqlCommand(queryGetPrevious, p360Conn, transaction)
                            command.CommandTimeout = 600
                            command.Parameters.Add("@forecastId", SqlDbType.Int).Value = forecastId
                            command.Parameters.Add("@itemId", SqlDbType.VarChar, 50).Value = itemId
                            command.Parameters.Add("@fechaOrd", SqlDbType.DateTime).Value = fechaOrd

                            ' ExecuteScalar returns Nothing when no row matches and DBNull.Value
                            ' when the row holds NULL; both leave valorAnterior empty.
                            Dim resultValor = command.ExecuteScalar()
                            If resultValor IsNot Nothing AndAlso resultValor IsNot DBNull.Value Then
                                valorAnterior = CInt(resultValor)
                            End If
                        End Using

                        ' 2) Intentar UPDATE primero (con ambas columnas)
                        Dim queryUpdate As String =
                        "UPDATE forecast.T_FORECAST_ACCURACY_METRICS 
                         SET forecast_unidades_ajustado = @nuevoValor, 
                             usuario_ajuste_pronostico = @usuario 
                         WHERE forecast_id = @forecastId 
                           AND item_id = @itemId 
                           AND fecha_ord = @fechaOrd"

                        Using command As New SqlCommand(queryUpdate, p360Conn, transaction)
                            command.CommandTimeout = 600
                            command.Parameters.Add("@nuevoValor", SqlDbType.Int).Value = nuevoValor
                            command.Parameters.Add("@usuario", SqlDbType.VarChar, 50).Value = vg_usuario
                            command.Parameters.Add("@forecastId", SqlDbType.Int).Value = forecastId
                            command.Parameters.Add("@itemId", SqlDbType.VarChar, 50).Value = itemId
                            command.Parameters.Add("@fechaOrd", SqlDbType.DateTime).Value = fechaOrd

                            ' The affected-row count chooses the logged action. For example, an
                            ' existing row gives 1 and "actualizado"; no matching row gives 0 and
                            ' "insertado", and control falls through to the INSERT. If several
                            ' rows share the key, all are updated but only one log row is written.
                            Dim rowsAffected As Integer = command.ExecuteNonQuery()
                            Dim accion As String = If(rowsAffected > 0, "actualizado", "insertado")

                            ' 3) Si no se actualizó ninguna fila, hacer INSERT
                            If rowsAffected = 0 Then
                                ' INSERT con columnas explícitas y todos los valores
                                Dim query As String =
                                "INSERT INTO forecast.T_FORECAST_ACCURACY_METRICS 
                                 (forecast_id, item_id, fecha_ord, forecast_unidades_ajustado, forecast_cambiado, observaciones, usuario, usuario_ajuste_pronostico) 
                                 VALUES 
                                 (@forecastId, @itemId, @fechaOrd, @nuevoValor, 1, @observaciones, @usuario, @usuario)"

                                ' A new metric row gets forecast_cambiado = 1, a fixed observation
                                ' text, and vg_usuario in both usuario and
                                ' usuario_ajuste_pronostico; the two columns share the single
                                ' @usuario parameter.
                                Using queryCurrentCommand As New SqlCommand(query, p360Conn, transaction)
                                    queryCurrentCommand.CommandTimeout = 600
                                    queryCurrentCommand.Parameters.Add("@forecastId", SqlDbType.Int).Value = forecastId
                                    queryCurrentCommand.Parameters.Add("@itemId", SqlDbType.VarChar, 50).Value = itemId
                                    queryCurrentCommand.Parameters.Add("@fechaOrd", SqlDbType.DateTime).Value = fechaOrd
                                    queryCurrentCommand.Parameters.Add("@nuevoValor", SqlDbType.Int).Value = nuevoValor
                                    queryCurrentCommand.Parameters.Add("@observaciones", SqlDbType.VarChar, 400).Value = "Ingresado desde modulo de forecast accuracy"
                                    queryCurrentCommand.Parameters.Add("@usuario", SqlDbType.VarChar, 50).Value = vg_usuario

                                    queryCurrentCommand.ExecuteNonQuery()
                                End Using
                            End If

                            ' 4) Obtener el siguiente número de secuencia de cambio
                            Dim secuenciaCambio As Integer = 1
                            ' The sequence counts changes per forecast, item and date. With log
                            ' entries 1, 2 and 3 already present, the query returns 4. With none,
                            ' ISNULL turns the NULL MAX into 0, so the first entry gets 1. It runs
                            ' on the same transaction as the log insert that uses it.
                            Dim querySecuencia As String =
                            "SELECT ISNULL(MAX(secuencia_cambio), 0) + 1 
                             FROM forecast.T_FORECAST_ACCURACY_HISTORY_LOG 
                             WHERE forecast_id = @forecastId 
                               AND item_id = @itemId 
                               AND fecha_ord = @fechaOrd"

                            Using command2 As New SqlCommand(querySecuencia, p360Conn, transaction)
                                command2.CommandTimeout = 600
                                command2.Parameters.Add("@forecastId", SqlDbType.Int).Value = forecastId
                                command2.Parameters.Add("@itemId", SqlDbType.VarChar, 50).Value = itemId
                                command2.Parameters.Add("@fechaOrd", SqlDbType.DateTime).Value = fechaOrd

                                ' ISNULL guarantees a number, so CInt never receives DBNull here.
                                secuenciaCambio = CInt(command2.ExecuteScalar())
                            End Using

                            ' 5) INSERT en log de auditoría con CAMPOS EXTENDIDOS
                            Dim queryLog As String =
                            "INSERT INTO forecast.T_FORECAST_ACCURACY_HISTORY_LOG 
                             (forecast_id, item_id, fecha_ord, 
                              forecast_unidades_anterior, forecast_unidades_ajustado, 
                              secuencia_cambio,
                              accion, usuario, machine_name, ip_address) 
                             VALUES 
                             (@forecastId, @itemId, @fechaOrd, 
                              @valorAnterior, @nuevoValor, 
                              @secuencia,
                              @accion, @usuario, @machineName, @ipAddress)"

                            ' The log row records the old and new values, the sequence, the action
                            ' text, and the user, machine and IP gathered at the start. An empty
                            ' previous value is passed as DBNull.Value so the column receives
                            ' NULL.
                            Using command3 As New SqlCommand(queryLog, p360Conn, transaction)
                                command3.CommandTimeout = 600
                                command3.Parameters.Add("@forecastId", SqlDbType.Int).Value = forecastId
                                command3.Parameters.Add("@itemId", SqlDbType.VarChar, 50).Value = itemId
                                command3.Parameters.Add("@fechaOrd", SqlDbType.DateTime).Value = fechaOrd
                                command3.Parameters.Add("@valorAnterior", SqlDbType.Int).Value = If(valorAnterior.HasValue, CType(valorAnterior.Value, Object), DBNull.Value)
                                command3.Parameters.Add("@nuevoValor", SqlDbType.Int).Value = nuevoValor
                                command3.Parameters.Add("@secuencia", SqlDbType.Int).Value = secuenciaCambio
                                command3.Parameters.Add("@accion", SqlDbType.VarChar, 50).Value = accion
                                command3.Parameters.Add("@usuario", SqlDbType.VarChar, 50).Value = vg_usuario
                                command3.Parameters.Add("@machineName", SqlDbType.VarChar, 100).Value = machineName
                                command3.Parameters.Add("@ipAddress", SqlDbType.VarChar, 45).Value = ipAddress

                                command3.ExecuteNonQuery()
                            End Using
                        End Using

                        ' Commit de la transacción
                        transaction.Commit()

                    Catch ex As Exception
                        ' Rollback en caso de error
                        transaction.Rollback()
                        Throw
                    End Try
                End Using

            End Using
        Catch ex As SqlException
            ' Error numbers -2, 53 and 4060 are wrapped as the timeout and connection exceptions
            ' shown. Any other number becomes BusinessP360Exception carrying the number as text,
            ' the message and the procedure. Exceptions thrown from this catch are not handled by
            ' the general catch below, because VB checks sibling Catch blocks only for exceptions
            ' from the Try body.
            Select Case ex.Number
                Case -2
                    Throw New TimeoutException("La operación ha excedido el tiempo de espera de 600 segundos.", ex)
                Case 53, 4060
                    Throw New InvalidOperationException("No se pudo conectar al servidor. Por favor, verifique su conexión a la red o VPN.", ex)
                Case Else
                    Throw New BusinessP360Exception(ex.Number.ToString(), ex.Message, ex.Procedure)
            End Select
        Catch ex As Exception
            ' The argument and user checks run before the Try, so their exceptions reach the
            ' caller unwrapped. Every other non-SQL failure is wrapped in ApplicationException
            ' with the original as inner exception.
            Throw New ApplicationException("Ha ocurrido un error al actualizar o insertar el valor ajustado en la base de datos.", ex)
        End Try
    End Sub
    Public Function DB_ForecastAccuracyCierreBranches(ByVal forecastId As Integer, ByVal branchVersion As String, ByVal usuario As String) As String
        ' Validaciones de los parámetros de entrada
        If forecastId <= 0 Then Throw New ArgumentException("El parámetro 'forecastId' debe ser un valor positivo.", NameOf(forecastId))
        If String.IsNullOrWhiteSpace(branchVersion) Then Throw New ArgumentException("El parámetro 'branchVersion' no puede estar vacío.", NameOf(branchVersion))
        If String.IsNullOrWhiteSpace(usuario) Then Throw New ArgumentException("El parámetro 'usuario' no puede estar vacío.", NameOf(usuario))

        Try
            Using p360Conn As New SqlConnection(vg_connectionStringP360)
                p360Conn.Open()

                Using queryCommand As New SqlCommand("[forecast].[SP_FORECAST_ACCURACY_CIERRE]", p360Conn)
                    queryCommand.CommandType = CommandType.StoredProcedure
                    queryCommand.CommandTimeout = 600 ' Timeout de 600 segundos para operaciones largas

                    ' Agregar parámetros de entrada
                    queryCommand.Parameters.Add("@p_forecast_id", SqlDbType.Int).Value = forecastId
                    queryCommand.Parameters.Add("@p_branch_version", SqlDbType.VarChar, 50).Value = branchVersion
                    queryCommand.Parameters.Add("@p_usuario", SqlDbType.VarChar, 50).Value = usuario

                    ' Parámetro de salida
                    Dim accionParam As New SqlParameter("@accion", SqlDbType.VarChar, 200)
                    ' The declared size of 200 bounds the text read back from the procedure
                    ' through this output parameter.
                    accionParam.Direction = ParameterDirection.Output
                    queryCommand.Parameters.Add(accionParam)

                    ' Ejecutar el procedimiento
                    queryCommand.ExecuteNonQuery()

                    ' Retornar el valor de salida
                    Dim accion As String = If(accionParam.Value IsNot DBNull.Value, accionParam.Value.ToString(), String.Empty)

                    ' Output values are only available after ExecuteNonQuery completes, which is
                    ' why accion is read afterwards; returning inside the Using blocks still
                    ' disposes the command and the connection.
                    Return accion

                End Using
            End Using

        Catch ex As SqlException
            ' Uses the same error-number mapping as DB_GuardarForecastAjustado, with a generic
            ' timeout message.
            Select Case ex.Number
                Case -2
                    Throw New TimeoutException("La operación ha excedido el tiempo de espera establecido.", ex)
                Case 53, 4060
                    Throw New InvalidOperationException("No se pudo conectar al servidor. Por favor, verifique su conexión a la red o VPN.", ex)
                Case Else
                    Throw New BusinessP360Exception(ex.Number.ToString(), ex.Message, ex.Procedure)
            End Select
        Catch ex As Exception
            Throw New ApplicationException("Ha ocurrido un error al ejecutar el procedimiento almacenado SP_FORECAST_ACCURACY_CIERRE desde la base de datos.", ex)
        End Try
    End Function

    ''' <summary>
    ''' Runs SP_FORECAST_ACCURACY_RECALCULATION for one forecast, with no argument checks and no
    ''' CommandTimeout, so SqlCommand's default of 30 seconds applies instead of the 600 seconds
    ''' used elsewhere. AddWithValue infers an int parameter from the Integer argument.
    ''' </summary>
    Public Sub DB_ForecastAccuracyRecalculation(ByVal forecastId As Integer)
        Try
            Using p360Conn As New SqlConnection(vg_connectionStringP360)
                p360Conn.Open()

                Using pCommand As New SqlCommand("[forecast].[SP_FORECAST_ACCURACY_RECALCULATION]", p360Conn)
                    pCommand.CommandType = CommandType.StoredProcedure
                    pCommand.Parameters.AddWithValue("@p_forecast_id", forecastId)
                    pCommand.ExecuteNonQuery()
                End Using

            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(CStr(ex.Number), ex.Message, ex.Procedure)

        Catch ex As Exception
            ' General failures are wrapped in a plain Exception rather than ApplicationException,
            ' so callers catching ApplicationException will not see them.
            Throw New Exception("Ha ocurrido un error al ejecutar el procedimiento almacenado SP_FORECAST_ACCURACY_RECALCULATION desde la base de datos.", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Starts SP_FORECAST_ACCURACY_DATA_GENERATION with a table of target years as a table-valued
    ''' parameter. It also passes the projection method, version, detail, an optional full-accuracy
    ''' flag, an optional threshold and the user. Nullable arguments without a value are sent as
    ''' DBNull.Value.
    ''' </summary>
    Public Sub DB_ForecastAccuracyDataGenerationyCalculation(ByVal p_forecast_process_type As String,
                                                             ByVal p_forecast_id As Int16,
                                                             ByVal p_tablafiltros As DataTable,
                                                             ByVal p_metodoProyeccion As String,
                                                             ByVal p_version As String,
                                                             ByVal p_detalle As String,
                                                             ByVal p_full_accuracy As Boolean?,
                                                             ByVal p_porcentaje_umbral As Decimal?,
                                                             ByVal p_usuario As String)
        Try
            Using p360Conn As New SqlConnection(vg_connectionStringP360)
                Using pCommand As New SqlCommand("[forecast].[SP_FORECAST_ACCURACY_DATA_GENERATION]", p360Conn)
                    pCommand.CommandTimeout = 600
                    pCommand.CommandType = CommandType.StoredProcedure
                    ' Each AddWithValue result has its SqlDbType overwritten, so the declared type
                    ' replaces the inferred one; no size is set on the string parameters.
                    pCommand.Parameters.AddWithValue("@p_forecast_process_type", p_forecast_process_type).SqlDbType = SqlDbType.VarChar
                    ' The forecast id is sent only when the process type is exactly
                    ' "actualizacion"; for any other process type the procedure receives NULL,
                    ' whatever p_forecast_id holds.
                    pCommand.Parameters.AddWithValue("@p_forecast_id", If(p_forecast_process_type = "actualizacion", CType(p_forecast_id, Object), DBNull.Value)).SqlDbType = SqlDbType.Int
                    ' A Structured parameter requires the DataTable's columns to match the
                    ' procedure's table type in order and type; no TypeName is set, which
                    ' SqlClient accepts for stored-procedure parameters.
                    pCommand.Parameters.AddWithValue("@p_forecast_lista_anios_objetivo", CType(p_tablafiltros, Object)).SqlDbType = SqlDbType.Structured
                    pCommand.Parameters.AddWithValue("@p_forecast_metodo_proyeccion", CType(p_metodoProyeccion, Object)).SqlDbType = SqlDbType.VarChar
                    pCommand.Parameters.AddWithValue("@p_forecast_version", CType(p_version, Object)).SqlDbType = SqlDbType.VarChar
                    pCommand.Parameters.AddWithValue("@p_forecast_detalle", CType(p_detalle, Object)).SqlDbType = SqlDbType.VarChar
                    pCommand.Parameters.AddWithValue("@p_forecast_full_accuracy", If(p_full_accuracy.HasValue, CType(p_full_accuracy, Object), DBNull.Value)).SqlDbType = SqlDbType.Bit
                    pCommand.Parameters.AddWithValue("@p_porcentaje_umbral", If(p_porcentaje_umbral.HasValue, CType(p_porcentaje_umbral, Object), DBNull.Value)).SqlDbType = SqlDbType.Decimal
                    pCommand.Parameters.AddWithValue("@p_usuario", p_usuario).SqlDbType = SqlDbType.VarChar
                    ' The connection opens only after every parameter is built, so an error while
                    ' building them leaves it unopened.
                    p360Conn.Open()
                    ' Ejecutar sin SqlDataAdapter para evitar borrado de datos previos
                    pCommand.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            ' The new message is the original message, a newline and the method signature from
            ' MethodBase.GetCurrentMethod; the original exception is not kept as the inner
            ' exception.
            Throw New Exception($"{ex.Message}{Environment.NewLine}{MethodBase.GetCurrentMethod()}")
        End Try
    End Sub

    ''' <summary>
    ''' Reads id and name pairs for one catalog type from mobile.T_CATALOGOS_MOBILE into
    ''' CatalogoItem objects, in the order the reader returns them. When no rows match, the result
    ''' is an empty list, not Nothing.
    ''' </summary>
    Public Function ObtenerCatalogosPorTipo(catalogTypeCode As Integer) As List(Of CatalogoItem)
        ' Validaciones de los parámetros de entrada
        If catalogTypeCode <= 0 Then Throw New ArgumentException("El parámetro 'catalogTypeCode' debe ser un valor positivo.", NameOf(catalogTypeCode))

        Dim catalogos As New List(Of CatalogoItem)
        Dim query As String = "SELECT CatalogID, Catalog_name FROM mobile.T_CATALOGOS_MOBILE WHERE Catalog_type_code = @CatalogTypeCode"
        Try
            Using p360Conn As New SqlConnection(vg_connectionStringP360)
                Using queryCommand As New SqlCommand(query, p360Conn)
                    queryCommand.CommandType = CommandType.Text
                    queryCommand.CommandTimeout = 600
                    queryCommand.Parameters.Add("@CatalogTypeCode", SqlDbType.Int).Value = catalogTypeCode
                    p360Conn.Open()

                    Using reader As SqlDataReader = queryCommand.ExecuteReader()
                        While reader.Read()
                            ' A NULL CatalogID becomes 0 and a NULL Catalog_name becomes an empty
                            ' string, so callers never get DBNull but cannot tell a stored 0 from
                            ' a missing id.
                            Dim catalogo As New CatalogoItem With {
                            .CatalogID = If(reader("CatalogID") IsNot DBNull.Value, Convert.ToInt32(reader("CatalogID")), 0),
                            .Catalog_name = If(reader("Catalog_name") IsNot DBNull.Value, reader("Catalog_name").ToString(), String.Empty)
                        }
                            catalogos.Add(catalogo)
                        End While
                    End Using
                End Using
            End Using
        Catch ex As SqlException
            ' Manejo de SqlException con lógica refactorizada
            Select Case ex.Number
                Case -2
                    Throw New TimeoutException("La operación ha excedido el tiempo de espera establecido.", ex)
                Case 53, 4060
                    Throw New InvalidOperationException("No se pudo conectar al servidor. Por favor, verifique su conexión a la red o VPN.", ex)
                Case Else
                    Throw New BusinessP360Exception(ex.Number.ToString(), ex.Message, ex.Procedure)
            End Select
        Catch ex As Exception
            ' Manejo de Exception general
            Throw New ApplicationException("Ha ocurrido un error al obtener los catálogos por tipo desde la base de datos.", ex)
        End Try

        ' Any exception is rethrown, so the list is returned only after the reader has been read
        ' to the end.
        Return catalogos
    End Function

    ''' <summary>
    ''' Calls SP_GetDataFactMultidimensional_P360 with a table or view name, a cutoff date and two
    ''' table-valued parameters for dimensions and multi-period measures. It returns every result
    ''' set the procedure produces, because SqlDataAdapter.Fill adds one DataTable per result set,
    ''' named Table, Table1 and so on.
    ''' </summary>
    Public Function ObtenerDatosParaPivotGrid(nombreTablaoVista As String,
                                              fechaCorte As Date,
                                              dimensiones As DataTable,
                                              medidas As DataTable) As DataSet
        Dim dsData As New DataSet
        Try
            Using p360conn As New SqlConnection(vg_connectionStringP360)
                p360conn.Open()

                Using pCommand As New SqlCommand("[analiticP360].SP_GetDataFactMultidimensional_P360", p360conn)
                    pCommand.CommandTimeout = 600
                    pCommand.CommandType = CommandType.StoredProcedure

                    ' The VarChar parameter has no size, so SqlClient sizes it from the value; the
                    ' date parameter is SqlDbType.Date, so any time part of fechaCorte is dropped.
                    pCommand.Parameters.Add(New SqlParameter("@Tabla_vista_data", SqlDbType.VarChar)).Value = nombreTablaoVista
                    pCommand.Parameters.Add(New SqlParameter("@FechaCorte", SqlDbType.Date)).Value = fechaCorte
                    pCommand.Parameters.Add(New SqlParameter("@AggregationType_SQLFieldsDimensiones", SqlDbType.Structured)).Value = dimensiones
                    pCommand.Parameters.Add(New SqlParameter("@AggregationType_SQLFieldsMedidasMultiperiodos", SqlDbType.Structured)).Value = medidas

                    Using pSqlDa As New SqlDataAdapter(pCommand)
                        ' Fill leaves the already open connection open; the surrounding Using
                        ' closes it.
                        pSqlDa.Fill(dsData)
                    End Using

                End Using

            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception($"{ex.Message}{Environment.NewLine}{MethodBase.GetCurrentMethod()}")
        End Try
        ' The DataSet is returned only when Fill succeeded; a procedure that produces no result
        ' sets yields an empty DataSet.
        Return dsData
    End Function

    ''' <summary>
    ''' Sets the status and the motive catalog id on one order header and appends a note to its
    ''' observations. It returns True whenever the UPDATE runs without error, even when no row has
    ''' that cod_pedido; failures are thrown, so False is never returned.
    ''' </summary>
    Public Function DB_ActualizarEstadoPedido(p_codPedido As Integer,
                                              p_estadoPedido As String,
                                              p_estado_pedido_motivo_CatalogID As Integer,
                                              p_observaciones As String) As Boolean
        Dim f_resultado As Boolean
        Try
            Using p360Conn As New SqlConnection(vg_connectionStringP360)
                p360Conn.Open()
                ' Actualizar el estado, motivo y concatenar la observación con su campo correspondiente
                Dim query As String = "UPDATE mobile.T_CABECERAPEDIDO_PED0001 " &
                                      "SET estado_pedido = @estadoPedido, " &
                                      "estado_pedido_motivo_CatalogID = @estadoPedidoMotivoCatalogID, " &
                                      "observaciones = LEFT(ISNULL(observaciones, '') + '[Motivo(anulación/devolución): ' + @observaciones +']', 400) " &
                                      "WHERE cod_pedido = @codPedido"

                ' The note is appended as "[Motivo(anulación/devolución): text]" after any
                ' existing text, with NULL treated as empty, and the whole value is then cut to
                ' its first 400 characters. For example, with 390 characters already stored, only
                ' the first 10 characters of the new note are kept.
                Using pCommand As New SqlCommand(query, p360Conn)

                    With pCommand.Parameters
                        .Add("@estadoPedido", SqlDbType.VarChar).Value = p_estadoPedido
                        .Add("@estadoPedidoMotivoCatalogID", SqlDbType.Int).Value = p_estado_pedido_motivo_CatalogID
                        .Add("@codPedido", SqlDbType.Int).Value = p_codPedido
                        .Add("@observaciones", SqlDbType.VarChar).Value = p_observaciones
                    End With
                    ' The timeout is set before execution, and the affected-row count from
                    ' ExecuteNonQuery is ignored.
                    pCommand.CommandTimeout = 600
                    pCommand.ExecuteNonQuery()
                End Using
            End Using
            f_resultado = True
        Catch ex As SqlException
            Throw New BusinessP360Exception(CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception("No se ha podido actualizar el estado del pedido.", ex)
        End Try
        Return f_resultado
    End Function

    ''' <summary>
    ''' Passes an order code, dispatch date, user and a table of dispatched items to
    ''' mobile.GestionarDespachosPedidos. The items go as a table-valued parameter of type
    ''' dbo.Type_TablaDetalleItemsDespachos, so the DataTable's columns must follow that type's
    ''' layout. No CommandTimeout is set, so the 30-second default applies.
    ''' </summary>
    Public Sub DB_GestionarDespachosPedidos(codPedido As Integer, fechaDespacho As Date, itemsTable As DataTable, usuario As String)
        Try
            Using pConnection As New SqlConnection(vg_connectionStringP360)
                pConnection.Open()
                Using pCommand As New SqlCommand("[mobile].[GestionarDespachosPedidos]", pConnection)
                    pCommand.CommandType = CommandType.StoredProcedure
                    ' AddWithValue infers the SQL types from the boxed values: int for the code,
                    ' datetime for the date and nvarchar for the user.
                    pCommand.Parameters.AddWithValue("@p_cod_pedido", CType(codPedido, Object))
                    pCommand.Parameters.AddWithValue("@p_fecha_despacho", CType(fechaDespacho, Object))
                    pCommand.Parameters.AddWithValue("@p_usuario", CType(usuario, Object))
                    Dim pSqlParamItems As New SqlParameter("@items", SqlDbType.Structured)
                    pSqlParamItems.TypeName = "dbo.Type_TablaDetalleItemsDespachos"
                    pSqlParamItems.Value = CType(itemsTable, Object)
                    pCommand.Parameters.Add(pSqlParamItems)
                    pCommand.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception("Ha ocurrido un error en la consulta de la funcion obtieneTipoColaborador desde la base de datos.", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the given query against the connection string in My.Settings and returns the result as
    ''' delimited text. The first line holds the column names and each row follows on its own line;
    ''' every field is followed by v_separador and every line ends with vbNewLine. For example,
    ''' columns A and B with separator ";" and one row 1, 2 give "A;B;" and "1;2;". An empty result
    ''' gives only the header line.
    ''' </summary>
    Public Function DB_GenerarEstructuraModeloDataCargaMasivaP360(v_queryModelo As String, v_separador As Char) As String
        Dim v_estructuraPlantilla As String
        Try
            v_estructuraPlantilla = String.Empty
            Using pSqlConnection As New SqlConnection(My.Settings.Pharma360ConnectionStringProduccion)
                Using pSqlCommand As New SqlCommand(v_queryModelo)
                    Using pSqlDa As New SqlDataAdapter
                        pSqlCommand.Connection = pSqlConnection
                        pSqlDa.SelectCommand = pSqlCommand
                        Using dt As New DataTable
                            ' The connection is never opened explicitly because Fill opens a
                            ' closed connection itself and closes it again afterwards.
                            pSqlDa.Fill(dt)
                            For Each pDataColumn As DataColumn In dt.Columns
                                v_estructuraPlantilla = v_estructuraPlantilla & pDataColumn.ColumnName & v_separador
                            Next
                            v_estructuraPlantilla = v_estructuraPlantilla & vbNewLine
                            For Each pDatarow As DataRow In dt.Rows
                                For Each pDataColumn As DataColumn In dt.Columns
                                    ' Semicolons inside values are replaced by spaces whatever
                                    ' separator is used, and NULL values print as empty text
                                    ' because DBNull.ToString returns an empty string.
                                    v_estructuraPlantilla = v_estructuraPlantilla & pDatarow.Item(pDataColumn.ColumnName).ToString().Replace(";", " ") & v_separador
                                Next
                                v_estructuraPlantilla = v_estructuraPlantilla & vbNewLine
                            Next
                        End Using
                    End Using
                End Using
            End Using
            Return v_estructuraPlantilla
        Catch ex As SqlException
            Throw New BusinessP360Exception(CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception("No se ha podido actualizar el parametro ", ex)
        End Try
    End Function

    ''' <summary>
    ''' Copies NUR_VENTA into the column named by campoNUR for every row of T_NUR_Y_COSTO_VENTAS
    ''' whose ANIO equals p_anio. It returns True whenever the statement runs, including when no row
    ''' matches that year.
    ''' </summary>
    Public Function DB_ActualizarValoresNURBasadoenNURSelIN(campoNUR As String, p_anio As Integer) As Boolean
        Try
            ' A column name cannot be a parameter, so it is inserted in brackets with each "]"
            ' doubled to keep it a single identifier; for example, "NUR]X" becomes [NUR]]X]. A
            ' Nothing campoNUR becomes an empty name inside the brackets.
            Dim query As String = $"UPDATE T_NUR_Y_COSTO_VENTAS SET [{If(campoNUR, String.Empty).Replace("]", "]]")}] = NUR_VENTA WHERE ANIO=@anio"
            Using pSqlConnection As New SqlConnection(vg_connectionStringP360)
                pSqlConnection.Open()
                Using pSqlcommand As New SqlCommand(query, pSqlConnection)
                    pSqlcommand.CommandTimeout = 600
                    pSqlcommand.Parameters.Add("@anio", SqlDbType.Int).Value = p_anio
                    pSqlcommand.ExecuteNonQuery()
                End Using
            End Using
            Return True
        Catch ex As SqlException
            Throw New BusinessP360Exception(CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception("No se ha podido actualizar el parametro ", ex)
        End Try
    End Function
End Module
