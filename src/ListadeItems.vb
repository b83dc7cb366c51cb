''' <summary>
''' Elemento de combo: texto a mostrar (Value) y su código (ID).
''' </summary>
Public Class ListadeItems
    Public Property Value As String
    Public Property ID As Integer

    Public Sub New(p_valor As String, p_id As Integer)
        Value = p_valor
        ID = p_id
    End Sub

    Public Overrides Function ToString() As String
        Return Value
    End Function
End Class
