' Loads the ETL configuration JSON into a module-level cache once and answers lookups over its
' sources and contracts. Every accessor calls Cargar only while the cache is Nothing, so
' Inicializar must run before the first access for a custom path to apply, and Recargar forces a
' fresh read. DetectarContrato picks a contract key from a file's headers, and
' ValidarHeadersRequeridos checks that contract's required headers. The listing and counting
' helpers turn load errors into empty results, while the lookups let a missing file surface as
' FileNotFoundException.
Imports System.IO
Imports System.Text
Imports Newtonsoft.Json

Public Module GestorConfigETL

    Private _config As ConfiguracionIntegracion = Nothing
    ''' <summary>
    ''' Set by Inicializar; when empty, Cargar uses a fixed file name in the application base
    ''' directory.
    ''' </summary>
    Private _rutaArchivo As String = Nothing

    Public ReadOnly Property Fuentes As List(Of ConfiguracionFuente)
        Get
            ' The first access loads the file, so a missing file throws from this getter.
            If _config Is Nothing Then Cargar()
            Return _config.Fuentes
        End Get
    End Property

    Public ReadOnly Property Version As String
        Get
            If _config Is Nothing Then Cargar()
            Return If(_config.Version, "1.0")
        End Get
    End Property

    Public Sub Inicializar(rutaArchivoJSON As String)
        _rutaArchivo = rutaArchivoJSON
        ' Only records the path and clears the cache; nothing is read until the next access, so a
        ' bad path fails there.
        _config = Nothing
    End Sub

    Public Sub Cargar()
        Dim ruta As String = _rutaArchivo
        If String.IsNullOrEmpty(ruta) Then
            ruta = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "EstructuraContratoServiciosETL.json")
        End If
        If Not File.Exists(ruta) Then
            Throw New FileNotFoundException("No se encontró el archivo de configuración ETL: " & ruta)
        End If
        ' Properties absent from the JSON keep their initializer defaults after Newtonsoft.Json
        ' deserializes it.
        Dim json As String = File.ReadAllText(ruta, Encoding.UTF8)
        _config = JsonConvert.DeserializeObject(Of ConfiguracionIntegracion)(json)
    End Sub

    Public Sub Recargar()
        _config = Nothing
        Cargar()
    End Sub

    Private Sub CargarConfiguracionSiEsNecesario()
        If _config Is Nothing Then Cargar()
    End Sub

    Public Function ObtenerPorNombre(nombreFuente As String) As ConfiguracionFuente
        If String.IsNullOrWhiteSpace(nombreFuente) Then Return Nothing
        CargarConfiguracionSiEsNecesario()
        ' Case-insensitive and first match wins, so "ventas" finds a source named "VENTAS".
        Return Fuentes?.FirstOrDefault(Function(f) f.NombreFuente.Equals(nombreFuente, StringComparison.OrdinalIgnoreCase))
    End Function

    Public Function ObtenerPorCodigo(codigo As String) As ConfiguracionFuente
        If String.IsNullOrWhiteSpace(codigo) Then Return Nothing
        CargarConfiguracionSiEsNecesario()
        Return Fuentes?.FirstOrDefault(Function(f) f.Codigo.Equals(codigo, StringComparison.OrdinalIgnoreCase))
    End Function

    ''' <summary>
    ''' Obtiene todas las fuentes configuradas en el sistema
    ''' </summary>
    Public Function ObtenerTodasLasFuentes() As List(Of ConfiguracionFuente)
        Try
            CargarConfiguracionSiEsNecesario()

            If _config Is Nothing OrElse _config.Fuentes Is Nothing Then
                Return New List(Of ConfiguracionFuente)()
            End If

            ' ToList returns a new list, so callers can add or remove entries without altering the
            ' cache; the source objects stay shared.
            Return _config.Fuentes.ToList()
        Catch ex As Exception
            Return New List(Of ConfiguracionFuente)()
        End Try
    End Function

    ''' <summary>
    ''' Verifica si existe una fuente por código
    ''' </summary>
    Public Function ExisteFuente(codigo As String) As Boolean
        Return ObtenerPorCodigo(codigo) IsNot Nothing
    End Function

    ''' <summary>
    ''' Verifica si existe una fuente por nombre
    ''' </summary>
    Public Function ExisteFuentePorNombre(nombreFuente As String) As Boolean
        Return ObtenerPorNombre(nombreFuente) IsNot Nothing
    End Function

    ''' <summary>
    ''' Obtiene códigos de fuentes
    ''' </summary>
    Public Function ObtenerCodigosFuentes() As List(Of String)
        Try
            Dim todasLasFuentes = ObtenerTodasLasFuentes()
            Dim codigosLinq = From f In todasLasFuentes
                              Select f.Codigo
            Return codigosLinq.ToList()
        Catch ex As Exception
            Return New List(Of String)()
        End Try
    End Function

    ''' <summary>
    ''' Obtiene nombres de fuentes
    ''' </summary>
    Public Function ObtenerNombresFuentes() As List(Of String)
        Try
            Dim todasLasFuentes = ObtenerTodasLasFuentes()
            Dim nombresLinq = From f In todasLasFuentes
                              Select f.NombreFuente
            Return nombresLinq.ToList()
        Catch ex As Exception
            Return New List(Of String)()
        End Try
    End Function

    ''' <summary>
    ''' Obtiene el número total de fuentes configuradas
    ''' </summary>
    Public Function ContarFuentes() As Integer
        Try
            CargarConfiguracionSiEsNecesario()
            ' Zero when the configuration or its source list is Nothing, or when loading fails.
            Return If(_config?.Fuentes?.Count, 0)
        Catch
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Returns the key of the first contract, in dictionary enumeration order, whose every
    ''' identifier header appears among the file headers; Nothing if none matches or an argument is
    ''' Nothing.
    ''' </summary>
    Public Function DetectarContrato(headersArchivo As List(Of String), fuente As ConfiguracionFuente) As String
        If headersArchivo Is Nothing OrElse fuente Is Nothing Then Return Nothing

        For Each kvp In fuente.Contratos
            Dim contrato = kvp.Value

            Dim headersIdentificadores = contrato.HeadersIdentificadoresDetectarContrato
            ' Skipping empty lists matters because All over an empty set is True and would match
            ' any file.
            If headersIdentificadores Is Nothing OrElse headersIdentificadores.Length = 0 Then Continue For

            ' With identifiers {"RUC","FECHA"} and headers {"ruc","Fecha","Monto"}, both match
            ' ignoring case, so this contract is chosen.
            Dim coincide = headersIdentificadores.All(Function(h) headersArchivo.Contains(h, StringComparer.OrdinalIgnoreCase))

            If coincide Then
                Return kvp.Key
            End If
        Next

        Return Nothing
    End Function

    Public Function ValidarHeadersRequeridos(headersArchivo As List(Of String), contrato As ContratoConfig) As List(Of String)
        If contrato.HeadersRequeridos Is Nothing Then Return New List(Of String)()
        Dim faltantes = contrato.HeadersRequeridos _
            .Where(Function(h) Not headersArchivo.Contains(h, StringComparer.OrdinalIgnoreCase)) _
            .ToList()
        ' Required {"RUC","MONTO"} with headers {"ruc"} leaves {"MONTO"}; a strict contract throws
        ' on it, so only non-strict contracts return missing names.
        If contrato.ValidacionEstricta AndAlso faltantes.Count > 0 Then
            Throw New Exception($"VALIDACIÓN ESTRICTA: El archivo no contiene los headers requeridos: {String.Join(", ", faltantes)}. La carga no puede continuar sin estos campos obligatorios.")
        End If
        Return faltantes
    End Function

    Public Function NormalizarHeader(header As String) As String
        If String.IsNullOrWhiteSpace(header) Then Return String.Empty
        Dim limpio As String = header.Trim()
        ' ChrW(65279) is the Unicode byte-order mark, which can precede a UTF-8 file's first
        ' header.
        If limpio.Length > 0 AndAlso limpio(0) = ChrW(65279) Then
            limpio = limpio.Substring(1)
        End If
        ' Example: " fecha  pago " becomes "FECHA PAGO"; blank input already returned an empty
        ' string.
        Return limpio.ToUpperInvariant().Replace("  ", " ")
    End Function


    Public Class GeneracionPlantillaConfig
        Public Property Origen As OrigenPlantillaConfig
        Public Property NombrePlantilla As String
    End Class

    Public Class OrigenPlantillaConfig
        Public Property NombreObjetoDB As String
        ''' <summary>
        ''' Top is 100 and Distinct is True when the JSON omits them.
        ''' </summary>
        Public Property Top As Integer = 100
        Public Property Distinct As Boolean = True
    End Class

End Module
