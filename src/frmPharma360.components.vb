Partial Public Class frmPharma360
    ' Contenedor de los componentes del diseñador y modo de edición de la pantalla principal.
    Private components As System.ComponentModel.IContainer
    Private Mode As String
End Class
