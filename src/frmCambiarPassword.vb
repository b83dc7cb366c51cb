' Lets the logged-in user change their password on this form. The button handler logs the request
' and passes the three text boxes to cambiarClave. cambiarClave checks that every field is filled
' and that the new password matches its confirmation. It then re-verifies the current password
' through conectarseaP360 before storing the new one. conectarseaP360 authenticates again, loads
' security and user tables into globals, installs a security principal and requires the
' MenuPrincipalFunc permission. Unexpected errors in the inner methods are wrapped and rethrown to
' the click handler, which reports them.
Imports System.Security.Principal
Imports Seguridad.RetrieveSecurity

Public Class frmCambiarPassword
    ''' <summary>
    ''' Receives the value returned by SecurityPrincipal.SetSecurityPrincipal during
    ''' re-authentication.
    ''' </summary>
    Dim OriginalPrincipal As IPrincipal


    Private Sub btnCambiarClave_Click(sender As Object, e As EventArgs) Handles btnCambiarClave.Click

        Try
            ' Logging happens before any validation, so every click is recorded even when the
            ' change later fails.
            registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de cambio de contraseña: " &
                                        System.Reflection.MethodBase.GetCurrentMethod().Name)


            Me.cambiarClave(TextBoxClaveAnterior.Text, TextBoxClaveNueva.Text, TextBoxClaveNuevaConfirmacion.Text)

        Catch ex As Exception
            If ex.InnerException IsNot Nothing AndAlso (ex.InnerException.Message.Contains("DataAccessException") Or ex.InnerException.Message.Contains("A network-related")) Then

                despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso,
                                               LeeExcepcion(ex), String.Empty, "Error")

            Else
                despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso,
                                               LeeExcepcion(ex), String.Empty, "Error")

            End If
        Finally
            ' Runs on both success and failure, so the wait form is closed whichever path the
            ' change takes.
            cerrarP360WaitForm()
        End Try

    End Sub
    ''' <summary>
    ''' Validation problems show a message and return without raising, so only unexpected exceptions
    ''' reach the click handler.
    ''' </summary>
    Private Sub cambiarClave(p_ClaveActual As String, p_ClaveNueva As String, p_ClaveNuevaConfirmacion As String)
        Dim lError As Integer
        Try

            If p_ClaveActual.Length = 0 Or p_ClaveNueva.Length = 0 OrElse p_ClaveNuevaConfirmacion.Length = 0 Then
                despliegaAlertaP360yMessageBox(Me.Container, DataLayer.GetString("Mensaje Informativo"),
                                           DataLayer.GetString("Ingrese todos los campos solicitados para cambiar la clave"), String.Empty, "Error")

                Exit Sub
            End If

            ' The new password must equal its confirmation before the security store is contacted
            ' at all.
            If Not p_ClaveNueva = p_ClaveNuevaConfirmacion Then
                despliegaAlertaP360yMessageBox(Me.Container, DataLayer.GetString("Mensaje Informativo"),
                                           DataLayer.GetString("Clave nueva y confirmación de la clave deben coincidir"), String.Empty, "Error")

                Exit Sub
            End If

            ' When this returns False, conectarseaP360 has already shown its own reason, and the
            ' Else branch below adds a second message.
            If Me.conectarseaP360(vg_usuario, p_ClaveActual) Then


                ' The new password is written only after the current password has been verified,
                ' and lError is filled by reference with the outcome.
                Seguridad.RetrieveSecurity.DataLayer.UpdateUserNamePassword(vg_usuario, p_ClaveNueva, lError)
                ' lError is not 0 when the new password was not stored.
                If lError <> 0 Then
                    despliegaAlertaP360yMessageBox(Me.Container, DataLayer.GetString("Mensaje Informativo"),
                                                   DataLayer.GetString("No fue posible cambiar la clave, intente nuevamente"), String.Empty, "Error")
                    Exit Sub
                End If
                despliegaAlertaP360yMessageBox(Me.Container, DataLayer.GetString("Mensaje Informativo"),
                                                  DataLayer.GetString("Clave cambiada satisfactoriamente, por favor conectese a la aplicación"), String.Empty, "Alerta")

                ' Closes the form after success so the user connects again with the new password.
                Me.Close()
            Else
                despliegaAlertaP360yMessageBox(Me.Container, DataLayer.GetString("Mensaje Informativo"),
                                              DataLayer.GetString("Su clave actual no coincide, no es posible proceder con el cambio de clave"), String.Empty, "Error")
            End If

        Catch ex As Exception
            ' Re-enables the button before rethrowing, so the user can retry after the caller
            ' shows the error.
            btnCambiarClave.Enabled = True
            Throw New Exception("Ha ocurrido un error en conexión a plataforma: ", ex)
        End Try

    End Sub
    ''' <summary>
    ''' Returns True only when the credentials are valid and the user holds the MenuPrincipalFunc
    ''' permission. Each failure shows an alert and returns False.
    ''' </summary>
    Private Function conectarseaP360(usuario As String, clave As String) As Boolean
        Dim lError As Integer
        Try
            If Not DataLayer.CheckUserNameAndPassword(usuario, clave, lError) Then
                despliegaAlertaP360yMessageBox(Me.Container, DataLayer.GetString("Mensaje Informativo"),
                                                      DataLayer.GetString("Clave no válida o Usuario no existente"), String.Empty, "Alerta")
                Return False
            End If

            ' Retrieve the information security instance
            Dim htInstancias As Hashtable = Nothing
            Dim securityInformation As Hashtable = Nothing

            ' Fills both tables by reference; they feed the principal built below.
            DataLayer.RetrieveSecurityInformation(lError, htInstancias, securityInformation)


            Dim userInformation As System.Collections.Hashtable = Nothing

            DataLayer.RetrieveUserInformation(lError, userInformation)

            ' Publishes the freshly loaded user data to global state for the rest of the
            ' application.
            vg_user_info_hash_table = userInformation

            ' The principal is installed before the permission check on the next line.
            OriginalPrincipal = SecurityPrincipal.SetSecurityPrincipal(htInstancias, securityInformation, userInformation)

            If oRetrieveSecurity.CheckSecurityPermission2("MenuPrincipalFunc") Then
                registraLogConeccionyAccion(usuario, "Login cambio clave")

                ' Assigning to the function name sets the value returned below.
                conectarseaP360 = True
            Else
                despliegaAlertaP360yMessageBox(Me.Container, DataLayer.GetString("Mensaje Informativo"),
                                               DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), "", "Alerta")
                conectarseaP360 = False
            End If

            Return conectarseaP360
        Catch ex As Exception
            Throw New Exception("Ha ocurrido un error en conexión a plataforma: ", ex)
        End Try

    End Function

    ''' <summary>
    ''' Closes without storing anything.
    ''' </summary>
    Private Sub Cancel_Click(sender As Object, e As EventArgs) Handles Cancel.Click

        Me.Close()

    End Sub

    Private Sub frmCambiarPassword_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            registraLogConeccionyAccion(vg_usuario, "Ingresó a interface cambio de clave")

            ' Shows which account the change will apply to.
            Label_usuario.Text = vg_usuario

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso,
                                               LeeExcepcion(ex), String.Empty, "Error")
        Finally

        End Try
    End Sub
End Class
