' Reglas de Module_ImportParsing: la detección del delimitador de un archivo de carga.
Public Class ImportParsingTests

    ''' <summary>
    ''' Writes the given lines to a new temporary file and returns its path, so detection reads a
    ''' real file.
    ''' </summary>
    Private Function EscribeArchivo(ParamArray lineas As String()) As String
        Dim ruta As String = Path.GetTempFileName()
        File.WriteAllLines(ruta, lineas)
        Return ruta
    End Function

    <Fact>
    Public Sub DetectaElDelimitadorConMasColumnasConsistentes()
        ' Every line splits into three fields on commas but two on semicolons, and the comma is
        ' expected.
        Dim ruta As String = EscribeArchivo("a,b;c,d", "1,2;3,4", "5,6;7,8")
        Assert.Equal(",", Pharma360.Module_ImportParsing.DetectarDelimitadorArchivo(ruta))
    End Sub

    <Fact>
    Public Sub IgnoraDelimitadoresEntreComillasYUsaPuntoYComaPorDefecto()
        ' Only the semicolon outside the quotes counts, giving 1.
        Assert.Equal(1, Pharma360.Module_ImportParsing.ContarOcurrencias("""a;b"";c", ";"))
        ' A line with no delimiter at all must yield the semicolon default.
        Dim ruta As String = EscribeArchivo("una sola linea")
        Assert.Equal(";", Pharma360.Module_ImportParsing.DetectarDelimitadorArchivo(ruta))
    End Sub

End Class
