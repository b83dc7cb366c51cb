Public Class frmDashboardsP360

    ''' <summary>
    ''' Muestra el formulario y carga en el visor el dashboard de la URI indicada.
    ''' </summary>
    Public Overloads Async Sub Show(ByVal p_URIDashboard As String)
        Try
            Me.Text = String.Format("Dashboards Pharma360° - {0}", vg_nombreDashboardaEjecutar)
            MyBase.Show()
            Await UserControlDashboardViewerP360.CargarDashboardAsync(p_URIDashboard)
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionVisualizacion, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub

End Class
