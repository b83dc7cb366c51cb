Imports System.IO
Imports System.Text

Module Module_ImportParsing

#Region "Detección de delimitador y encoding"

    ''' <summary>
    ''' Detecta el delimitador más probable analizando las primeras líneas del archivo
    ''' </summary>
    Public Function DetectarDelimitadorArchivo(rutaArchivo As String) As String
        ' Candidate order matters: a later delimiter only wins with a strictly higher score, so
        ' ties go to the earlier one.
        Dim delimitadoresCandidatos As String() = {";", ",", "|", vbTab}
        Dim delimitadorMasProbable As String = ";"
        Dim mejorPuntuacion As Integer = 0
        ' Only non-blank lines count toward this limit, so blank lines at the top do not use it
        ' up.
        Dim maxLineasAnalizar As Integer = 10

        Try
            If String.IsNullOrWhiteSpace(rutaArchivo) OrElse Not File.Exists(rutaArchivo) Then
                Return delimitadorMasProbable
            End If

            Dim primerasLineas As New List(Of String)()
            Dim encodingDetectado As Encoding = DetectarEncodingArchivo(rutaArchivo)

            ' The True flag lets a byte order mark override the given encoding and keeps it out of
            ' the first line.
            Using reader As New StreamReader(rutaArchivo, encodingDetectado, True)
                Dim contadorLineas As Integer = 0
                Dim linea As String

                While contadorLineas < maxLineasAnalizar AndAlso Not reader.EndOfStream
                    linea = reader.ReadLine()
                    If Not String.IsNullOrWhiteSpace(linea) Then
                        primerasLineas.Add(linea)
                        contadorLineas += 1
                    End If
                End While
            End Using

            ' With fewer than two non-blank lines there is nothing to compare, so the default is
            ' kept.
            If primerasLineas.Count < 2 Then Return delimitadorMasProbable

            ' Analizar cada delimitador candidato
            For Each delimitador As String In delimitadoresCandidatos
                Dim analisis As DelimitadorAnalisis = AnalizarDelimitador(primerasLineas, delimitador)

                ' Calcular puntuación basada en consistencia y número de columnas
                If analisis.EsConsistente AndAlso analisis.NumeroColumnas > 1 Then
                    ' The column count dominates and consistency breaks ties, e.g. 5 columns at
                    ' 90% scores 590, beating 4 columns at 100% (500).
                    Dim puntuacion As Integer = analisis.NumeroColumnas * 100 + analisis.Consistencia

                    If puntuacion > mejorPuntuacion Then
                        mejorPuntuacion = puntuacion
                        delimitadorMasProbable = delimitador
                    End If
                End If
            Next

        Catch ex As Exception
            ' En caso de error, usar punto y coma como predeterminado
        End Try

        ' If something fails partway, the best candidate scored so far is returned, or ";" when
        ' none qualified.
        Return delimitadorMasProbable
    End Function

    ''' <summary>
    ''' Analiza un delimitador específico en las líneas proporcionadas
    ''' </summary>
    Public Function AnalizarDelimitador(lineas As List(Of String), delimitador As String) As DelimitadorAnalisis
        Dim resultado As New DelimitadorAnalisis()

        Try
            ' An empty result has EsConsistente False, so the caller never picks this delimiter.
            If lineas Is Nothing OrElse lineas.Count = 0 Then Return resultado

            ' Contar columnas por línea
            Dim columnasPorLinea As New List(Of Integer)(lineas.Count)

            For Each linea As String In lineas
                Dim numeroColumnas As Integer = ContarOcurrencias(linea, delimitador)
                columnasPorLinea.Add(numeroColumnas)
            Next

            ' Analizar consistencia
            Dim primeraLinea As Integer = columnasPorLinea(0)
            Dim lineasConsistentes As Integer = 0

            For Each columnas As Integer In columnasPorLinea
                ' Permitir cierta variabilidad (±1 columna)
                If Math.Abs(columnas - primeraLinea) <= 1 Then
                    lineasConsistentes += 1
                End If
            Next

            resultado.NumeroColumnas = primeraLinea + 1 ' +1 porque columnas = separadores + 1
            ' The "/" operator gives a fractional value that CInt rounds, e.g. 7 of 9 lines gives
            ' 77.8, which becomes 78, below the 80 threshold.
            resultado.Consistencia = CInt((lineasConsistentes / lineas.Count) * 100)
            resultado.EsConsistente = resultado.Consistencia >= 80 ' 80% de consistencia mínima

        Catch ex As Exception
            ' Error en el análisis, resultado por defecto
        End Try

        Return resultado
    End Function

    ''' <summary>
    ''' Cuenta ocurrencias de un delimitador en una línea, ignorando los que están dentro de comillas
    ''' </summary>
    Public Function ContarOcurrencias(linea As String, delimitador As String) As Integer
        If String.IsNullOrEmpty(linea) OrElse String.IsNullOrEmpty(delimitador) Then
            Return 0
        End If

        Dim contador As Integer = 0
        ' Each quote flips the state, so a doubled quote inside a field leaves it unchanged, and
        ' an unclosed quote treats the rest of the line as quoted.
        Dim dentroDeComillas As Boolean = False

        If delimitador.Length = 1 Then
            ' Búsqueda optimizada para delimitador de un carácter
            Dim delimitadorChar As Char = delimitador(0)

            For i As Integer = 0 To linea.Length - 1
                Dim c As Char = linea(i)

                If c = """"c Then
                    dentroDeComillas = Not dentroDeComillas
                End If

                If Not dentroDeComillas AndAlso c = delimitadorChar Then
                    contador += 1
                End If
            Next
        Else
            ' Búsqueda para delimitadores multicaracter
            Dim indice As Integer = 0

            While indice < linea.Length
                Dim c As Char = linea(indice)

                If c = """"c Then
                    dentroDeComillas = Not dentroDeComillas
                    indice += 1
                ElseIf Not dentroDeComillas Then
                    ' Comprobar si el delimitador empieza en esta posición
                    If String.CompareOrdinal(linea, indice, delimitador, 0, delimitador.Length) = 0 Then
                        contador += 1
                        ' Searching resumes after the match, so matches never overlap.
                        indice += delimitador.Length
                    Else
                        indice += 1
                    End If
                Else
                    indice += 1
                End If
            End While
        End If

        Return contador
    End Function

    ''' <summary>
    ''' Detecta el encoding más probable del archivo
    ''' </summary>
    Public Function DetectarEncodingArchivo(rutaArchivo As String) As Encoding
        Try
            If String.IsNullOrWhiteSpace(rutaArchivo) OrElse Not File.Exists(rutaArchivo) Then
                Return Encoding.UTF8
            End If

            ' Leer los bytes del archivo para detectar BOM
            Dim bytes() As Byte = File.ReadAllBytes(rutaArchivo)

            If bytes Is Nothing OrElse bytes.Length = 0 Then Return Encoding.UTF8

            ' Verificar BOMs conocidos
            If bytes.Length >= 3 AndAlso bytes(0) = 239 AndAlso bytes(1) = 187 AndAlso bytes(2) = 191 Then
                Return New UTF8Encoding(True, True) ' UTF-8 con BOM
            ElseIf bytes.Length >= 2 AndAlso bytes(0) = 255 AndAlso bytes(1) = 254 Then
                Return Encoding.Unicode ' UTF-16 LE
            ElseIf bytes.Length >= 2 AndAlso bytes(0) = 254 AndAlso bytes(1) = 255 Then
                Return Encoding.BigEndianUnicode ' UTF-16 BE
            End If

            ' Si no hay BOM, verificar si es UTF-8 válido
            Try
                ' With throwOnInvalid True, GetString throws on the first invalid sequence. Pure
                ' ASCII passes and is reported as UTF-8.
                Dim utf8Strict As New UTF8Encoding(False, True)
                Dim texto As String = utf8Strict.GetString(bytes)
                Return utf8Strict ' Es UTF-8 válido
            Catch
                ' No es UTF-8 válido, usar Windows-1252 (común en Europa)
                Return Encoding.GetEncoding(1252)
            End Try

        Catch ex As Exception
            ' A missing path gives UTF-8, but a read failure gives Windows-1252.
            Return Encoding.GetEncoding(1252)
        End Try

    End Function

#End Region

#Region "Clases auxiliares"

    ''' <summary>
    ''' Resultado del análisis de un delimitador
    ''' </summary>
    Public Class DelimitadorAnalisis
        Public Property NumeroColumnas As Integer = 0
        Public Property EsConsistente As Boolean = False
        Public Property Consistencia As Integer = 0
    End Class

#End Region

End Module
