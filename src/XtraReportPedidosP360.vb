Public Class XtraReportPedidosP360

    'carga las lineas del pedido (p_cod_pedido) antes de imprimir el reporte
    Private Sub XtraReportPedidosP360_BeforePrint(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.BeforePrint
        V_REPORTE_HISTORICO_PEDIDOSTableAdapter.FillByCodPedido(DS_V_REPORTE_HISTORICO_PEDIDOS1.V_REPORTE_HISTORICO_PEDIDOS, CInt(Me.Parameters("p_cod_pedido").Value))
    End Sub

End Class
