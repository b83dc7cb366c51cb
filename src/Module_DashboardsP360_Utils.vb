Imports System.Net.Http
Imports System.Net.Http.Headers
Imports DevExpress
Imports DevExpress.DashboardCommon
Imports DevExpress.DataAccess.Sql
Imports DevExpress.XtraCharts
Module Module_DashboardsP360_Utils

    ''' <summary>
    ''' Extrae el nombre del dashboard sin extensión ni ruta
    ''' </summary>
    ''' <param name="ruta">Ruta o URL del dashboard</param>
    ''' <returns>Nombre limpio del dashboard</returns>
    Public Function ExtraerNombreDashboard(ruta As String) As String
        If String.IsNullOrWhiteSpace(ruta) Then Return ""

        Try
            ' Si es una URL, extraer la última parte
            If ruta.StartsWith("http", StringComparison.OrdinalIgnoreCase) Then
                ' AbsolutePath drops the query and fragment, so only the last path segment is left
                ' without its extension.
                Return IO.Path.GetFileNameWithoutExtension(New Uri(ruta).AbsolutePath)
            Else
                ' Si es una ruta de archivo
                Return IO.Path.GetFileNameWithoutExtension(ruta)
            End If
        Catch
            ' En caso de error, devolver la ruta original
            Return ruta
        End Try
    End Function


    ''' <summary>
    ''' Extrae el nombre de una serie de manera segura
    ''' </summary>
    ''' <param name="series">Objeto Series del DataItem</param>
    ''' <returns>Nombre de la serie o string vacío si no se puede obtener</returns>
    Public Function ObtenerNombreSerie(series As Object) As String
        If series Is Nothing Then Return ""

        Try
            ' Intentar obtener el nombre desde LegendText
            Dim seriesBase As SeriesBase = TryCast(series, SeriesBase)
            If seriesBase IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(seriesBase.LegendText) Then
                Return seriesBase.LegendText.Trim()
            End If

            ' Intentar obtener desde Name
            Dim serieRegular As Series = TryCast(series, Series)
            If serieRegular IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(serieRegular.Name) Then
                Return serieRegular.Name.Trim()
            End If

        Catch
            ' Error al extraer - devolver string vacío
        End Try

        ' An empty string, not Nothing, so callers can concatenate the result without a null
        ' check.
        Return ""

    End Function

End Module
