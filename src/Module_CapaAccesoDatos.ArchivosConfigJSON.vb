' Reads a delimited text file into a DataTable whose columns and mapping come from a source
' configuration looked up by name, and also fetches one doctor's summary row from the database.
' The reader resolves the configuration, checks the file, derives the wanted YYYYMM period,
' detects the encoding and parses the header. It then picks a contract whose mapping links each
' configured field to a file header, and fills one row per kept record. It sets the shared
' vg_NombreTablaDestino, applies an optional period filter, and logs a summary only after a
' successful read. The doctor lookup is independent of the reader and uses a parameterized query.
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports Microsoft.VisualBasic.FileIO

Partial Module Module_CapaAccesoDatos

    Private Enum SelectorModo
        Fichero = 1
        MesAnio = 2
    End Enum

    '************************************************************************************
    '****** FUNCIONES FASE 3 Y FASE 4 (Archivos y Vistas Previas) - JSON GENÉRICO
    '************************************************************************************

    ''' <summary>
    ''' Lee un archivo CSV usando la configuración JSON de la fuente
    ''' No requiere funciones específicas por fuente
    ''' TODA la normalización (texto, números, fechas) vive en esta función
    ''' </summary>
    Public Function LeerArchivoDesdeConfigJSON(
    pfuente As String,
    panio As String,
    pmes As String,
    pdistribuidor As String,
    pnombreArchivo As String,
    pcarpeta As String,
    strFormat As String) As DataTable

        ' =========================================================================================
        ' (A) OBTENER CONFIGURACIÓN
        ' =========================================================================================
        Dim config As ConfiguracionFuente = GestorConfigETL.ObtenerPorNombre(pfuente)
        ' The lookup gives Nothing for an unknown source name, and throwing here stops before the
        ' file is opened or the shared destination table name is changed.
        If config Is Nothing Then
            Throw New Exception($"Fuente no configurada en JSON: {pfuente}")
        End If

        ' =========================================================================================
        ' (B) RUTA ABSOLUTA
        ' =========================================================================================
        Dim filePath As String = Path.Combine(pcarpeta, pnombreArchivo)
        ' Checking first gives a message with the full combined path instead of a parser error
        ' about a missing file.
        If Not File.Exists(filePath) Then
            Throw New Exception("No se encontró el archivo: " & filePath)
        End If

        ' =========================================================================================
        ' (C) PERIODO: YYYYMM a partir de año + mes textual
        ' =========================================================================================
        Dim periodoDeseado As String = ""
        ' Only sources with a period filter need the target period. pmes must be a full month name
        ' in the current culture: under a Spanish culture "agosto" gives 8, so panio "2024"
        ' becomes "202408". Any other text makes ParseExact throw. With the filter off,
        ' periodoDeseado stays empty.
        If config.TieneFiltroPeriodo Then
            Dim numMes As Integer = DateTime.ParseExact(pmes, "MMMM", CultureInfo.CurrentCulture).Month
            periodoDeseado = panio & numMes.ToString("00")
        End If

        ' =========================================================================================
        ' (D) DELIMITADOR
        ' =========================================================================================
        Dim delimitador As Char = GetDelimitadorDesdeStrFormat(strFormat)

        ' =========================================================================================
        ' (E) TABLA DESTINO
        ' =========================================================================================
        vg_NombreTablaDestino = config.TablaDestino

        ' Rows are later filled by indexing columns with each field's lowercased name, so every
        ' configured field must resolve to a column of this table.
        Dim dt As DataTable = config.CrearDataTable()

        ' =========================================================================================
        ' (F) HELPERS DE NORMALIZACIÓN (en código dentro del backend)
        ' =========================================================================================
        Dim TrimLongitud As Func(Of String, Integer, String) =
            Function(v As String, maxLen As Integer)
                ' Null or empty input becomes "", and other text is trimmed and then cut: "
                ' ABCDEFG " with maxLen 4 gives "ABCD".
                If String.IsNullOrEmpty(v) Then Return ""
                v = v.Trim()
                If v.Length > maxLen Then Return v.Substring(0, maxLen)
                Return v
            End Function

        ' Normalización de PERIODO a formato YYYYMM
        Dim NormalizarPeriodo As Func(Of String, String, String) =
          Function(valorPeriodo As String, yyyymm As String) As String
              ' The checks below run in order and the first pattern that matches wins. The result
              ' is either six characters in YYYYMM form or "" when nothing matches, and the caller
              ' does the comparison.
              If String.IsNullOrWhiteSpace(valorPeriodo) Then Return ""

              Dim rawPer As String = valorPeriodo.Trim()

              ' 1) Ya viene como YYYYMM
              If rawPer.Length = 6 AndAlso rawPer.All(AddressOf Char.IsDigit) Then
                  ' Six digits pass through unchanged with no month range check, so "202413" is
                  ' returned as is.
                  Return rawPer
              End If

              ' 2) Caso principal: 2024-08-01 => "202408"
              If rawPer.Length >= 10 AndAlso rawPer(4) = "-"c AndAlso rawPer(7) = "-"c Then
                  ' Only the length and the dash positions are tested, so "2024-08-01T00:00" also
                  ' yields "202408". The month digits here are not range-checked.
                  Dim y = rawPer.Substring(0, 4)
                  Dim m = rawPer.Substring(5, 2)
                  If y.All(AddressOf Char.IsDigit) AndAlso m.All(AddressOf Char.IsDigit) Then
                      Return y & m
                  End If
              End If

              ' 3) Casos tabajo de IQVIA
              '    (se hacen aquí para evitar tocar el otro lógico)

              ' 3.1) Formatos tipo "2/2021", "2/2021" => "202102"
              If rawPer.Contains("/") Then
                  ' "2/2021" gives month 2 and year 2021, so it becomes "202102". "13/2021" fails
                  ' the month range and falls through to the later checks.
                  Dim partesSlash = rawPer.Split("/"c)
                  If partesSlash.Length = 2 Then
                      Dim m As Integer
                      Dim y As Integer
                      If Integer.TryParse(partesSlash(0), m) AndAlso
                      Integer.TryParse(partesSlash(1), y) AndAlso
                      m >= 1 AndAlso m <= 12 AndAlso
                      y >= 1900 AndAlso y <= 2100 Then
                          Return y.ToString() & m.ToString("00")
                      End If
                  End If

                  ' Soportar tmb "13/01/2024" (CLOSEUP)
                  If partesSlash.Length = 3 Then
                      ' "13/01/2024" is read as day, month, year and gives "202401". The day is
                      ' parsed but never range-checked. A month-first value such as "01/13/2024"
                      ' fails the month check and ends up as "".
                      Dim d As Integer
                      Dim m As Integer
                      Dim y As Integer
                      If Integer.TryParse(partesSlash(0), d) AndAlso
                      Integer.TryParse(partesSlash(1), m) AndAlso
                      Integer.TryParse(partesSlash(2), y) AndAlso
                      m >= 1 AndAlso m <= 12 AndAlso
                      y >= 1900 AndAlso y <= 2100 Then
                          Return y.ToString() & m.ToString("00")
                      End If
                  End If
              End If

              ' 3.3) Formatos tipo "1-3-2024" => "202403"
              If rawPer.Contains("-"c) AndAlso rawPer.Length < 10 Then
                  ' Only strings shorter than ten characters reach this case, so a full-length
                  ' dash date rejected above is not re-read as day-month-year. "1-3-2024" gives
                  ' month 3, so it becomes "202403".
                  Dim parts = rawPer.Split("-"c)
                  If parts.Length = 3 Then
                      ' Día-mes-año
                      Dim d, m, y As Integer
                      If Integer.TryParse(parts(0), d) AndAlso
                          Integer.TryParse(parts(1), m) AndAlso
                          Integer.TryParse(parts(2), y) AndAlso
                          m >= 1 AndAlso m <= 12 AndAlso
                          y >= 1900 AndAlso y <= 2100 Then
                          Return y.ToString() & m.ToString("00")
                      End If
                  End If
              End If

              ' 3.4) Formatos tipo "20240301" => "202403" (La otra variante de IQVIA) 
              If rawPer.Length = 8 AndAlso rawPer.All(AddressOf Char.IsDigit) Then
                  ' "20240301" gives year "2024" and month "03", so it becomes "202403".
                  ' Integer.Parse cannot fail here because all eight characters are digits.
                  Dim y As String = rawPer.Substring(0, 4)
                  Dim m As String = rawPer.Substring(4, 2)
                  Dim mes As Integer = Integer.Parse(m)
                  If mes >= 1 AndAlso mes <= 12 Then
                      Return y & m
                  End If
              End If

              ' 4) Si NO pudo ser normalizado 
              Return ""
          End Function

        ' =========================================================================================
        ' (G) LECTURA DEL ARCHIVO + LLENADO DT
        ' =========================================================================================
        Dim filasProcesadas As Integer = 0
        ' This is declared outside the Using block so the success log written after the parser
        ' closes can still report the detected contract.
        Dim nombreContrato As String = ""
        ' The encoding is chosen before the parser opens, because TextFieldParser decodes with the
        ' encoding given at construction.
        Dim encodingDetectado As Encoding = DetectarEncodingArchivo(filePath)
        Using parser As New TextFieldParser(filePath, encodingDetectado)

            parser.TextFieldType = FieldType.Delimited
            parser.SetDelimiters(delimitador.ToString())
            ' With quoted fields enabled, a value in quotes may contain the delimiter without
            ' being split.
            parser.HasFieldsEnclosedInQuotes = True ' << recomendación CVS compacto Windows 
            ' Raw spacing is kept here; values are trimmed later in getVal and TrimLongitud.
            parser.TrimWhiteSpace = False

            ' EndOfData is already true for a file with no lines, so an empty file is reported
            ' before any header read is tried.
            If parser.EndOfData Then
                Throw New Exception("El archivo está vacío: " & pnombreArchivo)
            End If

            ' ---------- HEADER ----------
            Dim headerFields As String() = parser.ReadFields()
            If headerFields Is Nothing OrElse headerFields.Length = 0 Then
                Throw New Exception("El archivo no tiene encabezados: " & pnombreArchivo)
            End If

            ' ---------- NORMALIZAR HEADERS ----------
            Dim listaHeaders As New List(Of String)
            For Each h In headerFields
                ' Blank header names are dropped from the list used for contract detection and the
                ' required-header check.
                Dim headerNorm = NormalizarHeader(h)  ' lower + trim
                If Not String.IsNullOrWhiteSpace(headerNorm) Then
                    listaHeaders.Add(headerNorm)
                End If
            Next
            If listaHeaders.Count = 0 Then
                Throw New Exception("El archivo no tiene encabezados válidos: " & pnombreArchivo)
            End If

            ' ---------- DETECTAR CONTRATO ----------
            nombreContrato = GestorConfigETL.DetectarContrato(listaHeaders, config)
            If String.IsNullOrEmpty(nombreContrato) Then
                Throw New Exception($"No se reconoce el contrato del archivo para {config.Codigo}. " &
                                    "Verifique que los headers coincidan con IQVIA, CLOSEUP o STANDARD.")
            End If
            ' The detected name is used as a key into the source's contracts, and that contract
            ' supplies both the required headers and the field mapping.
            Dim contrato = config.Contratos(nombreContrato)

            ' ---------- VALIDAR REQUERIDOS ----------
            Dim faltantes = GestorConfigETL.ValidarHeadersRequeridos(listaHeaders, contrato)
            ' All missing required headers are listed in one message instead of failing on the
            ' first one.
            If faltantes.Count > 0 Then
                Throw New Exception($"El archivo {nombreContrato} no contiene: " & String.Join(", ", faltantes))
            End If

            ' ---------- CONSTRUIR DICCIONARIO HEADER->INDICE NORMALIZADO ----------
            Dim colIndex As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
            ' This second pass keeps the original positions i, so indices still match the data
            ' fields even when blank headers were left out of listaHeaders. For duplicate
            ' normalized names, the first column wins, and matching ignores case.
            For i As Integer = 0 To headerFields.Length - 1
                Dim headerNormIdx = NormalizarHeader(headerFields(i))
                If Not String.IsNullOrWhiteSpace(headerNormIdx) AndAlso Not colIndex.ContainsKey(headerNormIdx) Then
                    colIndex.Add(headerNormIdx, i)
                End If
            Next

            ' ---------- MAPEO ----------
            Dim mapeo = contrato.Mapeo
            ' Returns "" when the header is blank, is not in the file, or lies beyond a short row;
            ' otherwise it returns the trimmed field. Mapping values must match what
            ' NormalizarHeader produces, or every lookup returns "".
            Dim getVal As Func(Of String(), String, String) =
                Function(fields As String(), headerUpper As String) As String
                    If String.IsNullOrWhiteSpace(headerUpper) Then Return ""
                    If Not colIndex.ContainsKey(headerUpper) Then Return ""
                    Dim idx As Integer = colIndex(headerUpper)
                    If idx < 0 OrElse idx >= fields.Length Then Return ""
                    Return If(fields(idx), "").Trim()
                End Function

            ' ---------- DETECTAR COLUMNA DE PERIODO EN EXCEL ----------
            Dim periodoCampo As CampoConfig = config.ObtenerCampoPeriodo()
            ' The period field's name is used here as written, while row filling uses its
            ' lowercased name. If there is no period field or no mapping entry, this stays empty
            ' and the row filter below is skipped even when TieneFiltroPeriodo is true.
            Dim headerPeriodoExcel As String = ""
            If periodoCampo IsNot Nothing Then
                If mapeo.ContainsKey(periodoCampo.Nombre) Then
                    headerPeriodoExcel = mapeo(periodoCampo.Nombre)
                End If
            End If

            ' ---------- LECTURA DE DATOS ----------
            While Not parser.EndOfData
                Dim fields As String()

                Try
                    fields = parser.ReadFields()
                Catch ex As MalformedLineException
                    ' A malformed line aborts the whole read with its line number, so no partial
                    ' table is returned.
                    Throw New Exception("CSV malformado en línea " & ex.LineNumber, ex)
                End Try

                If fields Is Nothing Then Continue While

                ' ==================================================================
                ' (H) FILTRO DE PERIODO → SOLO con NormalizarPeriodo()
                ' ==================================================================
                If config.TieneFiltroPeriodo AndAlso Not String.IsNullOrEmpty(headerPeriodoExcel) Then
                    ' Rows whose period cannot be normalized give "" and are skipped, since
                    ' periodoDeseado is never empty when the filter is on. With "202408" wanted,
                    ' "1/8/2024" is kept and "2024-07-15" is dropped.
                    Dim valorPeriodoCrudo = getVal(fields, headerPeriodoExcel)
                    Dim periodoNormInterno = NormalizarPeriodo(valorPeriodoCrudo, periodoDeseado)
                    If periodoNormInterno <> periodoDeseado Then
                        Continue While
                    End If
                End If

                ' ==================================================================
                ' (I) ARMAR FILA FINAL
                ' ==================================================================
                Dim row As DataRow = dt.NewRow()

                ' Every configured field gets a value in every row, in configuration order.
                For Each campo As CampoConfig In config.Campos

                    Dim nombreCampoLower As String = campo.Nombre.ToLower()
                    Dim valor As String = ""

                    ' Defaults especiales (@USUARIO / @DISTRIBUIDOR)
                    Select Case campo.ValorDefault
                        ' The @USUARIO and @DISTRIBUIDOR placeholders skip the file lookup, period
                        ' normalization and generic default, and go straight to the length cut.
                        Case "@USUARIO"
                            valor = vg_usuario          ' variable global
                            GoTo proceso_final
                        Case "@DISTRIBUIDOR"
                            valor = pdistribuidor       ' el que te pasa el layout
                            GoTo proceso_final
                    End Select

                    ' Valor crudo del Excel
                    If mapeo.ContainsKey(nombreCampoLower) Then
                        ' Fields with no mapping entry keep "" unless a default applies below.
                        valor = getVal(fields, mapeo(nombreCampoLower))
                    End If

                    ' si es el campo de periodo del FORMULARIO
                    If campo.EsPeriodo AndAlso config.TieneFiltroPeriodo Then
                        ' The stored period is always the normalized YYYYMM, not the raw cell
                        ' text.
                        valor = NormalizarPeriodo(valor, periodoDeseado)
                    End If


                    ' Defaults genéricos
                    If String.IsNullOrEmpty(valor) AndAlso Not String.IsNullOrEmpty(campo.ValorDefault) Then
                        ' This default also fills values that normalization turned into "".
                        valor = campo.ValorDefault
                    End If

proceso_final:
                    ' The value is trimmed and cut to the field's Longitud before being stored
                    ' under the lowercased field name.
                    row(nombreCampoLower) = TrimLongitud(valor, campo.Longitud)

                Next

                dt.Rows.Add(row)
                ' Only rows actually added are counted; rows removed by the period filter are not.
                filasProcesadas += 1
            End While

        End Using

        ' This log entry is written only after the parser has closed without an exception.
        registraLogConeccionyAccion(
            vg_usuario,
            $"Preview {config.Codigo} OK. Archivo={pnombreArchivo}, Contrato={nombreContrato}, Filas={filasProcesadas}"
        )

        Return dt
    End Function

    ''' <summary>
    ''' Returns the first matching row of the panel view, or Nothing when the code has no match.
    ''' ISNULL makes each column a string rather than DBNull, and a missing icon leaves a leading
    ''' space in the specialty.
    ''' </summary>
    Public Function DB_ObtenerInfoGeneralMedico(p_cod_medico_auditoria As String) As DataRow
        Try
            Using connection As New SqlConnection(vg_connectionStringP360)
                connection.Open()
                Dim query As String = "
                SELECT 
                    ISNULL(medico, '')                                                  AS medico,
                    ISNULL(especialidad_icono, '') + ' ' + ISNULL(especialidad, '')     AS especialidad,
                    ISNULL(direccion, '')                                               AS direccion
                FROM prescr.V_APP_PANELMEDICO
                WHERE cod_medico_auditoria = @cod_medico_auditoria"

                Using cmd As New SqlCommand(query, connection)
                    ' The code is sent as a typed VarChar parameter rather than being placed in
                    ' the query text.
                    cmd.Parameters.Add("@cod_medico_auditoria", SqlDbType.VarChar, 50).Value = p_cod_medico_auditoria
                    ' CommandTimeout is in seconds, so the query may run up to ten minutes before
                    ' timing out.
                    cmd.CommandTimeout = 600

                    Using adapter As New SqlDataAdapter(cmd)
                        Dim dt As New DataTable()
                        adapter.Fill(dt)
                        If dt.Rows.Count > 0 Then
                            ' The returned row belongs to a DataTable filled in memory, so it
                            ' stays readable after the adapter and connection are disposed.
                            Return dt.Rows(0)
                        Else
                            Return Nothing
                        End If
                    End Using
                End Using
            End Using
        Catch ex As SqlException
            ' SQL Server errors become BusinessP360Exception carrying the error number, message
            ' and procedure. Any other failure is wrapped in a generic message with the original
            ' as the inner exception.
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Throw New Exception("No se pudo obtener la información del médico.", ex)
        End Try
    End Function


End Module
