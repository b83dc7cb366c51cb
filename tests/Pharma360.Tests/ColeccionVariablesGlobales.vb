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

    ' Abre una ventana cerrando los cuadros modales que muestre al abrirse: la lista "Módulos P360" de la ventana principal
    ' (sustituto de DevExpress) elige su primer módulo al llenarse y muestra un error al volver a "Ninguno".
    Public Shared Sub AbrirCerrandoCuadros(ventana As System.Windows.Forms.Form)
        Using reloj As New System.Windows.Forms.Timer() With {.Interval = 200}
            AddHandler reloj.Tick, Sub()
                                       For Each f In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form)().Where(Function(x) x.Modal).ToList()
                                           f.Close()
                                       Next
                                   End Sub
            reloj.Start()
            ventana.Show()
            reloj.Stop()
        End Using
    End Sub
End Class
