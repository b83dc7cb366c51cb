''' <summary>
''' Pantalla de presentación de la plataforma P360° (My.Application.SplashScreen): se muestra
''' mientras arranca la aplicación y se cierra al mostrarse el login.
''' </summary>
Public NotInheritable Class SplashScreenP360

    Private Sub SplashScreenP360_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'Título, versión y marca de la plataforma.
        Me.ApplicationTitle.Text = "Pharma360°"
        Me.Version.Text = String.Format("Versión {0}", My.Resources.versionPharma360)
        Me.Copyright.Text = vg_trademark_galteria
    End Sub

End Class
