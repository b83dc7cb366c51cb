' Lets an authorized user replace an item's historical code with a new one. On load, the form logs
' the access and fills the items table that feeds the current-item combo. The button handler
' validates the input, checks the "OperadorGeneralSistemaFunc" permission and asks for
' confirmation. It then runs the database update behind a wait form and reloads the items so the
' combo shows the result. Errors are reported through the shared alert routine.
Imports Seguridad

Public Class frmActualizacionCodigosItems
    Private Sub frmActualizacionCodigosItems_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            Call registraLogConeccionyAccion(vg_usuario, "Actualización de Códigos de Items")
            ' This fill supplies the current-item choices. If it fails, the Catch below shows an
            ' alert and the form stays open.
            Me.T_ITEMSTableAdapter.Fill(Me.ItemsDataSet.T_ITEMS)

        Catch ex As Exception
            Call despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, Pharma360.LeeExcepcion(ex), String.Empty, "Error")

        Finally

        End Try


    End Sub

    Private Sub btnReemplazarCodigosHistóricosItems_Click(sender As Object, e As EventArgs) Handles btnReemplazarCodigosHistóricosItems.Click
        Try
            ' Empty text is rejected for the current item. A new code that is empty or made only of spaces is rejected.
            If String.IsNullOrEmpty(Me.cmb_codigoItemActual.Text) Or String.IsNullOrWhiteSpace(Me.TextBox_codigoItemNuevo.Text) Then
                Call despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_seleccionarDatosEjecucionProceso, "seleccione los datos del Item histórico (Item actual), e ingrese el 'Código del Item nuevo' para proceder con la actualización", String.Empty, "Alerta")
                Exit Sub
            End If


            ' Without this permission nothing is changed, and the user is told to request access.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                ' The prompt shows the combo's displayed text, while the update below passes its
                ' SelectedValue as the historical code.
                Dim ressult As Integer = MsgBox("Esta acción actualizará el Item: " & Me.cmb_codigoItemActual.Text & ", con el código " & Me.TextBox_codigoItemNuevo.Text & " desea proceder?", vbYesNo, My.Resources.mensaje_grabarInformacion)

                ' Any other answer leaves the data untouched.
                If ressult = vbYes Then
                    Dim contador As Integer = 0

                    Dim _codigoItemHistórico As String = Me.cmb_codigoItemActual.SelectedValue
                    Dim _codigoNuevoItem As String = Me.TextBox_codigoItemNuevo.Text

                    Call abrirP360WaitForm("Actualizando histórico de : " & _codigoItemHistórico & " con el nuevo código: " & _codigoNuevoItem)
                    Me.Focus()
                    ' The wait form opens before this call and closes after it. If the call
                    ' throws, the handlers and the Finally close it instead.
                    Call DB_ActualizaCodigoHistoricoItem(_codigoItemHistórico, _codigoNuevoItem)
                    Call cerrarP360WaitForm()

                    ' Reloading after the update keeps the combo in step with the codes now
                    ' stored.
                    Me.T_ITEMSTableAdapter.Fill(Me.ItemsDataSet.T_ITEMS)

                    Call despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, My.Resources.mensaje_procesamientoCorrectoInformacion, String.Empty, "Informacion")
                End If
            Else

                Call despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
                Exit Sub
            End If



        Catch p360error As BusinessP360Exception
            ' BusinessP360Exception carries its own message in errorP360Mensaje, which is shown as
            ' is, while other exceptions go through Pharma360.LeeExcepcion.
            Call cerrarP360WaitForm()
            Call despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, p360error.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            Call cerrarP360WaitForm()
            Call despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, Pharma360.LeeExcepcion(ex), String.Empty, "Error")

        Finally
            Call cerrarP360WaitForm()

        End Try
    End Sub
End Class
