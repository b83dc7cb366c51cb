' Handles the buttons that reload and save several grids on this form: the T_MEDICOXCAMPANAS
' assignments, the presentations-by-segment tables for RX and DDD, and the users, groups and
' rights-assignment security tables. Every handler first checks the same permission,
' "OperadorGeneralSistemaFunc", and otherwise only shows a no-permission alert. Refresh handlers
' open a wait form and call Fill on typed table adapters. Save handlers ask a Yes/No question and
' commit pending grid edits; on Yes they push the dataset with Update, reload and log, and on No
' they discard changes with RejectChanges. Errors become alerts and are not rethrown; a
' SqlException goes to a separate handler that gets its number, message and procedure.
Imports DevExpress.DashboardWin
Imports DevExpress.XtraBars

Partial Public Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Loads the five datasets behind the campaign screen, one Fill after another. If a Fill
    ''' throws, the later ones are skipped, the earlier ones keep their freshly loaded rows, and the
    ''' error is shown here as an alert, so a caller never receives the exception.
    ''' </summary>
    Private Sub preparaInformacionProductividadRecetaria()
        Try
            Me.V_APP_PANELMEDICOTableAdapter.Fill(Me.DS_V_APP_PANELMEDICO.V_APP_PANELMEDICO)
            Me.V_APP_CAMPANAS_PANELMEDICOTableAdapter.Fill(Me.DS_V_APP_CAMPANAS_PANELMEDICO.V_APP_CAMPANAS_PANELMEDICO)
            Me.V_MEDICOXCAMPANASTableAdapter.Fill(Me.DS_V_MEDICOXCAMPANAS.V_MEDICOXCAMPANAS)
            Me.T_CAMPANAS_PANELMEDICOTableAdapter.Fill(Me.DS_T_CAMPANAS_PANELMEDICO.T_CAMPANAS_PANELMEDICO)
            Me.T_MEDICOXCAMPANASTableAdapter.Fill(Me.DS_T_MEDICOXCAMPANAS.T_MEDICOXCAMPANAS)
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the campaign datasets under a wait form. Because
    ''' preparaInformacionProductividadRecetaria handles its own errors, this Catch only sees
    ''' failures from the permission check, the wait form calls or Focus.
    ''' </summary>
    Private Sub btnRefrescaCampanas_Click(sender As Object, e As EventArgs) Handles btnRefrescaCampanas.Click
        Try
            ' Without this permission nothing is loaded and no wait form is opened; only the alert
            ' below is shown.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)
                Me.Focus()
                preparaInformacionProductividadRecetaria()
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"),
                                                        Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            ' The Finally calls cerrarP360WaitForm on every path, so after success it runs a
            ' second time, and on the no-permission path it runs although no wait form was opened.
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Saves edits to T_MEDICOXCAMPANAS. The Yes/No answer is captured first, then pending edits
    ''' are committed to the dataset, and only afterwards does the answer choose between writing
    ''' them to the database and discarding them.
    ''' </summary>
    Private Sub btnGabarMedicosxCampanas_Click(sender As Object, e As EventArgs) Handles btnGrabarMedicosxCampanasProductividad.Click
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                Dim Rpta As Integer
                ' The question is shown before the wait form opens. The answer is stored in Rpta
                ' as an Integer and compared with the MsgBoxResult values further down.
                Rpta = (MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion))
                ' Validate raises validation for the control being edited, so a value typed into a
                ' grid cell but not yet left is pushed to its binding before EndEdit runs.
                Me.Validate()
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.Focus()
                ' EndEdit commits the row still being edited into the DataTable. Without it that
                ' row is not yet marked as changed, so Update would skip it and RejectChanges
                ' would not undo it.
                Me.TMEDICOXCAMPANASBindingSource.EndEdit()
                ' With YesNo buttons MsgBox returns only Yes or No, so every answer takes one of the
                ' two branches.
                If Rpta = MsgBoxResult.Yes Then
                    ' Update sends each added, modified and deleted row of the dataset to the
                    ' database and accepts each row's change once it is written; an error here
                    ' leaves the unsent rows still pending.
                    Me.T_MEDICOXCAMPANASTableAdapter.Update(Me.DS_T_MEDICOXCAMPANAS)
                    ' Both the table and the V_MEDICOXCAMPANAS dataset are reloaded, so the two
                    ' grids show what the database holds after the save.
                    Me.T_MEDICOXCAMPANASTableAdapter.Fill(Me.DS_T_MEDICOXCAMPANAS.T_MEDICOXCAMPANAS)
                    Me.V_MEDICOXCAMPANASTableAdapter.Fill(Me.DS_V_MEDICOXCAMPANAS.V_MEDICOXCAMPANAS)
                    ' GetCurrentMethod().Name puts the running method's name into the log text,
                    ' here "btnGabarMedicosxCampanas_Click", so renaming the method changes what
                    ' is logged.
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " + System.Reflection.MethodBase.GetCurrentMethod().Name)
                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
                ElseIf Rpta = MsgBoxResult.No Then
                    ' RejectChanges rolls every table of the dataset back to its last accepted
                    ' state: added rows disappear, edited rows revert and deleted rows come back.
                    Me.DS_T_MEDICOXCAMPANAS.RejectChanges()
                End If
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"),
                                                        Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As SqlClient.SqlException
            ' On a database error the pending changes stay in the dataset, as in the general
            ' catch below, so the user can correct the rows and save again.
            cerrarP360WaitForm()
            ' The error number is passed as text, so a Number of 1234 arrives as "1234", together
            ' with the message and the procedure name reported by the server.
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Same ask, commit, then Update or RejectChanges sequence as the T_MEDICOXCAMPANAS save,
    ''' applied to DS_T_PRESENTACIONESXSEGMENTO_RX; only that one table is reloaded after the save.
    ''' </summary>
    Private Sub ToolStripButtonGrabarPresentacionesxSegmentoRX_Click(sender As Object, e As EventArgs) Handles btnGrabarPresentacionesxSegmentoRX.Click
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                Dim Rpta As Integer
                Rpta = (MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion))
                Me.Validate()
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.Focus()
                ' Commits the grid's current row so Update or RejectChanges below also covers the
                ' edit still in progress.
                Me.TPRESENTACIONESXSEGMENTORXBindingSource.EndEdit()
                If Rpta = MsgBoxResult.Yes Then
                    Me.T_PRESENTACIONESXSEGMENTO_RXTableAdapter.Update(Me.DS_T_PRESENTACIONESXSEGMENTO_RX)
                    Me.T_PRESENTACIONESXSEGMENTO_RXTableAdapter.Fill(Me.DS_T_PRESENTACIONESXSEGMENTO_RX.T_PRESENTACIONESXSEGMENTO_RX)
                    ' The logged name here is
                    ' "ToolStripButtonGrabarPresentacionesxSegmentoRX_Click".
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " + System.Reflection.MethodBase.GetCurrentMethod().Name)
                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
                ElseIf Rpta = MsgBoxResult.No Then
                    Me.DS_T_PRESENTACIONESXSEGMENTO_RX.RejectChanges()
                End If
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"),
                                                        Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As SqlClient.SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the RX presentations grid. T_LINEAS and T_SEGMENTOS go into DS_lineas_ADM and
    ''' DS_Segmentos_ADMIN, the same datasets the DDD refresh fills, so refreshing either tab also
    ''' reloads them for the other.
    ''' </summary>
    Private Sub btnRefrescarPresentacionesxSegmentoRX_Click(sender As Object, e As EventArgs) Handles btnRefrescarPresentacionesxSegmentoRX.Click
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)
                Me.Focus()
                Me.V_APP_PRESENTACIONES_RXTableAdapter.Fill(Me.DS_V_APP_PRESENTACIONES_RX.V_APP_PRESENTACIONES_RX)
                Me.T_LINEASTableAdapter1.Fill(Me.DS_lineas_ADM.T_LINEAS)
                Me.T_SEGMENTOSTableAdapter.Fill(Me.DS_Segmentos_ADMIN.T_SEGMENTOS)
                ' The editable table is filled last. If one of the earlier Fill calls throws, this
                ' table keeps its previous rows, including any unsaved edits.
                Me.T_PRESENTACIONESXSEGMENTO_RXTableAdapter.Fill(Me.DS_T_PRESENTACIONESXSEGMENTO_RX.T_PRESENTACIONESXSEGMENTO_RX)
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"),
                                                        Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Saves DS_T_PRESENTACIONESXSEGMENTO with the same sequence as the RX save, using its own
    ''' binding source and table adapter.
    ''' </summary>
    Private Sub ToolStripButtonGrabarPresentacionesxSegmentoDDD_Click(sender As Object, e As EventArgs) Handles btnGrabarPresentacionesxSegmentoDDD.Click
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                Dim Rpta As Integer
                Rpta = (MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion))
                Me.Validate()
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.Focus()
                ' EndEdit on this binding source only commits the row being edited in this grid;
                ' edits pending in the RX grid are untouched.
                Me.TPRESENTACIONESXSEGMENTOBindingSource.EndEdit()
                If Rpta = MsgBoxResult.Yes Then
                    Me.T_PRESENTACIONESXSEGMENTOTableAdapter.Update(Me.DS_T_PRESENTACIONESXSEGMENTO)
                    Me.T_PRESENTACIONESXSEGMENTOTableAdapter.Fill(Me.DS_T_PRESENTACIONESXSEGMENTO.T_PRESENTACIONESXSEGMENTO)
                    ' The logged name here is
                    ' "ToolStripButtonGrabarPresentacionesxSegmentoDDD_Click".
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " + System.Reflection.MethodBase.GetCurrentMethod().Name)
                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
                ElseIf Rpta = MsgBoxResult.No Then
                    Me.DS_T_PRESENTACIONESXSEGMENTO.RejectChanges()
                End If
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"),
                                                        Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As SqlClient.SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the DDD presentations grid. It refills the same DS_lineas_ADM and DS_Segmentos_ADMIN
    ''' datasets as the RX refresh, then the editable T_PRESENTACIONESXSEGMENTO table last.
    ''' </summary>
    Private Sub btnRefrescarPresentacionesxSegmentoDDD_Click(sender As Object, e As EventArgs) Handles btnRefrescarPresentacionesxSegmentoDDD.Click
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)
                Me.Focus()
                Me.V_APP_PRESENTACIONES_DDDTableAdapter.Fill(Me.DS_V_APP_PRESENTACIONES_DDD.V_APP_PRESENTACIONES_DDD)
                Me.T_LINEASTableAdapter1.Fill(Me.DS_lineas_ADM.T_LINEAS)
                Me.T_SEGMENTOSTableAdapter.Fill(Me.DS_Segmentos_ADMIN.T_SEGMENTOS)
                Me.T_PRESENTACIONESXSEGMENTOTableAdapter.Fill(Me.DS_T_PRESENTACIONESXSEGMENTO.T_PRESENTACIONESXSEGMENTO)
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"),
                                                        Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub btnGrabar_Seguridad_Usuarios_Click(sender As Object, e As EventArgs) Handles btnGrabarSeguridad_Usuarios.Click
        ' The click only delegates, so grabarSeguridadUsuarios holds the whole save logic and its
        ' own error handling.
        grabarSeguridadUsuarios()
    End Sub

    ''' <summary>
    ''' Saves DS_Users with the same ask, commit, then Update or RejectChanges sequence; after a
    ''' successful Update it calls refrescarInformacionSeguridadUsuarios instead of a single Fill.
    ''' </summary>
    Private Sub grabarSeguridadUsuarios()
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                ' Rpta is declared and assigned in one statement here; the answer is still taken
                ' before Validate and EndEdit run.
                Dim Rpta As Integer = (MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion))
                Me.Validate()
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.Focus()
                Me.UsersBindingSource.EndEdit()
                If Rpta = MsgBoxResult.Yes Then
                    Me.UsersTableAdapter.Update(Me.DS_Users)
                    ' Called only after Update returns, so the reload runs only after this save
                    ' has reached the database.
                    refrescarInformacionSeguridadUsuarios()
                    ' The logged name is "grabarSeguridadUsuarios", the helper's name, not the
                    ' button handler's, because GetCurrentMethod reports the method that is
                    ' running.
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " + System.Reflection.MethodBase.GetCurrentMethod().Name)
                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
                ElseIf Rpta = MsgBoxResult.No Then
                    Me.DS_Users.RejectChanges()
                End If
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"),
                                                        Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As SqlClient.SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the security data through refrescarInformacionSeguridadUsuarios; unlike the other
    ''' refresh handlers it does not call Me.Focus first.
    ''' </summary>
    Private Sub btnrefrescar_Seguridad_Usuarios_Click(sender As Object, e As EventArgs) Handles btnrefrescar_Seguridad_Usuarios.Click
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)
                refrescarInformacionSeguridadUsuarios()
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"),
                                                        Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub btngrabar_Seguridad_OpcionesxGrupo_Click(sender As Object, e As EventArgs) Handles btnGrabarSeguridad_OpcionesxGrupo.Click
        Try
            ' This entry is written before the permission check, so it is logged whenever the
            ' button is clicked, even when the user lacks permission or later answers No.
            registraLogConeccionyAccion(vg_usuario, "Grabó Opciones de seguridad")

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                Dim Rpta As Integer
                Rpta = (MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion))
                Me.Validate()
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.Focus()
                ' Commits the rights-assignment row being edited, so an edit still in progress is
                ' included in Update or undone by RejectChanges.
                Me.SecurityRightAssignBindingSource.EndEdit()
                If Rpta = MsgBoxResult.Yes Then
                    ' Only DS_SecurityRightAssign is sent here; users and groups are saved by
                    ' their own buttons.
                    Me.SecurityRightAssignTableAdapter.Update(Me.DS_SecurityRightAssign)
                    ' A successful save produces two log entries: the one written at the start of
                    ' the handler and this one with the method name.
                    refrescarInformacionSeguridadUsuarios()
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " + System.Reflection.MethodBase.GetCurrentMethod().Name)
                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
                ElseIf Rpta = MsgBoxResult.No Then
                    Me.DS_SecurityRightAssign.RejectChanges()
                End If
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"),
                                                        Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As SqlClient.SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Saves DS_SecurityGroups with the same ask, commit, then Update or RejectChanges sequence,
    ''' then reloads through refrescarInformacionSeguridadUsuarios.
    ''' </summary>
    Private Sub btngrabar_Seguridad_Grupos_Click(sender As Object, e As EventArgs) Handles btnGrabarSeguridad_Grupos.Click
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                Dim Rpta As Integer
                Rpta = (MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion))
                Me.Validate()
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.Focus()
                Me.SecurityGroupsBindingSource.EndEdit()
                If Rpta = MsgBoxResult.Yes Then
                    ' Only group rows are sent; pending edits in the users or rights grids stay
                    ' unsaved until their own save button is used.
                    Me.SecurityGroupsTableAdapter.Update(Me.DS_SecurityGroups)
                    refrescarInformacionSeguridadUsuarios()
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " + System.Reflection.MethodBase.GetCurrentMethod().Name)
                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
                ElseIf Rpta = MsgBoxResult.No Then
                    ' Discards only group changes; other security datasets keep their pending
                    ' edits.
                    Me.DS_SecurityGroups.RejectChanges()
                End If
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"),
                                                        Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As SqlClient.SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub


End Class
