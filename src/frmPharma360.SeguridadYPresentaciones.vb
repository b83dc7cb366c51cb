' Runs the security, general-parameter and presentation tabs of the main ribbon form, plus a few
' launch buttons and the print header and footer for a pivot grid. Each save handler follows the
' same order: permission check, Yes/No prompt, Validate and EndEdit to push grid edits into a
' typed dataset, then either a table adapter Update followed by a reload, or RejectChanges. Each
' refresh handler refills typed datasets through their table adapters. All handlers open the
' shared wait form around their work and send failures to the alert helpers, SQL errors apart from
' the rest. The wait form is also closed in each catch and again in Finally.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports System.Reflection
Imports System.Security.Permissions
Imports DevExpress.XtraPrinting
Imports Seguridad
Imports Newtonsoft.Json
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Saves user-to-group assignments. The prompt is answered before Validate and EndEdit run, so
    ''' edits reach DS_SecurityGroupAssigns whatever the answer; No then discards them, while Yes
    ''' writes them and reloads all the security tables.
    ''' </summary>
    Private Sub btngrabar_Seguridad_UsuariosxGrupo_Click(sender As Object, e As EventArgs) Handles btnGrabarSeguridad_UsuariosxGrupo.Click
        Dim Mensaje As Integer
        Try
            ' Without this permission only the alert is shown: no prompt, no wait form and nothing
            ' saved.
            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then  'OK
                Mensaje = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                ' Validate makes the focused editor commit its value to the binding first;
                ' otherwise the cell still being typed in could be missing from the Update.
                Me.Validate()
                ' The wait form is opened only after the user has answered, so the prompt is shown
                ' without it.
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.Focus()
                ' EndEdit closes the row being edited so its values sit in the DataTable with a
                ' pending RowState; Update only sends rows that are Added, Modified or Deleted.
                Me.SecurityGroupAssignsBindingSource.EndEdit()
                If (Mensaje = vbYes) Then
                    ' Update sends an insert, update or delete command for each changed row. If it
                    ' throws, the SqlException catch below runs and the rows not yet saved stay
                    ' pending.
                    Me.SecurityGroupAssignsTableAdapter.Update(Me.DS_SecurityGroupAssigns)
                    ' Reloads all six security tables, not only the assignments. This method
                    ' checks the permission again and opens and closes its own wait form.
                    refrescarInformacionSeguridadUsuarios()
                    ' The log text ends with this handler's own name, taken at run time from
                    ' MethodBase.
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & MethodBase.GetCurrentMethod().Name)
                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
                ElseIf (Mensaje = vbNo) Then
                    ' RejectChanges reverts every pending change in the dataset, including edits
                    ' made before this click, not just the current row.
                    Me.DS_SecurityGroupAssigns.RejectChanges()
                End If
                ' Closes the wait form on the normal path; Finally closes it again.
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As SqlException
            cerrarP360WaitForm()
            ' On a SQL error the pending changes are kept, so the user can correct them and save
            ' again, as on any other error.
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            cerrarP360WaitForm()
            ' Any other error is shown with the text from LeeExcepcion; as with SQL errors,
            ' pending changes are kept.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            ' Finally runs on every exit, so the wait form is also closed when an alert helper
            ' itself throws.
            cerrarP360WaitForm()
        End Try
    End Sub
    ''' <summary>
    ''' Reloads users, groups, the two user and right views, group assignments and right assignments
    ''' from the database.
    ''' </summary>
    Private Sub refrescarInformacionSeguridadUsuarios()
        Try
            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then
                abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion) 'WaitForm
                Me.Focus()
                'Busca grupos de seguridad
                Me.UsersTableAdapter.Fill(Me.DS_Users.Users)
                Me.SecurityGroupsTableAdapter.Fill(Me.DS_SecurityGroups.SecurityGroups)
                Me.V_app_USERSTableAdapter.Fill(Me.DS_v_app_USERS.v_app_USERS)
                Me.SecurityGroupAssignsTableAdapter.Fill(Me.DS_SecurityGroupAssigns.SecurityGroupAssigns)
                Me.V_app_SecurityRightTableAdapter.Fill(Me.DS_v_app_SecurityRight.v_app_SecurityRight)
                Me.SecurityRightAssignTableAdapter.Fill(Me.DS_SecurityRightAssign.SecurityRightAssign)
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
    ''' <summary>
    ''' Saves the general system parameters in the same order as the assignment save, but reloads
    ''' only T_PARAMETROS. The outer Try/Finally around the inner Try/Catch acts like a single Try
    ''' with Catch and Finally.
    ''' </summary>
    Private Sub ToolStripbtngrabarParametrosyBases_Click_1(sender As Object, e As EventArgs) Handles btnGrabarParametrosGeneralesSistema.Click
        Dim Mensaje As Integer
        Try
            Try
                ' The log entry is written before the permission check and before the prompt, so
                ' every click is recorded, including denied or cancelled ones.
                registraLogConeccionyAccion(vg_usuario, "Grabó parámetros generales sistema")
                If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then  'OK
                    Mensaje = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                    Me.Validate()
                    abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                    Me.Focus()
                    Me.TPARAMETROSBindingSource.EndEdit()
                    If (Mensaje = vbYes) Then
                        ' Update is followed at once by Fill, so the grid shows the parameter rows
                        ' as read back from the database after the save.
                        Me.T_PARAMETROSTableAdapter.Update(Me.DS_t_parametros_ADMIN)
                        Me.T_PARAMETROSTableAdapter.Fill(Me.DS_t_parametros_ADMIN.T_PARAMETROS)
                        registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & MethodBase.GetCurrentMethod().Name)
                        despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
                    ElseIf (Mensaje = vbNo) Then
                        ' No discards every pending parameter edit, which EndEdit had just
                        ' committed into the dataset.
                        Me.DS_t_parametros_ADMIN.RejectChanges()
                    End If
                    cerrarP360WaitForm()
                Else
                    despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
                End If
            Catch ex As SqlException
                cerrarP360WaitForm()
                ' SQL errors pass their Number, Message and Procedure to the SQL alert helper
                ' instead of the generic message.
                gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex.Number, ex.Message, ex.Procedure)
            Catch ex As Exception
                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End Try
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
    ''' <summary>
    ''' Saves the RX presentations with the same prompt, Update and reload order, using
    ''' T_PRESENTACION_RX and its own binding source.
    ''' </summary>
    Private Sub ToolStripButtonGrabarPresentacionesRX_Click(sender As Object, e As EventArgs) Handles btnGrabarPresentacionesRX.Click
        Dim Mensaje As Integer
        Try
            Try
                If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then  'OK
                    Mensaje = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                    Me.Validate()
                    abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                    Me.Focus()
                    Me.TPRESENTACIONRXBindingSource.EndEdit()
                    If (Mensaje = vbYes) Then
                        Me.T_PRESENTACION_RXTableAdapter.Update(Me.DS_T_PRESENTACION_RX)
                        Me.T_PRESENTACION_RXTableAdapter.Fill(Me.DS_T_PRESENTACION_RX.T_PRESENTACION_RX)
                        registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & MethodBase.GetCurrentMethod().Name)
                        despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
                    ElseIf (Mensaje = vbNo) Then
                        ' Reverts all pending RX presentation changes in the dataset.
                        Me.DS_T_PRESENTACION_RX.RejectChanges()
                    End If
                    cerrarP360WaitForm()
                Else
                    despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
                End If
            Catch ex As SqlException
                cerrarP360WaitForm()
                gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex.Number, ex.Message, ex.Procedure)
            Catch ex As Exception
                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End Try
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the RX presentation tab: the ATC classification view, the RX laboratory view and
    ''' then the presentation table itself.
    ''' </summary>
    Private Sub btnRefrescarPresentacionesRX_Click(sender As Object, e As EventArgs) Handles btnRefrescarPresentacionesRX.Click
        Try
            Try
                If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then
                    abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion) 'WaitForm
                    Me.Focus()
                    ' DS_V_CLASIFICACION_ATC is the same dataset the DDD refresh fills, so either
                    ' refresh reloads it for both tabs.
                    Me.V_CLASIFICACION_ATCTableAdapter.Fill(Me.DS_V_CLASIFICACION_ATC.V_CLASIFICACION_ATC)
                    Me.V_APP_LABORATORIOS_RXTableAdapter.Fill(Me.DS_V_APP_LABORATORIOS_RX.V_APP_LABORATORIOS_RX)
                    Me.T_PRESENTACION_RXTableAdapter.Fill(Me.DS_T_PRESENTACION_RX.T_PRESENTACION_RX)
                    cerrarP360WaitForm()
                Else
                    despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
                End If
            Catch ex As Exception
                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End Try
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
    ''' <summary>
    ''' Saves the DDD presentations with the same order of steps as the RX save, using
    ''' T_PRESENTACION and its own binding source.
    ''' </summary>
    Private Sub ToolStripButtonGrabarPresentacionesDDD_Click(sender As Object, e As EventArgs) Handles btnGrabarPresentacionesDDD.Click
        Dim Mensaje As Integer
        Try
            Try
                If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then  'OK
                    Mensaje = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                    Me.Validate()
                    abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                    Me.Focus()
                    Me.TPRESENTACIONBindingSource.EndEdit()
                    If (Mensaje = vbYes) Then
                        Me.T_PRESENTACIONTableAdapter.Update(Me.DS_T_PRESENTACION)
                        Me.T_PRESENTACIONTableAdapter.Fill(Me.DS_T_PRESENTACION.T_PRESENTACION)
                        registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & MethodBase.GetCurrentMethod().Name)
                        despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
                    ElseIf (Mensaje = vbNo) Then
                        ' Reverts all pending DDD presentation changes in the dataset.
                        Me.DS_T_PRESENTACION.RejectChanges()
                    End If
                    cerrarP360WaitForm()
                Else
                    despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
                End If
            Catch ex As SqlException
                cerrarP360WaitForm()
                gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex.Number, ex.Message, ex.Procedure)
            Catch ex As Exception
                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End Try
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the DDD presentation tab: the shared ATC classification view, the DDD laboratory
    ''' view and the presentation table.
    ''' </summary>
    Private Sub btnRefrescarPresentacionesDDD_Click(sender As Object, e As EventArgs) Handles btnRefrescarPresentacionesDDD.Click
        Try
            Try
                If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then
                    abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion) 'WaitForm
                    Me.Focus()
                    Me.V_CLASIFICACION_ATCTableAdapter.Fill(Me.DS_V_CLASIFICACION_ATC.V_CLASIFICACION_ATC)
                    Me.V_APP_LABORATORIOS_DDDTableAdapter.Fill(Me.DS_V_APP_LABORATORIOS_DDD.V_APP_LABORATORIOS_DDD)
                    Me.T_PRESENTACIONTableAdapter.Fill(Me.DS_T_PRESENTACION.T_PRESENTACION)
                    cerrarP360WaitForm()
                Else
                    despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
                End If
            Catch ex As Exception
                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End Try
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the plan execution dates into DataTableFechasEjecucionPlan after the same permission
    ''' check as the other refresh handlers.
    ''' </summary>
    Private Sub btnRefreshFechasPLANFac_Click(sender As Object, e As EventArgs)
        Try
            Try
                If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then
                    abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion) 'WaitForm
                    Me.Focus()
                    Me.fechasPlanCargadoTableAdapter.Fill(Me.DS_fechasPlanCargado.DataTableFechasEjecucionPlan)
                    cerrarP360WaitForm()
                Else
                    despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
                End If
            Catch ex As Exception
                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End Try
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
    ''' <summary>
    ''' Builds the page header for printing the plan pivot grid: the title resource and the
    ''' implementation lab name joined by " - ". The text is stored in the form field
    ''' v_TituloReporte and then passed to CreaCabeceraReportePivots.
    ''' </summary>
    Private Sub PrintableComponentLink_PivotGridControl_PlanNoDistribuido_CreateMarginalHeaderArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponentLink_PivotGridControl_PlanNoDistribuido.CreateMarginalHeaderArea
        v_TituloReporte = My.Resources.recurso_titulo_Pivot_PlanVentasRotacion & " - " & vg_laboratorio_implementacion
        CreaCabeceraReportePivots(v_TituloReporte, e)
    End Sub
    ''' <summary>
    ''' Builds the footer from three parts joined by " - ": the message resource, the lab name and
    ''' the web page resource. It is stored in v_MensajeReporte before CreaPiepaginaReportePivots
    ''' draws it.
    ''' </summary>
    Private Sub PrintableComponentLink_PivotGridControl_PlanNoDistribuido_CreateMarginalFooterArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponentLink_PivotGridControl_PlanNoDistribuido.CreateMarginalFooterArea
        v_MensajeReporte = My.Resources.recurso_mensaje_Pivot_PlanVentasRotacion & " - " & vg_laboratorio_implementacion & " - " & My.Resources.recurso_Galteria_paginaWebGalteria
        CreaPiepaginaReportePivots(v_MensajeReporte, e)
    End Sub
    ''' <summary>
    ''' Opens the item code update window through its default instance. No permission check is made
    ''' here.
    ''' </summary>
    Private Sub btnActualizacionCodigosItems_Click(sender As Object, e As EventArgs) Handles btnActualizacionCodigosItems.Click
        Try
            Try
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                ' Show is non-modal and returns at once, so the wait form only covers creating and
                ' displaying the window.
                frmActualizacionCodigosItems.Show()
                cerrarP360WaitForm()
            Catch ex As Exception
                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End Try
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
    ''' <summary>
    ''' Runs when the user grid starts a new row. It fills the password with a hashed default and,
    ''' past a user count, replaces the user name with a refusal text and flags the column. The wait
    ''' form opens before the permission check, so it is also open while the denied alert shows.
    ''' </summary>
    Private Sub GridView_SeguridadUsuarios_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GridView_SeguridadUsuarios.InitNewRow
        Try
            Try
                abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)
                Dim Noususarios As Integer = 0
                Dim vLaboratorio As String
                If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then
                    'Obtiene numero de usuarios creados
                    Dim dsResult As DataTable = ObtieneDatosComoDataSourceSeguridad("select count(UserId) as usuarios from dbo.Users")
                    ' The count is read as text and converted to Integer on assignment.
                    Noususarios = dsResult.Rows(0)("usuarios").ToString
                    ' The lab name is upper-cased, so any casing of a listed name matches the
                    ' upper-case literals below.
                    vLaboratorio = vg_laboratorio_implementacion.ToUpper
                    'Inicia proceso
                    Dim view As GridView = sender
                    ' Insert new parameter values into the cells.
                    GridView_SeguridadUsuarios.SetRowCellValue(e.RowHandle, view.Columns("Password"), GenerateSHA512String(My.Resources.claveDefaultNuevoUsuarioP360))
                    ' Each limited branch uses the same threshold of 30. With 30 existing users
                    ' the new row's UserName becomes the refusal text and the column gets an
                    ' error. With 29 the row keeps only the hashed password and the user types a
                    ' name.
                    If vLaboratorio.ToUpper.Equals("DALTERIX") Then
                        If Noususarios >= 30 Then
                            GridView_SeguridadUsuarios.SetRowCellValue(e.RowHandle, view.Columns("UserName"), "No es posible crear nuevo usuario")
                            GridView_SeguridadUsuarios.SetColumnError(view.Columns("UserName"), "Límite de 20 licencias, contacte administrador")
                        End If
                    ElseIf vLaboratorio.ToUpper.Equals("NORTARIO") Then
                        If Noususarios >= 30 Then
                            GridView_SeguridadUsuarios.SetRowCellValue(e.RowHandle, view.Columns("UserName"), "No es posible crear nuevo usuario")
                            GridView_SeguridadUsuarios.SetColumnError(view.Columns("UserName"), "Límite de 6 licencias, contacte administrador")
                        End If
                    ElseIf vLaboratorio.ToUpper.Equals("CALRETIX") Then
                        If Noususarios >= 30 Then
                            GridView_SeguridadUsuarios.SetRowCellValue(e.RowHandle, view.Columns("UserName"), "No es posible crear nuevo usuario")
                            GridView_SeguridadUsuarios.SetColumnError(view.Columns("UserName"), "Límite de 11 licencias, contacte administrador")
                        End If
                    ElseIf vLaboratorio.ToUpper.Equals("GALTERIA") Then
                        'No aplica
                    Else
                        'No se han configurado usuarios para otro laboratorio y por tanto no es posible crear nuevos hasta tanto se configuren alguna licenciaa
                        If Noususarios >= 30 Then
                            ' Any lab name not listed above uses the same threshold of 30 but a
                            ' message saying no licences are set up.
                            GridView_SeguridadUsuarios.SetRowCellValue(e.RowHandle, view.Columns("UserName"), "No es posible crear nuevo usuario")
                            GridView_SeguridadUsuarios.SetColumnError(view.Columns("UserName"), "No se ha configurado la empresa y no es posible establecer licencias, contacte administrador")
                        End If
                    End If
                Else
                    despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
                End If
                ' Closes the wait form on both the allowed and the denied path; the catch and
                ' Finally close it again on errors.
                cerrarP360WaitForm()
            Catch ex As Exception
                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End Try
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
    ''' <summary>
    ''' Opens the percentage weights window for distributing collaborators by population, but only
    ''' after the permission check. Show returns at once, so the wait form closes as soon as the
    ''' window is displayed.
    ''' </summary>
    Private Sub btnAdministrarPesosPorcentuales_Click(sender As Object, e As EventArgs) Handles btnAdministrarPesosPorcentuales.Click
        Try
            Try
                If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then
                    abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                    frmPesosPorcentualesDistribucionColaboradoresxPoblacion.Show()
                    cerrarP360WaitForm()
                Else
                    despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
                End If
            Catch ex As Exception
                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End Try
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

End Class
