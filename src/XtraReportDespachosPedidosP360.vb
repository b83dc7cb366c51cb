Public Class XtraReportDespachosPedidosP360

    'carga las lineas del pedido (p_cod_pedido) antes de imprimir el reporte
    Private Sub XtraReportDespachosPedidosP360_BeforePrint(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.BeforePrint
        V_REPORTE_HISTORICO_DESPACHOPEDIDOSTableAdapter.FillByCodPedido(DS_V_REPORTE_HISTORICO_DESPACHOPEDIDOS1.V_REPORTE_HISTORICO_DESPACHOPEDIDOS, CInt(Me.Parameters("p_cod_pedido").Value))
    End Sub

End Class
