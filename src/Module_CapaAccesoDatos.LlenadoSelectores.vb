Imports System.ComponentModel
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports DevExpress.XtraEditors
Imports Pharma360.Module_rutinasGlobalesPharma360

Partial Module Module_CapaAccesoDatos

#Region "Variables"

    '-- STRING Connection to SQL DataBase                                                                          

#End Region

    ''' <summary>
    ''' Runs the procedure that recalculates support-segment percentages by population for one year
    ''' and month. The current user from vg_usuario is sent with each call.
    ''' </summary>
    Public Sub DB_ActualizaPorcentajesSegmentosApoyoDistribucionRepsXPoblacion(ByVal p_anio As String, ByVal p_mes As String, ByVal p_forzarApoyosAl100 As Integer, ByVal p_universoaplicacionapoyo As String)
        Dim connectionString As String = vg_connectionStringP360
        Try
            Using connection As New SqlClient.SqlConnection(connectionString)
                connection.Open()

                Using sqlCommand As New SqlClient.SqlCommand("dbo.SP_ActualizarSegmentoApoyoPorcentajesDistribucionColaboradorxPoblacion", connection)
                    ' The timeout is 600 seconds (10 minutes), far above the 30-second default,
                    ' because the procedure can run for a long time.
                    sqlCommand.CommandTimeout = 600
                    sqlCommand.CommandType = CommandType.StoredProcedure

                    ' VarChar parameters without a size take their length from the value assigned.
                    sqlCommand.Parameters.Add("@p_anio", SqlDbType.VarChar).Value = p_anio
                    sqlCommand.Parameters.Add("@p_mes", SqlDbType.VarChar).Value = p_mes
                    sqlCommand.Parameters.Add("@p_forzarApoyosAl100", SqlDbType.Int).Value = p_forzarApoyosAl100
                    sqlCommand.Parameters.Add("@p_universoaplicacionapoyo", SqlDbType.VarChar).Value = p_universoaplicacionapoyo
                    sqlCommand.Parameters.Add("@p_usuario", SqlDbType.VarChar).Value = Module_VariablesGlobalesP360.vg_usuario

                    sqlCommand.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As SqlClient.SqlException
            ' The SQL error number, message and procedure name pass on as BusinessP360Exception.
            ' Any other exception becomes a plain Exception carrying only the message plus the
            ' method signature, so its type and stack trace are not kept.
            Throw New BusinessP360Exception(ex.Number.ToString(), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception($"{ex.Message}{Environment.NewLine}{MethodBase.GetCurrentMethod()}")
        End Try
    End Sub

    ''' <summary>
    ''' Runs distrib.SP_ProcesarAjustesDistribucionPresupuesto for one plan version and year,
    ''' stamping the current user. It has the same 600-second timeout and error mapping as the other
    ''' calls.
    ''' </summary>
    Public Sub DB_CopiaEspejo_SP_DistribuirPresupuesto(ByVal p_versionPlan As String, ByVal p_anioPlanGenerado As Short)
        Try
            Using connection As New SqlClient.SqlConnection(vg_connectionStringP360)
                Using sqlCommand As New SqlClient.SqlCommand("distrib.SP_ProcesarAjustesDistribucionPresupuesto", connection)
                    connection.Open()
                    sqlCommand.CommandTimeout = 600
                    sqlCommand.CommandType = CommandType.StoredProcedure

                    Dim parameterVersionPlan As New SqlClient.SqlParameter("@p_version_plan", SqlDbType.VarChar) With {.Value = p_versionPlan}
                    ' The Short year is sent in an Int parameter. Every Short fits, so the value
                    ' widens without loss.
                    Dim parameterAnio As New SqlClient.SqlParameter("@p_anio", SqlDbType.Int) With {.Value = p_anioPlanGenerado}
                    Dim parameterUsuario As New SqlClient.SqlParameter("@p_usuario", SqlDbType.VarChar) With {.Value = Module_VariablesGlobalesP360.vg_usuario}

                    sqlCommand.Parameters.AddRange(New SqlClient.SqlParameter() {parameterVersionPlan, parameterAnio, parameterUsuario})
                    sqlCommand.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As SqlClient.SqlException
            Throw New BusinessP360Exception(ex.Number.ToString(), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception($"{ex.Message}{Environment.NewLine}{MethodBase.GetCurrentMethod()}")
        End Try
    End Sub

#Region "Llenado de Selectores"


#Region "Llenado de Selectores ·Compartidos·"

    ''' <summary>
    ''' Fills the checked combo with the distinct names from T_COLABORADOR, all unchecked.
    ''' </summary>
    Public Sub LLenaSelector_XtraCheckedComboBoxEdit_Colaboradores(oCheckedComboBox As CheckedComboBoxEdit)
        Try
            ' This ArgumentNullException is caught by the generic handler below and rethrown as a
            ' plain Exception with the method name appended.
            If oCheckedComboBox Is Nothing Then Throw New ArgumentNullException(NameOf(oCheckedComboBox))

            ' Limpiar items y texto
            oCheckedComboBox.Properties.Items.Clear()
            ' The text is cleared as well as the items, so no values checked earlier remain shown
            ' once the list is rebuilt.
            oCheckedComboBox.Text = String.Empty

            Using connection As New SqlClient.SqlConnection(vg_connectionStringP360)
                connection.Open()

                Using sqlCommand As New SqlClient.SqlCommand("SELECT distinct nombre as colaborador FROM T_COLABORADOR order by nombre asc", connection)
                    sqlCommand.CommandTimeout = 600

                    Using reader As SqlClient.SqlDataReader = sqlCommand.ExecuteReader()
                        While reader.Read()
                            ' Each collaborator is added unchecked and enabled.
                            oCheckedComboBox.Properties.Items.Add(reader("colaborador").ToString(), CheckState.Unchecked, True)
                        End While
                    End Using
                End Using

                ' Configurar separador por comas
                oCheckedComboBox.Properties.SeparatorChar = ","c
            End Using

        Catch ex As SqlClient.SqlException
            Throw New BusinessP360Exception(ex.Number.ToString(), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception($"{ex.Message}{Environment.NewLine}{MethodBase.GetCurrentMethod()}")
        End Try
    End Sub

    ''' <summary>
    ''' Rellena un componente <c>XtraCheckedComboBoxEdit</c> 
    ''' con las distintas líneas registradas en la tabla T_LINEAS.
    ''' </summary>
    ''' <param name="oCheckedComboBox">
    ''' Componente <c>XtraCheckedComboBoxEdit</c> que se va a inicializar 
    ''' y poblar con las líneas obtenidas de la base de datos.  
    ''' El método limpia los elementos previos, establece el texto en blanco, 
    ''' consulta la tabla y añade cada línea como elemento seleccionable 
    ''' (por defecto, marcados como <c>Unchecked</c>).  
    ''' Además, configura la propiedad <c>SeparatorChar</c> para que use la coma (,) 
    ''' como separador de valores seleccionados.
    ''' </param>
    ''' <remarks>
    ''' <para><b>Procedimiento:</b></para>
    ''' <list type="bullet">
    '''   <item><description>Limpia los elementos previos y vacía el texto del combo.</description></item>
    '''   <item><description>Abre conexión a la base de datos y ejecuta la consulta:<br/>
    ''' <c>SELECT distinct nombre as linea FROM T_LINEAS order by nombre asc</c>.</description></item>
    '''   <item><description>Añade cada resultado como elemento en el combo marcado como 
    ''' <c>CheckState.Unchecked</c>.</description></item>
    '''   <item><description>Configura el carácter separador como coma (<c>","c</c>).</description></item>
    ''' </list>
    ''' 
    ''' <para><b>Excepciones:</b></para>
    ''' <list type="bullet">
    '''   <item><description>Cualquier error de SQL se captura y se transforma en una 
    ''' excepción personalizada <c>BusinessP360Exception</c>.</description></item>
    '''   <item><description>Otros errores generales se encapsulan en <see cref="Exception"/>.</description></item>
    ''' </list>
    ''' 
    ''' <para><b>Recomendaciones de uso:</b></para>
    ''' <list type="bullet">
    '''   <item><description>Ideal para formularios que requieran selección múltiple 
    ''' de líneas de negocio, por ejemplo en filtros de informes.</description></item>
    '''   <item><description>Garantiza que el combo siempre esté actualizado con las 
    ''' líneas registradas en la base de datos.</description></item>
    '''   <item><description>Evita duplicados ni inconsistencias al limpiar los elementos 
    ''' previos antes de añadir los valores nuevos.</description></item>
    ''' </list>
    ''' </remarks>
    Public Sub LLenaSelector_XtraCheckedComboBoxEdit_Lineas(ByVal oCheckedComboBox As CheckedComboBoxEdit)
        Try
            ' A Nothing control raises NullReferenceException here, which is rethrown as a plain
            ' Exception.
            oCheckedComboBox.Properties.Items.Clear()
            oCheckedComboBox.Text = String.Empty
            strSQL = "SELECT distinct nombre as linea FROM T_LINEAS order by nombre asc"

            Using sqlConnection As New SqlClient.SqlConnection(vg_connectionStringP360)
                Using sqlCommand As New SqlClient.SqlCommand(strSQL, sqlConnection)
                    sqlConnection.Open()
                    sqlCommand.CommandTimeout = 600
                    Using dataReader As SqlClient.SqlDataReader = sqlCommand.ExecuteReader
                        While dataReader.Read
                            oCheckedComboBox.Properties.Items.Add(dataReader("linea").ToString, CheckState.Unchecked, True)
                        End While
                    End Using

                    ' The checked values are joined with commas in the editor text.
                    oCheckedComboBox.Properties.SeparatorChar = ","
                End Using
            End Using
        Catch ex As SqlClient.SqlException
            Throw New BusinessP360Exception(ex.Number.ToString(), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception($"{ex.Message}{Environment.NewLine}{MethodBase.GetCurrentMethod()}")
        End Try
    End Sub

    ''' <summary>
    ''' Carga los años disponibles desde una tabla específica de la base de datos
    ''' en un <c>XtraCheckedComboBoxEdit</c>, permitiendo selección múltiple.
    ''' </summary>
    ''' <param name="oCheckedComboBox">
    ''' Componente <c>XtraCheckedComboBoxEdit</c> que se va a limpiar y rellenar
    ''' con los años obtenidos de la consulta SQL. Se establecen los años como
    ''' elementos seleccionables y se define la coma (,) como separador de valores.
    ''' </param>
    ''' <param name="nombreTablaBaseDatos">
    ''' Nombre de la tabla en la base de datos de donde se obtendrán los años únicos,
    ''' basándose en la columna <c>ANIO</c>. Ejemplo: "3_VENTAS_R3M", "2_SellIn".
    ''' </param>
    ''' <remarks>
    ''' <para><b>Procedimiento:</b></para>
    ''' <list type="bullet">
    '''   <item><description>Limpia el combo y borra su contenido (<c>Text</c>).</description></item>
    '''   <item><description>Construye una consulta SQL que obtiene los distintos campos <c>ANIO</c> de la tabla indicada, ordenados de forma descendente.</description></item>
    '''   <item><description>Abre la conexión con la base de datos y ejecuta la consulta mediante <c>SqlCommand</c>.</description></item>
    '''   <item><description>Recorre el <c>SqlDataReader</c> y añade cada año al <c>XtraCheckedComboBoxEdit</c>.</description></item>
    '''   <item><description>Define el separador de valores como coma.</description></item>
    '''   <item><description>Gestiona excepciones y libera recursos de manera segura.</description></item>
    ''' </list>
    ''' 
    ''' <para><b>Excepciones:</b></para>
    ''' <list type="bullet">
    '''   <item><description>En caso de error SQL, se lanza una excepción personalizada <c>BusinessP360Exception</c> con el código, mensaje y procedimiento.</description></item>
    '''   <item><description>En caso de error general, se lanza una excepción con el mensaje de error y la ubicación del método.</description></item>
    ''' </list>
    ''' 
    ''' <para><b>Recomendaciones de uso:</b></para>
    ''' <list type="bullet">
    '''   <item><description>Usar cuando se necesite cargar años disponibles de forma dinámica desde una tabla de la base de datos.</description></item>
    '''   <item><description>Útil en formularios de filtrado por año, análisis por ejercicio o segmentación temporal.</description></item>
    '''   <item><description>La tabla indicada debe contener una columna llamada exactamente <c>ANIO</c>.</description></item>
    '''   <item><description>Ideal para controles tipo <c>XtraCheckedComboBoxEdit</c> donde se permiten selecciones múltiples.</description></item>
    ''' </list>
    ''' 
    ''' <example>
    ''' <code language="VB.NET">
    ''' LLenaSelector_XtraCheckedComboBoxEdit_FechaAnio_DesdeObjetoDB(xtraCheckedComboBoxEdit1, "3_VENTAS_R3M")
    ''' </code>
    ''' Rellena el control <c>xtraCheckedComboBoxEdit1</c> con los años únicos presentes en la tabla <c>3_VENTAS_R3M</c>,
    ''' ordenados de forma descendente, listos para selección múltiple.
    ''' </example>
    ''' </remarks>
    Public Sub LLenaSelector_XtraCheckedComboBoxEdit_FechaAnio_DesdeObjetoDB(ByVal oCheckedComboBox As CheckedComboBoxEdit, ByVal nombreTablaBaseDatos As String)
        Try
            oCheckedComboBox.Properties.Items.Clear()
            oCheckedComboBox.Text = String.Empty
            ' DESC puts the most recent year first.
            Dim strSQL As String = "SELECT DISTINCT ANIO FROM " & ValidaNombreObjetoDB(nombreTablaBaseDatos) & " ORDER BY ANIO DESC"

            Using sqlConnection As New SqlClient.SqlConnection(vg_connectionStringP360)
                Using sqlCommand As New SqlClient.SqlCommand(strSQL, sqlConnection)
                    sqlConnection.Open()
                    sqlCommand.CommandTimeout = 600
                    Using dataReader As SqlClient.SqlDataReader = sqlCommand.ExecuteReader
                        While dataReader.Read
                            oCheckedComboBox.Properties.Items.Add(dataReader("ANIO").ToString, CheckState.Unchecked, True)
                        End While
                    End Using

                    oCheckedComboBox.Properties.SeparatorChar = ","
                End Using
            End Using
        Catch ex As SqlClient.SqlException
            Throw New BusinessP360Exception(ex.Number.ToString(), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception($"{ex.Message}{Environment.NewLine}{MethodBase.GetCurrentMethod()}")
        End Try
    End Sub

    ''' <summary>
    ''' Carga los años disponibles desde una tabla específica de la base de datos
    ''' en un <c>XtraCheckedListBoxControl</c>, permitiendo su selección múltiple.
    ''' </summary>
    ''' <param name="oCheckedListBoxControl">
    ''' Componente <c>XtraCheckedListBoxControl</c> que se limpiará y rellenará
    ''' con los años extraídos de la consulta SQL.
    ''' </param>
    ''' <param name="nombreTablaBaseDatos">
    ''' Nombre lógico de la tabla en la base de datos, utilizada para identificar la fuente de datos de la consulta SQL.
    ''' </param>
    ''' <remarks>
    ''' <para><b>Procedimiento:</b></para>
    ''' <list type="bullet">
    '''   <item><description>Limpia los elementos actuales del <c>XtraCheckedListBoxControl</c>.</description></item>
    '''   <item><description>Construye una consulta SQL para obtener los distintos valores del campo <c>ANIO</c>, ordenados de forma descendente.</description></item>
    '''   <item><description>Abre conexión con la base de datos y ejecuta la consulta utilizando un <c>SqlCommand</c>.</description></item>
    '''   <item><description>Lee los resultados con un <c>SqlDataReader</c>, añadiendo cada año al control.</description></item>
    '''   <item><description>Captura cualquier error de SQL o general y lo relanza como excepción.</description></item>
    ''' </list>
    '''
    ''' <para><b>Excepciones:</b></para>
    ''' <list type="bullet">
    '''   <item><description>En caso de error SQL, se lanza una excepción personalizada <c>BusinessP360Exception</c> con el código, mensaje y procedimiento.</description></item>
    '''   <item><description>En caso de error general, se lanza una excepción con el mensaje de error y la ubicación del método.</description></item>
    ''' </list>
    '''
    ''' <para><b>Recomendaciones de uso:</b></para>
    ''' <list type="bullet">
    '''   <item><description>Utilizar cuando se quiera cargar dinámicamente los años únicos desde una tabla concreta en componentes de selección múltiple.</description></item>
    '''   <item><description>Asegura que la tabla especificada contenga un campo llamado <c>ANIO</c> con datos correctamente indexados o formateados.</description></item>
    '''   <item><description>Ideal para usar con <c>XtraCheckedListBoxControl</c> en formularios tipo Pharma360.</description></item>
    ''' </list>
    '''
    ''' <example>
    ''' <code language="VB.NET">
    ''' LLenaSelector_XtraCheckedListBoxControl_FechaAnio_DesdeObjetoDB(xtraCheckedListBoxControl1, "3_VENTAS_R3M")
    ''' </code>
    ''' Rellena el componente con los años distintos encontrados en la tabla <c>3_VENTAS_R3M</c>, 
    ''' ordenados de forma descendente y preparados para su selección múltiple
    ''' </example>
    ''' </remarks>

    Public Sub LLenaSelector_XtraCheckedListBoxControl_FechaAnio_DesdeObjetoDB(ByVal oCheckedListBoxControl As CheckedListBoxControl, ByVal nombreTablaBaseDatos As String)
        Try
            'Se limpia los combos
            oCheckedListBoxControl.Items.Clear()
            Dim strSQL As String = $"SELECT DISTINCT ANIO FROM {ValidaNombreObjetoDB(nombreTablaBaseDatos)} ORDER BY ANIO DESC"

            Using sqlConnection As New SqlClient.SqlConnection(vg_connectionStringP360)
                Using sqlCommand As New SqlClient.SqlCommand(strSQL, sqlConnection)
                    sqlConnection.Open()
                    sqlCommand.CommandTimeout = 600

                    Using dataReader As SqlClient.SqlDataReader = sqlCommand.ExecuteReader
                        While dataReader.Read
                            ' The years are added as plain strings, all unchecked.
                            oCheckedListBoxControl.Items.Add(dataReader("ANIO").ToString)
                        End While
                    End Using
                End Using
            End Using
        Catch ex As SqlClient.SqlException
            Throw New BusinessP360Exception(ex.Number.ToString(), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception($"{ex.Message}{Environment.NewLine}{MethodBase.GetCurrentMethod()}")
        Finally
            If cnSQL IsNot Nothing Then
                If cnSQL.State = ConnectionState.Open Then
                    cnSQL.Close()
                    cnSQL.Dispose()
                End If
            End If
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Carga los ficheros a los que se les ha aplicado canon
    ''' </summary>
    Public Sub LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(ByVal comboName As ComboBox, ByVal tablaBaseDatos As String)

        Try
            Dim strSQL As String = Nothing
            Dim modoSelector As SelectorModo = SelectorModo.MesAnio

            ' The match is exact and case-sensitive. Only "prescr.T_CRUCE_FICHERO" switches to
            ' file mode, and it reads prescr.T_FICHERO without putting the argument into the SQL.
            Select Case tablaBaseDatos
                Case "prescr.T_CRUCE_FICHERO" 'Ficheros canonados
                    strSQL = "SELECT cod_fichero, nombre FROM prescr.T_FICHERO ORDER BY cod_fichero DESC"
                    modoSelector = SelectorModo.Fichero

                Case "T_VENTASREAL", "T_VENTASREAL_DIARIA"
                    ' DATEFROMPARTS truncates each date to the first of its month, so DISTINCT
                    ' collapses all the days of a month into one row. fecha_ord stays in the
                    ' select list because ORDER BY with DISTINCT may only use selected columns.
                    strSQL = "SELECT DISTINCT " &
                             "  YEAR(fecha_ord) AS ANIO, " &
                             "  DATENAME(MONTH, fecha_ord) AS Mes, " &
                             "  DATEFROMPARTS(YEAR(fecha_ord), MONTH(fecha_ord), 1) AS fecha_ord " &
                             $"FROM {ValidaNombreObjetoDB(tablaBaseDatos)} " &
                             "ORDER BY fecha_ord DESC"
                    modoSelector = SelectorModo.MesAnio

                Case "calendarsP360.T_DIAS_VACACIONES_AUSENCIAS"
                    strSQL = "SELECT DISTINCT " &
                             "  YEAR(fecha_vacacion_ausencia) AS ANIO, " &
                             "  DATENAME(MONTH, fecha_vacacion_ausencia) AS Mes, " &
                             "  DATEFROMPARTS(YEAR(fecha_vacacion_ausencia), MONTH(fecha_vacacion_ausencia), 1) AS fecha_ord " &
                             $"FROM {ValidaNombreObjetoDB(tablaBaseDatos)} " &
                             "ORDER BY fecha_ord DESC"
                    modoSelector = SelectorModo.MesAnio

                Case Else
                    ' This branch expects ANIO and MES columns where MES holds the Spanish month
                    ' name as text. A MES value outside the twelve listed names yields a NULL
                    ' month, so DATEFROMPARTS returns NULL and the row sorts last under DESC.
                    strSQL = "SELECT DISTINCT " &
                             "  ANIO, " &
                             "  MES AS Mes, " &
                             "  DATEFROMPARTS(ANIO, " &
                             "    CASE MES " &
                             "      WHEN 'Enero' THEN 1 WHEN 'Febrero' THEN 2 WHEN 'Marzo' THEN 3 " &
                             "      WHEN 'Abril' THEN 4 WHEN 'Mayo' THEN 5 WHEN 'Junio' THEN 6 " &
                             "      WHEN 'Julio' THEN 7 WHEN 'Agosto' THEN 8 WHEN 'Septiembre' THEN 9 " &
                             "      WHEN 'Octubre' THEN 10 WHEN 'Noviembre' THEN 11 WHEN 'Diciembre' THEN 12 " &
                             "    END, 1) AS fecha_ord " &
                             $"FROM {ValidaNombreObjetoDB(tablaBaseDatos)} " &
                             "ORDER BY fecha_ord DESC"
                    modoSelector = SelectorModo.MesAnio
            End Select

            ' The Select Case runs before BeginUpdate. EndUpdate sits in Finally so the combo
            ' resumes drawing even when the query fails.
            comboName.BeginUpdate()
            comboName.Items.Clear()

            Using cnSQL As New SqlClient.SqlConnection(vg_connectionStringP360)
                Using sqlCmd As New SqlClient.SqlCommand(strSQL, cnSQL)
                    sqlCmd.CommandTimeout = 600
                    cnSQL.Open()
                    Using oReader As SqlClient.SqlDataReader = sqlCmd.ExecuteReader
                        While oReader.Read
                            ' In month mode the items are plain strings in "Month-Year" form with
                            ' no attached key.
                            If modoSelector = SelectorModo.Fichero Then
                                ' In file mode the items carry the name and cod_fichero. A NULL
                                ' cod_fichero makes CInt throw InvalidCastException, which the
                                ' generic catch rewraps.
                                comboName.Items.Add(New ListadeItems(oReader("nombre").ToString, CInt(oReader("cod_fichero"))))
                            Else
                                ' In the two branches that use DATENAME, Mes comes from the
                                ' session language of the SQL login, so the text may be
                                ' "March-2024" or "Marzo-2024". Case Else returns MES exactly as
                                ' stored.
                                Dim MES As String = oReader("Mes").ToString
                                Dim ANIO As String = oReader("ANIO").ToString
                                comboName.Items.Add($"{MES}-{ANIO}")
                            End If
                        End While
                    End Using
                End Using
            End Using

        Catch ex As SqlClient.SqlException
            Throw New BusinessP360Exception(ex.Number.ToString, ex.Message, ex.Procedure)

        Catch ex As Exception
            Throw New Exception($"{ex.Message}{Environment.NewLine}{MethodBase.GetCurrentMethod()}")

        Finally
            comboName.EndUpdate()
        End Try

    End Sub

    ''' <summary>
    ''' Llena los WinComboBox de la pantalla (Selecionar fecha- Mes/año)
    ''' </summary>
    ''' <param name="comboName"> Combo que se va rellenar</param>
    ''' <param name="procesoNegocio"> Nombre del procedimiento de negocio en BBDD</param>
    Public Sub LLenaSelector_WinComboBox_FechaAnioMes_DesdeProcesoNegocio(ByVal comboName As ComboBox, ByVal procesoNegocio As String)

        Try

            ' MES must be two-digit text so the concatenation forms the language-independent
            ' yyyymmdd form. For example, ANIO 2024 and MES '03' give '20240301', which gives Mes
            ' = March. A one-digit MES fails the date conversion and raises SqlException.
            strSQL = "SELECT DISTINCT ANIO, DATENAME(month, CAST(CAST(ANIO AS VARCHAR) + MES + '01' AS DATE)) AS Mes, fecha_ord FROM V_EJECUCIONES_PROCESOS WHERE proceso = @procesoNegocio ORDER BY fecha_ord DESC"

            Using cnSQL As New SqlClient.SqlConnection(vg_connectionStringP360)
                Using sqlCmd As New SqlClient.SqlCommand(strSQL, cnSQL)
                    cnSQL.Open()
                    sqlCmd.CommandTimeout = 600

                    Dim parameterProcesoNegocio As New SqlClient.SqlParameter("@procesoNegocio", SqlDbType.VarChar)
                    parameterProcesoNegocio.Value = procesoNegocio
                    sqlCmd.Parameters.Add(parameterProcesoNegocio)

                    Using oReader As SqlClient.SqlDataReader = sqlCmd.ExecuteReader
                        ' Clearing happens only after ExecuteReader succeeds, so a failed query
                        ' leaves the previous items.
                        comboName.Items.Clear()
                        While oReader.Read
                            ' The column is read as "MES" while the alias is Mes. The reader falls
                            ' back to a case-insensitive name lookup, so this resolves to the same
                            ' column, and the item text is "Month-Year".
                            comboName.Items.Add(String.Format("{0}-{1}", oReader("MES"), oReader("ANIO")))
                        End While
                    End Using
                End Using
            End Using

        Catch ex As SqlClient.SqlException
            Throw New BusinessP360Exception(ex.Number.ToString(), ex.Message, ex.Procedure)

        Catch ex As Exception
            Throw New Exception($"{ex.Message}{Environment.NewLine}{MethodBase.GetCurrentMethod()}")

        Finally
            If cnSQL IsNot Nothing Then
                If cnSQL.State = ConnectionState.Open Then
                    cnSQL.Close()
                    cnSQL.Dispose()
                End If
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Rellena el ComboBox con una lista de distribuidores desde la base de datos.
    ''' </summary>
    ''' <param name="oCbDistribuidor">El ComboBox que se va a rellenar con los distribuidores.</param>
    ''' <remarks>
    ''' <para><b>Excepciones:</b></para>
    ''' <list type="bullet">
    '''   <item><description>Lanza una <see cref="Pharma360.Module_rutinasGlobalesPharma360.BusinessP360Exception"/> si ocurre un error relacionado con SQL.</description></item>
    '''   <item><description>Lanza una <see cref="Exception"/> si ocurre cualquier otro error.</description></item>
    ''' </list>
    ''' 
    ''' <para><b>Ejemplo de uso:</b></para>
    ''' <code language="VB.NET">
    ''' LLenaSelector_WinComboBox_Distribuidor(Me.cbDistribuidor)
    ''' </code>
    ''' 
    ''' <para><b>Notas:</b></para>
    ''' <list type="bullet">
    '''   <item><description>Este método utiliza la tabla <c>dbo.t_distribuidores</c> para obtener los datos de los distribuidores.</description></item>
    '''   <item><description>El campo <c>distribuidor</c> se carga en el ComboBox sin duplicados gracias al uso de la sentencia SQL <c>DISTINCT</c>.</description></item>
    ''' </list>
    ''' </remarks>
    Public Sub LLenaSelector_WinComboBox_Distribuidor(oCbDistribuidor As System.Windows.Forms.ComboBox)
        Try
            'Inicializacion de la variable strSQL
            strSQL = "SELECT DISTINCT distribuidor FROM dbo.t_distribuidores"

            Using connection As New SqlClient.SqlConnection(vg_connectionStringP360)
                Using cmd As New SqlClient.SqlCommand(strSQL, connection)
                    cmd.CommandTimeout = 600 ' Tiempo de espera aumentado

                    ' Ejecución utilizando SqlDataAdapter
                    Using adapter As New SqlClient.SqlDataAdapter(cmd)
                        Dim oDataTable As New DataTable()
                        ' Fill opens and closes the connection itself. Because the items are
                        ' cleared only after Fill succeeds, a failed query leaves the old list in
                        ' place.
                        adapter.Fill(oDataTable)

                        oCbDistribuidor.Items.Clear()
                        ' Agregar los distribuidores al ComboBox
                        For Each row As DataRow In oDataTable.Rows
                            ' DISTINCT runs over distribuidor only, so each distributor appears
                            ' once. With no ORDER BY the row order is not fixed.
                            oCbDistribuidor.Items.Add(row("distribuidor").ToString)
                        Next
                    End Using
                End Using
            End Using
        Catch ex As SqlClient.SqlException
            Throw New BusinessP360Exception(ex.Number.ToString(), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception(String.Format("{0} {1}", ex.Message, MethodBase.GetCurrentMethod()))
        End Try

    End Sub

    ''' <summary>
    ''' Llena los ComboBox de Versiones de componentes de Exclusion(Barema) de la pantalla
    ''' </summary>
    ''' <param name="ocbExclusionItems"> ComboBox que se va rellenar</param>
    Public Sub LLenaSelector_WinComboBox_PlanesExclusionItems(ByVal ocbExclusionItems As ComboBox)
        Try
            Using sqlConnection As New SqlClient.SqlConnection(vg_connectionStringP360)
                Using sqlCommand As New SqlClient.SqlCommand("SELECT COD_EXCLUSION, VERSION FROM dbo.T_PLANEXCLUSION_ITEMS order by COD_EXCLUSION desc", sqlConnection)
                    sqlCommand.CommandTimeout = 600
                    sqlConnection.Open()
                    Dim oDataTable As New DataTable
                    Using oSqlAdapter As New SqlClient.SqlDataAdapter(sqlCommand)
                        oSqlAdapter.Fill(oDataTable)
                    End Using

                    ocbExclusionItems.Items.Clear()
                    ' Index 0 is always the no-plan entry with value 0, so combo index i above 0
                    ' maps to data row i-1.
                    ocbExclusionItems.Items.Add(New ListadeItems("No aplicar Plan Exclusion", 0))
                    For Each row As DataRow In oDataTable.Rows
                        Dim listadeItem As New ListadeItems(row("VERSION").ToString, CInt(row("COD_EXCLUSION")))
                        ocbExclusionItems.Items.Add(listadeItem)
                    Next
                End Using
            End Using
        Catch ex As SqlClient.SqlException
            Throw New BusinessP360Exception(ex.Number.ToString(), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception($"{ex.Message}{Environment.NewLine}{MethodBase.GetCurrentMethod()}")
        End Try

    End Sub

    ''' <summary>
    ''' Rellena el ComboBox con las versiones de modelo de comisiones disponibles en la base de datos.
    ''' </summary>
    ''' <param name="ocbExclusionItems">
    ''' Objeto <c>ComboBox</c> que se va a poblar con las versiones de modelo de comisiones obtenidas de la consulta SQL.
    ''' Cada ítem del <c>ComboBox</c> representa una versión de modelo, mostrando su descripción y guardando su identificador (<c>cod_versionpagos</c>).
    ''' </param>
    ''' <remarks>
    ''' <para><b>Procedimiento:</b></para>
    ''' <list type="bullet">
    '''   <item><description>Construye una consulta SQL sobre la vista <c>incentivos.V_VERSION_PAGOS</c> para obtener todas las versiones de modelo, ordenadas alfabéticamente por descripción.</description></item>
    '''   <item><description>Abre la conexión con la base de datos y ejecuta la consulta mediante <c>SqlCommand</c> con un parámetro de entrada (<c>@cod_versionpagos</c>).</description></item>
    '''   <item><description>Lee los resultados con un <c>SqlDataReader</c>, rellenando el <c>ComboBox</c> con objetos <c>ListadeItems</c> que enlazan la descripción con el identificador.</description></item>
    '''   <item><description>Limpia los ítems previos del <c>ComboBox</c> antes de añadir los nuevos.</description></item>
    '''   <item><description>En caso de error SQL o error general, lanza una excepción con información detallada, utilizando la clase <c>BusinessP360Exception</c> o <c>Exception</c>.</description></item>
    ''' </list>
    '''
    ''' <para><b>Parámetros:</b></para>
    ''' <list type="table">
    ''' <item>
    '''   <term>ocbExclusionItems</term>
    '''   <description><c>ComboBox</c> donde se cargarán las versiones de modelo de comisiones.</description>
    ''' </item>
    ''' </list>
    '''
    ''' <para><b>Excepciones:</b></para>
    ''' <list type="bullet">
    '''   <item><description><c>BusinessP360Exception</c>: si ocurre un error de ejecución SQL.</description></item>
    '''   <item><description><c>Exception</c>: si ocurre un error general, especificando el mensaje y el método donde se produce.</description></item>
    ''' </list>
    '''
    ''' <para><b>Recomendaciones de uso:</b></para>
    ''' <list type="bullet">
    '''   <item><description>Utilizar en formularios donde el usuario deba seleccionar una versión de modelo de comisiones.</description></item>
    '''   <item><description>Asegura que el <c>ComboBox</c> se use posteriormente para el guardado o cálculo de datos que dependan del modelo seleccionado.</description></item>
    '''   <item><description>Mantiene la integridad de los datos cargando siempre la información actualizada desde la vista SQL central.</description></item>
    ''' </list>
    '''
    ''' <example>
    ''' <code language="VB.NET">
    ''' LLenaSelector_WinComboBox_VersionModeloComisiones(cmbModeloComisiones)
    ''' ' El ComboBox quedará poblado con todas las versiones de modelo de comisiones disponibles en la base de datos.
    ''' </code>
    ''' </example>
    ''' </remarks>
    Public Sub LLenaSelector_WinComboBox_VersionModeloComisiones(ByVal ocbExclusionItems As ComboBox)

        Try
            Using cnSQL As New SqlClient.SqlConnection(vg_connectionStringP360)
                Using sqlCmd As New SqlClient.SqlCommand("SELECT cod_versionpagos,descripcion FROM incentivos.V_VERSION_PAGOS order by descripcion asc", cnSQL)
                    sqlCmd.CommandTimeout = 600
                    ' The query text contains no @cod_versionpagos, so this value does not change
                    ' the rows returned.
                    Dim parameterID As New SqlClient.SqlParameter("@cod_versionpagos", SqlDbType.Int)
                    parameterID.Value = 0
                    sqlCmd.Parameters.Add(parameterID)

                    cnSQL.Open()
                    Dim oSqlDataReader As SqlClient.SqlDataReader = sqlCmd.ExecuteReader
                    ' With no rows the combo is not cleared and keeps its previous items.
                    If oSqlDataReader.HasRows Then
                        ocbExclusionItems.Items.Clear()
                        While oSqlDataReader.Read
                            Dim listadeItem As New ListadeItems(oSqlDataReader("descripcion").ToString, CInt(oSqlDataReader("cod_versionpagos")))
                            ocbExclusionItems.Items.Add(listadeItem)
                        End While
                    End If

                End Using
            End Using
        Catch ex As SqlClient.SqlException
            Throw New BusinessP360Exception(ex.Number.ToString(), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception($"{ex.Message}{Environment.NewLine}{MethodBase.GetCurrentMethod()}")
        Finally
            If cnSQL IsNot Nothing Then
                If cnSQL.State = ConnectionState.Open Then
                    cnSQL.Close()
                    cnSQL.Dispose()
                End If
            End If
        End Try


    End Sub


    ''' <summary>
    ''' Fills the combo with the physician file versions, newest cod_fichero first, and preselects
    ''' the version flagged vigente.
    ''' </summary>
    Public Sub LLenaSelector_WinComboBox_VersionFicheroMedico(ByVal ocbExclusionItems As ComboBox)
        Dim oItem As ListadeItems
        Dim vigente As Integer = -1
        Dim contador As Integer = 0
        Dim cn As SqlClient.SqlConnection = Nothing

        Try
            cn = New SqlClient.SqlConnection(vg_connectionStringP360)

            Using sqlCmd As New SqlClient.SqlCommand("SELECT  cod_fichero, nombre_completo, vigente FROM prescr.V_FICHERO order by  cod_fichero desc ", cn)
                sqlCmd.CommandTimeout = 600
                cn.Open()

                Dim rdoLector As SqlClient.SqlDataReader = sqlCmd.ExecuteReader

                ' With no rows the combo is not cleared and keeps its previous items and
                ' selection.
                If rdoLector.HasRows Then

                    ocbExclusionItems.Items.Clear()
                    Do While rdoLector.Read
                        oItem = New ListadeItems(rdoLector("nombre_completo").ToString, CInt(rdoLector("cod_fichero")))
                        ocbExclusionItems.Items.Add(oItem)

                        ' contador matches the combo index because the items were cleared first
                        ' and are added in reader order. If several rows are vigente, the last one
                        ' wins, which is the lowest cod_fichero under DESC. A NULL vigente makes
                        ' Convert.ToBoolean throw InvalidCastException.
                        If Convert.ToBoolean(rdoLector("vigente")) Then
                            vigente = contador
                        End If
                        contador += 1
                    Loop

                    ' When no row is vigente, the current selection is left unchanged.
                    If vigente <> -1 Then
                        ocbExclusionItems.SelectedIndex = vigente
                    End If
                End If
            End Using
        Catch ex As SqlClient.SqlException
            Throw New BusinessP360Exception(ex.Number.ToString(), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception($"{ex.Message}{Environment.NewLine}{MethodBase.GetCurrentMethod()}")
        Finally
            If cn IsNot Nothing AndAlso cn.State = ConnectionState.Open Then
                cn.Close()
                cn.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Offers only the months in which both FACT_RX and FACT_VENTAS have run, newest first.
    ''' </summary>
    Public Sub LLenaSelector_WinComboBox_Comisiones(ByVal comboName As ComboBox)

        Try

            Using cnSQL As New SqlClient.SqlConnection(vg_connectionStringP360)
                cnSQL.Open()

                ' INTERSECT keeps only the rows where ANIO, Mes and fecha_ord all appear for both
                ' FACT_RX and FACT_VENTAS, so a month is offered only once both processes have
                ' run. ORDER BY sorts the combined result.
                Dim txt_SQL As String = "SELECT DISTINCT ANIO,DATENAME(month , cast(cast(ANIO as varchar)+MES+'01' as date)) as Mes,fecha_ord" _
                    & " FROM V_EJECUCIONES_PROCESOS where proceso='FACT_RX'" _
                    & " intersect" _
                    & " SELECT DISTINCT ANIO,DATENAME(month , cast(cast(ANIO as varchar)+MES+'01' as date)) as Mes,fecha_ord" _
                    & " FROM V_EJECUCIONES_PROCESOS where proceso='FACT_VENTAS'" _
                    & " ORDER BY  fecha_ord desc"
                Using sqlCmd As New SqlClient.SqlCommand(txt_SQL, cnSQL)
                    sqlCmd.CommandTimeout = 600
                    Dim oReader As SqlClient.SqlDataReader = sqlCmd.ExecuteReader

                    comboName.Items.Clear()
                    While oReader.Read
                        ' The reader resolves "MES" to the Mes alias by a case-insensitive
                        ' fallback, and each item reads "Month-Year".
                        comboName.Items.Add(String.Format("{0}-{1}", oReader("MES"), oReader("ANIO")))
                    End While

                End Using
            End Using

        Catch ex As SqlClient.SqlException
            Throw New BusinessP360Exception(ex.Number.ToString(), ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception($"{ex.Message}{Environment.NewLine}{MethodBase.GetCurrentMethod()}")
        End Try

    End Sub

    ''' <summary>
    ''' Comprueba que el nombre de un objeto de base de datos solo contiene letras, dígitos,
    ''' guiones bajos, puntos o corchetes antes de insertarlo en una consulta SQL.
    ''' </summary>
    Private Function ValidaNombreObjetoDB(ByVal nombreObjeto As String) As String
        ' The table name is concatenated into the SQL text, and object names cannot be sent as
        ' parameters, so it is checked first. Only word characters (letters, digits and
        ' underscore, Unicode included), dots and square brackets pass. For example "3_VENTAS_R3M"
        ' and "prescr.T_CRUCE_FICHERO" pass, while any space, quote, semicolon or hyphen throws
        ' ArgumentException before a connection is opened.
        If Not Text.RegularExpressions.Regex.IsMatch(If(nombreObjeto, String.Empty), "^[\w\.\[\]]*$") Then
            Throw New ArgumentException("Nombre de objeto de base de datos no válido.", NameOf(nombreObjeto))
        End If
        Return nombreObjeto
    End Function

#End Region

End Module
