Public Class frmAbout

    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'muestra titulo, version y derechos de la aplicacion desde la informacion del ensamblado
        Me.LabelControlProducto.Text = If(String.IsNullOrEmpty(My.Application.Info.Title), "Pharma360°", My.Application.Info.Title)
        Me.LabelControlVersion.Text = String.Format("Versión {0}", My.Application.Info.Version.ToString)
        Me.LabelControlCopyright.Text = My.Application.Info.Copyright
        Me.LabelControlDescripcion.Text = My.Application.Info.Description
    End Sub

End Class
