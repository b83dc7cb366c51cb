''' <summary>
''' Defines one contract of a source: the headers that detect it, the headers it requires and how
''' strictly that is checked, plus a column mapping.
''' </summary>
Public Class ContratoConfig

    Public Property GeneracionPlantilla As GestorConfigETL.GeneracionPlantillaConfig
    Public Property HeadersRequeridos As String()
    Public Property ValidacionEstricta As Boolean = True
    Public Property HeadersIdentificadoresDetectarContrato As String()
    Public Property Mapeo As Dictionary(Of String, String)

    ''' <summary>
    ''' Ignored by JSON so only the newer name is read and written; it returns that same array.
    ''' </summary>
    <Newtonsoft.Json.JsonIgnore>
    <Obsolete("Use HeadersIdentificadoresDetectarContrato en su lugar")>
    Public ReadOnly Property HeadersIdentificadores As String()
        Get
            Return HeadersIdentificadoresDetectarContrato
        End Get
    End Property
End Class
