' Las pruebas que cambian las variables globales del programa corren en una sola colección, una tras otra.
' Al terminarla se liberan las ventanas que quedaron abiertas, para que sus controles no se finalicen
' después, al descargar el dominio de las pruebas.
<CollectionDefinition("VariablesGlobalesP360")>
Public Class ColeccionVariablesGlobales
    Implements ICollectionFixture(Of CierreDeVentanas)
End Class

Public Class CierreDeVentanas
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each ventana In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form)().ToList()
            Try
                ventana.Dispose()
            Catch
            End Try
        Next
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub
End Class
