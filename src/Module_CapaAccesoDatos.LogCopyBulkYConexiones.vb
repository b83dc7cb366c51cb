Option Explicit On
Imports System.IO
Imports System.Net.Mail
Imports System.Text.RegularExpressions
Imports DevExpress.Data.Helpers
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports Pharma360.Js
Imports System.Data.SqlClient


Partial Module Module_CapaAccesoDatos

#Region "  Variables Globales  "

#End Region


#Region "metodo de grabacion de log de conexion y accion"

    ''' <summary>
    ''' Logging is best-effort. It returns at once when there is no connection string, and any
    ''' failure below is swallowed, so the logged action never fails because of the log.
    ''' </summary>
    Public Sub registraLogConeccionyAccion(ByVal v_usuario As String, ByVal accion As String)
        Try
            If String.IsNullOrEmpty(vg_connectionStringP360) Then Return

            ' Obtener origen (método que llamó este)
            Dim origen As String = "Desconocido"
            Try
                ' Frame 1 is the direct caller. If another helper is put between the caller and
                ' this method, ORIGEN records the helper's name instead.
                Dim st As New StackFrame(1) ' El método que llamó a este
                Dim mi As Reflection.MethodBase = st.GetMethod()
                If mi IsNot Nothing Then
                    origen = mi.Name
                End If
            Catch
                origen = "NoDisponible"
            End Try

            ' Sanitizar parámetros según columnas de la tabla:
            ' USUARIO VARCHAR(50), IP VARCHAR(200), ACCION VARCHAR(2000), FUENTE VARCHAR(20), ORIGEN VARCHAR(400)
            Dim usuarioSan As String = If(String.IsNullOrEmpty(v_usuario), "SISTEMA", v_usuario)
            Dim accionSan As String = If(String.IsNullOrEmpty(accion), "Sin descripción", accion)
            ' ACCION is VARCHAR(2000), so longer text is cut to its first 2000 characters.
            If accionSan.Length > 2000 Then accionSan = accionSan.Substring(0, 2000)
            Dim ipSan As String = "0.0.0.0"
            Try
                Dim ipRaw As String = Module_rutinasGlobalesPharma360.GetIPAddress()
                If Not String.IsNullOrEmpty(ipRaw) Then ipSan = ipRaw
            Catch
                ipSan = "0.0.0.0"
            End Try
            ' ORIGEN is VARCHAR(400).
            If origen.Length > 400 Then origen = origen.Substring(0, 400)

            Using vl_conexion As New System.Data.SqlClient.SqlConnection(vg_connectionStringP360)
                vl_conexion.Open()
                Dim sSql As String = "INSERT INTO DBO.T_LOG_CONECCIONYACCIONES " &
                                     "(USUARIO, IP, ACCION, FUENTE, ORIGEN) " &
                                     "VALUES (@col_usuario, @col_ip, @col_accion, @col_fuente, @col_origen)"

                Using vl_comando As New System.Data.SqlClient.SqlCommand(sSql, vl_conexion)
                    vl_comando.Parameters.Add("@col_usuario", SqlDbType.VarChar, 50).Value = usuarioSan
                    vl_comando.Parameters.Add("@col_ip", SqlDbType.VarChar, 200).Value = ipSan
                    vl_comando.Parameters.Add("@col_accion", SqlDbType.VarChar, 2000).Value = accionSan
                    ' Fuente identificativa: si es interna asumimos 'aplicacion'
                    vl_comando.Parameters.Add("@col_fuente", SqlDbType.VarChar, 20).Value = "aplicacion"
                    vl_comando.Parameters.Add("@col_origen", SqlDbType.VarChar, 400).Value = origen
                    vl_comando.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception

        End Try
    End Sub


#End Region

#Region "leer informacion de un archivo en csv y crear estructura TABLA DESTINO VIENE DEL CONFUG"
    ''' <summary>
    ''' Lee información desde archivo (XLS o CSV) con configuración automática desde JSON
    ''' </summary>
    ''' <param name="pfuente">Nombre de la fuente (debe estar configurada en el JSON)</param>
    ''' <param name="anioDataProcesamiento">Año de procesamiento</param>
    ''' <param name="mesDataProcesamiento">Mes de procesamiento</param>
    ''' <param name="pdistribuidor">Código del distribuidor</param>
    ''' <param name="pnombreArchivo">Nombre del archivo a leer</param>
    ''' <param name="pcarpeta">Ruta de la carpeta que contiene el archivo</param>
    ''' <param name="bolColName">No se usa actualmente (lo maneja el JSON)</param>
    ''' <param name="strFormat">Formato del archivo</param>
    ''' <returns>DataTable con los datos leídos</returns>
    Public Function leeInformacionycreatablaDesdeArchivo(pfuente As String, anioDataProcesamiento As String, mesDataProcesamiento As String, pdistribuidor As String, pnombreArchivo As String, pcarpeta As String, bolColName As Boolean, strFormat As String) As DataTable
        ' Verificar que la fuente esté configurada en el JSON
        Dim vl_configFuente As ConfiguracionFuente = GestorConfigETL.ObtenerPorNombre(pfuente)
        ' Reading only proceeds for sources listed in the JSON configuration; otherwise the
        ' exception names the source. bolColName is not passed on.
        If vl_configFuente IsNot Nothing Then
            Return LeerArchivoDesdeConfigJSON(pfuente, anioDataProcesamiento, mesDataProcesamiento, pdistribuidor, pnombreArchivo, pcarpeta, strFormat)
        Else
            Throw New System.Exception(String.Format("La fuente '{0}' no está configurada en EstructuraContratoServiciosETL.json", pfuente))
        End If
    End Function


#End Region


#Region "copybulk"

    Private Sub CrearSchemaIniUTF8(carpeta As String, nombreArchivo As String, tieneEncabezado As Boolean, formato As String)
        Try
            ' The whole schema.ini in the folder is overwritten with this single section, which
            ' drops sections for other files. Any error is swallowed and the file may be left
            ' unwritten.
            Dim rutaIni As String = Path.Combine(carpeta, "schema.ini")

            Dim sbIni As New System.Text.StringBuilder()
            Dim vl_formato As String

            ' "CSVDelimited" becomes "Delimited(,)", "TabDelimited" and "Delimited(x)" are kept,
            ' and anything else is wrapped, so ";" becomes "Delimited(;)".
            Select Case True
                Case formato.Equals("CSVDelimited", StringComparison.OrdinalIgnoreCase)
                    vl_formato = "Delimited(,)"
                Case formato.Equals("TabDelimited", StringComparison.OrdinalIgnoreCase)
                    vl_formato = "TabDelimited"
                Case formato.StartsWith("Delimited(", StringComparison.OrdinalIgnoreCase)
                    vl_formato = formato
                Case Else
                    vl_formato = "Delimited(" & formato & ")"
            End Select

            Dim vl_encabezado As String = If(tieneEncabezado, "True", "False")

            ' The section header must equal the file name. Written as ASCII, any non-ASCII
            ' character in the name comes out as '?'.
            sbIni.AppendLine("[" & nombreArchivo & "]")
            sbIni.AppendLine("ColNameHeader=" & vl_encabezado)
            sbIni.AppendLine("Format=" & vl_formato)
            ' 0 makes the text driver scan every row to infer column types.
            sbIni.AppendLine("MaxScanRows=0")
            ' 65001 is the UTF-8 code page.
            sbIni.AppendLine("CharacterSet=65001")
            sbIni.AppendLine("DecimalSymbol=.")
            sbIni.AppendLine("TextDelimiter=""")

            ' Codificación ASCII para evitar BOM
            File.WriteAllText(rutaIni, sbIni.ToString(), System.Text.Encoding.ASCII)
        Catch ex As Exception
        End Try
    End Sub


    Private Sub AddColumnMappings(bulkCopy As SqlBulkCopy, pfuente As String)
        Select Case pfuente

            Case "INFORMACION_MENSUAL(MERCADO)"


            Case "INFORMACION_MENSUAL(PRESCRIPCIONES)"

        End Select
    End Sub
    ''' <summary>
    ''' Realiza una inserción masiva de datos sin archivos temporales.
    ''' Tomará el nombre de la TABLA DESTINO de la variable global, verificará que las columnas tengan el mismo nombre y las cargara con el sqlbulkcopy
    ''' mas rapido que hacerlo bajando a disco temporal.
    ''' </summary>
    ''' <param name="p_codigo_fuente">Código de la fuente (ej. "INFORMACION_MENSUAL(PRESCRIPCIONES)")</param>
    ''' <param name="p_distribuidor">Código del distribuidor (ej. "D0002")</param>
    ''' <param name="v_tabla">Tabla de datos a insertar</param>
    ''' <exception cref="ArgumentException">Si parámetros son inválidos</exception>
    ''' <exception cref="Exception">Si ocurre error en SQL o carga</exception>
    Public Sub DB_Copybulk(p_codigo_fuente As String, p_distribuidor As String, ByVal v_tabla As DataTable)
        ' Validaciones básicas
        If String.IsNullOrWhiteSpace(p_codigo_fuente) Then
            Throw New ArgumentException("p_codigo_fuente no puede estar vacío.")
        End If

        ' An empty table is rejected here rather than opening a connection to copy nothing.
        If v_tabla Is Nothing OrElse v_tabla.Rows.Count = 0 Then
            Throw New ArgumentException("La tabla de datos está vacía o es nula")
        End If

        ' The destination table comes from the global, not from p_codigo_fuente, so the caller
        ' must set vg_NombreTablaDestino before calling. p_codigo_fuente only appears in the error
        ' message.
        Dim vl_nombreTablaDestino As String = Module_VariablesGlobalesP360.vg_NombreTablaDestino

        If String.IsNullOrWhiteSpace(vl_nombreTablaDestino) Then
            Throw New Exception($"No se encontró tabla destino para el código de fuente: {p_codigo_fuente}")
        End If

        Try
            ' =====================================================
            ' VALIDAR COLUMNAS ANTES DE HACER BULK COPY
            ' =====================================================
            Using vl_conn As New SqlConnection(vg_connectionStringP360)
                vl_conn.Open()

                ' Obtener columnas reales de la tabla destino
                Dim vl_columnasTablaDestino As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

                ' Extraer schema y nombre de tabla
                Dim vl_partesNombre() As String = vl_nombreTablaDestino.Replace("[", "").Replace("]", "").Split("."c)
                ' "[dbo].[T_X]" gives schema dbo and table T_X, and a bare "T_X" defaults to dbo.
                ' With a three-part name, the first two parts are read as schema and table.
                Dim vl_schema As String = If(vl_partesNombre.Length > 1, vl_partesNombre(0), "dbo")
                Dim vl_tabla As String = If(vl_partesNombre.Length > 1, vl_partesNombre(1), vl_partesNombre(0))

                Using vl_infoCmd As New SqlCommand("SELECT COLUMN_NAME FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_SCHEMA = @schema AND TABLE_NAME = @tabla", vl_conn)
                    vl_infoCmd.Parameters.AddWithValue("@schema", vl_schema)
                    vl_infoCmd.Parameters.AddWithValue("@tabla", vl_tabla)

                    Using vl_reader As SqlDataReader = vl_infoCmd.ExecuteReader()
                        While vl_reader.Read()
                            vl_columnasTablaDestino.Add(vl_reader.GetString(0))
                        End While
                    End Using
                End Using

                ' An empty result means the table does not exist under that schema or the login
                ' cannot see its columns.
                If vl_columnasTablaDestino.Count = 0 Then
                    Throw New Exception($"No se encontró la tabla destino '{vl_nombreTablaDestino}' o no tiene columnas accesibles.")
                End If

                ' Identificar columnas del DataTable que NO existen en la tabla destino
                Dim vl_columnasOrigenValidas As New List(Of String)
                Dim vl_columnasOrigenInvalidas As New List(Of String)
                Dim vl_columnasIgnoradas As New List(Of String)

                For Each col As DataColumn In v_tabla.Columns
                    Dim vl_nombreColOrigen As String = col.ColumnName

                    ' Ignorar la columna 'orden'
                    If vl_nombreColOrigen.Equals("orden", StringComparison.OrdinalIgnoreCase) Then
                        vl_columnasIgnoradas.Add(vl_nombreColOrigen)
                        Continue For
                    End If

                    ' The HashSet was built with OrdinalIgnoreCase, so "Periodo" matches a
                    ' destination column "PERIODO".
                    If vl_columnasTablaDestino.Contains(vl_nombreColOrigen) Then
                        vl_columnasOrigenValidas.Add(vl_nombreColOrigen)
                    Else
                        vl_columnasOrigenInvalidas.Add(vl_nombreColOrigen)
                    End If
                Next

                ' Si hay columnas inválidas, generar error detallado
                If vl_columnasOrigenInvalidas.Count > 0 Then
                    Dim vl_mensajeError As New System.Text.StringBuilder()
                    vl_mensajeError.AppendLine($"ERROR DE MAPEO EN BULKCOPY - Tabla destino: {vl_nombreTablaDestino}")
                    vl_mensajeError.AppendLine()
                    vl_mensajeError.AppendLine($"═══ COLUMNAS QUE FALLAN ({vl_columnasOrigenInvalidas.Count}) ═══")
                    For Each colFail As String In vl_columnasOrigenInvalidas
                        vl_mensajeError.AppendLine($"  ✗ '{colFail}'")
                    Next
                    vl_mensajeError.AppendLine()
                    vl_mensajeError.AppendLine($"═══ COLUMNAS EN TABLA DESTINO ({vl_columnasTablaDestino.Count}) ═══")
                    vl_mensajeError.AppendLine($"  {String.Join(", ", vl_columnasTablaDestino.OrderBy(Function(x) x))}")
                    vl_mensajeError.AppendLine()
                    vl_mensajeError.AppendLine($"═══ COLUMNAS EN DATATABLE ORIGEN ({v_tabla.Columns.Count}) ═══")
                    vl_mensajeError.AppendLine($"  {String.Join(", ", (From c As DataColumn In v_tabla.Columns Select c.ColumnName).OrderBy(Function(x) x))}")

                    Throw New Exception(vl_mensajeError.ToString())
                End If

                ' No transaction is passed, so each 5000-row batch commits on its own. A failure
                ' partway through leaves the batches already sent in the table. TableLock holds a
                ' bulk-update lock on the table for the whole load.
                Using vl_bulkCopy As New SqlBulkCopy(vl_conn, SqlBulkCopyOptions.TableLock, Nothing)
                    vl_bulkCopy.DestinationTableName = vl_nombreTablaDestino
                    ' 600 seconds; the default of 30 is too short for monthly files.
                    vl_bulkCopy.BulkCopyTimeout = 600
                    vl_bulkCopy.BatchSize = 5000
                    ' Raises SqlRowsCopied every 5000 rows, the same size as a batch.
                    vl_bulkCopy.NotifyAfter = 5000

                    vl_bulkCopy.ColumnMappings.Clear()

                    ' Crear mapeos de columnas con nombres DIRECTOS (sin normalizar)
                    For Each vl_colName As String In vl_columnasOrigenValidas
                        Dim vl_columnName As String = vl_colName
                        Dim vl_columnNameDestino As String = vl_columnasTablaDestino.First(Function(x) x.Equals(vl_columnName, StringComparison.OrdinalIgnoreCase))
                        vl_bulkCopy.ColumnMappings.Add(vl_columnName, vl_columnNameDestino)
                    Next

                    ' Evento de progreso (opcional)
                    AddHandler vl_bulkCopy.SqlRowsCopied, AddressOf OnSqlRowsCopied

                    vl_bulkCopy.WriteToServer(v_tabla)
                End Using
            End Using

        Catch ex As SqlException
            ' SQL errors keep their number, message and procedure in BusinessP360Exception. Other
            ' errors get the method signature appended and keep the original as inner exception.
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As System.Exception
            Throw New Exception(ex.Message & " - " & System.Reflection.MethodBase.GetCurrentMethod().ToString(), ex)
        End Try
    End Sub

    Public Function GetConnectionStringySeteaAmbienteP360(ambienteProduccion As Boolean) As String
        Dim vl_connectionStringEntornoP360 As String = My.Settings.Pharma360ConnectionStringEntornoP360Produccion
        Try
            If ambienteProduccion Then
                vl_connectionStringEntornoP360 = My.Settings.Pharma360ConnectionStringEntornoP360Produccion
                ' The chosen string is also written to the setting named ...Produccion, so after a
                ' call with False that setting holds the test connection. vg_connectionStringP360
                ' is not set here; the caller must assign the returned value.
                My.Settings("Pharma360ConnectionStringProduccion") = My.Settings.Pharma360ConnectionStringEntornoP360Produccion
            ElseIf ambienteProduccion = False Then
                vl_connectionStringEntornoP360 = My.Settings.Pharma360ConnectionStringEntornoP360Pruebas
                My.Settings("Pharma360ConnectionStringProduccion") = My.Settings.Pharma360ConnectionStringEntornoP360Pruebas
            End If
            Return vl_connectionStringEntornoP360
        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message & System.Reflection.MethodBase.GetCurrentMethod().ToString())
        End Try
    End Function
    Public Function GetConnectionStringSeguridad() As String
        Try
            Return My.Settings.Pharma360SeguridadConnectionString
        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message & System.Reflection.MethodBase.GetCurrentMethod().ToString())
        End Try
    End Function

    Private Sub OnSqlRowsCopied(sender As Object, args As SqlRowsCopiedEventArgs)
        Try
            Console.WriteLine("Copied {0} so far...", args.RowsCopied)
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message & System.Reflection.MethodBase.GetCurrentMethod().ToString())
        End Try
    End Sub
#End Region


#Region "datos administrables para data souce vistas tabla"

    ''' <summary>
    '''  Superclase que obtiene datos a traves del datasorce para que pueda ser usado como origen de datos en :
    '''  spreadshe, dasboard, pivot grid, form, etc.
    ''' </summary>
    ''' <param name="sqlCommand">Comando sql simple(cadena); store procedure o consulta simple</param>
    ''' <returns>Tabla resultante de la ejeccucion de un procedimiento almancenado que se uso para crear el datasource</returns>
    ''' <remarks></remarks>
    Public Function ObtieneDatosComoDataSource(sqlCommand As String) As DataTable
        Try
            Using vl_Conexion As New SqlConnection(vg_connectionStringP360)
                Using vl_Comando As New SqlCommand(sqlCommand, vl_Conexion)
                    ' Fill opens and closes the connection itself. The text runs as
                    ' CommandType.Text, so a procedure needs its name as the first statement or an
                    ' EXEC.
                    Using vl_adapter As New SqlDataAdapter(vl_Comando)
                        Dim sTable As New DataTable()
                        ' The invariant locale keeps sorting, filter expressions and string
                        ' conversions on this table independent of the user's regional settings.
                        sTable.Locale = System.Globalization.CultureInfo.InvariantCulture
                        vl_adapter.Fill(sTable)
                        Return sTable
                    End Using
                End Using
            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number.ToString(), ex.Message, ex.Procedure)
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message & System.Reflection.MethodBase.GetCurrentMethod().ToString())
        End Try
    End Function
    Public Function ObtieneDatosComoDataSourceSeguridad(sqlCommand As String) As DataTable
        ' This always uses the security database from settings, whichever environment was selected
        ' for vg_connectionStringP360.
        Dim vl_connectionStringP360 As String = GetConnectionStringSeguridad()
        Try
            Using vl_Conexion As New SqlConnection(vl_connectionStringP360)
                Using vl_Comando As New SqlCommand(sqlCommand, vl_Conexion)
                    Using vl_adapter As New SqlDataAdapter(vl_Comando)
                        Dim sTable As New DataTable()
                        sTable.Locale = System.Globalization.CultureInfo.InvariantCulture
                        vl_adapter.Fill(sTable)
                        Return sTable
                    End Using
                End Using
            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number.ToString(), ex.Message, ex.Procedure)
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message & System.Reflection.MethodBase.GetCurrentMethod().ToString())
        End Try
    End Function
#End Region


#Region "ObtieneValorEscalarPorFiltro()"


    ''' <summary>
    ''' Devuelve el primer campo del primer registro que se encuentre en una tabla, haciendo filtro en un campo dado.
    ''' </summary>
    ''' <param name="tablaOVista">Nombre de tabla o vista de la que se van a comparar campos</param>
    ''' <param name="campoSelect">Nombre del campo que se va a retornar</param>
    ''' <param name="campoFiltro">Campo utilizado como filtro</param>
    ''' <param name="valorFiltro">Valor de campo utilizado como filtro</param>
    ''' <returns>Valor utilizado para buscar en el campo retornado</returns>
    Public Function ObtieneValorEscalarPorFiltro(tablaOVista As String, campoSelect As String, campoFiltro As String, valorFiltro As Object) As Object
        If String.IsNullOrEmpty(vg_connectionStringP360) Then Throw New Exception("La cadena de conexión vg_connectionStringP360 es nula o vacía.")

        ' These names are pasted into the SQL text, so only letters, digits, underscore, dot and
        ' brackets are allowed. "dbo.[T_X]" passes, while "T X" or "a;b" throws before any
        ' connection is opened.
        Dim identifierPattern As String = "^[A-Za-z0-9_\.\[\]]+$"
        If Not Regex.IsMatch(tablaOVista, identifierPattern) Then Throw New Exception("tablaOVista contiene caracteres no permitidos.")
        If Not Regex.IsMatch(campoSelect, identifierPattern) Then Throw New Exception("campoSelect contiene caracteres no permitidos.")
        If Not Regex.IsMatch(campoFiltro, identifierPattern) Then Throw New Exception("campoFiltro contiene caracteres no permitidos.")

        Dim sqlCmd As String =
            $"SELECT {campoSelect} " &
            $"FROM {tablaOVista} " &
            $"WHERE {campoFiltro} = @valorFiltro"

        Try
            Using vl_conexion As New SqlConnection(vg_connectionStringP360)
                vl_conexion.Open()
                Using vl_comando As New SqlCommand(sqlCmd, vl_conexion)
                    vl_comando.CommandType = CommandType.Text
                    ' The value is sent as VarChar, so the comparison is done against the varchar
                    ' form of the value. A Nothing filter becomes NULL, "= NULL" never matches,
                    ' and the result is then Nothing.
                    Dim vl_valorParametro As SqlParameter = vl_comando.Parameters.Add("@valorFiltro", SqlDbType.VarChar)
                    vl_valorParametro.Value = If(valorFiltro Is Nothing, DBNull.Value, valorFiltro)
                    ' This returns the first column of the first row, or Nothing when no row
                    ' matches. There is no ORDER BY, so when several rows match, which one is
                    ' returned is not fixed.
                    Return vl_comando.ExecuteScalar()
                End Using
            End Using
        Catch ex As SqlException
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message & System.Reflection.MethodBase.GetCurrentMethod().ToString())
        End Try
    End Function
#End Region


#Region "helpres"


    ''' <summary> Obtiene el caracter delimitante a partir del string format de la importacion. </summary>
    Public Function GetDelimitadorDesdeStrFormat(strFormat As String) As Char
        ' Blank or Nothing means a comma.
        If String.IsNullOrWhiteSpace(strFormat) Then Return ","c
        Dim f As String = strFormat.Trim()
        ' "TabDelimited" es tabulador
        If f.Equals("TabDelimited", StringComparison.OrdinalIgnoreCase) Then Return ControlChars.Tab
        ' "CSVDelimited" es coma
        If f.Equals("CSVDelimited", StringComparison.OrdinalIgnoreCase) Then Return ","c
        ' "Delimited(x)" extraemos x
        If f.StartsWith("Delimited(", StringComparison.OrdinalIgnoreCase) AndAlso f.EndsWith(")") Then
            ' extraer contenido entre paréntesis
            Dim inner As String = f.Substring("Delimited(".Length, f.Length - "Delimited(".Length - 1)
            ' quizá haya espacios
            inner = inner.Trim()
            If inner.Length > 0 Then
                ' tomamos el primer carácter como delimitador
                Return inner(0)
            End If
        End If
        ' fallback: coma
        Return ","c
    End Function

    ''' <summary>
    ''' '  "Pack   Code" ' becomes "PACK CODE". Nothing gives "", a lone '"' is kept because of the
    ''' length check, and only runs of spaces are collapsed, not tabs.
    ''' </summary>
    Private Function NormalizarHeader(s As String) As String
        If s Is Nothing Then Return String.Empty
        Dim t = s.Trim()
        If t.StartsWith("""") AndAlso t.EndsWith("""") AndAlso t.Length >= 2 Then t = t.Substring(1, t.Length - 2).Trim()
        Do While t.Contains("  ")
            t = t.Replace("  ", " ")
        Loop
        Return t.ToUpperInvariant()
    End Function

    ''' <summary>
    ''' All six headers must be present; extra columns and their order do not matter. List.Contains
    ''' is case-sensitive, so the headers must already have gone through NormalizarHeader.
    ''' </summary>
    Private Function EsFormatoPrescripcionesIQVIA(headersNormalizados As List(Of String)) As Boolean
        If headersNormalizados Is Nothing OrElse headersNormalizados.Count = 0 Then Return False

        Return headersNormalizados.Contains("PERIOD") AndAlso
               headersNormalizados.Contains("LABORATORY CODE") AndAlso
               headersNormalizados.Contains("PACK CODE") AndAlso
               headersNormalizados.Contains("DOCTOR CODE") AndAlso
               headersNormalizados.Contains("RUC") AndAlso
               headersNormalizados.Contains("RX")
    End Function

#End Region

End Module
