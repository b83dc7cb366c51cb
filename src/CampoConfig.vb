''' <summary>
''' Describes one field of a source: its name, length, required and period flags, identity or
''' default flags, and data type.
''' </summary>
Public Class CampoConfig
    Public Property Nombre As String
    Public Property Longitud As Integer
    Public Property Requerido As Boolean
    Public Property EsPeriodo As Boolean
    Public Property ValorDefault As String
    Public Property EsIdentity As Boolean = False
    Public Property EsDefault As Boolean = False
    Public Property TipoDato As String = "varchar"
End Class
