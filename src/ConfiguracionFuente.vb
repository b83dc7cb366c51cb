''' <summary>
''' Holds one configured source with its destination table, field list and named contracts. Identity
''' and default fields are skipped both when building the DataTable and when listing mappable
''' fields, so columns and mappable fields share one order.
''' </summary>
Public Class ConfiguracionFuente

    Public Property Codigo As String

    Public Property NombreFuente As String

    Public Property TablaDestino As String
    Public Property Descripcion As String
    Public Property TieneFiltroPeriodo As Boolean
    Public Property Campos As List(Of CampoConfig)
    Public Property Contratos As Dictionary(Of String, ContratoConfig)

    ' Crear DataTable con los campos mapeables
    Public Function CrearDataTable() As DataTable
        Dim dt As New DataTable("Tabla_archivoFuente")

        For Each campo As CampoConfig In Campos
            If campo.EsIdentity OrElse campo.EsDefault Then Continue For
            ' Every column is a String named in lower case, so two fields whose names differ only
            ' by case collide and Columns.Add throws.
            dt.Columns.Add(campo.Nombre.ToLower(), GetType(String))
        Next

        Return dt
    End Function

    ' Obtener campo periodo
    Public Function ObtenerCampoPeriodo() As CampoConfig
        ' Returns Nothing when no field is flagged as the period.
        Return Campos.FirstOrDefault(Function(campo) campo.EsPeriodo)
    End Function

    ' Obtener campos para mapeo (excluir auto)
    Public Function ObtenerCamposMapeables() As List(Of CampoConfig)
        Return Campos.Where(Function(c) Not c.EsIdentity AndAlso Not c.EsDefault).ToList()
    End Function

End Class
