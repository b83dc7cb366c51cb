Public Class frmDashboardDesignerP360

    Public Sub New()
        ' Esta llamada es exigida por el diseñador.
        InitializeComponent()
    End Sub

End Class
