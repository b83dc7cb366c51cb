''' <summary>
''' Root of the deserialized JSON configuration: a version and the list of sources.
''' </summary>
Public Class ConfiguracionIntegracion
    Public Property Version As String
    Public Property Fuentes As List(Of ConfiguracionFuente)
End Class
