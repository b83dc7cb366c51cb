''' <summary>
''' Lets the user choose a reason for marking an order as cancelled or returned. The constructor
''' stores the requested state and puts it in the title, and Load uses it to pick which reason
''' catalog fills the lookup.
''' </summary>
Public Class frmMotivosAnulacionDevolucion

    ''' <summary>
    ''' Load compares this only with "devuelto", so any other value, including Nothing, lists the
    ''' cancellation reasons.
    ''' </summary>
    Private v_pedidoComoAnuladoDevuelto As String

    ''' <summary>
    ''' p_pedidoComoAnuladoDevuelto: "anulado" o "devuelto"; define el catálogo de motivos que se lista.
    ''' </summary>
    Public Sub New(ByVal p_pedidoComoAnuladoDevuelto As String)
        InitializeComponent()
        v_pedidoComoAnuladoDevuelto = p_pedidoComoAnuladoDevuelto
        Me.Text = String.Format("Motivo para marcar el pedido como {0}", v_pedidoComoAnuladoDevuelto)
    End Sub

    Private Sub frmMotivosAnulacionDevolucion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            'catalogo de motivos segun el cambio de estado solicitado
            If v_pedidoComoAnuladoDevuelto = "devuelto" Then
                LookUpEditMotivo.Properties.DataSource = ObtenerCatalogosPorTipo(vg_catalogTypeCodeMotivosDevolucionPedido)
            Else
                LookUpEditMotivo.Properties.DataSource = ObtenerCatalogosPorTipo(vg_catalogTypeCodeMotivosAnulacionPedido)
            End If
        Catch ex As BusinessP360Exception
            ' A failed catalog load is only reported, so the form still opens with an empty
            ' lookup.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "Error")
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub

End Class
