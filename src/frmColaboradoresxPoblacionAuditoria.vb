''' <summary>
''' Fills the bound dataset with the audit rows of population-to-representative changes when the
''' form opens, then sets the on-form label, report footer message and report title and hands the
''' latter two to the shared CorporateMsg and ReportTitle values. The RedimensionarP360 helper gets
''' FindAllControls at load, before any ResizeAllControls call on Resize.
''' </summary>
Public Class frmColaboradoresxPoblacionAuditoria
    Private v_MensajeInferiorReporte As String
    Private v_TituloReporte As String
    Private oRedimensionarP360 As New RedimensionarP360

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.oRedimensionarP360.FindAllControls(Me)

            Me.V_APP_POBLACIONXREPRESXVISITA_AUDITTableAdapter.Fill(Me.RepsxPoblacAuditDataSet.V_APP_POBLACIONXREPRESXVISITA_AUDIT)

            Me.v_MensajeInferiorReporte = "Reporte de Auditoria de cambios de poblaciones x representante"
            Me.v_TituloReporte = "Auditoria de Cambios Asociación Poblacion x Representante" & "-" & vg_laboratorio_implementacion
            Me.Label_TituloGridenForm.Text = v_MensajeInferiorReporte
            CorporateMsg = v_MensajeInferiorReporte
            ReportTitle = v_TituloReporte

        Catch ex As Exception
            ' A failure in any load step is shown through the alert helper instead of propagating,
            ' so the form still opens, but the steps after the failing one are skipped.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally

        End Try
    End Sub
    Private Sub frmColaboradoresxPoblacionAuditoria_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Me.oRedimensionarP360.ResizeAllControls(Me)
    End Sub
End Class
