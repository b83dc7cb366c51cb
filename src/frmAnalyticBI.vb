Public Class frmAnalyticBI

    ''' <summary>
    ''' Muestra el formulario de reportes analíticos BI sin bloquear al llamador.
    ''' </summary>
    Public Async Function ShowAsync() As Task
        Await Task.Yield()
        Me.Show()
    End Function

End Class
