' Lets an operator reload and save the client/distributor table shown on the form. Both handlers
' are gated by the OperadorGeneralSistemaFunc permission and wrap their work in the shared wait
' form. The wait form's close call sits in every Catch and in Finally, so it is dismissed on any
' exit path. Saving pushes the edited rows of DS_t_clidistrib_ADMIN through
' T_CLIDISTRIBTableAdapter, then rebuilds the catalog combos and reloads the client data, so the
' grid shows what the database now holds.
Imports Pharma360.Module_CapaAccesoDatos
Imports Pharma360.Module_VariablesGlobalesP360
Imports Pharma360.Module_rutinasGlobalesPharma360
Imports Pharma360.Module_AlertasMensajesSistema
Imports Seguridad.RetrieveSecurity
Imports DevExpress.XtraReports.UI
Imports Pharma360.Module_UX_eventos
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data
Imports DevExpress.XtraBars.Alerter

Partial Public Class frmPharma360

    'Visualización de Clientes/Distribuidores
    Private Sub ButtonRefresh_ClientesDistribuidores_Click(sender As Object, e As EventArgs) Handles ButtonRefresh_ClientesDistribuidores.Click
        Try
            ' Without the permission nothing happens and no message is shown, unlike the save
            ' handler below.
            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then
                abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)
                refrescarDatosClientes()
                cerrarP360WaitForm()
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
    Private Sub ToolStripbtnGrabarClientesDistribuidores_Click(sender As Object, e As EventArgs) Handles btnGrabarClientesDistribuidores.Click
        Try
            ' The action is logged before the permission check, so a denied attempt is recorded
            ' too.
            registraLogConeccionyAccion(vg_usuario, "Grabó clientes/Distribuidores")
            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then

                ' The question is asked before Validate and EndEdit, so the pending cell edit is
                ' committed to the dataset whichever answer is given.
                Dim R As Integer = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                Validate()
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Focus()
                TCLIDISTRIBBindingSource.EndEdit()
                If R = MsgBoxResult.Yes Then
                    ' Update sends every added, changed and deleted row of the dataset. The
                    ' catalog rebuild and the reload run only after it succeeds, so a failed
                    ' update leaves the combos and the grid as they were.
                    T_CLIDISTRIBTableAdapter.Update(DS_t_clidistrib_ADMIN)
                    DB_CreaInformacionCatalogosCombosP360()
                    refrescarDatosClientes()
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " + System.Reflection.MethodInfo.GetCurrentMethod.Name)
                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente,
                                        My.Resources.mensaje_informacionGrabadaexitosamenteDetalle,
                                        String.Empty, My.Resources.DataGrabada_icon32)
                ElseIf R = MsgBoxResult.No Then
                    ' RejectChanges drops all pending edits in the dataset, including the one
                    ' EndEdit just committed, not only the last cell.
                    DS_t_clidistrib_ADMIN.RejectChanges()
                End If
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"),
                                      Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"),
                                      String.Empty, "Alerta")
            End If
        Catch ex As SqlClient.SqlException
            cerrarP360WaitForm()
            ' This branch keeps the pending edits, as the branches below do.
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex.Number, ex.Message, ex.Procedure)
        Catch employeeExistsException As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, employeeExistsException.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

End Class
