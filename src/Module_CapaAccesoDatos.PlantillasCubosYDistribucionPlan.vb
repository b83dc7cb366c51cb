' Wraps the database calls for duplicating medical files and promotional plans, storing and
' reading cube templates, validating and synchronizing percentage weights, running the commissions
' calculation, and projecting, distributing and saving plans and redistributing sales. Each method
' opens its own SqlConnection from vg_connectionStringP360 and runs one stored procedure or SQL
' statement with a 600-second timeout. The connection is closed when the method leaves. Most calls
' send the module-level vg_usuario as the acting user. A SqlException is rethrown as
' BusinessP360Exception carrying the server error number, message and procedure. Any other
' exception becomes a plain Exception whose message ends with the failing method's signature.
Imports System.Data.SqlClient
Imports System.IO

Partial Module Module_CapaAccesoDatos

#Region "Métodos DB de Proceso para Duplicar Ficheros médicos"

    ''' <summary>
    ''' Runs SP_DuplicarVersionFicheroMedico to copy the origin file code into the destination code.
    ''' The codes arrive as strings but are sent as Int, so "12" is converted to 12 before the call.
    ''' A non-numeric code fails in that client-side conversion and surfaces through the general
    ''' catch, not as a BusinessP360Exception.
    ''' </summary>
    Public Sub DB_DuplicarFicheroMedico(ByVal cod_ficheroRPOrigen As String, ByVal cod_ficheroRPDestino As String)
        Try
            Using conexion As New SqlConnection(vg_connectionStringP360)
                Using comando As New SqlCommand("dbo.SP_DuplicarVersionFicheroMedico", conexion)
                    conexion.Open()
                    ' Ten minutes instead of the 30-second default, since the whole duplication
                    ' runs inside the procedure and this call waits for it to finish.
                    comando.CommandTimeout = 600
                    comando.CommandType = CommandType.StoredProcedure
                    With comando.Parameters
                        ' AddWithValue first infers a type from the .NET value. Overwriting
                        ' SqlDbType right after fixes the server type, so these strings travel as
                        ' integers.
                        .AddWithValue("@p_cod_ficheroO", cod_ficheroRPOrigen).SqlDbType = SqlDbType.Int
                        .AddWithValue("@p_cod_ficheroD", cod_ficheroRPDestino).SqlDbType = SqlDbType.Int
                        .AddWithValue("@p_usuario", vg_usuario).SqlDbType = SqlDbType.VarChar
                    End With
                    comando.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As SqlException
            ' Keeps the server's error number, message and procedure name so callers can react to
            ' specific procedure errors. The original SqlException is not attached to the new one.
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            ' Any non-SQL failure, including parameter conversion errors, is reported with its
            ' message plus a line naming this method's signature, taken from GetCurrentMethod.
            Throw New Exception(String.Format("{0}{1}{2}", ex.Message, Environment.NewLine, System.Reflection.MethodInfo.GetCurrentMethod))
        End Try
    End Sub

#End Region

#Region "Métodos DB de Proceso para Duplicar Plan de Racionales Promocionales"

    ''' <summary>
    ''' Copies a promotional plan from an origin year and month to a destination year and month
    ''' through SP_DuplicarVersionColaboradorxPoblacion. Years are converted to Int, while months
    ''' stay VarChar. A month is therefore passed exactly as the caller formats it, so "03" and "3"
    ''' reach the procedure as different strings.
    ''' </summary>
    Public Sub DB_DuplicarPlanRP(ByVal anioRPOrigen As String, ByVal mesRPOrigen As String,
                                 ByVal anioRPDestino As String, ByVal mesRPDestino As String)
        Try
            Using conexion As New SqlConnection(vg_connectionStringP360)
                Using comando As New SqlCommand("dbo.SP_DuplicarVersionColaboradorxPoblacion", conexion)
                    conexion.Open()
                    comando.CommandTimeout = 600
                    comando.CommandType = CommandType.StoredProcedure
                    With comando.Parameters
                        .AddWithValue("@p_anioO", anioRPOrigen).SqlDbType = SqlDbType.Int
                        .AddWithValue("@p_mesO", mesRPOrigen).SqlDbType = SqlDbType.VarChar
                        .AddWithValue("@p_anioD", anioRPDestino).SqlDbType = SqlDbType.Int
                        .AddWithValue("@p_mesD", mesRPDestino).SqlDbType = SqlDbType.VarChar
                        .AddWithValue("@p_usuario", vg_usuario).SqlDbType = SqlDbType.VarChar
                    End With
                    comando.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(String.Format("{0}{1}{2}", ex.Message, Environment.NewLine, System.Reflection.MethodInfo.GetCurrentMethod))
        End Try
    End Sub

#End Region


#Region "Metodos DB Cubos Plantillas en SQL Server"


#Region "Gestión de Plantillas para carga de cubos de información"

    ''' <summary>
    ''' Deletes the template row with the given code using a parameterized DELETE. It returns True
    ''' whenever the statement runs, even when no row matched, because the affected-row count is
    ''' ignored. Failures throw instead of returning False.
    ''' </summary>
    Public Function DB_EliminaPlantillaCubosInformacion(ByVal p_codPlantilla As Integer) As Boolean
        Try
            Using conexion As New SqlConnection(vg_connectionStringP360)
                Using comando As New SqlCommand("DELETE FROM dbo.T_PLANTILLAS_CUBOS_INFORMACION WHERE COD_PLANTILLA = @codPlantilla", conexion)
                    conexion.Open()
                    comando.CommandTimeout = 600
                    comando.Parameters.AddWithValue("@codPlantilla", p_codPlantilla).SqlDbType = SqlDbType.Int
                    comando.ExecuteNonQuery()
                End Using
            End Using
            Return True
        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(String.Format("{0}{1}{2}", ex.Message, Environment.NewLine, System.Reflection.MethodInfo.GetCurrentMethod))
        End Try
    End Function

    ''' <summary>
    ''' Reads the PLANTILLA column for the given template code. It returns Nothing when no row
    ''' matches. If several rows match, only the first one read is used.
    ''' </summary>
    Public Function DB_GetPlantillaCubosInformacion(ByVal p_codPlantilla As Integer) As Byte()
        Dim vl_plantilla As Byte() = Nothing
        Try
            Using conexion As New SqlConnection(vg_connectionStringP360)
                Using comando As New SqlCommand("SELECT PLANTILLA FROM dbo.T_PLANTILLAS_CUBOS_INFORMACION WHERE COD_PLANTILLA = @codPlantilla", conexion)
                    conexion.Open()
                    comando.CommandTimeout = 600
                    comando.Parameters.AddWithValue("@codPlantilla", p_codPlantilla).SqlDbType = SqlDbType.Int
                    Using varDataReader As SqlDataReader = comando.ExecuteReader()
                        If varDataReader.Read() Then
                            ' DirectCast needs a real Byte array. A NULL PLANTILLA comes back as
                            ' DBNull, fails the cast and is reported through the general catch.
                            vl_plantilla = DirectCast(varDataReader("PLANTILLA"), Byte())
                        End If
                    End Using
                End Using
            End Using
            Return vl_plantilla
        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(String.Format("{0}{1}{2}", ex.Message, Environment.NewLine, System.Reflection.MethodInfo.GetCurrentMethod))
        End Try
    End Function

    ''' <summary>
    ''' Sends a cube template to SP_RegistrarPlantillasCubosInformacion, passing its content as a
    ''' Stream together with name, description, cube and user. p_modo is forwarded as given, and
    ''' nothing in this method branches on it.
    ''' </summary>
    Public Sub DB_registraoActualizarPlantillaCubosInformacion(ByVal p_codigoPlantilla As Integer, ByVal p_nombrePlantilla As String, ByVal p_descripcionPlantilla As String,
                                                               ByVal p_plantilla As Stream, ByVal p_usuario As String,
                                                               ByVal p_cubo As String, ByVal p_modo As String)
        Try
            Using conexion As New SqlConnection(vg_connectionStringP360)
                Using comando As New SqlCommand("dbo.SP_RegistrarPlantillasCubosInformacion", conexion)
                    comando.CommandTimeout = 600
                    comando.CommandType = CommandType.StoredProcedure
                    ' Sent as SmallInt, so a code above 32767 or below -32768 cannot be converted
                    ' and fails before reaching the server.
                    comando.Parameters.AddWithValue("@p_codigoPlantilla", p_codigoPlantilla).SqlDbType = SqlDbType.SmallInt
                    comando.Parameters.AddWithValue("@p_nombrePlantilla", p_nombrePlantilla).SqlDbType = SqlDbType.VarChar
                    comando.Parameters.AddWithValue("@p_descripcionPlantilla", p_descripcionPlantilla).SqlDbType = SqlDbType.VarChar
                    ' SqlClient reads a Stream value when the command executes, starting from the
                    ' stream's current position. The caller must position it where the content
                    ' starts and keep it open until this method returns.
                    comando.Parameters.AddWithValue("@p_plantilla", p_plantilla).SqlDbType = SqlDbType.Binary
                    comando.Parameters.AddWithValue("@p_cubo", p_cubo).SqlDbType = SqlDbType.VarChar
                    comando.Parameters.AddWithValue("@p_modo", p_modo).SqlDbType = SqlDbType.VarChar
                    comando.Parameters.AddWithValue("@p_usuario", p_usuario).SqlDbType = SqlDbType.VarChar
                    conexion.Open()
                    comando.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(String.Format("{0}{1}{2}", ex.Message, Environment.NewLine, System.Reflection.MethodInfo.GetCurrentMethod))
        End Try
    End Sub


    ''' <summary>
    ''' Calls the scalar function validaIntegridadInformacionPesosLineasApoyo and returns its result
    ''' as text. Convert.ToString turns both Nothing and a SQL NULL into an empty string, so callers
    ''' never receive Nothing.
    ''' </summary>
    Public Function DB_ValidaIntegridadInformacionPesosLineasApoyo() As String
        Dim v_connectionStringP360 As String = vg_connectionStringP360
        Try
            Using cnSQL = New SqlConnection(v_connectionStringP360)
                cnSQL.Open()

                Using cmdGet As New SqlCommand("SELECT dbo.validaIntegridadInformacionPesosLineasApoyo()", cnSQL)
                    cmdGet.CommandTimeout = 600
                    cmdGet.CommandType = CommandType.Text
                    Dim resultado = cmdGet.ExecuteScalar()
                    ' Returning from inside the Using blocks still disposes the command and closes
                    ' the connection.
                    Return Convert.ToString(resultado)
                End Using
            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(String.Format("{0}{1}{2}", ex.Message, Environment.NewLine, System.Reflection.MethodInfo.GetCurrentMethod))
        End Try
    End Function

#End Region


    ''' <summary>
    ''' Starts the commissions and incentives calculation in incentivos.SP_CalcularModelosComisiones
    ''' for one year and month. Each parameter's type is declared before its value is set, so no
    ''' inferred type is ever used. Year and month stay text, while the payment version and
    ''' exclusion plan are integers.
    ''' </summary>
    Public Sub DB_EjecutaProcesoCentralComisionesEIncentivos(ByVal p_anioData As String, ByVal p_mesData As String, ByVal p_usuario As String, ByVal p_codigo_versionpagos As Integer, ByVal p_tipoProceso As String, ByVal p_codigo_planexclusion As Integer)
        Dim v_connectionStringP360 As String = vg_connectionStringP360
        Try
            Using cnSQL As New SqlConnection(v_connectionStringP360)
                cnSQL.Open()

                Using cmdGetCalculo As New SqlCommand("incentivos.SP_CalcularModelosComisiones", cnSQL)
                    With cmdGetCalculo
                        .CommandTimeout = 600
                        .CommandType = CommandType.StoredProcedure

                        .Parameters.Add("@p_anio", SqlDbType.VarChar).Value = p_anioData
                        .Parameters.Add("@p_mes", SqlDbType.VarChar).Value = p_mesData
                        .Parameters.Add("@p_usuario", SqlDbType.VarChar).Value = p_usuario
                        .Parameters.Add("@p_codigo_versionPagos", SqlDbType.Int).Value = p_codigo_versionpagos
                        .Parameters.Add("@p_tipoProceso", SqlDbType.VarChar).Value = p_tipoProceso
                        .Parameters.Add("@p_codigo_planExclusion", SqlDbType.Int).Value = p_codigo_planexclusion
                        ' ExecuteNonQuery discards any rows the procedure returns. Only errors
                        ' come back to the caller, as exceptions.
                        .ExecuteNonQuery()
                    End With

                End Using
            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(String.Format("{0}{1}{2}", ex.Message, Environment.NewLine, System.Reflection.MethodInfo.GetCurrentMethod))
        End Try
    End Sub


    ''' <summary>
    ''' Runs SP_ValidarySincronizarPesosPorcentualesComisiones for a period, either validating only
    ''' or validating and synchronizing.
    ''' </summary>
    Public Sub DB_ValidaoSincronizaInformacionPesosPorcentualesIncentivos(ByVal p_accion As String, ByVal p_anio As String, ByVal p_mes As String)
        Dim v_connectionStringP360 As String = vg_connectionStringP360
        ' Maps the action word to the procedure's bit flag. "solovalida" gives 0 and
        ' "validaysincroniza" gives 1. Any other value, including Nothing, also gives 0, so an
        ' unknown action only validates.
        Dim vl_tipoProceso As Integer = If(p_accion = "solovalida", 0, If(p_accion = "validaysincroniza", 1, 0))
        Try
            Using cnSQL As New SqlConnection(v_connectionStringP360)
                cnSQL.Open()
                Using cmdExecute As New SqlCommand("dbo.SP_ValidarySincronizarPesosPorcentualesComisiones", cnSQL)
                    cmdExecute.CommandTimeout = 600
                    cmdExecute.CommandType = CommandType.StoredProcedure
                    ' Bit accepts the Integer 0 or 1 directly. The user sent below comes from
                    ' vg_usuario, not from a parameter of this method.
                    cmdExecute.Parameters.Add("@p_tipoProceso", Data.SqlDbType.Bit).Value = vl_tipoProceso
                    cmdExecute.Parameters.Add("@p_anio", SqlDbType.VarChar).Value = p_anio
                    cmdExecute.Parameters.Add("@p_mes", SqlDbType.VarChar).Value = p_mes
                    cmdExecute.Parameters.Add("@p_usuario", SqlDbType.VarChar).Value = vg_usuario
                    cmdExecute.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(String.Format("{0}{1}{2}", ex.Message, Environment.NewLine, System.Reflection.MethodInfo.GetCurrentMethod))
        End Try

    End Sub


    ''' <summary>
    ''' Applies the same validate-or-synchronize pattern to
    ''' SP_ValidarySincronizarPesosPorcentualesRepresentacionVisita, forwarding an extra type
    ''' argument as text.
    ''' </summary>
    Public Sub DB_ValidaoSincronizaInformacionPesosPorcentualesPlanVentaFFVV(ByVal p_accion As String, ByVal p_tipoGira_PoblacionesSegmenstosApoyo As String, ByVal p_anio As String, ByVal p_mes As String)
        Dim v_connectionStringP360 As String = vg_connectionStringP360
        Try
            ' Starts at 0, so any action other than the two known words runs the procedure in
            ' validate-only mode, matching the incentives variant above.
            Dim vl_tipoProceso As Integer = 0
            If (p_accion = "solovalida") Then
                vl_tipoProceso = 0
            ElseIf (p_accion = "validaysincroniza") Then
                vl_tipoProceso = 1
            End If


            Using cnSQL As New SqlConnection(v_connectionStringP360)
                cnSQL.Open()
                Using cmdExecute As New SqlCommand("dbo.SP_ValidarySincronizarPesosPorcentualesRepresentacionVisita", cnSQL)
                    cmdExecute.CommandTimeout = 600
                    cmdExecute.CommandType = CommandType.StoredProcedure
                    cmdExecute.Parameters.Add("@p_tipoProceso", Data.SqlDbType.Bit).Value = vl_tipoProceso
                    cmdExecute.Parameters.Add("@p_TipoGira_PoblacionesSegmenstosApoyo", SqlDbType.VarChar).Value = p_tipoGira_PoblacionesSegmenstosApoyo
                    cmdExecute.Parameters.Add("@p_anio", SqlDbType.VarChar).Value = p_anio
                    cmdExecute.Parameters.Add("@p_mes", SqlDbType.VarChar).Value = p_mes
                    cmdExecute.Parameters.Add("@p_usuario", SqlDbType.VarChar).Value = vg_usuario
                    cmdExecute.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(String.Format("{0}{1}{2}", ex.Message, Environment.NewLine, System.Reflection.MethodInfo.GetCurrentMethod))
        End Try
    End Sub


#End Region


#Region "Métodos DB para ejecución de Proyección y Distribución de plan Mensual"
    ''' <summary>
    ''' Projects a distributed budget in
    ''' distrib.SP_ProyectarPresupuestoDistribuidoBasadoenMetodosdeCrecimiento. It takes a plan
    ''' version and year, a growth method, period, audit cut-off and breakdown level. The user comes
    ''' from the caller rather than from vg_usuario.
    ''' </summary>
    Public Sub DB_ProyectaPresupuestoBasadoMetodosCrecimiento(ByVal p_versionplan As String, ByVal p_anioPlanGenerado As Integer, ByVal p_MetodoProyeccion As String, ByVal p_periodo As String,
                                                              ByVal p_corte_auditoria As Date, ByVal p_desagregacion As String, ByVal p_usuario As String)
        Try
            Using conexion As New SqlConnection(vg_connectionStringP360)
                Using comando As New SqlCommand("distrib.SP_ProyectarPresupuestoDistribuidoBasadoenMetodosdeCrecimiento", conexion)
                    comando.CommandTimeout = 600
                    comando.CommandType = CommandType.StoredProcedure
                    comando.Parameters.AddWithValue("@p_version_plan", p_versionplan).SqlDbType = SqlDbType.VarChar
                    comando.Parameters.AddWithValue("@p_anio_planGenerado", p_anioPlanGenerado).SqlDbType = SqlDbType.Int
                    comando.Parameters.AddWithValue("@p_metodo", p_MetodoProyeccion).SqlDbType = SqlDbType.VarChar
                    comando.Parameters.AddWithValue("@p_periodo", p_periodo).SqlDbType = SqlDbType.VarChar
                    ' Typed Date, so only the date part of p_corte_auditoria reaches the procedure
                    ' and any time of day is dropped.
                    comando.Parameters.AddWithValue("@p_corte_auditoria", p_corte_auditoria).SqlDbType = SqlDbType.Date
                    comando.Parameters.AddWithValue("@p_desagregacion", p_desagregacion).SqlDbType = SqlDbType.VarChar
                    comando.Parameters.AddWithValue("@p_usuario", p_usuario).SqlDbType = SqlDbType.VarChar
                    conexion.Open()
                    comando.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(String.Format("{0}{1}{2}", ex.Message, Environment.NewLine, System.Reflection.MethodInfo.GetCurrentMethod))
        End Try
    End Sub

    ''' <summary>
    ''' Distributes the budget of a plan version and year from history through
    ''' distrib.SP_ProcesarDistribucionPresupuestoBasadoenHistorico, passing the filter rows in
    ''' p_tablafiltros.
    ''' </summary>
    Public Sub DB_SP_DistribuirPresupuestoBasadoenHistorico(ByVal p_versionplan As String, ByVal p_anioPlanGenerado As Integer, ByVal p_tablafiltros As DataTable)
        Try
            Using conexion As New SqlConnection(vg_connectionStringP360)
                Using comando As New SqlCommand("distrib.SP_ProcesarDistribucionPresupuestoBasadoenHistorico", conexion)
                    comando.CommandTimeout = 600
                    comando.CommandType = CommandType.StoredProcedure
                    comando.Parameters.AddWithValue("@p_version_plan", p_versionplan).SqlDbType = SqlDbType.VarChar
                    comando.Parameters.AddWithValue("@p_anio_PlanGenerado", p_anioPlanGenerado).SqlDbType = SqlDbType.Int
                    ' Structured sends the DataTable as a table-valued parameter. For a
                    ' stored-procedure call the server takes the table type from the procedure's
                    ' declaration, so the DataTable's columns must match that type in order and
                    ' data type.
                    comando.Parameters.AddWithValue("@Lista", p_tablafiltros).SqlDbType = SqlDbType.Structured
                    comando.Parameters.AddWithValue("@p_usuario", vg_usuario).SqlDbType = SqlDbType.VarChar
                    conexion.Open()
                    comando.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(String.Format("{0}{1}{2}", ex.Message, Environment.NewLine, System.Reflection.MethodInfo.GetCurrentMethod))
        End Try
    End Sub

    ''' <summary>
    ''' Saves the distributed budget for a plan version and year through
    ''' distrib.SP_GrabarPresupuestoDistribuido. The Boolean mode flag is sent as Bit, with True as
    ''' 1 and False as 0.
    ''' </summary>
    Public Sub DB_GrabaPlanDistribuido(ByVal p_versionplan As String, ByVal p_anioPlanGenerado As Integer, ByVal p_modalidadTotalCargaPresupuesto As Boolean)
        Try
            Using conexion As New SqlConnection(vg_connectionStringP360)
                Using comando As New SqlCommand("distrib.SP_GrabarPresupuestoDistribuido", conexion)
                    comando.CommandTimeout = 600
                    comando.CommandType = CommandType.StoredProcedure
                    comando.Parameters.AddWithValue("@p_version_plan", p_versionplan).SqlDbType = SqlDbType.VarChar
                    ' Here the year goes to @p_anio, whereas the projection and distribution calls
                    ' name it @p_anio_planGenerado or @p_anio_PlanGenerado.
                    comando.Parameters.AddWithValue("@p_anio", p_anioPlanGenerado).SqlDbType = SqlDbType.Int
                    comando.Parameters.AddWithValue("@p_modalidadTotalCargaPresupuesto", p_modalidadTotalCargaPresupuesto).SqlDbType = SqlDbType.Bit
                    comando.Parameters.AddWithValue("@p_usuario", vg_usuario).SqlDbType = SqlDbType.VarChar
                    conexion.Open()
                    comando.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(String.Format("{0}{1}{2}", ex.Message, Environment.NewLine, System.Reflection.MethodInfo.GetCurrentMethod))
        End Try
    End Sub

#End Region

#Region "Métodos DB para ejecución de Distribución de plan Mensual"
    Public Sub DB_SP_DistribuirPresupuesto(ByVal p_versionplan As String, ByVal p_anioPlanGenerado As Integer, ByVal p_remplazaEspejo As Integer, ByVal p_tablafiltros As DataTable)
        Try
            Using conexion As New SqlConnection(vg_connectionStringP360)
                Using comando As New SqlCommand("dbo.SP_DistribuirPresupuesto", conexion)
                    comando.CommandTimeout = 600
                    comando.CommandType = CommandType.StoredProcedure
                    comando.Parameters.AddWithValue("@p_version_plan", p_versionplan).SqlDbType = SqlDbType.VarChar
                    comando.Parameters.AddWithValue("@p_anio_PlanGenerado", p_anioPlanGenerado).SqlDbType = SqlDbType.Int
                    comando.Parameters.AddWithValue("@p_sobreescribeItemsEspejo", p_remplazaEspejo).SqlDbType = SqlDbType.Int
                    comando.Parameters.AddWithValue("@Lista", p_tablafiltros).SqlDbType = SqlDbType.Structured
                    comando.Parameters.AddWithValue("@p_usuario", vg_usuario).SqlDbType = SqlDbType.VarChar
                    conexion.Open()
                    comando.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(String.Format("{0}{1}{2}", ex.Message, Environment.NewLine, System.Reflection.MethodInfo.GetCurrentMethod))
        End Try
    End Sub

#End Region


#Region "Métodos DB para ejecución de ReDistribución de sellin de ventas diario"

    ''' <summary>
    ''' Processes and consolidates daily sell-in through dbo.SP_ProcesaryConsolidarSELLINDiario, for
    ''' a base rotation date and an execution date.
    ''' </summary>
    Public Sub DB_redistribuirVentasDiariasBasadoenRotacion(ByVal p_fecha_BaseRotacion As Date, ByVal p_fechaEjecucionRedistribucionVentas As Date, ByVal v_laboratorio_carga_externa_venta_mensual_diaria As Boolean)
        Try

            ' The synchronization type is fixed to "DATALINK", so callers cannot choose another
            ' value through this method.
            Dim vl_tipoSincronizacion As String = "DATALINK"
            Using conexion As New SqlConnection(vg_connectionStringP360)
                Using comando As New SqlCommand("dbo.SP_ProcesaryConsolidarSELLINDiario", conexion)
                    comando.CommandTimeout = 600
                    comando.CommandType = CommandType.StoredProcedure
                    comando.Parameters.AddWithValue("@p_fecha_BaseRotacion", p_fecha_BaseRotacion).SqlDbType = SqlDbType.Date
                    comando.Parameters.AddWithValue("@p_fechaEjecucionRedistribucionVentas", p_fechaEjecucionRedistribucionVentas).SqlDbType = SqlDbType.Date
                    comando.Parameters.AddWithValue("@p_tipoSincronizacion", vl_tipoSincronizacion).SqlDbType = SqlDbType.VarChar
                    comando.Parameters.AddWithValue("@p_usuario", vg_usuario).SqlDbType = SqlDbType.VarChar
                    conexion.Open()
                    comando.ExecuteNonQuery()
                End Using
            End Using

        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(String.Format("{0}{1}{2}", ex.Message, Environment.NewLine, System.Reflection.MethodInfo.GetCurrentMethod))
        End Try
    End Sub

#End Region


#Region "Métodos DB para ejecución de ReDistribución de ventas mensuales"

    Public Sub DB_redistribuirVentasMensualesBasadoenRotacion(ByVal p_fecha_BaseRotacion As Date, ByVal p_fechaEjecucionRedistribucionVentas As Date)
        Try
            ' Assigns the module-level cnSQL field instead of a local, replacing whatever
            ' connection it held. After the call the field still refers to this connection, now
            ' disposed.
            cnSQL = New SqlConnection(vg_connectionStringP360)
            cnSQL.Open()
            ' Using on an existing variable disposes cnSQL when the block ends, which also closes
            ' it.
            Using cnSQL

                Dim cmdGetExecute As New SqlCommand("dbo.SP_RedistribuirSELLINBasadoenSELLOUT", cnSQL)
                cmdGetExecute.CommandTimeout = 600
                cmdGetExecute.CommandType = CommandType.StoredProcedure
                Dim vl_fechaBaseSellout As SqlParameter = cmdGetExecute.Parameters.AddWithValue("@p_fechaInformacionBaseSELLOUT", p_fecha_BaseRotacion)
                Dim fieldLast As SqlParameter = cmdGetExecute.Parameters.AddWithValue("@p_fechaInformacionaProcesarSELLIN", p_fechaEjecucionRedistribucionVentas)
                Dim vl_usuario As SqlParameter = cmdGetExecute.Parameters.AddWithValue("@p_usuario", vg_usuario)

                ' Sets each type after the parameters are added, overriding what AddWithValue
                ' inferred from the Date and String values.
                vl_fechaBaseSellout.SqlDbType = SqlDbType.Date
                fieldLast.SqlDbType = SqlDbType.Date
                vl_usuario.SqlDbType = SqlDbType.VarChar


                cmdGetExecute.ExecuteNonQuery()

            End Using


        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(String.Format("{0}{1}{2}", ex.Message, Environment.NewLine, System.Reflection.MethodInfo.GetCurrentMethod))
        Finally
            ' Runs after the Using block has already disposed the connection, so normally its
            ' state is Closed and nothing happens. It acts only if the connection is still open
            ' when the Try is left.
            If Not cnSQL Is Nothing AndAlso cnSQL.State = ConnectionState.Open Then
                cnSQL.Close()
                cnSQL.Dispose()
            End If
        End Try
    End Sub


#End Region


End Module
